Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace workIni

    ''' <summary>
    ''' Reads and writes a plain INI file: [Section] lines followed by key=value lines, UTF-8.
    ''' The file is created on the first Write; a missing file or key gives the default.
    ''' </summary>
    Public Class IniReader
        ''' <summary>
        ''' Path of the INI file; every read and write reloads the file from here, so changes made
        ''' by others between calls are seen.
        ''' </summary>
        Private ReadOnly cesta As String

        Public Sub New(ByVal path As String)
            cesta = path
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim lines As List(Of String) = NačístŘádky()
            Dim index As Integer = NajítKlíč(lines, section, key)
            If index < 0 Then Return defaultValue
            ' The value is everything after the first "=", untrimmed: "url=a=b" gives "a=b", and
            ' "k = v" gives " v".
            Return lines(index).Substring(lines(index).IndexOf("="c) + 1)
        End Function

        ''' <summary>Takes the leading whole number of the stored text, so "253.807" reads as 253.</summary>
        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            ' Only a leading signed run of digits counts: "  -12px" gives -12, while "x5" or a
            ' number beyond Integer's range gives the default.
            Dim číslo As Match = Regex.Match(ReadString(section, key, ""), "^\s*[-+]?\d+")
            Dim výsledek As Integer
            If číslo.Success AndAlso Integer.TryParse(číslo.Value, výsledek) Then Return výsledek
            Return defaultValue
        End Function

        Public Function ReadBoolean(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
            Dim výsledek As Boolean
            ' Boolean.TryParse takes "true" or "false" in any case, but "1" or "yes" give the
            ' default.
            If Boolean.TryParse(ReadString(section, key, "").Trim(), výsledek) Then Return výsledek
            Return defaultValue
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim lines As List(Of String) = NačístŘádky()
            Dim index As Integer = NajítKlíč(lines, section, key)
            If index >= 0 Then
                ' The line is rebuilt as key=value, so its old spacing and the key's old letter
                ' case are lost.
                lines(index) = key & "=" & value
            Else
                Dim začátek As Integer = lines.FindIndex(Function(l) String.Equals(l.Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase))
                If začátek < 0 Then
                    lines.Add("[" & section & "]")
                    lines.Add(key & "=" & value)
                Else
                    ' The key goes after the last line of its section.
                    Dim konec As Integer = začátek + 1
                    ' The scan stops at the next header, so the new key lands after the section's
                    ' last line, including blank ones, and before the following section.
                    While konec < lines.Count AndAlso Not lines(konec).Trim().StartsWith("[")
                        konec += 1
                    End While
                    lines.Insert(konec, key & "=" & value)
                End If
            End If
            ' The whole file is rewritten as UTF-8 without a byte order mark.
            File.WriteAllLines(cesta, lines, New UTF8Encoding(False))
        End Sub

        Private Function NačístŘádky() As List(Of String)
            ' With no file, an empty list makes every read fall back to its default, and Write
            ' then creates the file.
            If Not File.Exists(cesta) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(cesta, Encoding.UTF8))
        End Function

        ''' <summary>Index of the key's line inside its section, or -1.</summary>
        Private Function NajítKlíč(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
            Dim vSekci As Boolean = False
            For i As Integer = 0 To lines.Count - 1
                Dim řádek As String = lines(i).Trim()
                If řádek.StartsWith("[") Then
                    ' Each header switches the search on or off, so the key is found in a repeated
                    ' section too, and lines before the first header never match.
                    vSekci = String.Equals(řádek, "[" & section & "]", StringComparison.OrdinalIgnoreCase)
                ElseIf vSekci AndAlso řádek.Contains("=") AndAlso String.Equals(řádek.Substring(0, řádek.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return i
                End If
            Next
            Return -1
        End Function
    End Class

End Namespace
