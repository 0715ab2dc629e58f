Namespace My

    ''' <summary>
    ''' The start: Form1 is the main window and only one copy of the program runs. A second start
    ''' hands its first argument to the running window, which opens the matching page.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = True
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Gold_MyMemory_3.Form1
        End Sub

        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            If e.CommandLine.Count > 0 Then Form1.CommandInputArg = e.CommandLine(0) Else Form1.CommandInputArg = ""
            Form1.openlast = True
            ' A showing editor leaves as on a menu click: it asks about an unsaved note and disposes itself.
            If Form1.VisibleEditor Then Form1.GroupForm.Panel.Controls.OfType(Of Form_my_main)().Last().ProcesUkládání()
            ' A note that failed to save keeps its editor, and the argument is dropped.
            If Form1.VisibleEditor Then Return
            ' Home stays for any other argument, so its button is pressed unless formShow presses another.
            Form1.KryptonCheckButton1.Checked = True
            Form1.formShow()
        End Sub

    End Class

End Namespace
