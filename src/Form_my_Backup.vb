''' <summary>
''' Backup page: zips the user's notes folder into Zálohy beside the executable.
''' </summary>
Public Class Form_my_Backup

    Private Sub Form_my_Backup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' "ano" means the manager's backup offer was accepted, so the backup is made at once.
        If Form1.VyvolatZálohu = "ano" Then VytvořitZálohu()
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        VytvořitZálohu()
    End Sub

    Private Sub VytvořitZálohu()
        ' Set only for a zip this backup starts, so a failure deletes its own zip and no other.
        Dim nový As String = ""
        Try
            Dim složka As String = My.Application.Info.DirectoryPath & "\Zálohy"
            My.Computer.FileSystem.CreateDirectory(složka)
            Dim cíl As String = složka & "\" & Now.ToString("yyyy-MM-dd_HH-mm-ss") & ".zip"
            If Not My.Computer.FileSystem.FileExists(cíl) Then nový = cíl
            System.IO.Compression.ZipFile.CreateFromDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name, cíl)
            lblCesta.Text = "Záloha byla uložena do: " & cíl
            ' "hotovo" stops the manager from offering another backup.
            Form1.VyvolatZálohu = "hotovo"
        Catch ex As Exception
            If nový <> "" AndAlso My.Computer.FileSystem.FileExists(nový) Then My.Computer.FileSystem.DeleteFile(nový)
            MsgBox("Zálohu se nepodařilo vytvořit: " & ex.Message)
        End Try
    End Sub

End Class
