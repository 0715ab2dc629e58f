''' <summary>
''' The note editor (Form_my_main) as the main window hosts it. Note texts keep to
''' Windows-1252 letters: Mono's RichTextBox writes other Czech letters into RTF wrongly.
''' </summary>
Public Class EditorTests
    Inherits TestBase

    ''' <summary>
    ''' The question the tests expect when an unsaved note is about to be left. It is compared
    ''' exactly, so the wording here has to match the editor's message character for character.
    ''' </summary>
    Private Const Otázka As String = "Máte neuloženou poznámku. Chcete jí uložit?"
    ''' <summary>
    ''' The message expected whenever a feature that needs activation is used, such as a colour
    ''' pick, printing or the maxi/mini editor. The two lines are joined with vbCrLf, exactly as
    ''' they are compared.
    ''' </summary>
    Private Const Neaktivováno As String = "Tuto funkci nelze použít, protože tento program není aktivovaný." & vbCrLf & "Chcete přejít na web a provést aktivaci?"
    ''' <summary>
    ''' The main window of the running test. NovýEditor or the test itself sets it, and Načtený and
    ''' Neuloženo read it, so they work only after it is set.
    ''' </summary>
    Private okno As Form1

    ''' <summary>Starts the program, opens the editor with its menu button and waits for its timers.</summary>
    Private Function NovýEditor() As Form_my_main
        ' Marking the first run as done keeps the first-run hint from appearing.
        ' FirstRunHintCollapses… shows that this hint is added to Dialogy.Zprávy, which would
        ' break the tests that compare the whole message list.
        ZapsatIni("General", "1stRun", "3.0")
        okno = Spustit()
        ' KryptonCheckButton5 brings up the editor page. NoteGivenOnTheCommandLine checks that
        ' this same button is checked once the editor is shown.
        okno.KryptonCheckButton5.PerformClick()
        Return Načtený()
    End Function

    Private Function Načtený() As Form_my_main
        Dim strana = Stránka(Of Form_my_main)(okno)
        ' An enabled tmFocusToText is the test's sign that the editor has finished loading. The
        ' save-failure test also expects it to be enabled again after a failed leave.
        WaitFor(Function() strana.tmFocusToText.Enabled)
        Return strana
    End Function

    Private Shared Sub Otevřít(editor As Form_my_main, skupina As String, název As String)
        editor.KryptonListBox1.SelectedItem = skupina
        editor.KryptonListBox2.SelectedItem = název
    End Sub

    ''' <summary>Types at the end of the text (Mono's box ends a loaded note with a line break).</summary>
    Private Shared Sub Napsat(editor As Form_my_main, text As String)
        ' The caret goes to the length of the trimmed text, so typing lands before the trailing
        ' line break. For example, with the loaded "mléko" plus a break, it goes at 5, and " a
        ' sýr" gives "mléko a sýr".
        editor.rtBox.Select(editor.rtBox.Text.TrimEnd().Length, 0)
        editor.rtBox.SelectedText = text
    End Sub

    ''' <summary>A shortcut key pressed in the editor box, as the window passes it to the menu.</summary>
    Private Shared Sub Klávesa(editor As Form_my_main, klávesy As Keys)
        ' &H100 is the Windows key-down message. WParam carries only the key code, because KeyCode
        ' strips the modifiers (Control Or X leaves X). The full combination is passed separately
        ' as keyData.
        Dim zpráva As New Message With {.Msg = &H100, .HWnd = editor.rtBox.Handle, .WParam = New IntPtr(CInt(klávesy And Keys.KeyCode))}
        ' ProcessCmdKey is protected, so it is called through reflection. Starting at rtBox lets
        ' the default Control implementation hand the key up through the box's parents to the
        ' editor's shortcut handling.
        GetType(Control).GetMethod("ProcessCmdKey", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(editor.rtBox, {zpráva, klávesy})
    End Sub

    Private Function Neuloženo() As Boolean
        ' The unsaved flag lives on the main window, not on the editor. Because of that, it can
        ' still be read after the editor is replaced, as in the discard test.
        Return okno.NeuloženáPoznámka
    End Function

    ' ---- the editor's tasks ----

    <Test>
    Public Sub GroupsListTheirNotesAndAChosenNoteLoads()
        Poznámka("Práce", "nákup", "mléko a chléb")
        Poznámka("Doma", "úklid", "okna")
        Dim editor = NovýEditor()
        Assert.That(editor.TableLayoutPanel1.Visible And editor.TableLayoutPanel6.Visible, [Is].True, "ribbon and side panel shown")
        Assert.That(editor.KryptonListBox1.Items, [Is].EquivalentTo({"Práce", "Doma"}))
        Otevřít(editor, "Práce", "nákup")
        Assert.That(editor.KryptonListBox2.Items, [Is].EqualTo({"nákup"}))
        Assert.That(editor.rtBox.Text.TrimEnd(), [Is].EqualTo("mléko a chléb"))
        ' The label shows the note's path relative to the notes folder, written as group\name.rtf.
        Assert.That(editor.lblPoznámka.Text, [Is].EqualTo("Práce\nákup.rtf"))
        Assert.That(Neuloženo(), [Is].False)
        ' Opening a note stores its full path as Items/Last. It also adds the same relative path
        ' to history.txt, which is read as UTF-16 and where the entry is preceded by two spaces.
        Assert.That(Ini("Items", "Last"), Does.EndWith("\Práce\nákup.rtf"))
        Assert.That(File.Exists(Ini("Items", "Last")), [Is].True)
        StringAssert.Contains("  Práce\nákup.rtf", File.ReadAllText(Path.Combine(Složka, "history.txt"), Text.Encoding.Unicode))
    End Sub

    <Test>
    Public Sub TypingMarksTheNoteUnsavedAndSaveWritesItsFile()
        Dim cesta = Poznámka("Práce", "nákup", "mléko")
        Dim editor = NovýEditor()
        Otevřít(editor, "Práce", "nákup")
        Napsat(editor, " a čerstvý sýr")
        Assert.That(Neuloženo(), [Is].True)
        Assert.That(editor.btnUlož.Enabled And editor.btnNeulož.Enabled, [Is].True)
        ' While the note is unsaved, both lists are disabled, so no other note can be picked.
        Assert.That(editor.KryptonListBox1.Enabled Or editor.KryptonListBox2.Enabled, [Is].False, "lists locked")
        editor.btnUlož.PerformClick()
        Assert.That(Obsah(cesta), [Is].EqualTo("mléko a čerstvý sýr"))
        Assert.That(Neuloženo(), [Is].False)
        ' The re-enabling is waited for instead of asserted at once, because the test lets it
        ' happen after the click has returned.
        WaitFor(Function() Not editor.btnUlož.Enabled AndAlso editor.KryptonListBox1.Enabled)
    End Sub

    <Test>
    Public Sub DiscardPutsAnEmptyEditorInItsPlace()
        Dim cesta = Poznámka("Práce", "nákup", "mléko")
        Dim editor = NovýEditor()
        Otevřít(editor, "Práce", "nákup")
        Napsat(editor, " a sýr")
        ' Discarding replaces the editor with a new Form_my_main. Načtený fetches that new form
        ' once it has loaded, and the old one is expected to be disposed.
        editor.btnNeulož.PerformClick()
        Dim nový = Načtený()
        Assert.That(editor.IsDisposed And nový IsNot editor, [Is].True)
        Assert.That(nový.rtBox.Text, [Is].Empty)
        Assert.That(nový.lblPoznámka.Text, [Is].EqualTo("Nová neuložená poznámka"))
        Assert.That(Neuloženo(), [Is].False)
        Assert.That(Obsah(cesta), [Is].EqualTo("mléko"))
    End Sub

    <Test>
    Public Sub LeavingThroughAPageButtonAsksAndYesSaves()
        Dim cesta = Poznámka("Práce", "nákup", "mléko")
        Dim editor = NovýEditor()
        Otevřít(editor, "Práce", "nákup")
        Napsat(editor, " a sýr")
        ' The answer is queued before the click, because the question is shown while the click is
        ' still being handled.
        Dialogy.Answer("Yes")
        okno.KryptonCheckButton1.PerformClick()
        ' KryptonCheckButton1 leads to the Home page. Getting Form_Home here confirms the switch
        ' before the assertions run.
        Stránka(Of Form_Home)(okno)
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({Otázka}))
        Assert.That(Obsah(cesta), [Is].EqualTo("mléko a sýr"))
        Assert.That(editor.IsDisposed And Not okno.VisibleEditor, [Is].True)
    End Sub

    <Test>
    Public Sub FormattingButtonsChangeTheSelection()
        Dim cesta = Poznámka("Práce", "nákup", "jedna dva")
        Dim editor = NovýEditor()
        Otevřít(editor, "Práce", "nákup")
        ' Selects "jedna", the first five characters, which the formatting buttons then act on.
        editor.rtBox.Select(0, 5)
        ' Selecting with the mouse only shows the size; formatting alone makes the note unsaved.
        GetType(Control).GetMethod("OnMouseUp", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(editor.rtBox, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
        Assert.That(Neuloženo(), [Is].False)
        editor.KryptonButton23.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Bold, [Is].True)
        Assert.That(Neuloženo(), [Is].True)
        editor.KryptonButton28.PerformClick()
        editor.btnUlož.PerformClick()
        Dim rtf As String = File.ReadAllText(cesta)
        ' \b and \qc are the RTF control words for bold and centred text, so the saved file keeps
        ' both formats.
        StringAssert.Contains("\b jedna", rtf)
        StringAssert.Contains("\qc", rtf)
        ' KryptonButton31 turns underline on and KryptonButton25 turns italic on.
        editor.KryptonButton31.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Underline, [Is].True)
        editor.KryptonButton25.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Italic, [Is].True)
        For Each zarovnání In {editor.KryptonButton26, editor.KryptonButton28, editor.KryptonButton32}
            zarovnání.PerformClick()
            ' The nested If maps each button to its alignment: 26 is right, 28 is centre and 32 is
            ' left.
            Assert.That(editor.rtBox.SelectionAlignment, [Is].EqualTo(If(zarovnání Is editor.KryptonButton26, HorizontalAlignment.Right, If(zarovnání Is editor.KryptonButton28, HorizontalAlignment.Center, HorizontalAlignment.Left))))
        Next
        ' The font is set in the dialog beforehand and "OK" is queued, so KryptonButton21 applies
        ' that font as if it had been chosen.
        editor.FontDialog1.Font = New Font(FontFamily.GenericSerif, 14)
        Dialogy.Answer("OK")
        editor.KryptonButton21.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Name, [Is].EqualTo(editor.FontDialog1.Font.Name))
        Assert.That(editor.rtBox.SelectionFont.Size, [Is].EqualTo(14))
        ' KryptonButton30 grows the size by one (14 to 15). Each click of KryptonButton29 shrinks
        ' it by one, so two clicks give 15 to 13.
        editor.KryptonButton30.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Size, [Is].EqualTo(15))
        editor.KryptonButton29.PerformClick()
        editor.KryptonButton29.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Size, [Is].EqualTo(13))
        editor.KryptonNumericUpDown1.Value = 20
        Assert.That(editor.rtBox.SelectionFont.Size, [Is].EqualTo(20))
        ' A colour pick shows the activation message, and the selection keeps its colour.
        editor.KryptonColorButton1.PickColor(Color.Red)
        Assert.That(Dialogy.Zprávy.Last(), [Is].EqualTo(Neaktivováno))
        Assert.That(editor.rtBox.SelectionColor.ToArgb(), [Is].Not.EqualTo(Color.Red.ToArgb()))
    End Sub

    <Test>
    Public Sub ClipboardAndStepsWorkFromButtonsAndShortcutKeys()
        ' Mono's box ends a pasted text with a line break (compared without it), and its undo hangs
        ' after a redo: the second undo and redo are done in a new editor.
        Dim editor = NovýEditor()
        ' Joins the box text and the clipboard text with "|", so that one assertion checks both
        ' after each step.
        Dim stav = Function() editor.rtBox.Text.TrimEnd() & "|" & Clipboard.GetText().TrimEnd()
        ' Each round swaps between button and shortcut. Round 1 cuts with button 16, undoes with
        ' Ctrl+Z and redoes with button 24. Round 2 cuts with Ctrl+X, undoes with button 22 and
        ' redoes with Ctrl+Y.
        For Each kolo In {1, 2}
            Napsat(editor, "jedna dva")
            editor.rtBox.Select(0, 5)
            If kolo = 1 Then editor.KryptonButton16.PerformClick() Else Klávesa(editor, Keys.Control Or Keys.X)
            ' Cutting the five selected characters of "jedna dva" leaves " dva" in the box and
            ' puts "jedna" on the clipboard.
            Assert.That(stav(), [Is].EqualTo(" dva|jedna"), "cut")
            If kolo = 1 Then Klávesa(editor, Keys.Control Or Keys.Z) Else editor.KryptonButton22.PerformClick()
            Assert.That(stav(), [Is].EqualTo("jedna dva|jedna"), "undo")
            If kolo = 1 Then editor.KryptonButton24.PerformClick() Else Klávesa(editor, Keys.Control Or Keys.Y)
            Assert.That(stav(), [Is].EqualTo(" dva|jedna"), "redo")
            If kolo = 1 Then
                editor.rtBox.Select(editor.rtBox.TextLength, 0)
                Klávesa(editor, Keys.Control Or Keys.V)
                ' Pasting at the end appends the clipboard's "jedna" to " dva".
                Assert.That(stav(), [Is].EqualTo(" dvajedna|jedna"))
                Klávesa(editor, Keys.Control Or Keys.A)
                Assert.That(editor.rtBox.SelectionLength, [Is].EqualTo(editor.rtBox.TextLength))
                Klávesa(editor, Keys.Control Or Keys.C)
                Assert.That(stav(), [Is].EqualTo(" dvajedna| dvajedna"))
                ' KryptonButton13 empties the clipboard.
                editor.KryptonButton13.PerformClick()
                Assert.That(Clipboard.ContainsText(), [Is].False)
                ' The editor is discarded and reloaded, so round 2 runs in a fresh editor.
                editor.btnNeulož.PerformClick()
                editor = Načtený()
            End If
        Next
        ' After round 2 the box holds " dva" and the clipboard holds "jedna". Button 15 copies
        ' "dva" (characters 1 to 3), then button 14 pastes it at position 0, which gives "dva
        ' dva".
        editor.rtBox.Select(1, 3)
        editor.KryptonButton15.PerformClick()
        editor.rtBox.Select(0, 0)
        editor.KryptonButton14.PerformClick()
        Assert.That(stav(), [Is].EqualTo("dva dva|dva"))
    End Sub

    <Test>
    Public Sub DateTimeAndHeaderAreTypedIntoTheNote()
        Dim editor = NovýEditor()
        Napsat(editor, "text")
        ' Puts the caret at the end, clicks the menu item and returns only the text that was
        ' added.
        Dim vložit = Function(položka As ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem) As String
                         Dim dosud As Integer = editor.rtBox.TextLength
                         editor.rtBox.Select(dosud, 0)
                         položka.PerformClick()
                         Return editor.rtBox.Text.Substring(dosud)
                     End Function
        ' The date is inserted with a space on each side. It is compared with Today converted to
        ' text in the test's culture.
        Assert.That(vložit(editor.cmiVložitDatum), [Is].EqualTo(" " & Today & " "))
        Dim čas = vložit(editor.cmiVložitCas)
        Assert.That(čas, Does.StartWith(" ").And.EndWith(" "))
        ' Only the time of day is compared, with a 5-second tolerance for the clock moving on.
        Assert.That(CDate(čas).TimeOfDay, [Is].EqualTo(Now.TimeOfDay).Within(TimeSpan.FromSeconds(5)))
        Assert.That(CDate(vložit(editor.cmiVložitDatumČas)), [Is].EqualTo(Now).Within(TimeSpan.FromSeconds(5)))
        Dim dosavadní = editor.rtBox.Text
        editor.cmiVložitZáhlaví.PerformClick()
        ' The header puts the date and time on the first line, then three line breaks, then the
        ' old text. Split on LF gives date, "", "", and then the old lines, and joining everything
        ' after the first line gives vbLf & vbLf & old text.
        Dim řádky = editor.rtBox.Text.Split(ChrW(10))
        Assert.That(CDate(řádky(0)), [Is].EqualTo(Now).Within(TimeSpan.FromSeconds(5)))
        Assert.That(String.Join(vbLf, řádky.Skip(1)), [Is].EqualTo(vbLf & vbLf & dosavadní))
        Assert.That(editor.rtBox.SelectionStart, [Is].EqualTo(editor.rtBox.GetFirstCharIndexFromLine(1)), "caret on the line under the date")
        Assert.That(Neuloženo(), [Is].True)
    End Sub

    <Test>
    Public Sub SymbolPictureLeavesTheClipboardAsItWas()
        ' ASCII text: Mono's clipboard gives other letters back as "?" after GetDataObject/SetDataObject.
        Dim editor = NovýEditor()
        Clipboard.SetText("schranka")
        ' Choosing a picture inserts it. The clipboard must still hold the same text afterwards,
        ' and the selection index goes back to -1.
        editor.KryptonContextMenuImageSelect1.SelectedIndex = 2
        Assert.That(Clipboard.GetText(), [Is].EqualTo("schranka"))
        Assert.That(editor.KryptonContextMenuImageSelect1.SelectedIndex, [Is].EqualTo(-1))
        editor.KryptonContextMenuImageSelect2.SelectedIndex = 0
        Assert.That(Clipboard.GetText(), [Is].EqualTo("schranka"))
        Assert.That(editor.KryptonContextMenuImageSelect2.SelectedIndex, [Is].EqualTo(-1))
    End Sub

    <Test>
    Public Sub PageSetupStoresMarginsPreviewPagesTheNoteAndPrintAsksForActivation()
        Dim editor = NovýEditor()
        ' 150 lines make the note longer than one page, so the preview must page.
        Napsat(editor, String.Join(vbLf, Enumerable.Range(1, 150).Select(Function(i) "řádek " & i)))
        Dialogy.Answer("OK")
        editor.KryptonContextMenuItem1.PerformClick()
        Dim okraje = editor.PageSetupDialog1.PageSettings.Margins
        Dim uložené = Function() {Ini("PrintSet", "L"), Ini("PrintSet", "R"), Ini("PrintSet", "T"), Ini("PrintSet", "B")}
        Dim první = uložené()
        ' Each stored margin is the page setup's margin divided by 0.394, written as text, in the
        ' order left, right, top, bottom.
        Assert.That(první, [Is].EqualTo({CStr(okraje.Left / 0.394), CStr(okraje.Right / 0.394), CStr(okraje.Top / 0.394), CStr(okraje.Bottom / 0.394)}))
        Dialogy.Answer("OK")
        editor.KryptonContextMenuItem1.PerformClick()
        Assert.That(uložené(), [Is].EqualTo(první), "confirming again keeps the margins")
        Dim tisky As New List(Of List(Of Boolean))
        ' Each BeginPrint starts a new list, and each page then adds its HasMorePages value to the
        ' latest list.
        AddHandler editor.PrintDocument1.BeginPrint, Sub() tisky.Add(New List(Of Boolean))
        AddHandler editor.PrintDocument1.PrintPage, Sub(o, e) tisky.Last().Add(e.HasMorePages)
        ' The preview draws its pages when it is painted; each preview starts at the first character.
        AddHandler editor.PrintPreviewDialog1.Shown, Sub() editor.PrintPreviewDialog1.PrintPreviewControl.Refresh()
        editor.KryptonContextMenuItem2.PerformClick()
        editor.KryptonContextMenuItem2.PerformClick()
        Dim stránky = tisky(0)
        Assert.That(stránky.Count, [Is].GreaterThan(1))
        ' Every page except the last reports more pages. For example, 3 pages give True, True,
        ' False.
        Assert.That(stránky, [Is].EqualTo(Enumerable.Range(1, stránky.Count).Select(Function(i) i < stránky.Count)))
        Assert.That(tisky, Has.All.EqualTo(stránky))
        ' Ctrl+P asks for activation instead of printing.
        Klávesa(editor, Keys.Control Or Keys.P)
        Assert.That(Dialogy.Zprávy.Last(), [Is].EqualTo(Neaktivováno))
    End Sub

    <Test>
    Public Sub FirstRunHintCollapsesThePanelThatFrameAndCtrlLeftToggle()
        ' The first run is not marked here, so the hint is shown and recorded.
        okno = Spustit()
        okno.KryptonCheckButton5.PerformClick()
        Dim editor = Načtený()
        Dim nápověda = "Panel s jednotlivými poznámkami lze skrývat a opětovně zobrazovat." & vbCrLf & "Stačí kliknout na fialový rám panelu"
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({nápověda}))
        Assert.That(Ini("General", "1stRun"), [Is].EqualTo("3.0"))
        ' The width of the side panel's column: 20 means collapsed and 177 means shown.
        Dim šířka = Function() editor.TableLayoutPanel20.ColumnStyles(0).Width
        Assert.That(šířka(), [Is].EqualTo(20))
        ' A click on the panel's frame.
        GetType(Control).GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(editor.KryptonGroup5, {EventArgs.Empty})
        Assert.That(šířka(), [Is].EqualTo(177))
        Klávesa(editor, Keys.Control Or Keys.Left)
        Assert.That(šířka(), [Is].EqualTo(20))
        ' Maxi/mini editor ends at the activation question, from the button and from Ctrl+Up.
        Dim rozvržení = {okno.GroupForm.Dock, okno.KryptonGroup1.Dock}
        editor.KryptonCheckButton1.PerformClick()
        Klávesa(editor, Keys.Control Or Keys.Up)
        ' Skip(1) passes over the hint, leaving one activation question from the button and one
        ' from Ctrl+Up.
        Assert.That(Dialogy.Zprávy.Skip(1), [Is].EqualTo({Neaktivováno, Neaktivováno}))
        Assert.That({okno.GroupForm.Dock, okno.KryptonGroup1.Dock}, [Is].EqualTo(rozvržení))
        ' The hint comes once.
        okno.KryptonCheckButton1.PerformClick()
        Stránka(Of Form_Home)(okno)
        okno.KryptonCheckButton5.PerformClick()
        Načtený()
        Assert.That(Dialogy.Zprávy.Where(Function(z) z = nápověda).Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub NoteGivenOnTheCommandLineOpensInTheEditor()
        ZapsatIni("General", "1stRun", "3.0")
        Dim cesta = Poznámka("Práce", "nákup", "mléko")
        ' The note path given to Spustit opens the editor directly and stores exactly that path as
        ' Items/Last.
        okno = Spustit(cesta)
        Dim editor = Načtený()
        Assert.That(okno.KryptonCheckButton5.Checked, [Is].True)
        Assert.That(editor.rtBox.Text.TrimEnd(), [Is].EqualTo("mléko"))
        Assert.That(editor.lblPoznámka.Text, [Is].EqualTo("Práce\nákup.rtf"))
        Assert.That(Ini("Items", "Last"), [Is].EqualTo(cesta))
        Napsat(editor, "!")
        Assert.That(Neuloženo(), [Is].True, "the first key after loading marks the note")
    End Sub

    ' ---- rules, branches and error paths ----

    <Test>
    Public Sub FileOutsideTheGroupsIsShownAsExternal()
        ZapsatIni("General", "1stRun", "3.0")
        Poznámka("Práce", "nákup", "mléko")
        ' A ".." group puts the file in the parent of the notes folder, outside every group.
        Dim cesta = Poznámka("..", "venku", "cizí")
        okno = Spustit(cesta)
        Dim editor = Načtený()
        Assert.That(editor.rtBox.Text.TrimEnd(), [Is].EqualTo("cizí"))
        ' An external file is labelled with its full path.
        Assert.That(editor.lblPoznámka.Text, [Is].EqualTo("Externí soubor: " & cesta))
        Napsat(editor, "!")
        ' Ctrl+S saves the external file in place, without asking for a name.
        Klávesa(editor, Keys.Control Or Keys.S)
        Assert.That(Obsah(cesta), [Is].EqualTo("cizí!"))
    End Sub

    <Test>
    Public Sub NewNoteIsSavedOnlyWithTextAndUnderAFreeAllowedName()
        Poznámka("Nezařazeno", "nákup", "mléko")
        Dim editor = NovýEditor()
        Napsat(editor, "x")
        ' Clearing the box makes the note count as saved again.
        editor.rtBox.Clear()
        Assert.That(Neuloženo(), [Is].False, "an empty box is never unsaved")
        Napsat(editor, "nový nápad")
        ' The answers come in order. The empty name is rejected and dismissed with OK. "nákup"
        ' already exists in Nezařazeno and is dismissed with OK. The name with the nine forbidden
        ' characters \ / : ? " < > | * gives one message per character, each dismissed with OK.
        ' Finally "zítra" is accepted.
        Dialogy.Answer({"", "OK", "nákup", "OK", "a\b/c:d?e""f<g>h|i*"}.Concat(Enumerable.Repeat("OK", 9)).Concat({"zítra"}).ToArray())
        Klávesa(editor, Keys.Control Or Keys.S)
        ' The name prompts are left out, which leaves the two rejections and the nine
        ' forbidden-character messages.
        Dim zprávy = Dialogy.Zprávy.Where(Function(z) Not z.StartsWith("Zadejte název")).ToList()
        Assert.That(zprávy.Take(2), [Is].EqualTo({"Neplatný název. Zadejte prosím jiný", "Poznámka s tímto názvem již existuje, zadejte prosím jiný název"}))
        Assert.That(zprávy.Skip(2), [Is].EqualTo(Enumerable.Repeat("Pro názvy nelze použít nepovolené znaky: \ / : ? "" < > | *", 9)))
        ' A new note goes into the Nezařazeno group.
        Assert.That(Obsah(Path.Combine(Uživatel, "Nezařazeno", "zítra.rtf")), [Is].EqualTo("nový nápad"))
        Assert.That(Obsah(Path.Combine(Uživatel, "Nezařazeno", "nákup.rtf")), [Is].EqualTo("mléko"))
        Assert.That(Neuloženo(), [Is].False)
        ' Saved once, the note is saved again to the same file without a question.
        Napsat(editor, "!")
        editor.btnUlož.PerformClick()
        Assert.That(Obsah(Path.Combine(Uživatel, "Nezařazeno", "zítra.rtf")), [Is].EqualTo("nový nápad!"))
        ' 15 messages in total: four name prompts, two rejections and nine forbidden-character
        ' messages. The second save added none.
        Assert.That(Dialogy.Zprávy.Count, [Is].EqualTo(15))
    End Sub

    <Test>
    Public Sub SaveIntoAVanishedGroupSaysItFailed()
        Poznámka("Práce", "nákup", "mléko")
        Dim editor = NovýEditor()
        Otevřít(editor, "Práce", "nákup")
        ' Deleting the note's group folder makes saving into it fail.
        Directory.Delete(Path.Combine(Uživatel, "Práce"), True)
        Napsat(editor, "!")
        Dialogy.Answer("OK")
        editor.btnUlož.PerformClick()
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Selhalo ukládání poznámky"}))
        ' Leaving through a page button: Yes, the save fails, and the note stays open and unsaved.
        Napsat(editor, "?")
        Dialogy.Answer("Yes", "OK")
        okno.KryptonCheckButton1.PerformClick()
        ' The test waits for the third message, the failure, and then pumps messages for 300 ms to
        ' give any page switch a chance to happen before checking.
        WaitFor(Function() Dialogy.Zprávy.Count = 3)
        Pump(300)
        Assert.That(Dialogy.Zprávy.Skip(1), [Is].EqualTo({Otázka, "Selhalo ukládání poznámky"}))
        ' The editor is still open and Home is not hosted.
        Assert.That(editor.IsDisposed Or okno.GroupForm.Panel.Controls.OfType(Of Form_Home).Any(), [Is].False)
        Assert.That(editor.rtBox.Text.TrimEnd(), [Is].EqualTo("mléko!?"))
        Assert.That(Neuloženo() And editor.tmFocusToText.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub PickingAnotherNoteAsksAboutANewNoteAndYesSavesIt()
        Poznámka("Práce", "nákup", "mléko")
        Dim editor = NovýEditor()
        editor.KryptonListBox1.SelectedItem = "Práce"
        ' Typed in two goes: the first change after a pick counts as loading.
        Napsat(editor, "ná")
        Napsat(editor, "pad")
        ' Yes saves the new note and "nápad" answers the name prompt. The note goes into
        ' Nezařazeno even though Práce is selected.
        Dialogy.Answer("Yes", "nápad")
        editor.cbPoznámka.SelectedItem = "nákup"
        Assert.That(Dialogy.Zprávy.First(), [Is].EqualTo(Otázka))
        Assert.That(Obsah(Path.Combine(Uživatel, "Nezařazeno", "nápad.rtf")), [Is].EqualTo("nápad"))
        ' After the save, the picked note is loaded.
        Assert.That(editor.rtBox.Text.TrimEnd(), [Is].EqualTo("mléko"))
        Assert.That(Neuloženo(), [Is].False)
    End Sub

    <Test>
    Public Sub FileThatIsNotRtfIsReportedAndTheEditorStartsANewNote()
        ZapsatIni("General", "1stRun", "3.0")
        Directory.CreateDirectory(Path.Combine(Uživatel, "Práce"))
        Dim cesta = Path.Combine(Uživatel, "Práce", "text.txt")
        ' A .txt file whose content is not RTF makes loading fail.
        File.WriteAllText(cesta, "Jan\'s seznam")
        Dialogy.Answer("OK")
        okno = Spustit(cesta)
        Dim editor = Načtený()
        Assert.That(Dialogy.Zprávy.Single(), Does.StartWith("Poznámku se nepodařilo otevřít: "))
        Assert.That(editor.lblPoznámka.Text, [Is].EqualTo("Nová neuložená poznámka"))
        ' The failed path is cleared from OpenInputLine.
        Assert.That(okno.OpenInputLine, [Is].Empty)
        Napsat(editor, "nový")
        Assert.That(Neuloženo(), [Is].True)
        ' The failed file is left untouched.
        Assert.That(File.ReadAllText(cesta), [Is].EqualTo("Jan\'s seznam"))
    End Sub

    <Test>
    Public Sub CtrlNWithNoDropsTheNoteAndClosingAsksANewNoteItsName()
        Dim cesta = Poznámka("Práce", "nákup", "mléko")
        Dim editor = NovýEditor()
        Otevřít(editor, "Práce", "nákup")
        Napsat(editor, " a sýr")
        Dialogy.Answer("No")
        ' Ctrl+N with No drops the changes, and the editor is disposed and replaced.
        Klávesa(editor, Keys.Control Or Keys.N)
        WaitFor(Function() editor.IsDisposed)
        Dim nový = Načtený()
        Assert.That(nový.rtBox.Text, [Is].Empty)
        Assert.That(Obsah(cesta), [Is].EqualTo("mléko"))
        Napsat(nový, "sýr a víno")
        Dialogy.Answer("Yes", "na večer")
        ' The test waits for the window's opacity timer to stop before it closes the window.
        WaitFor(Function() Not okno.timOpacitingON.Enabled)
        okno.Close()
        WaitFor(Function() okno.IsDisposed)
        ' Two questions: one from Ctrl+N and one from closing the window. The closing one is
        ' answered Yes and then given the name "na večer".
        Assert.That(Dialogy.Zprávy.Where(Function(z) z = Otázka).Count, [Is].EqualTo(2))
        Assert.That(Obsah(Path.Combine(Uživatel, "Nezařazeno", "na večer.rtf")), [Is].EqualTo("sýr a víno"))
    End Sub

    <Test>
    Public Sub StyleTogglesOffAndTooSmallSizeFallsBackToNine()
        Dim editor = NovýEditor()
        Napsat(editor, "jedna")
        editor.rtBox.SelectAll()
        editor.KryptonButton23.PerformClick()
        ' A second click of a style button turns that style off again.
        editor.KryptonButton23.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Bold, [Is].False)
        ' Each button turns its own style on and off and keeps the others.
        editor.KryptonButton25.PerformClick()
        editor.KryptonButton23.PerformClick()
        editor.KryptonButton31.PerformClick()
        ' Each button adds only its own style, so italic, bold and underline all end up together.
        Assert.That(editor.rtBox.SelectionFont.Style, [Is].EqualTo(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline))
        editor.KryptonButton23.PerformClick()
        editor.KryptonButton25.PerformClick()
        Assert.That(editor.rtBox.SelectionFont.Style, [Is].EqualTo(FontStyle.Underline))
        editor.KryptonNumericUpDown1.Value = 1
        Dialogy.Answer("OK")
        ' Shrinking from size 1 goes below what the editor accepts, so it reports this and sets
        ' the size to 9.
        editor.KryptonButton29.PerformClick()
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Limit písma překročen. Velikost byla nastavena na výchozí hodnotu."}))
        Assert.That(editor.rtBox.SelectionFont.Size, [Is].EqualTo(9))
    End Sub

    <Test>
    Public Sub EveryColourPickEndsAtTheActivationQuestion()
        Dim editor = NovýEditor()
        Napsat(editor, "jedna")
        editor.rtBox.SelectAll()
        editor.KryptonColorButton1.PickColor(Color.Red)
        editor.KryptonColorButton1.PickColor(Color.Red)
        ' Each pick asks again, so two picks give two messages.
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({Neaktivováno, Neaktivováno}))
    End Sub
End Class
