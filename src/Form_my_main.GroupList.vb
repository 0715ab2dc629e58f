' Fills two lists with the extensionless names of the .rtf files in the chosen group's folder
' under the current user's folder.
Imports System.Security.Cryptography

Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class Form_my_main
    Inherits UserControl


    Private Sub cbSkupina_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSkupina.SelectedIndexChanged
        cbPoznámka.Items.Clear()

        ' Runs from 1 to the file count and reads entry j-1, so an empty folder adds nothing.
        For j As Integer = 1 To My.Computer.FileSystem.GetFiles(apppath & "\" & My.User.Name & "\" & cbSkupina.Text, FileIO.SearchOption.SearchTopLevelOnly, "*.rtf").Count

            Dim a1 As String = My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(apppath & "\" & My.User.Name & "\" & cbSkupina.Text, FileIO.SearchOption.SearchTopLevelOnly, "*.rtf")(j - 1)).Name
            ' Only .rtf files are listed, so stripping the last four characters drops ".rtf".
            cbPoznámka.Items.Add(a1.Remove(a1.Length - 4, 4))
        Next
        ' The second list is rebuilt as a copy of the first, in the same order.
        KryptonListBox2.Items.Clear()
        For i As Integer = 0 To cbPoznámka.Items.Count - 1
            KryptonListBox2.Items.Add(cbPoznámka.Items(i))
        Next


    End Sub



End Class
