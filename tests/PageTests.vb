''' <summary>The settings page (Form_Settings) as Form1 hosts it.</summary>
Public Class SettingsTests
    Inherits TestBase

    ''' <summary>
    ''' Waits for the fade-in to end before opening settings, so any opacity read afterwards comes
    ''' from the page and not from a fade step.
    ''' </summary>
    Private Function Nastavení(okno As Gold_MyMemory_3.Form1) As Form_Settings
        WaitFor(Function() Not okno.timOpacitingON.Enabled)
        okno.KryptonCheckButton2.PerformClick()
        Return Stránka(Of Form_Settings)(okno)
    End Function

    <Test>
    Public Sub LoadsTheStoredValues()
        ZapsatIni("General", "Opac", "85")
        ZapsatIni("General", "OnTop", "True")
        ZapsatIni("General", "OnTask", "False")
        ZapsatIni("General", "HideToSysTray", "True")
        Dim s = Nastavení(Spustit())
        ' The stored values fill the controls, and the state label reports that nothing has
        ' changed.
        Assert.That(s.KryptonNumericUpDown1.Value, [Is].EqualTo(85))
        Assert.That(s.chbOnTop.Checked AndAlso Not s.chbOnTask.Checked AndAlso s.chbHideToSysTray.Checked, [Is].True)
        Assert.That(s.KryptonLabel4.Text, [Is].EqualTo("Stav nastavení: Žádné změny"))
    End Sub

    <Test>
    Public Sub BadStoredValuesAreResetToTheirDefaults()
        ' The values 10 and možná are not accepted; loading writes the defaults 100 and False back
        ' to set4.ini before anything is saved.
        ZapsatIni("General", "Opac", "10")
        ZapsatIni("General", "HideToSysTray", "možná")
        Dim s = Nastavení(Spustit())
        Assert.That(Ini("General", "Opac"), [Is].EqualTo("100"))
        Assert.That(Ini("General", "HideToSysTray"), [Is].EqualTo("False"))
        ' The page shows the value it was reset to, so saving keeps it.
        s.KryptonButton2.PerformClick()
        Assert.That(Ini("General", "Opac"), [Is].EqualTo("100"))
        Assert.That(s.chbHideToSysTray.Checked, [Is].False)
    End Sub

    <Test>
    Public Sub PreviewsAndMarksChangesAndSavesThem()
        Dim okno = Spustit()
        Dim s = Nastavení(okno)
        ' Opacity and TopMost change at once as a preview, while ShowInTaskbar waits for saving
        ' and set4.ini is left untouched.
        s.KryptonNumericUpDown1.Value = 80
        s.chbOnTop.Checked = True
        s.chbOnTask.Checked = False
        s.chbHideToSysTray.Checked = True
        Assert.That(okno.Opacity, [Is].EqualTo(0.8).Within(0.01))
        Assert.That(okno.TopMost, [Is].True)
        Assert.That(okno.ShowInTaskbar, [Is].True, "the taskbar waits for saving")
        ' Unsaved changes show in the label and in a reddish panel (255, 192, 192); saving turns
        ' the panel greenish (192, 255, 192).
        Assert.That(s.KryptonLabel4.Text, [Is].EqualTo("Stav nastavení: Neuložené změny"))
        Assert.That(s.KryptonGroup1.Panel.BackColor, [Is].EqualTo(Color.FromArgb(255, 192, 192)))
        Assert.That(Ini("General", "Opac"), [Is].Null)
        ' Saving writes all four values and only then applies the taskbar setting.
        s.KryptonButton2.PerformClick()
        Assert.That(Ini("General", "Opac"), [Is].EqualTo("80"))
        Assert.That(Ini("General", "OnTop"), [Is].EqualTo("True"))
        Assert.That(Ini("General", "OnTask"), [Is].EqualTo("False"))
        Assert.That(Ini("General", "HideToSysTray"), [Is].EqualTo("True"))
        Assert.That(okno.ShowInTaskbar, [Is].False)
        Assert.That(s.KryptonLabel4.Text, [Is].EqualTo("Stav nastavení: Změny uloženy"))
        Assert.That(s.KryptonGroup1.Panel.BackColor, [Is].EqualTo(Color.FromArgb(192, 255, 192)))
    End Sub

    <Test>
    Public Sub ClearingTheHistoryLeavesOneLine()
        Dim historie = Path.Combine(Složka, "history.txt")
        ' history.txt is stored in UTF-16 (Encoding.Unicode) with one entry per line, so it is
        ' read back with the same encoding.
        File.WriteAllText(historie, "1.1.2024 Doma\nákup.rtf" & vbCrLf & "2.1.2024 Práce\porada.rtf", Text.Encoding.Unicode)
        Dim s = Nastavení(Spustit())
        ' The first confirmation gets the default No, and the history stays as it was.
        s.KryptonButton1.PerformClick()
        Assert.That(File.ReadAllText(historie, Text.Encoding.Unicode), Does.Contain("Práce\porada.rtf"), "answered No")
        Dialogy.Answer("Yes")
        ' After Yes, the file holds a single line that ends with the clearing note and the current
        ' user's name as My.User gives it.
        s.KryptonButton1.PerformClick()
        Dim řádky = File.ReadAllLines(historie, Text.Encoding.Unicode)
        Assert.That(řádky.Length, [Is].EqualTo(1))
        Assert.That(řádky(0), Does.EndWith(" Historie poznámek smazána uživatelem " & Gold_MyMemory_3.My.MyProject.User.Name))
    End Sub
End Class

''' <summary>The activation page (Form_Aktivace). Its key list is \myGold.act in the
''' system folder, which is / here; the keys written there are made up and none is valid. Its web
''' button opens the web address at once, so no test presses it.</summary>
Public Class AktivaceTests
    Inherits TestBase

    ''' <summary>
    ''' The key file sits at the root of the current drive, so the TearDown deletes it after every
    ''' test.
    ''' </summary>
    Private Const Klíče As String = "/myGold.act"

    <TearDown>
    Public Sub SmazatKlíče()
        File.Delete(Klíče)
    End Sub

    <Test>
    Public Sub ListsStoredKeysWithTheirProgramAndVersion()
        Dim okno = Spustit("actme")
        Assert.That(Stránka(Of Form_Aktivace)(okno).KryptonListBox1.Items, [Is].Empty, "no key file")
        ' An empty key file lists nothing either; pressing the activation menu button again
        ' reloads the page with the file as it is now.
        File.WriteAllText(Klíče, "")
        okno.KryptonCheckButton3.PerformClick()
        Assert.That(Stránka(Of Form_Aktivace)(okno).KryptonListBox1.Items, [Is].Empty, "empty key file")
        ' Keys are stored one per line and split on a line feed; the program and version labels
        ' asserted below are derived by the page from each key.
        File.WriteAllText(Klíče, "0300-0000-0000-0001" & vbLf & "1012-3456-7193-7000-0000")
        okno.KryptonCheckButton3.PerformClick()
        Dim a = Stránka(Of Form_Aktivace)(okno)
        Assert.That(a.KryptonListBox1.Items, [Is].EqualTo({"0300-0000-0000-0001", "1012-3456-7193-7000-0000"}))
        a.KryptonListBox1.SelectedIndex = 1
        Assert.That(a.lblAktivovanýProgram.Text, [Is].EqualTo("Gold! EasyStart 3.7"))
        a.KryptonListBox1.SelectedIndex = 0
        Assert.That(a.lblAktivovanýProgram.Text, [Is].EqualTo("Neznámý program ve verzi 3.3"))
    End Sub

    <Test>
    Public Sub WrongRepeatedAndMalformedInputEachGetTheirMessage()
        File.WriteAllText(Klíče, "0300-0000-0000-0001")
        Dim okno = Spustit("actme")
        Dim a = Stránka(Of Form_Aktivace)(okno)
        a.tbMail.Text = "jan.novak@example.cz"
        ' The 16 digits are typed without dashes, and the page stores them in set.ini under
        ' LastReg in four groups: 1234567890123456 becomes 1234-5678-9012-3456.
        a.tbKlíč.Text = "1234567890123456"
        a.KryptonButton2.PerformClick()
        Assert.That(a.lblKlíčPřijat.Text, [Is].EqualTo("Chybný aktivační klíč"))
        Assert.That(a.KryptonGroup1.Panel.BackColor, [Is].EqualTo(Color.FromArgb(255, 192, 192)))
        ' LastReg is kept in set.ini, a separate file from set4.ini, together with the program
        ' name, the version and the program's folder.
        Dim setIni As New Gold_MyMemory_3.workIni.IniReader(Path.Combine(Složka, "set.ini"))
        Assert.That(setIni.ReadString("LastReg", "Program", "") & " " & setIni.ReadString("LastReg", "Verze", ""), [Is].EqualTo("Gold! MyMemory 3.0"))
        Assert.That(setIni.ReadString("LastReg", "Key", ""), [Is].EqualTo("1234-5678-9012-3456"))
        Assert.That(setIni.ReadString("LastReg", "Path", ""), [Is].EqualTo(Složka))
        ' A key that is already in the key file, even typed without dashes, is reported as already
        ' inserted and turns the panel orange.
        a.tbKlíč.Text = "0300000000000001"
        a.KryptonButton2.PerformClick()
        Assert.That(a.lblKlíčPřijat.Text, [Is].EqualTo("Aktivační klíč je již vložen"))
        Assert.That(a.KryptonGroup1.Panel.BackColor, [Is].EqualTo(Color.FromArgb(255, 224, 192)))
        ' A malformed mail address stops the check with a single message box, and no activation
        ' timer starts.
        a.tbMail.Text = "jan"
        a.KryptonButton2.PerformClick()
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Chyba ve vstupních datech. Překontrolujte je."}))
        Assert.That(a.Timer1.Enabled OrElse okno.Aktivováno, [Is].False)
    End Sub
End Class

''' <summary>The about page (Form_About). Its web button is not pressed: no test reaches the
''' network.</summary>
Public Class AboutTests
    Inherits TestBase

    <Test>
    Public Sub MailButtonReportsAMissingMailClient()
        Dim okno = Spustit()
        okno.KryptonCheckButton4.PerformClick()
        ' Starting the mailto: command is expected to fail; the page reports the failure in a
        ' message instead of throwing.
        Stránka(Of Form_About)(okno).KryptonButton2.PerformClick()
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Nelze spustit asociovaný program pro příkaz ""mailto:"""}))
    End Sub
End Class
