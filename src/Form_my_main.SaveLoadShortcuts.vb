' Saves the open rich-text note when asked and then replaces this editor with the screen named in
' Form1.KamPoUložení. On load it fills the folder lists, opens a note passed in through
' Form1.OpenInputLine and shows the panel hint once. It also inserts pictures from two image lists
' by way of the clipboard, and it wires the menu items and the ribbon layout. State is shared
' through fields of Form1 (NeuloženáPoznámka, KamPoUložení, VyvolatUložení, Uložit, VisibleEditor)
' and through otevřenáPoznámka, the path of the open note, which is empty until the note has a
' file. Load clears the save-request flags, and ProcesUkládání reads KamPoUložení only after the
' save question, so the target must be set before it runs.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Drawing.Printing
Imports System.Drawing
Imports System
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ComponentModel.TypeConverter

Imports Gold_MyMemory_3.workIni

Partial Public Class Form_my_main
    Inherits System.Windows.Forms.UserControl


#Region "Nastavení Editoru"

#Region "Podprogram pro uložení obsahu rtb do .rtf souboru"
    ''' <summary>
    ''' Saves the note if needed, then swaps this editor for the screen named in Form1.KamPoUložení
    ''' and disposes itself. Form1.NeuloženáPoznámka decides whether the user is asked at all. A
    ''' failed save keeps this editor and its unsaved note.
    ''' </summary>
    Public Sub ProcesUkládání() ' tímto sob přebírá funkci ukládání jiné forma, aby tato forma mohla být zlikvidována

        ' With no unsaved changes the save question is skipped and the final Else branch runs.
        ' Otherwise the user is asked, and the path taken depends on whether the note already has
        ' a file.
        If Form1.NeuloženáPoznámka = True Then

            If Not otevřenáPoznámka = "" Then ' uživatel už předtím uložel poznámku, uloží poznámky do otevřeného souboru

                ' Answering No here saves nothing and goes straight on to open the target screen.
                ' Yes overwrites the existing file as RTF.
                Select Case MsgBox("Máte neuloženou poznámku. Chcete jí uložit?", MsgBoxStyle.YesNo, "Neuložená poznámka")
                    Case MsgBoxResult.Yes
                        Try
                            rtBox.SaveFile(otevřenáPoznámka, System.Windows.Forms.RichTextBoxStreamType.RichText)
                        Catch ex As Exception
                            MsgBox("Selhalo ukládání poznámky")
                            ' The note stays open and unsaved, and the editor goes on.
                            Form1.VyvolatUložení = False
                            tmFocusToText.Enabled = True
                            Exit Sub
                        End Try

                End Select

            Else ' uživatel ještě nikdy poznámku neuložil, uloží ji ručně

                ' Only Yes starts the naming loop. Any other answer discards the note through Case
                ' Else below.
                Select Case MsgBox("Máte neuloženou poznámku. Chcete jí uložit?", MsgBoxStyle.YesNo, "Neuložená poznámka")
                    Case MsgBoxResult.Yes

                        Dim volný_název As String = ""
                        Dim platnýNázev As Boolean = False

                        ' Repeats until a name passes all three checks: no note of that name
                        ' already in Nezařazeno, not empty, and none of the characters Windows
                        ' forbids in file names. InputBox returns an empty string on Cancel, so
                        ' cancelling only shows the invalid-name message and asks again.
                        Do

                            volný_název = "" ' obsah proměnné je v každém kole cyklu smazán

                            volný_název = InputBox("Zadejte název nově uložené poznámky." & vbCrLf & "(Bude uložena do složky ""Nezařazené"")", "Uložení poznámky", "") ' zadání volného názvu souboru

                            If My.Computer.FileSystem.FileExists(apppath & "\" & My.User.Name & "\Nezařazeno\" & volný_název & ".rtf") = True Then ' kontrola již stávajících souborů, dvojice soubor/adresář nemůže existovat 2x  

                                MsgBox("Poznámka s tímto názvem již existuje, zadejte prosím jiný název")
                                platnýNázev = False

                            ElseIf volný_název = "" Then

                                MsgBox("Neplatný název. Zadejte prosím jiný")
                                platnýNázev = False

                            Else

                                ' Assumed valid until the character scan finds a forbidden one.
                                ' Each bad character shows its own message, so a name such as a:b?
                                ' shows two messages before the prompt returns.
                                platnýNázev = True

                                ' kontrola vhodnosti názvu:
                                For Pos = 0 To volný_název.Length - 1
                                    If (volný_název(Pos) = "/" Or
                                    volný_název(Pos) = "\" Or
                                    volný_název(Pos) = ":" Or
                                    volný_název(Pos) = "?" Or
                                    volný_název(Pos) = """" Or
                                    volný_název(Pos) = ">" Or
                                    volný_název(Pos) = "<" Or
                                    volný_název(Pos) = "|" Or
                                    volný_název(Pos) = "*") Then

                                        MsgBox("Pro názvy nelze použít nepovolené znaky: \ / : ? " & """" & " < > | *")
                                        platnýNázev = False
                                    End If
                                Next
                            End If
                        Loop Until platnýNázev = True

                        ' Makes sure the folder exists before saving into it. An existing folder
                        ' is left as it is.
                        My.Computer.FileSystem.CreateDirectory(apppath & "\" & My.User.Name & "\Nezařazeno\") ' vytvoří složku "Nezařazeno"

                        ' From here on the note is tied to this file. For example, the name nákup
                        ' gives apppath\<user name>\Nezařazeno\nákup.rtf.
                        otevřenáPoznámka = apppath & "\" & My.User.Name & "\Nezařazeno\" & volný_název & ".rtf"

                        Try
                            rtBox.SaveFile(otevřenáPoznámka, System.Windows.Forms.RichTextBoxStreamType.RichText) 'uloží aktivní poznámku
                        Catch ex As Exception
                            MsgBox("Selhalo ukládání poznámky")
                            ' The note stays open, unsaved and unnamed, and the editor goes on.
                            otevřenáPoznámka = ""
                            Form1.VyvolatUložení = False
                            tmFocusToText.Enabled = True
                            Exit Sub
                        End Try

                    ' Declining the save drops the note's file link and clears both save flags
                    ' before this editor is disposed.
                    Case Else

                        otevřenáPoznámka = ""
                        Form1.VyvolatUložení = False
                        Form1.Uložit = False
                        Me.Dispose()

                End Select

            End If

        Else

            ' No unsaved changes leads to the same reset as a declined save.
            otevřenáPoznámka = ""
            Form1.VyvolatUložení = False
            Form1.Uložit = False
            Me.Dispose()

        End If

        ' Uložení proběhlo, nyní se znovu nahraje aplikace s Home ve střádáku

        Dim ctrl As UserControl = New UserControl

        ' Every path that did not leave with Exit Sub arrives here. A KamPoUložení value not
        ' listed, including the empty string Load sets, leaves ctrl as the blank UserControl
        ' created above, and that control is still docked and added.
        Select Case Form1.KamPoUložení

            Case "Home"
                ctrl = New Form_Home

            Case "Aktivace"
                ctrl = New Form_Aktivace

            ' Clears the unsaved flag before closing the main form. ctrl stays the blank control
            ' and is still added below.
            Case "Close"
                Form1.NeuloženáPoznámka = False
                Form1.Close()

            ' Opens a fresh, empty editor. This is how NNewToolStripMenuItem_Click gets a new
            ' note.
            Case "Edit"
                ctrl = New Form_my_main
                Form1.VisibleEditor = True

            Case "Manager"
                ctrl = New Form_my_manager

            Case "Settings"
                ctrl = New Form_Settings

            Case "About"
                ctrl = New Form_About

            Case "Backup"
                ctrl = New Form_my_Backup

        End Select

        ' Cleared on every path that reaches here, whether or not the user chose to save.
        Form1.NeuloženáPoznámka = False

        ctrl.Dock = DockStyle.Fill
        ' The replacement is placed in the shared panel before Me.Dispose below removes this
        ' editor.
        Form1.GroupForm.Panel.Controls.Add(ctrl)

        Me.Dispose()

    End Sub
#End Region


    ''' <summary>
    ''' Pairs with Load, which sets VisibleEditor to True. Disposing this editor sets it back.
    ''' </summary>
    Private Sub Form_my_main_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        Form1.VisibleEditor = False
    End Sub

    ''' <summary>
    ''' Fills the folder combo and list and resets the save-request flags, so a new editor starts
    ''' with no pending request. It then opens a note passed from outside if one is waiting and
    ''' shows the panel hint once.
    ''' </summary>
    Private Sub Form_my_main_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' naplní combo se jmény složek pro uložení poznámky
        For i As Integer = 1 To My.Computer.FileSystem.GetDirectories(apppath & "\" & My.User.Name).Count

            ' Each subfolder of the user's folder under apppath becomes one folder choice, keeping
            ' only its last path segment. GetDirectories is called again on each pass, and the
            ' index is i - 1 because the loop counts from 1.
            cbSkupina.Items.Add(My.Computer.FileSystem.GetDirectoryInfo(My.Computer.FileSystem.GetDirectories(apppath & "\" & My.User.Name)(i - 1)).Name)

        Next

        ' A new editor starts with no target screen and no pending save request, and it marks
        ' itself as the visible editor.
        Form1.KamPoUložení = ""
        Form1.VyvolatUložení = False
        Form1.Uložit = False
        Form1.VisibleEditor = True

        If Not Form1.OpenInputLine = "" Then ' pokud byla aplikace otevřena s parametrem směřování k poznámce

            ' The path is taken as given, so a later save writes back to that same external file.
            otevřenáPoznámka = Form1.OpenInputLine
            lblPoznámka.Text = "Externě otevřený soubor: " & otevřenáPoznámka
            ZobrazitNázev()
            nověOtevřeno = True
            tmFocusToText.Enabled = True

            ' With the RichText stream type, LoadFile throws on a file that is not RTF. The editor
            ' then says so and starts as a new note, so saving never overwrites that file.
            Try
                rtBox.LoadFile(otevřenáPoznámka, System.Windows.Forms.RichTextBoxStreamType.RichText)
            Catch ex As Exception
                MsgBox("Poznámku se nepodařilo otevřít: " & ex.Message)
                otevřenáPoznámka = ""
                nověOtevřeno = False
                ZobrazitNázev()
            End Try

            ' Cleared after use so the next editor does not open the same external file again.
            Form1.OpenInputLine = ""

        End If

        ' KryptonListBox1 mirrors the combo's folder names in the same order.
        KryptonListBox1.Items.Clear()

        For Pos = 0 To cbSkupina.Items.Count - 1

            KryptonListBox1.Items.Add(cbSkupina.Items(Pos))

        Next

#Region "Přidání nové funkce verze 3.0"

        ' The hint shows until the ini holds 3.0 under General/1stRun, with 0 as the default. The
        ' value is written right after, so the hint appears once per settings file.
        If Not ini.ReadString("General", "1stRun", "0") = "3.0" Then

            MsgBox("Panel s jednotlivými poznámkami lze skrývat a opětovně zobrazovat." & vbCrLf & _
                   "Stačí kliknout na fialový rám panelu")

            ' Starts with the side panel collapsed. KryptonGroup5_Click toggles it between this 20
            ' and 177.
            TableLayoutPanel20.ColumnStyles(0).Width = 20 ' třeba minimalizovat..

            ini.Write("General", "1stRun", "3.0")

        End If

#End Region

    End Sub

#Region "Hromadně aktivované podprogramy vkládání obrázků"

    ''' <summary>
    ''' Inserts the chosen picture by placing it on the clipboard and pasting it into rtBox, then
    ''' puts back what the clipboard held before. Each step has its own Try with an empty Catch, so
    ''' a failure in one step does not stop the later ones and nothing is reported.
    ''' </summary>
    Private Sub KryptonContextMenuImageSelect1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles KryptonContextMenuImageSelect1.SelectedIndexChanged
        Dim oClip As Object

        '---save any existing clipboard data---
        Try
            ' oClip stays Nothing if reading the clipboard fails.
            oClip = Clipboard.GetDataObject()
        Catch ex As Exception
        End Try

        '---copy image to clipboard---
        Try
            Clipboard.SetImage(ImageList1.Images(KryptonContextMenuImageSelect1.SelectedIndex))
            rtBox.Paste()
            Clipboard.Clear()
            ' Resetting to -1 lets the same picture be picked again as a new change of index.
            KryptonContextMenuImageSelect1.SelectedIndex = -1

        Catch ex As Exception
        End Try

        '---restore previous clipboard data---
        Try
            Clipboard.SetDataObject(oClip)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as the handler above, for the second image list and menu.
    ''' </summary>
    Private Sub KryptonContextMenuImageSelect2_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles KryptonContextMenuImageSelect2.SelectedIndexChanged
        Dim oClip As Object

        '---save any existing clipboard data---
        Try
            oClip = Clipboard.GetDataObject()
        Catch ex As Exception
        End Try

        '---copy image to clipboard---
        Try
            Clipboard.SetImage(ImageList2.Images(KryptonContextMenuImageSelect2.SelectedIndex))
            rtBox.Paste()
            Clipboard.Clear()
            KryptonContextMenuImageSelect2.SelectedIndex = -1

        Catch ex As Exception
        End Try

        '---restore previous clipboard data---
        Try
            Clipboard.SetDataObject(oClip)

        Catch ex As Exception
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Records the open note as the first jump-list entry and then starts the background worker on
    ''' Form1. The display name is folder\note.rtf built from the two combos, and the path is
    ''' otevřenáPoznámka. RunWorkerAsync throws if that worker is still busy.
    ''' </summary>
    Private Sub ZápisOblíbenéPoznámky(sender As System.Object, e As System.EventArgs)

        ' toho je tu zapotřebí pro použití JumpList

        ini.Write("JumpList", "Item1Name", cbSkupina.Text & "\" & cbPoznámka.Text & ".rtf")
        ini.Write("JumpList", "Item1Path", otevřenáPoznámka)

        Form1.bgwWriteJumpList.RunWorkerAsync()

    End Sub

#Region "Zobrazení názvu slož. a poznámek v combo"


    ''' <summary>
    ''' Choosing a folder in the list only sets the combo's text. The list is disabled while btnUlož
    ''' is enabled.
    ''' </summary>
    Private Sub KryptonListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles KryptonListBox1.SelectedIndexChanged

        cbSkupina.Text = KryptonListBox1.SelectedItem

    End Sub

    Private Sub KryptonListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles KryptonListBox2.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Clearing first means the combo's text changes even when the same note name is chosen again.
    ''' </summary>
    Private Sub KryptonListBox2_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles KryptonListBox2.SelectedValueChanged
        cbPoznámka.Text = ""
        cbPoznámka.Text = KryptonListBox2.SelectedItem

    End Sub
#End Region
#End Region

#Region "VIZUÁLNÍ A FUNKČNÍ IMPLEMENTACE TLAČÍTEK RIBONU"

    ''' <summary>
    ''' While btnUlož is enabled, the folder and note lists are locked so the current note cannot be
    ''' switched away from. They unlock when btnUlož is disabled.
    ''' </summary>
    Private Sub btnUlož_EnabledChanged(sender As System.Object, e As System.EventArgs) Handles btnUlož.EnabledChanged

        If btnUlož.Enabled = True Then
            KryptonListBox1.Enabled = False
            KryptonListBox2.Enabled = False
        Else
            KryptonListBox1.Enabled = True
            KryptonListBox2.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' KryptonButton23's width decides for all twenty buttons listed. Below 72 pixels their short
    ''' text is hidden, and from 72 up the trim goes back to the palette's inherited setting. A
    ''' width of 71 hides the labels; 72 shows them.
    ''' </summary>
    Private Sub KryptonButton23_SizeChanged(sender As System.Object, e As System.EventArgs) Handles KryptonButton23.SizeChanged

        If KryptonButton23.Size.Width < 72 Then ' pokud je šířka pod 72 - vypne popisek textu

            KryptonButton13.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton14.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton15.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton16.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide

            KryptonButton21.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton22.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton23.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton24.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton25.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide

            KryptonButton31.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton32.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton28.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton26.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton30.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonButton29.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide

            KryptonButton34.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonColorButton1.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide

            KryptonDropButton1.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonDropButton2.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide
            KryptonDropButton3.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Hide

        Else

            KryptonButton13.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton14.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton15.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton16.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit

            KryptonButton21.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton22.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton23.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton24.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton25.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit

            KryptonButton31.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton32.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton28.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton26.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton30.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonButton29.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit

            KryptonButton34.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonColorButton1.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit

            KryptonDropButton1.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonDropButton2.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
            KryptonDropButton3.StateCommon.Content.ShortText.Trim = PaletteTextTrim.Inherit
        End If

    End Sub

#End Region

#Region "Dovysvětlení üčelu tlačítka uložit poznámku"

    Private Sub KryptonGroup5_Click(sender As System.Object, e As System.EventArgs) Handles KryptonGroup5.Click


        ' Toggles the side column between 177 and 20. Any width other than 177, not only 20,
        ' switches it to 177.
        If TableLayoutPanel20.ColumnStyles(0).Width = 177 Then

            TableLayoutPanel20.ColumnStyles(0).Width = 20

        Else

            TableLayoutPanel20.ColumnStyles(0).Width = 177

        End If

    End Sub

#End Region

#Region "Implementace funkcí pro ikony ribbonu"

    ''' <summary>
    ''' These menu items reuse the ribbon buttons' click handlers with a new empty EventArgs, so
    ''' menu and ribbon run the same code.
    ''' </summary>
    Private Sub CCopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CCopyToolStripMenuItem.Click
        KryptonButton15_Click(sender, New System.EventArgs) ' nakopíruje
    End Sub

    Private Sub XCutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles XCutToolStripMenuItem.Click
        KryptonButton16_Click(sender, New System.EventArgs) ' vypustí
    End Sub

    Private Sub VPasteToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles VPasteToolStripMenuItem.Click
        KryptonButton14_Click(sender, New System.EventArgs) ' vloží
    End Sub

    Private Sub ZUndoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ZUndoToolStripMenuItem.Click
        KryptonButton22_Click(sender, New System.EventArgs) ' zpět
    End Sub

    Private Sub YRedoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YRedoToolStripMenuItem.Click
        KryptonButton24_Click(sender, New System.EventArgs) ' opakuje
    End Sub

    Private Sub BBoldToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BBoldToolStripMenuItem.Click
        KryptonButton23_Click(sender, New System.EventArgs) ' tučně
    End Sub

    Private Sub UUnderlineToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UUnderlineToolStripMenuItem.Click
        KryptonButton31_Click(sender, New System.EventArgs) ' podtrhnout
    End Sub

    Private Sub IItalicToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IItalicToolStripMenuItem.Click
        KryptonButton25_Click(sender, New System.EventArgs) ' kurzíva
    End Sub

    Private Sub PPrintToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PPrintToolStripMenuItem.Click
        KryptonButton34_Click(sender, New System.EventArgs) ' vytisknout
    End Sub

    Private Sub SSaveToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SSaveToolStripMenuItem.Click
        btnUlož_Click(sender, New System.EventArgs) ' uložit
    End Sub

    ''' <summary>
    ''' Selects the whole note directly, without a ribbon button.
    ''' </summary>
    Private Sub AAllToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AAllToolStripMenuItem.Click
        rtBox.SelectAll() ' vybrat vše
    End Sub

    ''' <summary>
    ''' Only sets the request. With KamPoUložení = Edit, ProcesUkládání asks the save question and
    ''' then replaces this editor with a new empty one.
    ''' </summary>
    Private Sub NNewToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles NNewToolStripMenuItem.Click
        Form1.KamPoUložení = "Edit"
        Form1.VyvolatUložení = True
    End Sub

    ''' <summary>
    ''' Same toggle as clicking the panel frame.
    ''' </summary>
    Private Sub SkrýtZobrazitPanelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SkrýtZobrazitPanelToolStripMenuItem.Click

        KryptonGroup5_Click(sender, New System.EventArgs)

    End Sub

    Private Sub MaxiMiniEditorToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxiMiniEditorToolStripMenuItem.Click

        ' Flipping Checked raises KryptonCheckButton1_CheckedChanged, which does the resizing.
        If KryptonCheckButton1.Checked = True Then
            KryptonCheckButton1.Checked = False
        Else
            KryptonCheckButton1.Checked = True
        End If

    End Sub

    Private Sub KryptonCheckButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles KryptonCheckButton1.CheckedChanged

        ' Unactivated copies only get a prompt that can open the program's web page, and the
        ' editor size stays as it is.
        If Form1.Aktivováno = False Then

            Dim msbtyp As MsgBoxResult = MsgBox("Tuto funkci nelze použít, protože tento program není aktivovaný." & vbCrLf & "Chcete přejít na web a provést aktivaci?", MsgBoxStyle.YesNo)

            ' otevře web stránky programu
            If msbtyp = MsgBoxResult.Yes Then
                Process.Start("http://notes-app.example/")
            End If

        Else

            ' zvětšuje a zmenšuje editor pokud je označně false
            If KryptonCheckButton1.Checked = True Then
                ' Enlarged: the editor group fills the form and KryptonGroup1 is undocked.
                Form1.GroupForm.Dock = DockStyle.Fill
                Form1.KryptonGroup1.Dock = DockStyle.None
            Else
                ' Normal size: KryptonGroup1 docks at the top again, and the editor group is
                ' anchored on all sides at the form's size minus 180 by 117. For example, a 1000
                ' by 700 form gives an 820 by 583 editor that then grows and shrinks with the
                ' form.
                Form1.KryptonGroup1.Dock = DockStyle.Top
                Form1.GroupForm.Dock = DockStyle.None
                Form1.GroupForm.Anchor = (AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right)
                Form1.GroupForm.Size = New Size(Form1.Width - 180, Form1.Height - 117)
            End If

        End If

    End Sub

#End Region

End Class
