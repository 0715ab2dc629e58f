Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>The main window's start, pages, closing, tray and jump list.</summary>
Public Class MainWindowTests
    Inherits TestBase

    <Test>
    Public Sub StartRestoresWindowAndCountsTheStart()
        ' The start reads these set4.ini values while it runs, so they are written before Spustit;
        ' the window is then expected to apply each one, and to store the start count raised by
        ' one.
        ZapsatIni("General", "Opac", "85")
        ZapsatIni("General", "LocX", "40")
        ZapsatIni("General", "LocY", "50")
        ZapsatIni("General", "SizX", "1000")
        ZapsatIni("General", "SizY", "800")
        ZapsatIni("General", "OnTop", "True")
        ZapsatIni("General", "OnTask", "False")
        ZapsatIni("Stat", "StSum", "4")
        Dim okno = Spustit()
        ' Opacity climbs in steps while timOpacitingON runs, so it is read only after that timer
        ' stops; the 0.04 tolerance around 85 / 100 = 0.85 allows for where the last step lands.
        WaitFor(Function() Not okno.timOpacitingON.Enabled)
        Assert.That(okno.Opacity, [Is].EqualTo(0.85).Within(0.04))
        Assert.That(okno.Location, [Is].EqualTo(New Point(40, 50)))
        Assert.That(okno.Size, [Is].EqualTo(New Size(1000, 800)))
        Assert.That(okno.TopMost, [Is].True)
        Assert.That(okno.ShowInTaskbar, [Is].False)
        Assert.That(okno.Text, [Is].EqualTo("Gold! MyMemory 3.0"))
        ' StSum held 4 before the start, and after it the value 5 is stored under the key StSum0.
        Assert.That(Ini("Stat", "StSum0"), [Is].EqualTo("5"))
        Stránka(Of Form_Home)(okno)
    End Sub

    <Test>
    Public Sub OldNotesMoveToImportovanoAndAClashIsReported()
        ' An .rtf lying directly in the user folder is treated as a note from an older version,
        ' which the start moves into the Importováno subfolder.
        File.WriteAllText(Path.Combine(Uživatel, "stará.rtf"), "{\rtf1 a}")
        ' Disposing the window makes the next Spustit get a new default instance, so the start and
        ' its import run a second time.
        Spustit().Dispose()
        Assert.That(File.Exists(Path.Combine(Uživatel, "Importováno", "stará.rtf")), [Is].True)
        Assert.That(File.Exists(Path.Combine(Uživatel, "stará.rtf")), [Is].False)
        ' A name already in Importováno stays where it is, the other notes move, and the start says so.
        For Each název In {"stará", "druhá", "třetí"}
            File.WriteAllText(Path.Combine(Uživatel, název & ".rtf"), "{\rtf1 b}")
        Next
        ' Whichever file GetFiles lists first gets a copy placed in Importováno, so that it
        ' clashes on the next start.
        Dim první = Path.GetFileName(FileIO.FileSystem.GetFiles(Uživatel)(0))
        File.WriteAllText(Path.Combine(Uživatel, "Importováno", první), "{\rtf1 a}")
        Dialogy.Answer("OK")
        Spustit()
        ' stará.rtf is already in Importováno from the first start, so it clashes too: if
        ' druhá.rtf is listed first, both druhá.rtf and stará.rtf stay; if stará.rtf is listed
        ' first, Distinct leaves only that one name.
        Assert.That(Directory.GetFiles(Uživatel).Select(Function(f) Path.GetFileName(f)), [Is].EquivalentTo({první, "stará.rtf"}.Distinct()))
        Assert.That(Dialogy.Zprávy, Has.Member("Nepodařilo se importovat některé poznámky ze starší verze"))
    End Sub

    <Test>
    Public Sub ArgumentsOpenTheirPages()
        ' The argument works as a page request: actme opens the activation page and checks that
        ' page's menu button.
        Dim okno = Spustit("actme")
        Stránka(Of Form_Aktivace)(okno)
        Assert.That(okno.KryptonCheckButton3.Checked, [Is].True)
        ' The jump-list background worker is allowed to go idle before formShow runs again with
        ' the next argument.
        WaitFor(Function() Not okno.bgwWriteJumpList.IsBusy)
        okno.CommandInputArg = "backup"
        okno.formShow()
        Stránka(Of Form_my_Backup)(okno)
        Assert.That(okno.KryptonCheckButton7.Checked, [Is].True)
        WaitFor(Function() Not okno.bgwWriteJumpList.IsBusy)
        ' Here the manager page opens with a backup offer, which is answered No.
        Dialogy.Answer("No")
        okno.CommandInputArg = "manager"
        okno.formShow()
        Stránka(Of Form_my_manager)(okno)
        Assert.That(okno.KryptonCheckButton6.Checked, [Is].True)
        WaitFor(Function() Not okno.bgwWriteJumpList.IsBusy)
        ' An argument that formShow does not know keeps the Home page, and only one Home page is
        ' hosted.
        okno.CommandInputArg = "nesmysl"
        okno.formShow()
        Assert.That(okno.GroupForm.Panel.Controls.OfType(Of Form_Home).Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub SecondStartHandsItsArgumentToTheRunningWindow()
        ZapsatIni("General", "1stRun", "3.0")
        Dim cesta = Poznámka("Práce", "nákup", "mléko")
        ' When the argument is the path of a note, the start opens that note in the editor page.
        Dim okno = Spustit(cesta)
        Dim editor = Stránka(Of Form_my_main)(okno)
        WaitFor(Function() editor.tmFocusToText.Enabled AndAlso Not okno.bgwWriteJumpList.IsBusy)
        ' Appending text leaves the note with unsaved changes, and the next argument has to deal
        ' with them.
        editor.rtBox.AppendText(" a sýr")
        Dim aplikace = Gold_MyMemory_3.My.MyProject.Application
        ' Calls the protected OnStartupNextInstance by reflection with a single argument, the same
        ' way a second start of the program hands its argument to the running one.
        Dim další = Sub(argument As String) GetType(WindowsFormsApplicationBase).GetMethod("OnStartupNextInstance", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(aplikace, {New StartupNextInstanceEventArgs(New ReadOnlyCollection(Of String)({argument}), False)})
        ' The changed note is asked about and saved first; an unknown argument keeps Home.
        Dialogy.Answer("Yes")
        další("nesmysl")
        Stránka(Of Form_Home)(okno)
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Máte neuloženou poznámku. Chcete jí uložit?"}))
        StringAssert.Contains(" a sýr", Obsah(cesta))
        ' The editor is closed and Home's menu button is checked, with KryptonCheckButton5 left
        ' off.
        Assert.That(editor.IsDisposed And okno.KryptonCheckButton1.Checked And Not okno.KryptonCheckButton5.Checked, [Is].True)
        WaitFor(Function() Not okno.bgwWriteJumpList.IsBusy)
        další("backup")
        Stránka(Of Form_my_Backup)(okno)
        ' Switching to the backup page leaves no editor shown.
        Assert.That(okno.KryptonCheckButton7.Checked And Not okno.VisibleEditor, [Is].True)
    End Sub

    <Test>
    Public Sub MenuButtonsSwapPages()
        Dim okno = Spustit()
        okno.KryptonCheckButton2.PerformClick()
        Stránka(Of Form_Settings)(okno)
        okno.KryptonCheckButton4.PerformClick()
        Stránka(Of Form_About)(okno)
        okno.KryptonCheckButton1.PerformClick()
        Stránka(Of Form_Home)(okno)
        ' Each menu button swaps the hosted page, so the panel never holds more than one control.
        Assert.That(okno.GroupForm.Panel.Controls.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub ClosingFadesOutAndStoresTheWindow()
        ZapsatIni("Stat", "StSum", "2")
        Dim okno = Spustit()
        WaitFor(Function() Not okno.timOpacitingON.Enabled)
        okno.Location = New Point(30, 20)
        okno.Size = New Size(1010, 790)
        ' By the time the window is disposed, its position, its size and the start count (2 raised
        ' to 3) have been written to set4.ini.
        okno.Close()
        Assert.That(okno.IsDisposed, [Is].False, "the first close only starts the fade-out")
        WaitFor(Function() okno.IsDisposed)
        Assert.That(Ini("General", "LocX"), [Is].EqualTo("30"))
        Assert.That(Ini("General", "LocY"), [Is].EqualTo("20"))
        Assert.That(Ini("General", "SizX"), [Is].EqualTo("1010"))
        Assert.That(Ini("General", "SizY"), [Is].EqualTo("790"))
        Assert.That(Ini("Stat", "StSum"), [Is].EqualTo("3"))
    End Sub

    <Test>
    Public Sub MinimisedWindowHidesToTrayAndComesBack()
        ZapsatIni("General", "HideToSysTray", "True")
        Dim okno = Spustit()
        WaitFor(Function() Not okno.timOpacitingON.Enabled)
        ' With HideToSysTray on, minimising hides the window and shows the tray icon in its place.
        okno.WindowState = FormWindowState.Minimized
        WaitFor(Function() Not okno.Visible)
        Assert.That(okno.NotifyIcon1.Visible, [Is].True)
        ' No mouse is used: the protected OnMouseDoubleClick is invoked by reflection, which
        ' brings the window back to Normal and hides the icon.
        GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(okno.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        Assert.That(okno.Visible, [Is].True)
        Assert.That(okno.NotifyIcon1.Visible, [Is].False)
        Assert.That(okno.WindowState, [Is].EqualTo(FormWindowState.Normal))
    End Sub

    <Test>
    Public Sub JumpListHoldsFavouriteTasksAndWebLink()
        Dim oblíbená = Poznámka("Práce", "úkoly", "text")
        ' The favourite comes from the JumpList section: Item1Name is the name shown and Item1Path
        ' is the note file.
        ZapsatIni("JumpList", "Item1Name", "Práce\úkoly.rtf")
        ZapsatIni("JumpList", "Item1Path", oblíbená)
        Dim okno = Spustit()
        WaitFor(Function() Not okno.bgwWriteJumpList.IsBusy)
        Dim výstup As New StringWriter
        Dim původní = Console.Out
        ' Here ZápisJumplistu writes each category and link to the console, so the output is
        ' captured in a StringWriter; Finally restores the console even if the call throws.
        Console.SetOut(výstup)
        Try
            okno.ZápisJumplistu()
        Finally
            Console.SetOut(původní)
        End Try
        Dim řádky = výstup.ToString()
        StringAssert.Contains("JumpList category: Nejoblíbenější poznámka", řádky)
        ' A favourite link shows its name, followed by the note's path in quotes as its argument.
        StringAssert.Contains("JumpList link: Práce\úkoly.rtf | """ & oblíbená & """", řádky)
        StringAssert.Contains("JumpList link: Aktivovat program | actme", řádky)
        StringAssert.Contains("JumpList link: Zálohování poznámek | backup", řádky)
        StringAssert.Contains("JumpList link: Manažer poznámek | manager", řádky)
        StringAssert.Contains("JumpList link: Navštívit web programu", řádky)
        ' Once the favourite's file is gone, the next write leaves out the favourite category.
        File.Delete(oblíbená)
        výstup = New StringWriter
        Console.SetOut(výstup)
        Try
            okno.ZápisJumplistu()
        Finally
            Console.SetOut(původní)
        End Try
        StringAssert.DoesNotContain("Nejoblíbenější poznámka", výstup.ToString())
    End Sub

    <Test>
    Public Sub FailedDownloadLeavesNoDwnTxt()
        ' An old dwn.txt is left beside the program; after the download worker finishes, which is
        ' allowed up to 30 seconds, no dwn.txt may remain.
        File.WriteAllText(Path.Combine(Složka, "dwn.txt"), "stará verze")
        Dim okno = Spustit()
        WaitFor(Function() Not okno.downloadActdate.IsBusy, 30000)
        Assert.That(File.Exists(Path.Combine(Složka, "dwn.txt")), [Is].False)
    End Sub
End Class
