' Stand-in for My.Computer.Keyboard.SendKeys, a member of Visual Basic's runtime that fails under
' Mono: there it types the keys out of order, types ":" as ";", and types nothing at all without a
' window manager. This one types the text into the focused text box itself; "~" is Enter and "{UP}"
' moves the caret one line up, the only keys the program sends.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Keyboard As New Klávesnice
    End Class

    Friend Class Klávesnice

        Public Sub SendKeys(ByVal keys As String)
            Dim box As TextBoxBase = ZaměřenéPole(Application.OpenForms.Cast(Of Control))
            If box Is Nothing Then Exit Sub
            Dim i As Integer = 0
            While i < keys.Length
                If keys(i) = "~"c Then
                    box.SelectedText = vbLf
                ElseIf String.CompareOrdinal(keys, i, "{UP}", 0, 4) = 0 Then
                    Dim řádek As Integer = box.GetLineFromCharIndex(box.SelectionStart)
                    If řádek > 0 Then
                        Dim začátek As Integer = box.GetFirstCharIndexFromLine(řádek)
                        box.Select(Math.Min(box.GetFirstCharIndexFromLine(řádek - 1) + box.SelectionStart - začátek, začátek - 1), 0)
                    End If
                    i += 3
                Else
                    box.SelectedText = keys(i)
                End If
                i += 1
            End While
        End Sub

        Private Function ZaměřenéPole(ByVal controls As IEnumerable(Of Control)) As TextBoxBase
            For Each c As Control In controls
                If c.Focused AndAlso TypeOf c Is TextBoxBase Then Return DirectCast(c, TextBoxBase)
                Dim vnořené As TextBoxBase = ZaměřenéPole(c.Controls.Cast(Of Control))
                If vnořené IsNot Nothing Then Return vnořené
            Next
            Return Nothing
        End Function

    End Class

End Namespace
