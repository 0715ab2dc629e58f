''' <summary>
''' Handles the about dialog's two buttons, each passing a link to Process.Start so the program the
''' system associates with it opens.
''' </summary>
Public Class Form_About

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Try
            ' A failed launch is ignored silently here, while the mail button shows a message.
            Process.Start("http:\\apps.example")
        Catch ex As Exception

        End Try
    End Sub


    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Try
            Process.Start("mailto:autor@mail.example")
        Catch ex As Exception
            MsgBox("Nelze spustit asociovaný program pro příkaz ""mailto:""")
        End Try
    End Sub


End Class
