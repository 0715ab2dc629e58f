Imports System.Reflection
Imports System.Security.Principal
Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Every test starts from an empty data folder beside the program (set4.ini, history.txt, the
''' user's notes, backups) and from a new main window, as the program's start makes it.
''' </summary>
Public MustInherit Class TestBase
    Protected ReadOnly Složka As String = Gold_MyMemory_3.My.MyProject.Application.Info.DirectoryPath
    Protected Dialogy As DialogAnswerer

    ''' <summary>The notes folder, &lt;exe&gt;/host/user.</summary>
    Protected ReadOnly Property Uživatel As String
        Get
            Return Path.Combine(Složka, Gold_MyMemory_3.My.MyProject.User.Name.Replace("\", "/"))
        End Get
    End Property

    <SetUp>
    Public Sub PřipravitData()
        ' The program starts with Windows authentication, so My.User.Name reads "host\user".
        Thread.CurrentPrincipal = New WindowsPrincipal(WindowsIdentity.GetCurrent())
        Assert.That(Gold_MyMemory_3.My.MyProject.User.Name, Does.Contain("\"))
        Vyčistit()
        Directory.CreateDirectory(Uživatel)
        Dialogy = New DialogAnswerer()
    End Sub

    <TearDown>
    Public Sub Uklidit()
        Dialogy.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ' A window hidden to the tray is not among the open forms: the default instance goes too.
        Gold_MyMemory_3.My.MyProject.Forms.Form1 = Nothing
        Pump(100)
        Vyčistit()
    End Sub

    Private Sub Vyčistit()
        For Each soubor In {"set4.ini", "set.ini", "history.txt", "dwn.txt", "dwn"}
            File.Delete(Path.Combine(Složka, soubor))
        Next
        Dim kořen As String = Gold_MyMemory_3.My.MyProject.User.Name.Split("\"c)(0)
        For Each adresář In {kořen, "Zálohy"}
            If Directory.Exists(Path.Combine(Složka, adresář)) Then Directory.Delete(Path.Combine(Složka, adresář), True)
        Next
    End Sub

    Protected Function Ini(section As String, key As String) As String
        Return New Gold_MyMemory_3.workIni.IniReader(Path.Combine(Složka, "set4.ini")).ReadString(section, key, Nothing)
    End Function

    Protected Sub ZapsatIni(section As String, key As String, value As String)
        Call New Gold_MyMemory_3.workIni.IniReader(Path.Combine(Složka, "set4.ini")).Write(section, key, value)
    End Sub

    ''' <summary>Writes a note as the editor saves it, RTF holding the text, and returns its path
    ''' written as the program writes it: &lt;exe&gt;\host\user\group\name.rtf.</summary>
    Protected Function Poznámka(skupina As String, název As String, text As String) As String
        Directory.CreateDirectory(Path.Combine(Uživatel, skupina))
        Dim cesta As String = Path.Combine(Uživatel, skupina, název & ".rtf")
        Using box As New RichTextBox
            box.Text = text
            box.SaveFile(cesta, RichTextBoxStreamType.RichText)
        End Using
        Return Složka & "\" & Gold_MyMemory_3.My.MyProject.User.Name & "\" & skupina & "\" & název & ".rtf"
    End Function

    ''' <summary>The text of a saved note, as a rich text box loads it.</summary>
    Protected Shared Function Obsah(cesta As String) As String
        Using box As New RichTextBox
            box.LoadFile(cesta, RichTextBoxStreamType.RichText)
            Return box.Text.TrimEnd()
        End Using
    End Function

    ''' <summary>Shows the main window as the program's start does and waits for its first page.</summary>
    Protected Function Spustit(ParamArray argumenty() As String) As Gold_MyMemory_3.Form1
        Dim okno As Gold_MyMemory_3.Form1 = Gold_MyMemory_3.My.MyProject.Forms.Form1
        If argumenty.Length > 0 Then
            okno.CommandInputArg = argumenty(0)
            okno.openlast = True
        End If
        okno.Show()
        WaitFor(Function() okno.GroupForm.Panel.Controls.Count > 0)
        Return okno
    End Function

    Protected Function Stránka(Of T As Control)(okno As Gold_MyMemory_3.Form1) As T
        WaitFor(Function() okno.GroupForm.Panel.Controls.OfType(Of T).Any())
        Return okno.GroupForm.Panel.Controls.OfType(Of T).Last()
    End Function

    Protected Shared Sub Pump(ms As Integer)
        Dim konec As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < konec
    End Sub

    Protected Shared Sub WaitFor(podmínka As Func(Of Boolean), Optional ms As Integer = 5000)
        Dim konec As Date = Now.AddMilliseconds(ms)
        Do Until podmínka()
            If Now > konec Then Assert.Fail("Timed out waiting for the program")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub
End Class

''' <summary>
''' Answers the program's MsgBox and InputBox windows (modal forms) with the queued answers: a button
''' text such as "Yes" or "No", or the text typed into an InputBox. Keeps each message shown.
''' </summary>
Public Class DialogAnswerer
    Private ReadOnly odpovědi As New Queue(Of String)
    Public ReadOnly Zprávy As New List(Of String)
    Private WithEvents časovač As New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}

    Public Sub Answer(ParamArray texty() As String)
        For Each t In texty
            odpovědi.Enqueue(t)
        Next
    End Sub

    Public Sub [Stop]()
        časovač.Dispose()
    End Sub

    Private Sub časovač_Tick(sender As Object, e As EventArgs) Handles časovač.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
            Dim zpráva = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim popisek = dialog.Controls.OfType(Of Label).FirstOrDefault()
            Zprávy.Add(If(zpráva IsNot Nothing, CStr(zpráva.GetValue(dialog)), If(popisek IsNot Nothing, popisek.Text, dialog.Text)))
            Dim odpověď As String = If(odpovědi.Count > 0, odpovědi.Dequeue(), "No")
            Dim pole = dialog.Controls.OfType(Of TextBox).FirstOrDefault()
            If pole IsNot Nothing AndAlso zpráva Is Nothing Then
                pole.Text = odpověď
                odpověď = "OK"
            End If
            Dim tlačítko = dialog.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text = odpověď)
            If tlačítko IsNot Nothing Then tlačítko.PerformClick() Else dialog.DialogResult = DialogResult.Cancel
        Next
    End Sub
End Class
