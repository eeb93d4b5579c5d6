' Stand-in for the RichTextBoxPrintCtrl control: a RichTextBox that prints its plain text by pages.
Namespace RichTextBoxPrint.vb.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>Draws the text from charFrom up to charTo inside e.MarginBounds and returns the
        ''' index of the first character that did not fit (charTo when all of it did).</summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            ' The page is drawn in points; MarginBounds is in hundredths of an inch.
            e.Graphics.PageUnit = GraphicsUnit.Point
            Dim margins As Rectangle = e.MarginBounds
            Dim bounds As New RectangleF(margins.X * 0.72F, margins.Y * 0.72F, margins.Width * 0.72F, margins.Height * 0.72F)
            Dim lineHeight As Single = e.Graphics.MeasureString("Ag", Font).Height
            Dim format As New StringFormat(StringFormat.GenericTypographic)
            format.SetTabStops(0, New Single() {36})
            Dim position As Integer = charFrom
            Dim y As Single = bounds.Top

            Using brush As New SolidBrush(ForeColor)
                Do While position < charTo AndAlso y + lineHeight <= bounds.Bottom
                    ' A line runs to the next line break, or to the last space that fits.
                    Dim lineEnd As Integer = Text.IndexOf(ControlChars.Lf, position, charTo - position)
                    If lineEnd < 0 Then lineEnd = charTo
                    Dim length As Integer = 64, fitted, lines As Integer
                    Do
                        length = Math.Min(lineEnd - position, length * 2)
                        e.Graphics.MeasureString(Text.Substring(position, length), Font, New SizeF(bounds.Width, lineHeight), format, fitted, lines)
                    Loop While fitted = length AndAlso length < lineEnd - position
                    If fitted < length Then
                        Dim space As Integer = Text.LastIndexOf(" "c, position + fitted, fitted)
                        length = If(space > position, space - position + 1, Math.Max(fitted, 1))
                    End If
                    e.Graphics.DrawString(Text.Substring(position, length).TrimEnd(ControlChars.Cr), Font, brush, bounds.Left, y, format)
                    position += length
                    If position = lineEnd AndAlso position < charTo Then position += 1
                    y += lineHeight
                Loop
            End Using
            Return position
        End Function
    End Class

End Namespace
