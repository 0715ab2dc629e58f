''' <summary>The notes manager (Form_my_manager) as Form1 hosts it.</summary>
Public Class ManagerTests
    Inherits TestBase

    ''' <summary>
    ''' Every feature that needs activation starts its message with this text; it is checked with
    ''' StartsWith because more text may follow.
    ''' </summary>
    Private Const Neaktivováno As String = "Tuto funkci nelze použít, protože tento program není aktivovaný."

    ''' <summary>Opens the manager after a backup was made, so it opens without its backup offer.</summary>
    Private Function Manažer() As Form_my_manager
        ' Setting VyvolatZálohu to hotovo, the value a finished backup leaves behind, makes the
        ' manager open without its backup offer.
        Gold_MyMemory_3.My.MyProject.Forms.Form1.VyvolatZálohu = "hotovo"
        Return Stránka(Of Form_my_manager)(Spustit("manager"))
    End Function

    ''' <summary>The manager after a change: every change replaces the page with a new one.</summary>
    Private Function Nový() As Form_my_manager
        ' Reads the last manager hosted by the default Form1, because a move, delete or rename
        ' puts a new page in place of the old one.
        Return Stránka(Of Form_my_manager)(Gold_MyMemory_3.My.MyProject.Forms.Form1)
    End Function

    Private Shared Sub Vybrat(m As Form_my_manager, skupina As String, Optional poznámka As String = Nothing)
        ' The group is chosen before the note, since the note list is filled from the chosen
        ' group.
        m.listSložky.SelectedItem = skupina
        If poznámka IsNot Nothing Then m.listPoznámky.SelectedItem = poznámka
    End Sub

    <Test>
    Public Sub ListsGroupsAndNotesAndPreviewsANote()
        Poznámka("Doma", "nákup", "Koupit chleba")
        Poznámka("Doma", "kytky", "Zalít kytky")
        Poznámka("Práce", "porada", "Porada ve tři")
        Dim m = Manažer()
        Assert.That(m.listSložky.Items, [Is].EquivalentTo({"Doma", "Práce"}))
        ' Both group combo boxes hold the same items as the group list.
        Assert.That(m.cbSkupina.Items, [Is].EqualTo(m.listSložky.Items))
        Assert.That(m.cbSkupinaDel.Items, [Is].EqualTo(m.listSložky.Items))
        Vybrat(m, "Doma")
        Assert.That(m.listPoznámky.Items, [Is].EquivalentTo({"nákup", "kytky"}))
        ' The delete button stays off until a note is chosen.
        Assert.That(m.KryptonButton5.Enabled, [Is].False, "no note is chosen yet")
        m.listPoznámky.SelectedItem = "nákup"
        ' The preview loads the note's RTF; TrimEnd drops any trailing whitespace at the end of
        ' the loaded text.
        Assert.That(m.KryptonRichTextBox1.Text.TrimEnd(), [Is].EqualTo("Koupit chleba"))
        ' The path box shows the group and the note in the form group \ name.
        Assert.That(m.KryptonTextBox1.Text, [Is].EqualTo("Doma \ nákup"))
        Assert.That(m.KryptonButton5.Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub MovesANoteToAnotherGroupButNotIntoItsOwn()
        Dim nákup = Poznámka("Doma", "nákup", "Koupit chleba")
        Directory.CreateDirectory(Path.Combine(Uživatel, "Práce"))
        Dim m = Manažer()
        Vybrat(m, "Doma", "nákup")
        ' Moving a note into its own group is refused with a message, and the file stays where it
        ' is.
        m.cbSkupina.SelectedItem = "Doma"
        m.KryptonButton1.PerformClick()
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Nelze přesunout poznámku ze složky Doma do složky Doma"}))
        Assert.That(File.Exists(nákup), [Is].True)
        m.cbSkupina.SelectedItem = "Práce"
        m.KryptonButton1.PerformClick()
        Assert.That(File.Exists(Path.Combine(Uživatel, "Práce", "nákup.rtf")), [Is].True)
        Assert.That(File.Exists(nákup), [Is].False)
        ' The move replaced the page, so the new page is fetched before its lists are read.
        m = Nový()
        Vybrat(m, "Práce")
        Assert.That(m.listPoznámky.Items, [Is].EqualTo({"nákup"}))
        ' A note picked in another group before this one is not moved.
        m.listPoznámky.SelectedItem = "nákup"
        Vybrat(m, "Doma")
        m.cbSkupina.SelectedItem = "Práce"
        Dialogy.Answer("OK")
        m.KryptonButton1.PerformClick()
        Assert.That(File.Exists(Path.Combine(Uživatel, "Práce", "nákup.rtf")), [Is].True)
    End Sub

    <Test>
    Public Sub MovesANoteIntoAGroupByNameMadeIfMissing()
        Dim nákup = Poznámka("Doma", "nákup", "Koupit chleba")
        Dim m = Manažer()
        Vybrat(m, "Doma", "nákup")
        m.txNováSkupina.Text = "Nákupy"
        ' KryptonButton2 moves the note into the group typed in txNováSkupina, and creates that
        ' group's folder when it is missing.
        m.KryptonButton2.PerformClick()
        Assert.That(File.Exists(Path.Combine(Uživatel, "Nákupy", "nákup.rtf")), [Is].True)
        Assert.That(File.Exists(nákup), [Is].False)
        ' Doma is still listed, even though it is now empty.
        Assert.That(Nový().listSložky.Items, [Is].EquivalentTo({"Doma", "Nákupy"}))
    End Sub

    <Test>
    Public Sub ActivationQuestionStopsCreatingAGroupRenamingANoteAndTheJumpList()
        Dim nákup = Poznámka("Doma", "nákup", "Koupit chleba")
        Dim m = Manažer()
        Vybrat(m, "Doma", "nákup")
        m.txNováSkupina.Text = "Škola"
        ' Creating a group, renaming a note and KryptonButton8 each ask about activation first;
        ' the answer queue is empty, so every question gets No and nothing changes.
        m.KryptonButton3.PerformClick()
        m.tbRenPoz.Text = "chleba"
        m.KryptonButton7.PerformClick()
        m.KryptonButton8.PerformClick()
        Assert.That(Dialogy.Zprávy.Count, [Is].EqualTo(3))
        Assert.That(Dialogy.Zprávy, Has.All.StartsWith(Neaktivováno))
        Assert.That(Directory.Exists(Path.Combine(Uživatel, "Škola")), [Is].False)
        Assert.That(File.Exists(nákup), [Is].True)
        ' KryptonButton8 stored no jump-list favourite.
        Assert.That(Ini("JumpList", "Item1Path"), [Is].Null)
        Assert.That(Gold_MyMemory_3.My.MyProject.Forms.Form1.Aktivováno, [Is].False)
    End Sub

    <Test>
    Public Sub DeletesAChosenGroupWithItsNotes()
        Poznámka("Doma", "nákup", "Koupit chleba")
        Poznámka("Práce", "porada", "Porada")
        Dim m = Manažer()
        ' A group chosen and then unchosen leaves the button on with nothing to delete.
        m.cbSkupinaDel.SelectedIndex = 0
        m.cbSkupinaDel.SelectedIndex = -1
        m.KryptonButton4.PerformClick()
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Nebyla vybrána skupina poznámek"}))
        ' Yes confirms deleting Doma, and its folder is removed together with the note inside it.
        Dialogy.Answer("Yes")
        m.cbSkupinaDel.SelectedItem = "Doma"
        m.KryptonButton4.PerformClick()
        Assert.That(Directory.Exists(Path.Combine(Uživatel, "Doma")), [Is].False)
        Assert.That(Nový().listSložky.Items, [Is].EqualTo({"Práce"}))
    End Sub

    <Test>
    Public Sub DeletesANoteWhenConfirmed()
        Dim nákup = Poznámka("Doma", "nákup", "Koupit chleba")
        Dim kytky = Poznámka("Doma", "kytky", "Zalít kytky")
        Dim m = Manažer()
        Vybrat(m, "Doma", "nákup")
        ' The first confirmation gets the default No, so the note stays; the second confirmation
        ' is answered Yes.
        m.KryptonButton5.PerformClick()
        Assert.That(File.Exists(nákup), [Is].True, "answered No")
        Dialogy.Answer("Yes")
        m.KryptonButton5.PerformClick()
        Assert.That(File.Exists(nákup), [Is].False)
        Assert.That(File.Exists(kytky), [Is].True)
    End Sub

    <Test>
    Public Sub RenamesAGroupAndRefusesEmptyNames()
        Dim nákup = Poznámka("Doma", "nákup", "Koupit chleba")
        Dim m = Manažer()
        Vybrat(m, "Doma", "nákup")
        ' Both name boxes are empty, so renaming the group and moving under a new name each report
        ' a missing name, in that order.
        m.KryptonButton6.PerformClick()
        m.KryptonButton2.PerformClick()
        Assert.That(Dialogy.Zprávy, [Is].EqualTo({"Nezadali jste platný název pro skupinu", "Nezadali jste platný název"}))
        Assert.That(File.Exists(nákup), [Is].True)
        Dialogy.Answer("Yes")
        ' Yes confirms the rename, and the note moves with its group folder to Domov.
        m.tbRenSkup.Text = "Domov"
        m.KryptonButton6.PerformClick()
        Assert.That(File.Exists(Path.Combine(Uživatel, "Domov", "nákup.rtf")), [Is].True)
        Assert.That(Nový().listSložky.Items, [Is].EqualTo({"Domov"}))
    End Sub

    <Test>
    Public Sub ForbiddenCharactersClearTheNameBoxes()
        Dim m = Manažer()
        ' No button is pressed: typing a forbidden character is enough to show the message and
        ' empty that box, with one message for each box.
        m.txNováSkupina.Text = "a/b"
        m.tbRenPoz.Text = "c:d"
        m.tbRenSkup.Text = "e*f"
        Assert.That(Dialogy.Zprávy.Count, [Is].EqualTo(3))
        Assert.That(Dialogy.Zprávy, Has.All.EqualTo("Pro názvy nelze použít nepovolené znaky: \ / : ? "" < > | *"))
        Assert.That(m.txNováSkupina.Text & m.tbRenPoz.Text & m.tbRenSkup.Text, [Is].Empty)
    End Sub

    <Test>
    Public Sub ClashesAreReportedAndNothingIsLost()
        Dim doma = Poznámka("Doma", "nákup", "Koupit chleba")
        Dim práce = Poznámka("Práce", "nákup", "Koupit toner")
        Dim obsah = File.ReadAllBytes(práce)
        Dim m = Manažer()
        Vybrat(m, "Doma", "nákup")
        ' Práce already holds nákup.rtf, so the move fails with a message (answered No by default)
        ' and neither file changes.
        m.cbSkupina.SelectedItem = "Práce"
        m.KryptonButton1.PerformClick()
        Dialogy.Answer("Yes")
        ' Renaming Doma to the existing Práce fails; Zprávy(1) is the question answered Yes, and
        ' the error follows it at index 2.
        m.tbRenSkup.Text = "Práce"
        m.KryptonButton6.PerformClick()
        Assert.That(Dialogy.Zprávy(0), Does.StartWith("Nepodařilo se přesunout poznámku: "))
        Assert.That(Dialogy.Zprávy(2), Does.StartWith("Chyba při přejmenovávání skupiny: "))
        Assert.That(File.Exists(doma), [Is].True)
        ' The note in Práce keeps its exact bytes, so nothing was overwritten.
        Assert.That(File.ReadAllBytes(práce), [Is].EqualTo(obsah))
    End Sub

    <Test>
    Public Sub OffersABackupOnOpeningUntilOneIsMade()
        Poznámka("Doma", "nákup", "Koupit chleba")
        ' Without VyvolatZálohu set, opening the manager first offers a backup; that offer gets
        ' the default No, and the manager opens anyway.
        Dim okno = Spustit("manager")
        Stránka(Of Form_my_manager)(okno)
        Assert.That(Dialogy.Zprávy.Single(), Does.StartWith("Před manipulací s poznámkami je doporučeno vytvořit zálohu"))
        ' The next offer is answered Yes, so clicking the manager button opens the backup page
        ' instead; that writes one zip into Zálohy and sets VyvolatZálohu to hotovo.
        Dialogy.Answer("Yes")
        okno.KryptonCheckButton6.PerformClick()
        Dim záloha = Stránka(Of Form_my_Backup)(okno)
        Assert.That(okno.GroupForm.Panel.Controls.Count, [Is].EqualTo(1))
        Assert.That(Directory.GetFiles(Path.Combine(Složka, "Zálohy"), "*.zip").Length, [Is].EqualTo(1))
        Assert.That(okno.VyvolatZálohu, [Is].EqualTo("hotovo"))
        ' The manager now opens with no offer, so only the two earlier messages were shown.
        okno.KryptonCheckButton6.PerformClick()
        Stránka(Of Form_my_manager)(okno)
        Assert.That(Dialogy.Zprávy.Count, [Is].EqualTo(2))
    End Sub
End Class
