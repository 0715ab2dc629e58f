' Main window that shows one page at a time in GroupForm.Panel, swapping user controls when a
' navigation check button is clicked or, when the form is shown, according to a command-line
' argument. Window position, size, opacity, topmost and taskbar settings, plus a run counter, are
' read from and written to set4.ini through the ini reader. Closing takes two passes: the first
' request is cancelled and starts a fade-out timer, which calls Close again at zero opacity, when
' the geometry and counter are saved. While an editor page is visible, or a note is unsaved, page
' changes and closing are not carried out here; the destination goes into KamPoUložení and
' VyvolatUložení is raised. Background workers fetch dwn.txt after loading and write the taskbar
' jump list after showing.
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit
Imports System.Timers
Imports System.IO
Imports System.IO.Compression
Imports System.Reflection
Imports Microsoft.WindowsAPICodePack.Taskbar

Public Class Form1
    Dim FormMove As Point
    Public resized As Boolean
    Public Aktivováno As Boolean = False
    Public CekaniUplynulo As Boolean = False
    ''' <summary>
    ''' Settings file in the application folder, read and written by most handlers below, while
    ''' imported notes go to a folder named after the user in Form1_Load.
    ''' </summary>
    Dim ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set4.ini")
    Public CommandInputArg As String = ""
    Dim MYjumplist As JumpList
    Dim Přichytávání As Boolean = True
    Dim Přichytnuto As Boolean = False
    Dim PřichytnutíHotovo = False
    ''' <summary>
    ''' Target opacity for the fade-in, on a 0-to-1 scale; Form1_Load sets it from the Opac
    ''' percentage.
    ''' </summary>
    Public Průhlednost As Double = 1
    ''' <summary>
    ''' Guards the settings write in FormClosing so it happens at most once per instance even if
    ''' closing is re-entered.
    ''' </summary>
    Dim uloženíNastavení As Boolean = False
    Public GiveFocus As Boolean = False
    Public OpenInputLine As String = ""
    ''' <summary>
    ''' When True, the navigation handlers do not swap the page; they record a destination in
    ''' KamPoUložení and raise VyvolatUložení instead.
    ''' </summary>
    Public VisibleEditor As Boolean = False
    Public VyvolatZálohu As String = "nic"
    Public openlast As Boolean = False
    ''' <summary>
    ''' Destination recorded when a page change or close is deferred: "Home", "Aktivace",
    ''' "Settings", "About", "Edit", "Manager", "Backup" or "Close".
    ''' </summary>
    Public KamPoUložení As String
    Public NeuloženáPoznámka As Boolean = False
    Public VyvolatUložení As Boolean = False
    Public Uložit As Boolean = False

    Private Sub KryptonCheckButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckButton1.Click
        ' With an editor open, the panel keeps the editor and only the two request fields change;
        ' every navigation handler below follows this pattern.
        If VisibleEditor = True Then
            KamPoUložení = "Home"
            VyvolatUložení = True
            Exit Sub
        End If
        ' Clearing first leaves exactly one docked control in the panel; Controls.Clear removes
        ' the old page without disposing it.
        GroupForm.Panel.Controls.Clear()
        Dim uzivControl As New Form_Home()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Zero opacity means the fade-out timer has finished and called Close again, so this pass
        ' lets the form close and saves the window state; any other opacity means a first close
        ' request.
        If Me.Opacity = 0 Then
            ' A window exactly the size of the working area counts as filling the screen, and its
            ' geometry is not saved.
            If Me.Size.Width = My.Computer.Screen.WorkingArea.Width And Me.Size.Height = My.Computer.Screen.WorkingArea.Height Then

            Else
                If Me.WindowState = Windows.Forms.FormWindowState.Maximized Then Exit Sub
                If Me.WindowState = Windows.Forms.FormWindowState.Minimized Then Exit Sub
                ' Half the working-area width counts as a window snapped to one side. The Integer
                ' width is compared with a Double, so with a 1920-pixel working area a width of
                ' 960 is skipped, while with 1919 the half is 959.5 and no width matches.
                If Me.Size.Width = My.Computer.Screen.WorkingArea.Width / 2 Then Exit Sub
                If uloženíNastavení = False Then
                    uloženíNastavení = True
                    ' The counter and time staged in StSum0 and StLast0 by Form1_Load reach StSum
                    ' and StLast only here. For example, StSum 5 gives StSum0 6 at load, and StSum
                    ' becomes 6 only if this branch runs; a run closed maximized, minimized,
                    ' snapped or full-size keeps 5.
                    ini.Write("Stat", "StSum", ini.ReadInteger("Stat", "StSum0", 0))
                    ini.Write("Stat", "StLast", ini.ReadString("Stat", "StLast0", "-?-"))
                    ini.Write("General", "LocX", Me.Location.X)
                    ini.Write("General", "LocY", Me.Location.Y)
                    ini.Write("General", "SizX", Me.Size.Width)
                    ini.Write("General", "SizY", Me.Size.Height)
                End If
            End If
        Else
            If NeuloženáPoznámka = True Then
                KamPoUložení = "Close"
                VyvolatUložení = True
                e.Cancel = True
            Else
                ' The close is cancelled and the fade-out started; timOpacityOFF_Tick calls Close
                ' again at zero opacity, which re-enters this handler in the first branch.
                timOpacityOFF.Enabled = True
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The user folder is created before its files are counted for import.
        My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Dim imPath As String = ""
        Dim FileName As String = ""
        Dim ImportError As Boolean = False
        Dim nepřesunuto As Integer = 0
        ' The file count is taken once. Each pass moves the first file listed after those that
        ' failed to move, since moved files leave the folder. With no files the loop does not run
        ' and Importováno is not created.
        For a = 1 To My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "\" & My.User.Name).Count

            If Not My.Computer.FileSystem.DirectoryExists(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Importováno") Then
                My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Importováno")
            End If

            FileName = My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath & "\" & My.User.Name)(nepřesunuto)).Name

            imPath = My.Application.Info.DirectoryPath & "\" & My.User.Name & "\" & FileName

            Try
                My.Computer.FileSystem.MoveFile(imPath, My.Application.Info.DirectoryPath & "\" & My.User.Name & "\Importováno\" & FileName, False)

            Catch ex As Exception
                ImportError = True
                ' A file that cannot be moved stays in the folder, so the index steps past it;
                ' without this every later pass would retry the same file.
                nepřesunuto += 1
            End Try
        Next
        If ImportError = True Then
            MsgBox("Nepodařilo se importovat některé poznámky ze starší verze")
        End If
        ' The download runs in downloadActdate_DoWork on a worker thread while loading continues.
        downloadActdate.RunWorkerAsync()
        Me.Text = "Gold! " & lblNázev.Text
        ' Saved values replace the designer geometry; with no saved entries the position falls
        ' back to 150,150 and the size keeps its current value.
        Me.Location = New Point(ini.ReadInteger("General", "LocX", 150), ini.ReadInteger("General", "LocY", 150))
        Me.Size = New Size(ini.ReadInteger("General", "SizX", Me.Size.Width), ini.ReadInteger("General", "SizY", Me.Size.Height))


        ' Opac is a whole percentage, and the division gives the scale timOpacitingON_Tick
        ' compares against, e.g. 85 becomes 0.85.
        Průhlednost = ini.ReadInteger("General", "Opac", 100) / 100

        ' CBool parses the stored text "True" or "False"; any other text makes it throw, and Load
        ' stops there.
        Me.TopMost = CBool(ini.ReadString("General", "OnTop", "False"))
        Me.ShowInTaskbar = CBool(ini.ReadString("General", "OnTask", "True"))

        ' Staged values: one more than the last saved StSum, and the current time; FormClosing
        ' copies them to StSum and StLast.
        ini.Write("Stat", "StSum0", ini.ReadInteger("Stat", "StSum", 0) + 1)
        ini.Write("Stat", "StLast0", Date.Now)

        If Přichytávání = True Then
            Dim winver As String = My.Computer.Info.OSVersion
            ' The first three characters of the OS version are compared as a number, so "6.1" and
            ' "10." pass and "6.0" does not.
            winver = winver.Substring(0, 3)
            If Val(winver) > 6.0 Then
                Přichytávání = True

            Else
                Přichytávání = False

            End If
        End If
    End Sub
    Public Sub ZápisJumplistu()

        Try

            ' A fresh jump list is created and its user tasks cleared before WriteJumpList adds
            ' the categories.
            Me.MYjumplist = JumpList.CreateJumpList
            MYjumplist.ClearAllUserTasks()
            WriteJumpList()

        Catch ex As Exception
            ' Any failure while building or writing the jump list is shown in a message box rather
            ' than thrown; this runs on the bgwWriteJumpList worker thread.
            MsgBox("Jumplist error: " & ex.Message)
        End Try
    End Sub

    Private Sub KryptonCheckButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckButton3.Click
        If VisibleEditor = True Then
            KamPoUložení = "Aktivace"
            VyvolatUložení = True
            Exit Sub
        End If
        GroupForm.Panel.Controls.Clear()
        Dim uzivControl As New Form_Aktivace()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)
    End Sub

    Private Sub getCommandLineArgs()
        Dim noValueString As String = ""
        Dim CLAstring As String = ""
        ' Each argument beginning with noValueString overwrites CLAstring once that prefix is
        ' removed, so the last such argument wins; with none, CommandInputArg gets CLAstring's
        ' initial value.
        For Each str As String In My.Application.CommandLineArgs
            If str.ToLower.StartsWith(noValueString) Then
                CLAstring = str.Remove(0, noValueString.Length)
            End If
        Next
        CommandInputArg = CLAstring
    End Sub

    Private Sub WriteJumpList()

        Dim úkoly As New JumpListCustomCategory("Úkoly")
        Dim PoLink As JumpListLink

        Dim Oblíbený As New JumpListCustomCategory("Nejoblíbenější poznámka")


        ' The favourite-note entry is added only when a name is stored and the stored path exists;
        ' And does not short-circuit, so both reads always run.
        If ini.ReadString("JumpList", "Item1Name", "") <> "" And My.Computer.FileSystem.FileExists(ini.ReadString("JumpList", "Item1Path", "")) = True Then
            Dim TPL As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
            TPL.Title = ini.ReadString("JumpList", "Item1Name", "")
            ' Quoting keeps a path with spaces as a single argument, which formShow then
            ' recognises through FileExists.
            TPL.Arguments = """" & ini.ReadString("JumpList", "Item1Path", "") & """"
            Oblíbený.AddJumpListItems(TPL)
            Me.MYjumplist.AddCustomCategories(New JumpListCustomCategory() _
            {Oblíbený})
        End If

        PoLink = New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        PoLink.Title = "Aktivovat program"
        ' The arguments "actme", "backup" and "manager" match the branches in formShow, so
        ' launching from these tasks opens the matching page.
        PoLink.Arguments = "actme"
        úkoly.AddJumpListItems(PoLink)

        Dim PoLinka As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        PoLinka.Title = "Zálohování poznámek"
        PoLinka.Arguments = "backup"
        úkoly.AddJumpListItems(PoLinka)

        Dim PoLinkb As New JumpListLink(System.Reflection.Assembly.GetExecutingAssembly.Location, Me.Text)
        PoLinkb.Title = "Manažer poznámek"
        PoLinkb.Arguments = "manager"
        úkoly.AddJumpListItems(PoLinkb)

        Me.MYjumplist.AddCustomCategories(New JumpListCustomCategory() _
            {úkoly})

        Dim weby As New JumpListCustomCategory("Online")
        Dim PoLink1 As New JumpListLink("http://notes.example", "Navštívit web programu")

        weby.AddJumpListItems(PoLink1)
        Me.MYjumplist.AddCustomCategories(New JumpListCustomCategory() _
            {weby})

        ' The categories added above take effect in the taskbar only after Refresh.
        Me.MYjumplist.Refresh()
    End Sub

    Private Sub Form1_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        formShow()
    End Sub

    Public Sub formShow()

        ' When openlast is True, the command line is not reread and CommandInputArg keeps its
        ' current value.
        If openlast = False Then getCommandLineArgs()

        ' Home is loaded first as the default; each recognised argument below clears it, loads its
        ' own page and checks the matching button.
        GroupForm.Panel.Controls.Clear()
        Dim uzivControl As New Form_Home()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)

        ' "red", and any argument that is neither a keyword nor an existing file, leave the Home
        ' page in place.
        If CommandInputArg = "red" Then

        ElseIf CommandInputArg = "actme" Then

            GroupForm.Panel.Controls.Clear()
            Dim uzivControl2 As New Form_Aktivace()
            uzivControl2.Dock = DockStyle.Fill
            KryptonCheckButton3.Checked = True
            GroupForm.Panel.Controls.Add(uzivControl2)

        ElseIf CommandInputArg = "backup" Then

            GroupForm.Panel.Controls.Clear()
            Dim uzivControl3 As New Form_my_Backup()
            uzivControl3.Dock = DockStyle.Fill
            KryptonCheckButton7.Checked = True
            GroupForm.Panel.Controls.Add(uzivControl3)

        ElseIf CommandInputArg = "manager" Then

            GroupForm.Panel.Controls.Clear()
            Dim uzivControl4 As New Form_my_manager()
            uzivControl4.Dock = DockStyle.Fill
            KryptonCheckButton6.Checked = True
            GroupForm.Panel.Controls.Add(uzivControl4)

        ElseIf My.Computer.FileSystem.FileExists(CommandInputArg) Then

            ' The path is stored in OpenInputLine before Form_my_main is created.
            OpenInputLine = CommandInputArg

            GroupForm.Panel.Controls.Clear()
            Dim uzivControl5 As New Form_my_main()
            uzivControl5.Dock = DockStyle.Fill
            GroupForm.Panel.Controls.Add(uzivControl5)
            KryptonCheckButton5.Checked = True
        Else

        End If
        ' RunWorkerAsync throws if the worker is still busy, so a further call of formShow must
        ' come after the previous jump-list write has finished.
        bgwWriteJumpList.RunWorkerAsync()
    End Sub

    Private Sub downloadActdate_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles downloadActdate.DoWork
        Try
            ' Removing the old dwn.txt first means a failed download leaves no earlier copy
            ' behind.
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") = True Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            ' Downloads without credentials or progress UI, with a 999999-millisecond timeout,
            ' overwriting any earlier dwn; only a completed download is renamed to dwn.txt.
            My.Computer.Network.DownloadFile("http://notes.example/aktual/vergmym.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 999999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") = True Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")

        Catch ex As Exception

            Try
                ' Clean-up after a failed download; its own errors are swallowed, so the worker
                ' ends without a message.
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch 'bez hlášky
            End Try

        End Try
    End Sub

    Private Sub timOpacitingON_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timOpacitingON.Tick
        ' Stops once opacity reaches or passes the target; each step is 0.04, so it can overshoot,
        ' e.g. from 0 toward 0.85 the 22nd tick gives about 0.88.
        If Me.Opacity > Průhlednost Or Me.Opacity = Průhlednost Then

            timOpacitingON.Enabled = False
            Exit Sub

        Else
            Me.Opacity += 0.04

        End If
    End Sub

    Private Sub timOpacityOFF_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timOpacityOFF.Tick
        ' The exact comparison with 0 works because Form.Opacity clamps values below 0 to 0; from
        ' 1 it takes about 25 ticks, after which Close re-enters FormClosing to save and close.
        If Me.Opacity = 0 Then

            Me.Close()
            Exit Sub

        Else
            Me.Opacity -= 0.04

        End If
    End Sub

    Private Sub KryptonCheckButton2_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton2.Click
        If VisibleEditor = True Then
            KamPoUložení = "Settings"
            VyvolatUložení = True
            Exit Sub
        End If
        GroupForm.Panel.Controls.Clear()
        Dim uzivControl As New Form_Settings()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)

    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Restores a window hidden to the tray by Form1_Deactivate; the taskbar button returns
        ' only when OnTask is "True".
        NotifyIcon1.Visible = False
        Me.Show()
        If CBool(ini.ReadString("General", "OnTask", "True")) = True Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub KryptonCheckButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonCheckButton4.Click
        If VisibleEditor = True Then
            KamPoUložení = "About"
            VyvolatUložení = True
            Exit Sub
        End If
        GroupForm.Panel.Controls.Clear()
        Dim uzivControl As New Form_About()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)
    End Sub

    ''' <summary>
    ''' Started at the end of formShow; the jump list is written only on OS versions above 6.0 and
    ''' while the window has a taskbar button.
    ''' </summary>
    Private Sub bgwWriteJumpList_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgwWriteJumpList.DoWork
        ' Same comparison of the OS version as in Form1_Load.
        Dim winver As String = My.Computer.Info.OSVersion
        winver = winver.Substring(0, 3)
        'piš jumplist pokud je aktivní
        If Val(winver) > 6.0 And Me.ShowInTaskbar = True Then ZápisJumplistu()
    End Sub

    Private Sub KryptonCheckButton5_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton5.Click

        If VisibleEditor = True Then
            KamPoUložení = "Edit"
            VyvolatUložení = True
            Exit Sub
        End If
        GroupForm.Panel.Controls.Clear()
        ' OpenInputLine is not changed here, so the editor sees whatever path formShow stored
        ' earlier.
        Dim uzivControl As New Form_my_main()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)
    End Sub

    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        GiveFocus = True
    End Sub

    Private Sub Form1_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        ' Hides to the tray only when the window is minimized and HideToSysTray is "True";
        ' NotifyIcon1_MouseDoubleClick reverses this.
        If Me.WindowState = FormWindowState.Minimized And CBool(ini.ReadString("General", "HideToSysTray", "False")) = True Then
            NotifyIcon1.Visible = True
            Me.Hide()
            Me.ShowInTaskbar = False

        End If
    End Sub

    Private Sub KryptonCheckButton6_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton6.Click

        If VisibleEditor = True Then
            KamPoUložení = "Manager"
            VyvolatUložení = True
            Exit Sub
        End If
        GroupForm.Panel.Controls.Clear()
        Dim uzivControl As New Form_my_manager()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)
    End Sub

    Private Sub KryptonCheckButton7_Click(sender As Object, e As EventArgs) Handles KryptonCheckButton7.Click
        If VisibleEditor = True Then
            KamPoUložení = "Backup"
            VyvolatUložení = True
            Exit Sub
        End If
        GroupForm.Panel.Controls.Clear()
        ' This is also the page formShow opens for the "backup" argument, where it additionally
        ' checks KryptonCheckButton7.
        Dim uzivControl As New Form_my_Backup()
        uzivControl.Dock = DockStyle.Fill
        GroupForm.Panel.Controls.Add(uzivControl)


    End Sub
End Class
