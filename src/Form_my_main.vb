' Declares, for a designer-generated partial UserControl, the fields behind its child components:
' a timer, Krypton buttons, labels, list boxes and groups, a Krypton context menu, table layout
' panels, two image lists, a tooltip, and a menu strip whose items cover clipboard, undo and redo,
' font style, print, save and new. Each component field is WithEvents, so any method in the class
' whose Handles clause names a field receives that field's events. Assigning a new object to such
' a field moves those handlers to the new object. Two plain fields hold a public string and a
' private integer, shared by all code of one instance. Importing classes such as StringReader and
' the rtbPrint types lets their shared members be called without qualification.
Imports System.IO.StringReader
Imports rtbPrint.RichTextBoxPrintCtrl
Imports rtbPrint.RichTextBoxTools
Imports System.Threading
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Navigator
Imports Gold_MyMemory_3.workIni

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_my_main
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' IContainer is the usual holder for non-visual components such as the Timer, ImageList and
    ''' ToolTip fields below. Disposing the container disposes every component that was added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch these controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents tmFocusToText As System.Windows.Forms.Timer
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, not only from this
    ''' control, so outside code may also read or replace them.
    ''' </summary>
    Friend WithEvents btnNeulož As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnUlož As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblPoznámka As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Declaration order has no effect on menu layout; the heading, image-select, items and
    ''' link-label objects below appear in the menu only through its item collections.
    ''' </summary>
    Friend WithEvents cmVložitSymbol As ComponentFactory.Krypton.Toolkit.KryptonContextMenu
    Friend WithEvents KryptonContextMenuHeading3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuImageSelect1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuImageSelect
    Friend WithEvents KryptonContextMenuItems3 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents KryptonContextMenuLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuLinkLabel
    Friend WithEvents KryptonContextMenuHeading4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading
    Friend WithEvents KryptonContextMenuImageSelect2 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuImageSelect
    Friend WithEvents KryptonContextMenuItems4 As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents KryptonListBox2 As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonListBox1 As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroup5 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonGroup16 As ComponentFactory.Krypton.Toolkit.KryptonGroup
    Friend WithEvents TableLayoutPanel34 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonCheckButton1 As ComponentFactory.Krypton.Toolkit.KryptonCheckButton
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SchránkaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XCutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VPasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KrokToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZUndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YRedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PísmoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BBoldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UUnderlineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IItalicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OstatníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PPrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SSaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkrýtZobrazitPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaxiMiniEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Until something assigns it, this field is Nothing. VB's = operator treats Nothing as equal
    ''' to "", but calling a String method on Nothing throws.
    ''' </summary>
    Public otevřenáPoznámka As String
    ''' <summary>
    ''' A class-level Dim is Private and per instance, and it starts at 0 for each new control.
    ''' </summary>
    Dim checkPrint As Integer
End Class
