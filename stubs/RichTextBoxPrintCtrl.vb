' Stand-in for the RichTextBoxPrintCtrl print control (rtbPrint.RichTextBoxPrintCtrl): a RichTextBox
' that prints its text page by page. The Windows message the original used is not here, so Print
' draws the plain text with the box's font and colour, word-wrapped into the page's margins.
Imports System.Drawing.Printing

Namespace rtbPrint.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>Loads as the Windows box does, raising TextChanged; Mono's box raises none.</summary>
        Public Shadows Sub LoadFile(path As String, fileType As RichTextBoxStreamType)
            MyBase.LoadFile(path, fileType)
            OnTextChanged(EventArgs.Empty)
        End Sub

        ''' <summary>Saves RTF that keeps letters beyond Latin-1 (ř, č, š...): Mono's writer puts
        ''' their code as a longer \'xx escape, which no reader takes, so each becomes \uN?. Keeps
        ''' each paragraph's alignment too.</summary>
        Public Shadows Sub SaveFile(path As String, fileType As RichTextBoxStreamType)
            If fileType <> RichTextBoxStreamType.RichText Then
                MyBase.SaveFile(path, fileType)
                Return
            End If
            ' The escapes stand in the RTF in the order of the text's non-ASCII characters.
            Dim znaky As IEnumerator(Of Char) = Text.Where(Function(c) AscW(c) > 127).GetEnumerator()
            Dim opravené As String = System.Text.RegularExpressions.Regex.Replace(Rtf, "\\'([0-9A-Fa-f]+)",
                Function(m)
                    If Not znaky.MoveNext() Then Return m.Value
                    Dim kód As Integer = AscW(znaky.Current) And &HFFFF
                    Dim délka As Integer = Hex(kód).Length
                    If kód <= 255 Then Return m.Value
                    Dim zbytek As String = m.Groups(1).Value.Substring(Math.Min(délka, m.Groups(1).Value.Length))
                    Return "\u" & CShort(If(kód > 32767, kód - 65536, kód)) & "?" & zbytek
                End Function)
            ' Mono's writer gives all paragraphs one \pard and no alignment: each paragraph gets its
            ' own \pard after the \par before it, with \qc or \qr as its alignment reads.
            Dim začátek As Integer = SelectionStart, vybráno As Integer = SelectionLength
            Dim zarovnání As New List(Of String)
            Dim pozice As Integer = 0
            For Each odstavec As String In Text.Split(ControlChars.Lf)
                [Select](pozice, 0)
                zarovnání.Add(If(SelectionAlignment = HorizontalAlignment.Center, "\qc", If(SelectionAlignment = HorizontalAlignment.Right, "\qr", "")))
                pozice += odstavec.Length + 1
            Next
            [Select](začátek, vybráno)
            Dim číslo As Integer = 0
            opravené = System.Text.RegularExpressions.Regex.Replace(opravené, "\\\\|\\pard?(?![a-z])",
                Function(m)
                    If m.Value = "\\" OrElse číslo = zarovnání.Count Then Return m.Value
                    číslo += 1
                    Return If(m.Value = "\pard", "", m.Value) & "\pard" & zarovnání(číslo - 1)
                End Function)
            IO.File.WriteAllText(path, opravené)
        End Sub

        ''' <summary>Setting the selection's font, colour or alignment raises TextChanged, as the
        ''' Windows box does; Mono's box raises none.</summary>
        Public Shadows Property SelectionFont As Font
            Get
                Return MyBase.SelectionFont
            End Get
            Set(value As Font)
                MyBase.SelectionFont = value
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property SelectionColor As Color
            Get
                Return MyBase.SelectionColor
            End Get
            Set(value As Color)
                MyBase.SelectionColor = value
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        Public Shadows Property SelectionAlignment As HorizontalAlignment
            Get
                Return MyBase.SelectionAlignment
            End Get
            Set(value As HorizontalAlignment)
                MyBase.SelectionAlignment = value
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        ''' <summary>Draws as much of the text [charFrom, charTo) as fits in e.MarginBounds (whole
        ''' lines only) and returns the index of the first character not drawn.</summary>
        Public Function Print(charFrom As Integer, charTo As Integer, e As PrintPageEventArgs) As Integer
            Dim rest As String = Text.Substring(charFrom, Math.Min(charTo, Text.Length) - charFrom)
            Dim area As New RectangleF(e.MarginBounds.X, e.MarginBounds.Y, e.MarginBounds.Width, e.MarginBounds.Height)
            Using format As New StringFormat(StringFormatFlags.LineLimit), brush As New SolidBrush(ForeColor)
                format.Trimming = StringTrimming.Word
                Dim fitted, lines As Integer
                e.Graphics.MeasureString(rest, Font, area.Size, format, fitted, lines)
                e.Graphics.DrawString(rest.Substring(0, fitted), Font, brush, area, format)
                Return charFrom + fitted
            End Using
        End Function
    End Class

End Namespace
