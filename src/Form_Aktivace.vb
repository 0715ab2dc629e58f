Imports System.IO
Imports System.Drawing.SystemIcons

Public Class Form_Aktivace
    Dim Sysini As New workIni.IniReader(Environment.GetFolderPath(System.Environment.SpecialFolder.System) & "\myGold.ini")
    ''' <summary>
    ''' Settings file next to the executable; the activation button writes the LastReg section here
    ''' after each attempt that throws no exception, whether or not the key was accepted.
    ''' </summary>
    Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")

    ''' <summary>
    ''' Checks the entered key against a digit string built from the first eight characters of
    ''' tbMail. Any exception goes to the outer Catch, which shows one generic message. That
    ''' includes a mail shorter than eight characters, a key that is not numeric, or a quotient that
    ''' is too short.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Try
            Dim Klíč As Boolean = True
            Dim KlíčPomocný As String = ""
            Dim KlíčText As String = ""
            ' The text is uppercased and written back into the box, so the table below only has to
            ' compare capital letters.
            tbMail.Text = tbMail.Text.ToUpper
            ' Each of the first eight characters becomes one digit, and letters come in pairs that
            ' give the same digit. Any other character, such as a digit, "@" or ".", adds 4. The
            ' result is always eight digits long.
            For i = 0 To 7
                If tbMail.Text.Substring(i, 1) = "A" Or tbMail.Text.Substring(i, 1) = "Z" Then
                    KlíčPomocný &= 0
                ElseIf tbMail.Text.Substring(i, 1) = "B" Or tbMail.Text.Substring(i, 1) = "O" Then
                    KlíčPomocný &= 7
                ElseIf tbMail.Text.Substring(i, 1) = "C" Or tbMail.Text.Substring(i, 1) = "N" Then
                    KlíčPomocný &= 6
                ElseIf tbMail.Text.Substring(i, 1) = "D" Or tbMail.Text.Substring(i, 1) = "P" Then
                    KlíčPomocný &= 8
                ElseIf tbMail.Text.Substring(i, 1) = "E" Or tbMail.Text.Substring(i, 1) = "Q" Then
                    KlíčPomocný &= 1
                ElseIf tbMail.Text.Substring(i, 1) = "F" Or tbMail.Text.Substring(i, 1) = "R" Then
                    KlíčPomocný &= 4
                ElseIf tbMail.Text.Substring(i, 1) = "G" Or tbMail.Text.Substring(i, 1) = "S" Then
                    KlíčPomocný &= 1
                ElseIf tbMail.Text.Substring(i, 1) = "H" Or tbMail.Text.Substring(i, 1) = "T" Then
                    KlíčPomocný &= 2
                ElseIf tbMail.Text.Substring(i, 1) = "I" Or tbMail.Text.Substring(i, 1) = "U" Then
                    KlíčPomocný &= 3
                ElseIf tbMail.Text.Substring(i, 1) = "J" Or tbMail.Text.Substring(i, 1) = "V" Then
                    KlíčPomocný &= 5
                ElseIf tbMail.Text.Substring(i, 1) = "K" Or tbMail.Text.Substring(i, 1) = "W" Then
                    KlíčPomocný &= 7
                ElseIf tbMail.Text.Substring(i, 1) = "L" Or tbMail.Text.Substring(i, 1) = "X" Then
                    KlíčPomocný &= 9
                ElseIf tbMail.Text.Substring(i, 1) = "M" Or tbMail.Text.Substring(i, 1) = "Y" Then
                    KlíčPomocný &= 5
                Else
                    KlíčPomocný &= 4
                End If
            Next
            ' Once the dashes are removed, the first two digits are the divisor and the rest is
            ' the dividend, and the quotient is kept as text. For example, "04400" gives 400 / 4 =
            ' "100". A quotient that is not whole keeps its decimal separator and so can never
            ' match.
            KlíčText = tbKlíč.Text.Replace("-", "")
            KlíčText = Int(KlíčText.Remove(0, 2)) / Int(KlíčText.Substring(0, 2))
            ' Removes the four characters at positions 8 to 11. The rest can equal the eight-digit
            ' string only if the quotient was exactly twelve characters long.
            KlíčText = KlíčText.Remove(8, 4)
            ' A stored key identical to the entered text, dashes included, replaces the computed
            ' digits with "duplicid". An all-digit KlíčText can never equal that value, so the
            ' duplicate branch is forced.
            For i = 0 To KryptonListBox1.Items.Count - 1 Step 1
                If KryptonListBox1.Items.Count <> 0 Then
                    If KryptonListBox1.Items(i) = tbKlíč.Text Then KlíčPomocný = "duplicid"
                Else
                    Exit For
                End If
            Next
            If KlíčText = KlíčPomocný Then
                Klíč = True
                lblKlíčPřijat.Text = "Ukládá se aktivační klíč..."
                lblKlíčPřijat.Visible = True
            ElseIf KlíčPomocný = "duplicid" Then
                Klíč = False
                lblKlíčPřijat.Text = "Aktivační klíč je již vložen"
                lblKlíčPřijat.Visible = True
            Else
                Klíč = False
                lblKlíčPřijat.Text = "Chybný aktivační klíč"
                lblKlíčPřijat.Visible = True
            End If
            ' On acceptance the activator executable beside the program is started, and a failure
            ' to start it is ignored. Timer1 then checks whether the key has appeared in
            ' myGold.act.
            If Klíč = True Then
                Try
                    System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\Gold! Activator.exe")
                Catch ex As Exception

                End Try
                Timer1.Enabled = True
            ElseIf KlíčPomocný = "duplicid" Then
                ' Orange marks a duplicate key and red marks a wrong one. The success colour is
                ' set later by Timer1.
                KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 224, 192)
                Form1.Refresh()
            Else
                KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 192)
                Form1.Refresh()
            End If
            ini.Write("LastReg", "Program", "Gold! MyMemory")
            ini.Write("LastReg", "Verze", "3.0")
            ini.Write("LastReg", "Path", My.Application.Info.DirectoryPath)
            ini.Write("LastReg", "Key", tbKlíč.Text)
        Catch ex As Exception
            MsgBox("Chyba ve vstupních datech. Překontrolujte je.")
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the quotient for the selected stored key and reads the same four characters that
    ''' validation removes. The first two choose the program name, and the last two become a version
    ''' with a dot inserted: "30" becomes "3.0".
    ''' </summary>
    Private Sub KryptonListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonListBox1.SelectedIndexChanged
        Dim x As String = KryptonListBox1.SelectedItem
        x = x.Replace("-", "")
        x = Int(x.Remove(0, 2)) / Int(x.Substring(0, 2))
        x = x.Substring(8, 4)
        Dim verze As String
        Select Case x.Substring(0, 2)
            Case "19" : lblAktivovanýProgram.Text = "Gold! EasyStart"
            Case "37" : lblAktivovanýProgram.Text = "Gold! MyMemory"
            Case "64" : lblAktivovanýProgram.Text = "Gold! DriveSpace"
            Case "55" : lblAktivovanýProgram.Text = "Gold! TimeOff"
            Case Else : lblAktivovanýProgram.Text = "Neznámý program ve verzi"
        End Select
        verze = x.Substring(2, 2)
        verze = verze.Insert(1, ".")
        lblAktivovanýProgram.Text &= " " & verze
    End Sub

    ''' <summary>
    ''' Each tick reloads the stored keys from myGold.act into the list, then looks for the key just
    ''' entered.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        KryptonListBox1.Items.Clear()
        Dim rtbKlíče As New RichTextBox
        Try
            ' If the file cannot be loaded, failure is shown and polling stops. The loop below
            ' then finds no lines and ends at once.
            rtbKlíče.LoadFile(Environment.GetFolderPath(System.Environment.SpecialFolder.System) & "\myGold.act", RichTextBoxStreamType.PlainText)
        Catch ex As Exception
            lblKlíčPřijat.Text = "Klíč nebyl nepodařilo uložit"
            lblKlíčPřijat.Visible = True
            Timer1.Enabled = False
            KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 224, 192)
            Form1.Refresh()
        End Try
        Dim u As Integer = 0
        ' Reading past the last line throws, and that exception is what ends the loop.
        While True
            Try
                KryptonListBox1.Items.Add(rtbKlíče.Lines(u))
                u += 1
            Catch ex As Exception
                Exit While
            End Try
        End While
        u = 0
        ' Every non-matching entry adds 500 ms to the interval, not every tick. Polling gives up
        ' only when the interval lands exactly on 2500. With an empty list, Items(0) throws at
        ' once, so the timer keeps running with its interval unchanged.
        While True
            Try
                If KryptonListBox1.Items(u) = tbKlíč.Text Then
                    lblKlíčPřijat.Text = "Klíč byl úspěšně uložen"
                    lblKlíčPřijat.Visible = True
                    KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(192, 255, 192)
                    Form1.Refresh()
                    Timer1.Enabled = False
                    Exit While
                Else
                    Timer1.Interval += 500
                    If Timer1.Interval = 2500 Then
                        lblKlíčPřijat.Text = "Klíč nebyl nepodařilo uložit"
                        lblKlíčPřijat.Visible = True
                        Timer1.Enabled = False
                        KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 224, 192)
                        Form1.Refresh()
                    End If
                End If
                u += 1
            Catch ex As Exception
                Exit While
            End Try
        End While
    End Sub

    ''' <summary>
    ''' Fills the list with the keys already stored in myGold.act. If the file is missing or
    ''' unreadable, the list stays empty without any message.
    ''' </summary>
    Private Sub Form_Aktivace_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            Dim rtbKlíče As New RichTextBox
            rtbKlíče.LoadFile(Environment.GetFolderPath(System.Environment.SpecialFolder.System) & "\myGold.act", RichTextBoxStreamType.PlainText)
            Dim u As Integer = 0
            While True
                Try
                    KryptonListBox1.Items.Add(rtbKlíče.Lines(u))
                    u += 1
                Catch ex As Exception
                    Exit While
                End Try
            End While
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the activation web page in the default browser, and any failure to launch it is
    ''' ignored.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            System.Diagnostics.Process.Start("http://activation-portal.example/")
        Catch ex As Exception
        End Try
    End Sub

End Class
