' Holds the control's flags and ini reader, builds its designer components on construction, and
' releases them on disposal.
Partial Public Class Form_my_main
    Inherits System.Windows.Forms.UserControl

    Private apppath As String = My.Application.Info.DirectoryPath
    Private změnabarvy As Boolean = False
    Private zobrazeníVelikosti As Boolean = False
    ''' <summary>
    ''' Built for each instance from set4.ini in the application folder, before InitializeComponent
    ''' runs.
    ''' </summary>
    Private ini As New workIni.IniReader(My.Application.Info.DirectoryPath + "\set4.ini")
    Private vloženozáhlaví As Boolean = False
    Private uložit As Boolean = True
    Private nověOtevřeno As Boolean = False

    Private ZobrazováníNázvu As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if releasing components throws.
        Try
            ' Components are released only on an explicit Dispose, not from a finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
