''' <summary>
''' Shows a small window in the bottom-right corner that fades in, and fades out instead of closing
''' at once. Closing is cancelled and the fade-out timer is started, which lowers opacity by 0.04
''' per tick and closes the form again at 0.
''' </summary>
Public Class mini


    Private Sub timOpacitingON_Tick(sender As Object, e As EventArgs) Handles timOpacitingON.Tick
        If Me.Opacity >= 1 Then
            timOpacitingON.Enabled = False
        Else
            Me.Opacity = Me.Opacity + 0.04
        End If
    End Sub



    Private Sub timOpacityOFF_Tick(sender As Object, e As EventArgs) Handles timOpacityOFF.Tick
        If Me.Opacity = 0 Then
            ' This Close raises FormClosing again, and with opacity 0 the close goes through.
            Me.Close()
        Else
            Me.Opacity = Me.Opacity - 0.04
        End If

    End Sub

    Private Sub mini_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Subtracting the form's size puts its corner flush with the working area's bottom-right
        ' corner.
        Me.Location = New Point _
        (My.Computer.Screen.WorkingArea.Right - Me.Width, _
        My.Computer.Screen.WorkingArea.Bottom - Me.Height)
    End Sub

    Private Sub mini_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.Opacity = 0 Then
            'ukončit
            Exit Sub
        Else
            timOpacitingON.Enabled = False
            timOpacityOFF.Enabled = True
            ' Cancelling keeps the form open while the fade-out runs.
            e.Cancel = True
        End If

    End Sub
End Class
