Imports System.IO.Compression

''' <summary>The Home page's history and last note, and the Backup page's button
''' (the backup made at once on the manager's offer is tested with the manager).</summary>
Public Class HomeBackupTests
    Inherits TestBase

    <Test>
    Public Sub HomeShowsHistoryAfterANoteWasOpenedAndAfterItWasCleared()
        ZapsatIni("General", "1stRun", "3.0")
        ' The note opened from the command line is added to the history shown on Home.
        Dim okno = Spustit(Poznámka("Práce", "úkoly", "mléko"))
        Stránka(Of Form_my_main)(okno)
        okno.KryptonCheckButton1.PerformClick()
        StringAssert.Contains("Práce\úkoly.rtf", Stránka(Of Form_Home)(okno).rtbHistorie.Text)
        Assert.That(Stránka(Of Form_Home)(okno).rtbHistorie.ReadOnly, [Is].True)
        ' KryptonCheckButton2 opens Settings. There, KryptonButton1, confirmed with Yes, clears
        ' the history and leaves a cleared note in its place.
        okno.KryptonCheckButton2.PerformClick()
        Dialogy.Answer("Yes")
        Stránka(Of Form_Settings)(okno).KryptonButton1.PerformClick()
        okno.KryptonCheckButton1.PerformClick()
        Dim historie = Stránka(Of Form_Home)(okno).rtbHistorie.Text
        StringAssert.Contains("Historie poznámek smazána uživatelem", historie)
        StringAssert.DoesNotContain("úkoly", historie)
    End Sub

    <Test>
    Public Sub LastNoteOpensInTheEditorAndAMissingOneIsReported()
        ZapsatIni("General", "1stRun", "3.0")
        ZapsatIni("Items", "Last", Poznámka("Práce", "úkoly", "mléko"))
        Dim okno = Spustit()
        ' The test waits for the jump-list worker started at launch to finish before clicking.
        WaitFor(Function() Not okno.bgwWriteJumpList.IsBusy)
        Stránka(Of Form_Home)(okno).btnOtevřítPoslední.PerformClick()
        Dim editor = Stránka(Of Form_my_main)(okno)
        WaitFor(Function() editor.rtBox.Text.Contains("mléko"))
        Assert.That(okno.KryptonCheckButton5.Checked, [Is].True)
        Assert.That(editor.lblPoznámka.Text, [Is].EqualTo("Práce\úkoly.rtf"))
        okno.KryptonCheckButton1.PerformClick()
        Dim home = Stránka(Of Form_Home)(okno)
        ' Items/Last points to a file that does not exist, so the button reports this and Home
        ' stays in place.
        ZapsatIni("Items", "Last", Path.Combine(Uživatel, "Práce", "smazaná.rtf"))
        Dialogy.Answer("OK")
        home.btnOtevřítPoslední.PerformClick()
        Assert.That(Dialogy.Zprávy, Has.Member("Naposledy otevřená poznámka již neexistuje"))
        Assert.That(okno.GroupForm.Panel.Controls(0), [Is].SameAs(home))
    End Sub

    <Test>
    Public Sub BackupButtonZipsTheNotesAndAFailureIsReported()
        Poznámka("Práce", "úkoly", "mléko")
        ' The "backup" argument opens the Backup page.
        Dim okno = Spustit("backup")
        Dim záloha = Stránka(Of Form_my_Backup)(okno)
        záloha.KryptonButton1.PerformClick()
        Dim zip = Directory.GetFiles(Path.Combine(Složka, "Zálohy"), "*.zip").Single()
        ' The zip is named after the moment it was made, as year-month-day_hour-minute-second.zip.
        StringAssert.IsMatch("^\d{4}-\d\d-\d\d_\d\d-\d\d-\d\d\.zip$", Path.GetFileName(zip))
        Using archiv = ZipFile.OpenRead(zip)
            ' Entry separators are normalised, so the check holds whichever slash the archive
            ' uses.
            Assert.That(archiv.Entries.Select(Function(z) z.FullName.Replace("\", "/")), Has.Member("Práce/úkoly.rtf"))
        End Using
        StringAssert.Contains(Path.GetFileName(zip), záloha.lblCesta.Text)
        Assert.That(okno.VyvolatZálohu, [Is].EqualTo("hotovo"))
        ' A note held open by another program fails the zip half-way; no zip is left.
        Directory.Delete(Path.Combine(Složka, "Zálohy"), True)
        Dialogy.Answer("OK")
        ' FileShare.None keeps the note locked while the button runs, so reading it for the zip
        ' fails.
        Using New FileStream(Path.Combine(Uživatel, "Práce", "úkoly.rtf"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            záloha.KryptonButton1.PerformClick()
        End Using
        Assert.That(Dialogy.Zprávy.Single(), Does.StartWith("Zálohu se nepodařilo vytvořit: "))
        ' The failed backup leaves no zip behind.
        Assert.That(Directory.GetFiles(Path.Combine(Složka, "Zálohy")), [Is].Empty)
    End Sub
End Class
