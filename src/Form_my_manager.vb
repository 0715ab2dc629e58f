' Manages notes stored as .rtf files, where each group of notes is a subfolder of a per-user
' folder (apppath, then My.User.Name) under the application directory. Load fills the group list
' and both group combo boxes. Picking a group lists its notes, and picking a note loads it and
' stores its full path in otevřenáPoznámka, which the move, delete, rename and jump-list actions
' then use. Each action that changes folders or files ends with ReloadManažer, which swaps in a
' new instance of this control. Creating a group, renaming a note and the jump-list action first
' require Form1.Aktivováno.
Imports Microsoft.VisualBasic.FileIO
Public Class Form_my_manager
  Dim apppath As String = My.Application.Info.DirectoryPath 'cesta k adresáři kde se aplikace nachází


''' <summary>
''' The same directory listing feeds listSložky, cbSkupina and cbSkupinaDel, so all three hold the
''' same names in the same order.
''' </summary>
Private Sub Form_my_manager_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
   Dim adresiny As Integer
    Dim adresina As Integer = 1
    ' The folder count is taken once, and the loop runs adresina from 1 to that count. With no
    ' group folders, the loop body never runs and all three controls stay empty.
    adresiny = My.Computer.FileSystem.GetDirectories(apppath & "\" & My.User.Name).Count 

    Dim název_složky As String
    Do Until adresina > adresiny

      ' The directories are listed again on each pass, and entry (adresina - 1) is taken. For
      ' example, on the first pass, index 0 of the listing is used, and GetDirectoryInfo(...).Name
      ' keeps only the last path segment, such as "práce".
      název_složky = My.Computer.FileSystem.GetDirectoryInfo(My.Computer.FileSystem.GetDirectories(apppath & "\" & My.User.Name)(adresina - 1)).Name
      Me.listSložky.Items.Add(název_složky)
      Me.cbSkupina.Items.Add(název_složky)
      Me.cbSkupinaDel.Items.Add(název_složky)
   
      adresina = adresina + 1
    Loop


    'Nabídnutí vytvoření zálohy
    If Form1.VyvolatZálohu <> "hotovo" Then
      ' The backup offer is skipped only when Form1.VyvolatZálohu is exactly "hotovo". Because
      ' ReloadManažer builds a new instance of this control, the offer can appear again after
      ' every action until that value is set.
      If MsgBox("Před manipulací s poznámkami je doporučeno vytvořit zálohu všech poznámek." & vbNewLine & _
                "Chcete tedy automaticky vytvořit zálohu poznámek nyní?", MsgBoxStyle.YesNo) = vbYes Then


        Form1.VyvolatZálohu = "ano"
        ' Clearing the host panel removes this manager, so answering yes replaces it with the
        ' Form_my_Backup view.
        Form1.GroupForm.Panel.Controls.Clear()

        Dim UsCntrl As Form_my_Backup
        UsCntrl = New Form_my_Backup
        UsCntrl.Dock = DockStyle.Fill
        Form1.GroupForm.Panel.Controls.Add(UsCntrl)
        Form1.Refresh()

      End If
    End If


  End Sub


  ''' <summary>
  ''' Lists only the top-level .rtf files of the chosen group folder. The folder path is built by
  ''' appending the selected group name to the user folder.
  ''' </summary>
  Private Sub listSložky_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles listSložky.SelectedValueChanged
    'Poznámek v souborech
    Me.listPoznámky.Items.Clear()

    Dim adresiny As Integer
    Dim adresina As Integer = 1
    ' The file list is fetched once to count the files, then fetched again on each pass of the
    ' loop. Entry (adresina - 1) is taken, in the same way as the group loop in Load.
    adresiny = My.Computer.FileSystem.GetFiles(apppath & "\" & My.User.Name & "\" & Me.listSložky.SelectedItem, FileIO.SearchOption.SearchTopLevelOnly, "*.rtf").Count

    Dim název_souboru As String
    Do Until adresina > adresiny

      název_souboru = My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(apppath & "\" & My.User.Name & "\" & Me.listSložky.SelectedItem, FileIO.SearchOption.SearchTopLevelOnly, "*.rtf")(adresina - 1)).Name
      ' Cuts the last four characters to hide the ".rtf" extension, e.g. "ukol.rtf" becomes
      ' "ukol". Only .rtf files are listed.
      Me.listPoznámky.Items.Add(název_souboru.Remove(název_souboru.Length - 4, 4))

      adresina = adresina + 1
    Loop

    ' The note from the previous group is let go, so moving acts on no note until one from this
    ' group is picked. The note buttons stay off until then.
    otevřenáPoznámka = ""
    ' Renaming a group needs only a selected group, so KryptonButton6 is enabled here. The move,
    ' delete and rename buttons for a note wait for a note to be picked.
    Me.KryptonButton6.Enabled = True
    Me.KryptonButton2.Enabled = False
    Me.KryptonButton3.Enabled = False
    Me.KryptonButton5.Enabled = False
    Me.KryptonButton7.Enabled = False
    Me.KryptonRichTextBox1.Text = ""

  End Sub

  ''' <summary>
  ''' Holds the full path of the picked note, and is empty once a group is picked. The move, delete,
  ''' rename and jump-list actions read it.
  ''' </summary>
  Dim otevřenáPoznámka As String

  Private Sub listPoznámky_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles listPoznámky.SelectedValueChanged
    ' Adds ".rtf" back to the displayed name, reversing the extension cut made when the notes were
    ' listed.
    otevřenáPoznámka = apppath & "\" & My.User.Name & "\" & Me.listSložky.SelectedItem & "\" & Me.listPoznámky.SelectedItem & ".rtf"
    KryptonRichTextBox1.LoadFile(otevřenáPoznámka, RichTextBoxStreamType.RichText)
    ' Builds a label such as "práce \ ukol" from the group and the note. The jump-list action
    ' later reuses this label as the item name.
    Me.KryptonTextBox1.Text = Me.listSložky.SelectedItem & " \ " & Me.listPoznámky.SelectedItem
    Me.KryptonButton2.Enabled = True
    Me.KryptonButton3.Enabled = True
    Me.KryptonButton5.Enabled = True
    Me.KryptonButton7.Enabled = True
  End Sub

  ''' <summary>
  ''' Moves the note to the group chosen in cbSkupina, keeping its file name. The move is refused
  ''' when that group equals the group currently selected in listSložky. If no note is picked,
  ''' MoveFile gets an empty path, and the Catch shows the exception message.
  ''' </summary>
  Private Sub KryptonButton1_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton1.Click
    Try
      If Me.cbSkupina.Text = Me.listSložky.SelectedItem Then
        MsgBox("Nelze přesunout poznámku ze složky " + Me.cbSkupina.Text + " do složky " + Me.cbSkupina.Text)
      Else
        My.Computer.FileSystem.MoveFile(otevřenáPoznámka, apppath & "\" & My.User.Name & "\" & Me.cbSkupina.Text & "\" & Me.listPoznámky.SelectedItem & ".rtf")
        ReloadManažer()
      End If
    Catch ex As Exception
      MsgBox("Nepodařilo se přesunout poznámku: " & ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Does not update the lists in place. It clears Form1's panel and adds a new Form_my_manager,
  ''' whose Load re-reads the folders. This also resets otevřenáPoznámka and all button states.
  ''' </summary>
  Private Sub ReloadManažer()
    Form1.GroupForm.Panel.Controls.Clear()
    Dim UsCntrl As UserControl
    UsCntrl = New Form_my_manager
    UsCntrl.Dock = DockStyle.Fill
    Form1.GroupForm.Panel.Controls.Add(UsCntrl)
  End Sub


  ''' <summary>
  ''' Creates an empty group from the name in txNováSkupina, but only when Form1.Aktivováno is True.
  ''' Otherwise it offers to open the activation page.
  ''' </summary>
  Private Sub KryptonButton3_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton3.Click
      If Form1.Aktivováno <> True Then
        If MsgBox("Tuto funkci nelze použít, protože tento program není aktivovaný." & vbNewLine & _
                  "Chcete přejít na web a provést aktivaci?", MsgBoxStyle.YesNo) = vbYes Then
          Process.Start("http://activation.example/")
        End If
      Else
        Try
          ' Rejects only an empty name or a name made of one space. Other names made only of
          ' spaces pass this check.
          If Me.txNováSkupina.Text = "" Or Me.txNováSkupina.Text = " " Then
            MsgBox("Nezadali jste platný název")
          Else
            My.Computer.FileSystem.CreateDirectory(apppath + "\" + My.User.Name + "\" + Me.txNováSkupina.Text)
            ReloadManažer()
          End If
        Catch ex As Exception
          MsgBox("Nepodařilo se vytvořit novou skupinu: " + ex.Message)
        End Try
      End If
     

  End Sub

  ''' <summary>
  ''' Creates the group named in txNováSkupina and moves the open note into it. The folder is
  ''' created first so that the move has a target, and this path does not check Form1.Aktivováno.
  ''' </summary>
  Private Sub KryptonButton2_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton2.Click
    Try
      If Me.txNováSkupina.Text = "" Or Me.txNováSkupina.Text = " " Then
        MsgBox("Nezadali jste platný název")
      Else
        My.Computer.FileSystem.CreateDirectory(apppath + "\" + My.User.Name + "\" + Me.txNováSkupina.Text)
        My.Computer.FileSystem.MoveFile(otevřenáPoznámka, apppath & "\" & My.User.Name & "\" & Me.txNováSkupina.Text & "\" & Me.listPoznámky.SelectedItem & ".rtf")
        ReloadManažer()
      End If
    Catch ex As Exception
      MsgBox("Nepodařilo se přesunout poznámku: " & ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Checks each character against the characters Windows forbids in file names. Clearing the box
  ''' raises TextChanged again on an empty string. The loop keeps scanning its old copy, so "a/b:"
  ''' shows the message twice.
  ''' </summary>
  Private Sub txNováSkupina_TextChanged(sender As System.Object, e As System.EventArgs) Handles txNováSkupina.TextChanged
    Dim ToCheck As String = txNováSkupina.Text
    Dim StrLen As Integer = ToCheck.Length

    For cislo As Integer = 0 To StrLen - 1
      If ToCheck(cislo) = "/" Or ToCheck(cislo) = "\" Or ToCheck(cislo) = ":" Or ToCheck(cislo) = "?" Or ToCheck(cislo) = """" Or ToCheck(cislo) = ">" Or ToCheck(cislo) = "<" Or ToCheck(cislo) = "|" Or ToCheck(cislo) = "*" Then
        MsgBox("Pro názvy nelze použít nepovolené znaky: \ / : ? "" < > | *")
        txNováSkupina.Text = ""
      End If
    Next
  End Sub

  ''' <summary>
  ''' Deletes the chosen group folder and all the notes in it, after the user confirms. An empty
  ''' combo text means no group was chosen.
  ''' </summary>
  Private Sub KryptonButton4_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton4.Click
    Try
      If Me.cbSkupinaDel.Text = "" Then
        MsgBox("Nebyla vybrána skupina poznámek")
      Else
        If MsgBox("Opravdu si přejete smazat zvolenou skupinu (včetně obsažených poznámke)?", MsgBoxStyle.YesNo) = vbYes Then
          My.Computer.FileSystem.DeleteDirectory(apppath & "\" & My.User.Name & "\" & Me.cbSkupinaDel.Text, DeleteDirectoryOption.DeleteAllContents)
          ReloadManažer()
        End If
      End If
    Catch ex As Exception
      MsgBox("Chyba při mazání skupiny poznámek: " & ex.Message)
    End Try


  End Sub

  ''' <summary>
  ''' Deletes the file at otevřenáPoznámka after the user confirms. The rebuilt control no longer
  ''' lists it.
  ''' </summary>
  Private Sub KryptonButton5_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton5.Click
    Try
      If MsgBox("Opravdu si přejete smazat zvolenou poznámku?", MsgBoxStyle.YesNo) = vbYes Then
        My.Computer.FileSystem.DeleteFile(otevřenáPoznámka)
        ReloadManažer()
      End If
    Catch ex As Exception
      MsgBox("Chyba při mazání poznámky: " & ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Renames the open note, but only when Form1.Aktivováno is True. Only a completely empty name is
  ''' rejected.
  ''' </summary>
  Private Sub KryptonButton7_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton7.Click
    If Form1.Aktivováno <> True Then
      If MsgBox("Tuto funkci nelze použít, protože tento program není aktivovaný." & vbNewLine & _
                "Chcete přejít na web a provést aktivaci?", MsgBoxStyle.YesNo) = vbYes Then
        Process.Start("http://activation.example/")
      End If
    Else

      If Me.tbRenPoz.Text = "" Then
        MsgBox("Nezadali jste platný název pro poznámku")
      Else
        Try
          If MsgBox("Opravdu si přejete přejmenovat zvolenou poznámku?", MsgBoxStyle.YesNo) = vbYes Then
            ' RenameFile takes only the new name, not a path, so the note stays in its group.
            ' ".rtf" is added so the renamed note still appears in the list.
            My.Computer.FileSystem.RenameFile(otevřenáPoznámka, Me.tbRenPoz.Text + ".rtf")
            ReloadManažer()
          End If
        Catch ex As Exception
          MsgBox("Chyba při přejmenovávání poznámky: " & ex.Message)
        End Try
      End If
    End If
  End Sub

  ''' <summary>
  ''' Renames the group selected in listSložky. RenameDirectory takes only the new folder name, so
  ''' the folder stays under the user folder.
  ''' </summary>
  Private Sub KryptonButton6_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton6.Click

    If Me.tbRenSkup.Text = "" Then
      MsgBox("Nezadali jste platný název pro skupinu")
    Else
      Try
        If MsgBox("Opravdu si přejete přejmenovat zvolenou skupinu?", MsgBoxStyle.YesNo) = vbYes Then
          My.Computer.FileSystem.RenameDirectory(apppath & "\" & My.User.Name & "\" & Me.listSložky.SelectedItem, Me.tbRenSkup.Text)
          ReloadManažer()
        End If
      Catch ex As Exception
        MsgBox("Chyba při přejmenovávání skupiny: " & ex.Message)
      End Try
    End If
  End Sub

  ''' <summary>
  ''' Uses the same forbidden-character filter as txNováSkupina, applied to the new note name.
  ''' </summary>
  Private Sub tbRenPoz_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbRenPoz.TextChanged
    Dim ToCheck As String = tbRenPoz.Text
    Dim StrLen As Integer = ToCheck.Length

    For cislo As Integer = 0 To StrLen - 1
      If ToCheck(cislo) = "/" Or ToCheck(cislo) = "\" Or ToCheck(cislo) = ":" Or ToCheck(cislo) = "?" Or ToCheck(cislo) = """" Or ToCheck(cislo) = ">" Or ToCheck(cislo) = "<" Or ToCheck(cislo) = "|" Or ToCheck(cislo) = "*" Then
        MsgBox("Pro názvy nelze použít nepovolené znaky: \ / : ? "" < > | *")
        tbRenPoz.Text = ""
      End If
    Next
  End Sub

  ''' <summary>
  ''' Uses the same forbidden-character filter, applied to the new group name.
  ''' </summary>
  Private Sub tbRenSkup_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbRenSkup.TextChanged
    Dim ToCheck As String = tbRenSkup.Text
    Dim StrLen As Integer = ToCheck.Length

    For cislo As Integer = 0 To StrLen - 1
      If ToCheck(cislo) = "/" Or ToCheck(cislo) = "\" Or ToCheck(cislo) = ":" Or ToCheck(cislo) = "?" Or ToCheck(cislo) = """" Or ToCheck(cislo) = ">" Or ToCheck(cislo) = "<" Or ToCheck(cislo) = "|" Or ToCheck(cislo) = "*" Then
        MsgBox("Pro názvy nelze použít nepovolené znaky: \ / : ? "" < > | *")
        tbRenSkup.Text = ""
      End If
    Next
  End Sub

  ''' <summary>
  ''' The move button is enabled only after a target group is picked.
  ''' </summary>
  Private Sub cbSkupina_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbSkupina.SelectedIndexChanged
    Me.KryptonButton1.Enabled = True
  End Sub

  ''' <summary>
  ''' The group-delete button is enabled only after a group is picked in cbSkupinaDel.
  ''' </summary>
  Private Sub cbSkupinaDel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbSkupinaDel.SelectedIndexChanged
    Me.KryptonButton4.Enabled = True
  End Sub
  ''' <summary>
  ''' An INI reader for set4.ini in the application directory. The jump-list action writes to it.
  ''' </summary>
  Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set4.ini")

  ''' <summary>
  ''' Passes the open note to Form1's jump-list worker through set4.ini, but only when
  ''' Form1.Aktivováno is True.
  ''' </summary>
  Private Sub KryptonButton8_Click(sender As System.Object, e As System.EventArgs) Handles KryptonButton8.Click
    If Form1.Aktivováno <> True Then
      If MsgBox("Tuto funkci nelze použít, protože tento program není aktivovaný." & vbNewLine & _
                "Chcete přejít na web a provést aktivaci?", MsgBoxStyle.YesNo) = vbYes Then
        Process.Start("http://activation.example/")
      End If
    Else

      ' Requires both a note path and the label from KryptonTextBox1, so a note must have been
      ' picked first.
      If otevřenáPoznámka <> "" And KryptonTextBox1.Text <> "" Then

        ' The key names are fixed, so each click overwrites the previous entry. For example, the
        ' label "práce \ ukol" is stored as "práce \ ukol.rtf", and the full file path is stored
        ' under Item1Path.
        ini.Write("JumpList", "Item1Name", KryptonTextBox1.Text + ".rtf")
        ini.Write("JumpList", "Item1Path", otevřenáPoznámka)
        ' The INI values are written before the worker starts, so it starts with this note's name
        ' and path already stored in set4.ini.
        Form1.bgwWriteJumpList.RunWorkerAsync()

        MsgBox("Příkaz byl odeslán do JumpListu. Položka by měla být již přidána." & vbNewLine & _
               "Platí pouze pro operační systém Windows 7")
      Else
        MsgBox("Nejprve vyberte poznámku")
      End If

    End If
  End Sub

  Private Sub KryptonPanel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles KryptonPanel2.Paint

  End Sub

End Class
