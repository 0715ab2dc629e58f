' Settings dialog that keeps four "General" keys in set4.ini, next to the executable, and applies
' them to Form1. On load each key is read into its control, and a bad or unconvertible value is
' written back as its default. Editing a control previews opacity or topmost on Form1 at once and
' turns the status group red. The save button writes all four keys, applies taskbar visibility and
' turns the group green. A separate button can overwrite history.txt.
Imports Gold_MyMemory_3.workIni

Public Class Form_Settings
    Dim ini As New IniReader(My.Application.Info.DirectoryPath() & "\set4.ini")
    Dim změnaBarvy As Integer = 0

    Private Sub Form_Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' ReadString returns text that is implicitly converted to Decimal; non-numeric or
            ' out-of-range text throws, so the default 100 is stored. Setting Value here also
            ' raises ValueChanged.
            KryptonNumericUpDown1.Value = ini.ReadString("General", "Opac", 100)
        Catch ex As Exception
            ini.Write("General", "Opac", 100)
            KryptonNumericUpDown1.Value = 100
        End Try
        Try
            ' The stored text must convert to Boolean ("True"/"False"); otherwise the default is
            ' rewritten, and the checkbox keeps its designer state.
            chbOnTop.Checked = ini.ReadString("General", "OnTop", "False")
        Catch ex As Exception
            ini.Write("General", "OnTop", "False")
        End Try
        Try
            chbOnTask.Checked = ini.ReadString("General", "OnTask", "True")
        Catch ex As Exception
            ini.Write("General", "OnTask", "True")
        End Try
        Try
            chbHideToSysTray.Checked = ini.ReadString("General", "HideToSysTray", "False")
        Catch ex As Exception
            ini.Write("General", "HideToSysTray", "False")
        End Try

    End Sub

    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        ' Opacity is a fraction, so a setting of 80 gives 0.8.
        Form1.Opacity = KryptonNumericUpDown1.Value / 100

        ini.Write("General", "Opac", KryptonNumericUpDown1.Value)
        ini.Write("General", "OnTop", chbOnTop.Checked)
        ini.Write("General", "OnTask", chbOnTask.Checked)
        ini.Write("General", "HideToSysTray", chbHideToSysTray.Checked)


        ' Taskbar visibility is applied only on save, while opacity and topmost are already
        ' previewed by the change handlers.
        If chbOnTask.Checked = True Then
            Form1.ShowInTaskbar = True
        Else
            Form1.ShowInTaskbar = False
        End If


        KryptonLabel4.Text = "Stav nastavení: Změny uloženy"
        ' Green marks saved; the change handlers set (255,192,192) red for unsaved.
        KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(192, 255, 192)
        Form1.Refresh()

    End Sub

    Private Sub KryptonNumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles KryptonNumericUpDown1.ValueChanged
        ' A value of exactly 20 neither marks changes nor alters opacity.
        If KryptonNumericUpDown1.Value <> 20 Then
            ' The stored text is compared with the Decimal, so the preview runs only when the
            ' value differs from what is saved; returning to the saved value leaves the red state.
            If ini.ReadString("General", "Opac", 100) <> KryptonNumericUpDown1.Value Then
                KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 192)
                KryptonLabel4.Text = "Stav nastavení: Neuložené změny"
                Form1.Refresh()
                Form1.Opacity = KryptonNumericUpDown1.Value / 100
            End If
        End If
    End Sub

    Private Sub chbOnTop_CheckedChanged(sender As Object, e As EventArgs) Handles chbOnTop.CheckedChanged
        If chbOnTop.Checked <> ini.ReadBoolean("General", "OnTop", False) Then
            KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 192)
            KryptonLabel4.Text = "Stav nastavení: Neuložené změny"
            Form1.Refresh()
        End If
        ' TopMost follows the checkbox immediately, saved or not.
        If chbOnTop.Checked = True Then
            Form1.TopMost = True
        Else
            Form1.TopMost = False
        End If
    End Sub

    Private Sub chbOnTask_CheckedChanged(sender As Object, e As EventArgs) Handles chbOnTask.CheckedChanged
        If chbOnTask.Checked <> ini.ReadString("General", "OnTask", "") Then
            KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 192)
            KryptonLabel4.Text = "Stav nastavení: Neuložené změny"
            Form1.Refresh()
        End If
    End Sub

    Private Sub chbHideToSysTray_CheckedChanged(sender As Object, e As EventArgs) Handles chbHideToSysTray.CheckedChanged
        If chbHideToSysTray.Checked <> ini.ReadString("General", "HideToSysTray", False) Then
            KryptonGroup1.StateCommon.Back.Color1 = Color.FromArgb(255, 192, 192)
            KryptonLabel4.Text = "Stav nastavení: Neuložené změny"
            Form1.Refresh()
        End If
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        Dim test As MsgBoxResult
        test = MsgBox("Chcete smazat historii naposledy otevřených poznámek?", MsgBoxStyle.YesNo)
        If test = MsgBoxResult.Yes Then
            Dim tex As New RichTextBox
            Dim history As String = ""
            Try
                tex.LoadFile(My.Application.Info.DirectoryPath & "\history.txt", RichTextBoxStreamType.UnicodePlainText)
                history = tex.Text
            Catch ex As Exception
                tex.Text = ""
            End Try

            ' The loaded text is replaced by one line holding the current time and the Windows
            ' user name.
            history = Now & " Historie poznámek smazána uživatelem " & My.User.Name
            tex.Text = history

            ' Writing plain Unicode text replaces the file's whole contents with that line.
            tex.SaveFile(My.Application.Info.DirectoryPath & "\history.txt", RichTextBoxStreamType.UnicodePlainText)
        End If
    End Sub

End Class
