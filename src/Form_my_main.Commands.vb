' Runs the note editor's commands: loading the note picked in the group and note combo boxes,
' saving it, formatting selected text, clipboard actions, inserting dates and printing. Fields of
' this control and flags on Form1 hold the shared state, including the open note's path, the
' unsaved flag and several guard flags. ZobrazováníNázvu and nověOtevřeno keep changes the code
' itself makes to the combos and text from counting as user edits. A selection change arms
' nověOtevřeno and the focus timer, and the note's RTF file is loaded. The TextChanged raised by
' that load shows the note's name instead of marking it unsaved. tmFocusToText then polls Form1's
' flags to give focus, start a requested save and keep the save buttons in step with the unsaved
' state.
Imports ComponentFactory.Krypton.Toolkit
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.IO
Imports System.Linq
Imports System.Security.Permissions
Partial Public Class Form_my_main
    Inherits System.Windows.Forms.UserControl



    Private Sub cbPoznámka_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbPoznámka.SelectedIndexChanged
        If ZobrazováníNázvu = False Then
            otevřenáPoznámka = apppath & "\" & My.User.Name & "\" & cbSkupina.Text & "\" & cbPoznámka.Text & ".rtf"
            rtBox.LoadFile(otevřenáPoznámka, RichTextBoxStreamType.RichText) 'Načtení Poznámky
            rtBox.Focus()
            Form1.NeuloženáPoznámka = False

        End If
        ZápisHistorie()
    End Sub

    ''' <summary>
    ''' One-shot start-up timer: it disables itself, reveals the two layout panels, focuses the
    ''' editor and hands over to tmFocusToText, which keeps running.
    ''' </summary>
    Private Sub tmLoad_Tick(sender As System.Object, e As System.EventArgs) Handles tmLoad.Tick
        tmLoad.Enabled = False
        rtBox.Focus()
        Form1.GiveFocus = False
        TableLayoutPanel1.Visible = True
        TableLayoutPanel6.Visible = True
        tmFocusToText.Enabled = True


    End Sub
    ''' <summary>
    ''' Puts a new line at the top of history.txt beside the executable, so the newest entry comes
    ''' first, and records the open path under Items/Last in the ini. A missing or unreadable file
    ''' starts an empty history. The text is read as Unicode and saved back as Unicode plain text
    ''' through a RichTextBox that is never shown.
    ''' </summary>
    Public Sub ZápisHistorie()
        Dim HistoryTextBox As New RichTextBox
        Dim LoadedData As String = ""

        Try
            HistoryTextBox.Text = IO.File.ReadAllText(My.Application.Info.DirectoryPath & "\history.txt", System.Text.Encoding.Unicode)
            LoadedData = HistoryTextBox.Text
        Catch ex As Exception
            HistoryTextBox.Text = ""
        End Try

        ini.Write("Items", "Last", otevřenáPoznámka)

        ' Example: with group Work and note Plan, the new first line is the current date and time,
        ' two spaces and Work\Plan.rtf, followed by all older entries.
        LoadedData = Now & "  " & cbSkupina.Text & "\" & cbPoznámka.Text & ".rtf" & vbNewLine & LoadedData
        HistoryTextBox.Text = LoadedData

        HistoryTextBox.SaveFile(My.Application.Info.DirectoryPath & "\history.txt", RichTextBoxStreamType.UnicodePlainText)

    End Sub

    ''' <summary>
    ''' Runs on every tick and polls Form1's flags. A focus request is used once and cleared, and
    ''' the editor is marked visible. A save request stops this timer before ProcesUkládání runs, so
    ''' no further ticks run until a combo change turns it on again. Both save buttons follow the
    ''' unsaved flag.
    ''' </summary>
    Private Sub tmFocusToText_Tick(sender As System.Object, e As System.EventArgs) Handles tmFocusToText.Tick
        If Form1.GiveFocus = True Then
            Form1.GiveFocus = False

            rtBox.Focus()
        End If

        Form1.VisibleEditor = True
        If Form1.VyvolatUložení = True Then
            tmFocusToText.Enabled = False
            ProcesUkládání()
        End If
        If Form1.NeuloženáPoznámka = False Then
            btnUlož.Enabled = False
            btnNeulož.Enabled = False

        Else
            btnUlož.Enabled = True
            btnNeulož.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Clipboard actions on the editor swallow any exception, so a paste or copy that fails simply
    ''' does nothing.
    ''' </summary>
    Private Sub KryptonButton14_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton14.Click
        'Vložit
        Try
            rtBox.Paste()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton15_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton15.Click
        'Kopírovat
        Try
            rtBox.Copy()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton16_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton16.Click
        'Vyjmout
        Try
            rtBox.Cut()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton13_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton13.Click
        'Smazat schránu
        Try

            ' Empties the system clipboard; the editor's text is untouched.
            My.Computer.Clipboard.Clear()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton22_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton22.Click
        'Krok zpět
        rtBox.Undo()
    End Sub

    Private Sub KryptonButton24_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton24.Click
        'Krok dopředu
        rtBox.Redo()
    End Sub

    ''' <summary>
    ''' Toggles bold on the selection: it is added when the selection isn't bold and removed when it
    ''' is. SelectionFont is Nothing when the selection mixes fonts, and then nothing changes.
    ''' </summary>
    Private Sub KryptonButton23_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton23.Click
        'Tučně
        Try
            If rtBox.SelectionFont IsNot Nothing Then
                Dim currentFont As System.Drawing.Font = rtBox.SelectionFont
                ' Example: Bold|Italic becomes Italic after And Not Bold; plain Italic becomes
                ' Bold|Italic through the Or below.
                Dim newFontStyle As System.Drawing.FontStyle = currentFont.Style And Not FontStyle.Bold
                ' Only bold is turned on or off; the selection keeps its italic and underline.
                If rtBox.SelectionFont.Bold = False Then
                    newFontStyle = currentFont.Style Or FontStyle.Bold
                End If
                rtBox.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
            End If
        Catch
            'nic
        End Try
    End Sub

    ''' <summary>
    ''' Same toggle as bold, applied to underline; a mixed selection is left as it is.
    ''' </summary>
    Private Sub KryptonButton31_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton31.Click
        'Podtrhnout
        Try
            If rtBox.SelectionFont IsNot Nothing Then
                Dim currentFont As System.Drawing.Font = rtBox.SelectionFont
                Dim newFontStyle As System.Drawing.FontStyle = currentFont.Style And Not FontStyle.Underline
                If rtBox.SelectionFont.Underline = False Then
                    newFontStyle = currentFont.Style Or FontStyle.Underline
                End If
                rtBox.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
            End If
        Catch ex As Exception
            'nic
        End Try
    End Sub

    ''' <summary>
    ''' Same toggle as bold, applied to italic; a font family that can't take the style throws, and
    ''' the exception is swallowed.
    ''' </summary>
    Private Sub KryptonButton25_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton25.Click
        'Kurzíva
        Try
            If rtBox.SelectionFont IsNot Nothing Then
                Dim currentFont As System.Drawing.Font = rtBox.SelectionFont
                Dim newFontStyle As System.Drawing.FontStyle = currentFont.Style And Not FontStyle.Italic
                If rtBox.SelectionFont.Italic = False Then
                    newFontStyle = currentFont.Style Or FontStyle.Italic
                End If
                rtBox.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
            End If
        Catch ex As Exception
            'nic
        End Try
    End Sub

    ''' <summary>
    ''' Alignment applies to every paragraph the selection touches.
    ''' </summary>
    Private Sub KryptonButton32_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton32.Click
        'Zarovnání vlevo
        rtBox.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub KryptonButton26_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton26.Click
        'Zarovnání vpravo
        rtBox.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub KryptonButton28_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton28.Click
        'Zarovnání na střed
        rtBox.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    ''' <summary>
    ''' The chosen font replaces the selection's family, size and style together; Cancel leaves the
    ''' selection unchanged.
    ''' </summary>
    Private Sub KryptonButton21_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton21.Click
        'Fonty
        Dim result As DialogResult = FontDialog1.ShowDialog()

        'Pokud uživatel potvrdí
        If result = DialogResult.OK Then
            'Změní vybraný text na vybrané přísmo
            rtBox.SelectionFont = FontDialog1.Font
        End If

    End Sub

    ''' <summary>
    ''' Applies the picked colour only after a drop-down has armed změnabarvy, and each call disarms
    ''' it, so one drop-down allows one change. When Form1 reports the program as not activated, no
    ''' colour is applied and the user is offered the activation website.
    ''' </summary>
    Private Sub KryptonColorButton1_SelectedColorChanged(sender As System.Object, e As ComponentFactory.Krypton.Toolkit.ColorEventArgs) Handles KryptonColorButton1.SelectedColorChanged

        'Barvy
        If změnabarvy = True Then
            If Form1.Aktivováno = False Then
                If MsgBox("Tuto funkci nelze použít, protože tento program není aktivovaný." & vbNewLine & _
                       "Chcete přejít na web a provést aktivaci?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Process.Start("http://notes-app.example/")
                End If
                změnabarvy = False
                Exit Sub
            End If
            rtBox.SelectionColor = KryptonColorButton1.SelectedColor
            změnabarvy = False
        Else
            změnabarvy = False
        End If
    End Sub

    ''' <summary>
    ''' The colour is reset to WhiteSmoke before the flag is armed. If that assignment raises
    ''' SelectedColorChanged, the flag is still False and nothing is applied to the text.
    ''' </summary>
    Private Sub KryptonColorButton1_DropDown(sender As System.Object, e As ComponentFactory.Krypton.Toolkit.ContextPositionMenuArgs) Handles KryptonColorButton1.DropDown
        If změnabarvy = False Then
            KryptonColorButton1.SelectedColor = Color.WhiteSmoke
            změnabarvy = True
        End If

    End Sub

    ''' <summary>
    ''' Grows the selection by one point. The new font takes the control's own family and a regular
    ''' style. A mixed selection has a SelectionFont of Nothing, which throws here, and the handler
    ''' then falls back to size 9.
    ''' </summary>
    Private Sub KryptonButton30_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton30.Click
        Try
            rtBox.SelectionFont = New System.Drawing.Font(rtBox.Font.FontFamily, rtBox.SelectionFont.Size + 1)
        Catch ex As Exception
            MsgBox("Limit písma překročen. Velikost byla nastavena na výchozí hodnotu.")
            rtBox.SelectionFont = New System.Drawing.Font(rtBox.Font.FontFamily, 9)
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks the selection by one point. At size 1 the next step asks for size 0, which the Font
    ''' constructor rejects, so the selection is reset to 9.
    ''' </summary>
    Private Sub KryptonButton29_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton29.Click
        Try
            rtBox.SelectionFont = New System.Drawing.Font(rtBox.Font.FontFamily, rtBox.SelectionFont.Size - 1)
        Catch ex As Exception
            MsgBox("Limit písma překročen. Velikost byla nastavena na výchozí hodnotu.")
            rtBox.SelectionFont = New System.Drawing.Font(rtBox.Font.FontFamily, 9)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the spinner's size to the selection, except while rtBox_MouseUp is setting the
    ''' spinner to match the selection.
    ''' </summary>
    Private Sub KryptonNumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles KryptonNumericUpDown1.ValueChanged
        If zobrazeníVelikosti = False Then
            rtBox.SelectionFont = New System.Drawing.Font(rtBox.Font.FontFamily, KryptonNumericUpDown1.Value)
        End If
    End Sub

    ''' <summary>
    ''' Shows the selection's size in the spinner while zobrazeníVelikosti is True. Reading fails
    ''' when mixed fonts give Nothing or the size is outside the spinner's range. The flag is then
    ''' still True when 9 is shown, so that value doesn't reach the text.
    ''' </summary>
    Private Sub rtBox_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles rtBox.MouseUp
        Try
            zobrazeníVelikosti = True
            KryptonNumericUpDown1.Value = rtBox.SelectionFont.Size
            zobrazeníVelikosti = False
        Catch ex As Exception
            KryptonNumericUpDown1.Value = 9
            zobrazeníVelikosti = False
        End Try


    End Sub

    ''' <summary>
    ''' Opens page setup with the margins loaded from the ini. On OK, each margin is divided by
    ''' 0.394 and stored under PrintSet. Example: the default 20 gives 20 × 0.394 = 7.88, which the
    ''' integer margin holds as 8, and OK writes 8 / 0.394 ≈ 20.3.
    ''' </summary>
    Private Sub KryptonContextMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles KryptonContextMenuItem1.Click
        PageSetupDialog1.Document = Me.PrintDocument1
        PrintLoadMargin()
        If PageSetupDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ini.Write("PrintSet", "L", PageSetupDialog1.PageSettings.Margins.Left / 0.394)
            ini.Write("PrintSet", "R", PageSetupDialog1.PageSettings.Margins.Right / 0.394)
            ini.Write("PrintSet", "T", PageSetupDialog1.PageSettings.Margins.Top / 0.394)
            ini.Write("PrintSet", "B", PageSetupDialog1.PageSettings.Margins.Bottom / 0.394)
        End If
    End Sub

    ''' <summary>
    ''' Loads the four margins from PrintSet, using 20 for any missing key.
    ''' </summary>
    Sub PrintLoadMargin()
        PageSetupDialog1.Document = Me.PrintDocument1
        ' Multiplying by 0.394 undoes the division on saving, so confirming the dialog again keeps
        ' the margins it stored.
        PageSetupDialog1.PageSettings.Margins.Left = ini.ReadInteger("PrintSet", "L", 20) * 0.394
        PageSetupDialog1.PageSettings.Margins.Right = ini.ReadInteger("PrintSet", "R", 20) * 0.394
        PageSetupDialog1.PageSettings.Margins.Top = ini.ReadInteger("PrintSet", "T", 20) * 0.394
        PageSetupDialog1.PageSettings.Margins.Bottom = ini.ReadInteger("PrintSet", "B", 20) * 0.394
    End Sub

    ''' <summary>
    ''' Print preview takes its margins from the same PrintSet values but divides them by 2.666.
    ''' With the default 20 that gives about 7.50, held as 8.
    ''' </summary>
    Private Sub KryptonContextMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles KryptonContextMenuItem2.Click
        PrintPreviewDialog1.Document = Me.PrintDocument1
        PageSetupDialog1.Document = Me.PrintDocument1
        PageSetupDialog1.PageSettings.Margins.Left = ini.ReadInteger("PrintSet", "L", 20) / 2.666
        PageSetupDialog1.PageSettings.Margins.Right = ini.ReadInteger("PrintSet", "R", 20) / 2.666
        PageSetupDialog1.PageSettings.Margins.Top = ini.ReadInteger("PrintSet", "T", 20) / 2.666
        PageSetupDialog1.PageSettings.Margins.Bottom = ini.ReadInteger("PrintSet", "B", 20) / 2.666
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Printing is refused when the program isn't activated, with the same offer as the colour
    ''' button. Otherwise the margins are set as for the preview, and the document prints only when
    ''' the print dialog returns OK.
    ''' </summary>
    Private Sub KryptonButton34_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton34.Click
        If Form1.Aktivováno = False Then
            If MsgBox("Tuto funkci nelze použít, protože tento program není aktivovaný." & vbNewLine & _
                   "Chcete přejít na web a provést aktivaci?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Process.Start("http://notes-app.example/")
            End If
            Exit Sub
        End If

        PrintDialog1.Document = Me.PrintDocument1
        PageSetupDialog1.Document = Me.PrintDocument1
        PageSetupDialog1.PageSettings.Margins.Left = ini.ReadInteger("PrintSet", "L", 20) / 2.666
        PageSetupDialog1.PageSettings.Margins.Right = ini.ReadInteger("PrintSet", "R", 20) / 2.666
        PageSetupDialog1.PageSettings.Margins.Top = ini.ReadInteger("PrintSet", "T", 20) / 2.666
        PageSetupDialog1.PageSettings.Margins.Bottom = ini.ReadInteger("PrintSet", "B", 20) / 2.666
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDocument1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Prints one page starting at character checkPrint. rtBox.Print returns the position to
    ''' continue from, and another page is requested while that position is still below the text
    ''' length.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As System.Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        checkPrint = rtBox.Print(checkPrint, rtBox.TextLength, e)
        ' Check for more pages
        If checkPrint < rtBox.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False

        End If
    End Sub

    ''' <summary>
    ''' Each job, preview or print, starts from the first character. checkPrint is a field, so
    ''' without this reset a second job would begin where the previous one ended.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(sender As System.Object, e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub

    ''' <summary>
    ''' Inserts go through SendKeys as typed keystrokes, so the editor must have focus first. The
    ''' value is padded with spaces and formatted by the current culture.
    ''' </summary>
    Private Sub cmiVložitDatumČas_Click(sender As System.Object, e As System.EventArgs) Handles cmiVložitDatumČas.Click
        rtBox.Focus()
        My.Computer.Keyboard.SendKeys(" " & Now & " ")
    End Sub

    Private Sub cmiVložitCas_Click(sender As System.Object, e As System.EventArgs) Handles cmiVložitCas.Click
        rtBox.Focus()
        My.Computer.Keyboard.SendKeys(" " & TimeOfDay & " ")
    End Sub

    Private Sub cmiVložitDatum_Click(sender As System.Object, e As System.EventArgs) Handles cmiVložitDatum.Click
        rtBox.Focus()
        ' VB's string conversion leaves out the midnight time of the Date value, so only the date
        ' is typed.
        My.Computer.Keyboard.SendKeys(" " & My.Computer.Clock.LocalTime.Date & " ")
    End Sub

    ''' <summary>
    ''' Puts the caret at the very start and types the current date and time, then three Enters (~
    ''' in SendKeys). Two {UP} keys then move the caret to the empty line just below the header.
    ''' </summary>
    Private Sub cmiVložitZáhlaví_Click(sender As System.Object, e As System.EventArgs) Handles cmiVložitZáhlaví.Click
        rtBox.Select(0, 0)
        rtBox.Focus()
        My.Computer.Keyboard.SendKeys(Now & "~~~{UP}{UP}")
    End Sub

    ''' <summary>
    ''' Empty text counts as saved. The first change after a selection (nověOtevřeno) is the load
    ''' itself, so it shows the note's name instead of marking it unsaved. Every later change marks
    ''' the note unsaved and enables both save buttons.
    ''' </summary>
    Private Sub rtBox_TextChanged(sender As System.Object, e As System.EventArgs) Handles rtBox.TextChanged
        If rtBox.Text = "" Then
            Form1.NeuloženáPoznámka = False
            Exit Sub
        End If
        If nověOtevřeno = True Then
            nověOtevřeno = False
            ZobrazitNázev()
        Else
            Form1.NeuloženáPoznámka = True
            btnUlož.Enabled = True
            btnNeulož.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Shows the open note in lblPoznámka while ZobrazováníNázvu is set, so combo text written here
    ''' neither reloads a note nor prompts to save. With no path the note is new. With a path and an
    ''' empty note combo, the group and name are parsed from the path's last two separators.
    ''' Otherwise the label is built from the combos.
    ''' </summary>
    Public Sub ZobrazitNázev()
        ZobrazováníNázvu = True
        If otevřenáPoznámka = "" Then
            lblPoznámka.Text = "Nová neuložená poznámka"
        Else
            If cbPoznámka.Text = "" Then
                Dim naStran As Integer = 0
                Dim posledniNStran As Integer = 0
                ' Tracks the positions of the last two separators, either slash. Example:
                ' C:\a\Grp\Note.rtf ends with posledniNStran = 4 and naStran = 8.
                For i = 0 To otevřenáPoznámka.Length - 1
                    If otevřenáPoznámka.Substring(i, 1) = "\" Or otevřenáPoznámka.Substring(i, 1) = "/" Then
                        posledniNStran = naStran
                        naStran = i
                    End If
                Next
                ' The group is the text between the two separators: removing 5 characters leaves
                ' Grp\Note.rtf, and its first 8 - 4 - 1 = 3 characters are Grp.
                Dim jmnPoz$ = otevřenáPoznámka.Remove(0, posledniNStran + 1)
                jmnPoz = jmnPoz.Substring(0, naStran - posledniNStran - 1)
                cbSkupina.Text = jmnPoz

                ' The file name follows the group and its separator, and dropping its last four
                ' characters removes .rtf, which gives Note.
                jmnPoz = otevřenáPoznámka.Remove(0, posledniNStran + 1).Remove(0, naStran - posledniNStran)
                jmnPoz = jmnPoz.Remove(jmnPoz.Length - 4, 4)
                cbPoznámka.Text = jmnPoz


                Dim zobrazeníProblému As String = ""
                Try
                    zobrazeníProblému = otevřenáPoznámka.Remove(0, posledniNStran + 1)
                Catch ex As Exception
                    'obsahem je pouze autosave.txt
                End Try

                ' The label shows the last two path parts, Grp\Note.rtf in the example; when the
                ' group combo is left empty, the whole path is shown as an external file instead.
                lblPoznámka.Text = zobrazeníProblému
                If cbSkupina.Text = "" Then
                    lblPoznámka.Text = "Externí soubor: " & otevřenáPoznámka
                End If

            Else
                lblPoznámka.Text = cbSkupina.Text & "\" & cbPoznámka.Text & ".rtf"
            End If

        End If
        ZobrazováníNázvu = False
    End Sub


    ''' <summary>
    ''' Handles a selection change in either combo: it offers to save unsaved edits, then arms
    ''' nověOtevřeno so the load's TextChanged isn't counted as an edit, and restarts the focus
    ''' timer.
    ''' </summary>
    Private Sub cbSkupina_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles cbSkupina.SelectedValueChanged, cbPoznámka.SelectedValueChanged
        If ZobrazováníNázvu = False Then
            ' Yes saves the note, a new one under a name it asks for, as the save button does.
            ' Declining clears the unsaved flag, so the note that is about to load starts out
            ' clean.
            If Form1.NeuloženáPoznámka = True Then
                If MsgBox("Máte neuloženou poznámku. Chcete jí uložit?", MsgBoxStyle.YesNo, "Neuložená poznámka") = MsgBoxResult.Yes Then
                    uložit = True
                    btnUlož_Click(sender, New System.EventArgs)
                Else
                    uložit = False
                    Form1.NeuloženáPoznámka = False
                End If
            End If
            nověOtevřeno = True
            tmFocusToText.Enabled = True


        End If
    End Sub

    ''' <summary>
    ''' Also called from the combo handler when the user agrees to save before switching notes.
    ''' </summary>
    Private Sub btnUlož_Click(sender As System.Object, e As System.EventArgs) Handles btnUlož.Click
        ProcesUkládáníV()
        Form1.NeuloženáPoznámka = False
    End Sub

    ''' <summary>
    ''' Discards the current editor: this control is disposed, and a new Form_my_main fills Form1's
    ''' group panel. Form1's unsaved, save-request and save flags are cleared, so the new editor
    ''' starts with nothing pending.
    ''' </summary>
    Private Sub btnNeulož_Click(sender As System.Object, e As System.EventArgs) Handles btnNeulož.Click
        Me.Dispose()
        Form1.VisibleEditor = False

        Dim ctrl As UserControl = New Form_my_main
        Form1.NeuloženáPoznámka = False

        ctrl.Dock = DockStyle.Fill
        Form1.GroupForm.Panel.Controls.Add(ctrl)

        Form1.NeuloženáPoznámka = False
        Form1.VyvolatUložení = False
        Form1.Uložit = False
    End Sub

    ''' <summary>
    ''' Saves only when the note is marked unsaved. A note that has a path is written back as RTF. A
    ''' new note is saved to the Nezařazeno folder under a name the user gives, and that path
    ''' becomes the open note. A failed write only shows a message, and the name display is
    ''' refreshed in every case.
    ''' </summary>
    Sub ProcesUkládáníV()
        If Form1.NeuloženáPoznámka = True Then
            If otevřenáPoznámka <> "" Then 'ukládání se zavřenou poznámkou, aby mohla být otevřena
                Try
                    rtBox.SaveFile(otevřenáPoznámka, RichTextBoxStreamType.RichText)
                Catch ex As Exception
                    MsgBox("Selhalo ukládání poznámky")
                End Try
            Else
                Dim jmnApom$ = ""
                Dim správnéPožadavky As Boolean
                ' Asks again until the name is non-empty, not already used in Nezařazeno and free
                ' of forbidden characters; Cancel returns an empty name and so also asks again.
                Do
                    jmnApom = ""
                    jmnApom = InputBox("Zadejte název nově uložené poznámky." & vbNewLine & _
                                    "(Bude uložena do složky ""Nezařazené"")", "Uložení poznámky")

                    If My.Computer.FileSystem.FileExists(apppath & "\" & My.User.Name & "\Nezařazeno\" & jmnApom & ".rtf") Then
                        MsgBox("Poznámka s tímto názvem již existuje, zadejte prosím jiný název")

                        správnéPožadavky = False
                    ElseIf jmnApom = "" Then
                        MsgBox("Neplatný název. Zadejte prosím jiný")

                        správnéPožadavky = False
                    Else
                        správnéPožadavky = True
                        ' Each forbidden character found shows its own message, and any one of
                        ' them sends the loop round again.
                        For i = 0 To jmnApom.Length - 1
                            If jmnApom(i) = "/" Or jmnApom(i) = "\" Or jmnApom(i) = ":" Or jmnApom(i) = "?" Or jmnApom(i) = """" Or jmnApom(i) = ">" Or jmnApom(i) = "<" Or jmnApom(i) = "|" Or (jmnApom(i)) = "*" Then
                                MsgBox("Pro názvy nelze použít nepovolené znaky: " & Chr(92) & " / : ? " & Chr(34) & " < > | *")
                                správnéPožadavky = False
                            End If
                        Next

                    End If


                Loop While správnéPožadavky = False
                ' CreateDirectory does nothing when the folder already exists.
                My.Computer.FileSystem.CreateDirectory(apppath & "\" & My.User.Name & "\Nezařazeno\")
                otevřenáPoznámka = apppath & "\" & My.User.Name & "\Nezařazeno\" & jmnApom & ".rtf"

                Try
                    rtBox.SaveFile(otevřenáPoznámka, RichTextBoxStreamType.RichText)
                Catch ex As Exception
                    MsgBox("Selhalo ukládání poznámky")
                End Try
            End If
        End If
        ZobrazitNázev()
    End Sub


End Class
