''' <summary>
''' Home page: the history of opened notes and a button that opens the last opened note.
''' </summary>
Public Class Form_Home
    Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set4.ini")

    Private Sub Form_Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ZápisHistorie writes history.txt as Unicode plain text. A missing file leaves the box
        ' empty.
        Try
            rtbHistorie.Text = IO.File.ReadAllText(My.Application.Info.DirectoryPath & "\history.txt", System.Text.Encoding.Unicode)
        Catch ex As Exception
            rtbHistorie.Text = ""
        End Try
    End Sub

    Private Sub btnOtevřítPoslední_Click(sender As Object, e As EventArgs) Handles btnOtevřítPoslední.Click
        ' The editor is opened the same way as a file given on the command line.
        Dim poslední As String = ini.ReadString("Items", "Last", "")
        If Not My.Computer.FileSystem.FileExists(poslední) Then
            MsgBox("Naposledy otevřená poznámka již neexistuje")
            Exit Sub
        End If
        Form1.CommandInputArg = poslední
        Form1.openlast = True
        Form1.formShow()
    End Sub

End Class
