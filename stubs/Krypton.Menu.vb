' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which cannot be had here:
' the KryptonContextMenu and its items. Show builds a ContextMenuStrip from the items and shows it.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonContextMenu
        Inherits Component

        Public ReadOnly Property Items As New List(Of KryptonContextMenuItemBase)
        Friend Strip As ContextMenuStrip

        ''' <summary>Builds the strip from Items and shows it at a screen point.</summary>
        Public Sub Show(screenPoint As Point)
            If Strip IsNot Nothing Then Strip.Dispose()
            Strip = New ContextMenuStrip()
            For Each item In Items
                item.AddTo(Strip.Items, Me)
            Next
            Strip.Show(screenPoint)
        End Sub
    End Class

    Public MustInherit Class KryptonContextMenuItemBase
        Friend MustOverride Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)

        ''' <summary>
        ''' Text and ExtraText become one plain string here, while Krypton draws ExtraText as a
        ''' separate piece of text beside Text.
        ''' </summary>
        Friend Shared Function Joined(text As String, extraText As String) As String
            Return (text & " " & extraText).Trim()
        End Function
    End Class

    ''' <summary>A group of items, shown in place.</summary>
    Public Class KryptonContextMenuItems
        Inherits KryptonContextMenuItemBase

        Public ReadOnly Property Items As New List(Of KryptonContextMenuItemBase)

        Friend Overrides Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)
            For Each item In Me.Items
                item.AddTo(items, menu)
            Next
        End Sub
    End Class

    Public Class KryptonContextMenuHeading
        Inherits KryptonContextMenuItemBase

        Public Property Text As String = ""
        Public Property ExtraText As String = ""

        Friend Overrides Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)
            Dim label As New ToolStripLabel(Joined(Text, ExtraText))
            label.Font = New Font(label.Font, FontStyle.Bold)
            items.Add(label)
        End Sub
    End Class

    Public Class KryptonContextMenuItem
        Inherits KryptonContextMenuItemBase

        Public Property Text As String = ""
        Public Property Image As Image
        Public ReadOnly Property Items As New List(Of KryptonContextMenuItemBase)
        Public Event Click As EventHandler

        ''' <summary>Raises Click, as choosing the item in the shown menu does.</summary>
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        Friend Overrides Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)
            Dim entry As New ToolStripMenuItem(Text, Image)
            AddHandler entry.Click, Sub() PerformClick()
            For Each item In Me.Items
                item.AddTo(entry.DropDownItems, menu)
            Next
            items.Add(entry)
        End Sub
    End Class

    Public Class KryptonContextMenuCheckBox
        Inherits KryptonContextMenuItemBase

        Public Property Text As String = ""
        Public Property ExtraText As String = ""
        Public Property Checked As Boolean

        Friend Overrides Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)
            Dim entry As New ToolStripMenuItem(Joined(Text, ExtraText)) With {.CheckOnClick = True, .Checked = Checked}
            AddHandler entry.CheckedChanged, Sub() Checked = entry.Checked
            items.Add(entry)
        End Sub
    End Class

    Public Class KryptonContextMenuSeparator
        Inherits KryptonContextMenuItemBase

        Friend Overrides Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)
            items.Add(New ToolStripSeparator())
        End Sub
    End Class

    Public Class KryptonContextMenuLinkLabel
        Inherits KryptonContextMenuItemBase

        Public Property Text As String = ""
        Public Property ExtraText As String = ""

        Friend Overrides Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)
            ' Clicking the link does nothing in this stub, while Krypton's link label item raises
            ' a Click event.
            items.Add(New ToolStripLabel(Joined(Text, ExtraText)) With {.IsLink = True})
        End Sub
    End Class

    ''' <summary>A grid of the ImageList's images ImageIndexStart..ImageIndexEnd (-1: to the last),
    ''' LineItems to a row. Choosing one sets SelectedIndex.</summary>
    Public Class KryptonContextMenuImageSelect
        Inherits KryptonContextMenuItemBase

        Private selected As Integer = -1

        Public Property ImageList As ImageList
        Public Property ImageIndexStart As Integer
        Public Property ImageIndexEnd As Integer = -1
        Public Property LineItems As Integer = 5
        Public Event SelectedIndexChanged As EventHandler

        ''' <summary>Every change (also to -1) raises SelectedIndexChanged.</summary>
        Public Property SelectedIndex As Integer
            Get
                Return selected
            End Get
            Set(value As Integer)
                If value = selected Then Return
                selected = value
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Sub AddTo(items As ToolStripItemCollection, menu As KryptonContextMenu)
            If ImageList Is Nothing Then Return
            Dim last As Integer = ImageList.Images.Count - 1
            If ImageIndexEnd >= 0 Then last = Math.Min(ImageIndexEnd, last)
            Dim cell As Size = ImageList.ImageSize + New Size(8, 8)
            Dim columns As Integer = Math.Max(1, LineItems)
            Dim rows As Integer = Math.Max(1, (last - ImageIndexStart + columns) \ columns)
            Dim grid As New FlowLayoutPanel() With {.Size = New Size(cell.Width * columns, cell.Height * rows), .Margin = Padding.Empty}
            For i = ImageIndexStart To last
                Dim index As Integer = i
                Dim pick As New Button() With {.Image = ImageList.Images(i), .Size = cell, .Margin = Padding.Empty, .FlatStyle = FlatStyle.Flat}
                AddHandler pick.Click, Sub()
                                           menu.Strip.Close()
                                           SelectedIndex = index
                                       End Sub
                grid.Controls.Add(pick)
            Next
            items.Add(New ToolStripControlHost(grid))
        End Sub
    End Class

End Namespace
