' Stand-in for the RichTextBoxPrintCtrl control: a RichTextBox that prints its text page by page.
' The original has the rich edit control render into the printer; this one draws the plain text
' in the control's font and colour with System.Drawing.
Namespace RichTextBoxPrint.vb.RichTextBoxPrintCtrl

    Public Class RichTextBoxPrintCtrl
        Inherits RichTextBox

        ''' <summary>
        ''' Draws the text from charFrom up to charTo inside e.MarginBounds and returns the index of
        ''' the first character that did not fit, which is charTo when all of it did.
        ''' </summary>
        Public Function Print(ByVal charFrom As Integer, ByVal charTo As Integer, ByVal e As PrintPageEventArgs) As Integer
            Dim text As String = Me.Text.Substring(charFrom, charTo - charFrom)
            Dim bounds As RectangleF = e.MarginBounds
            Dim format As New StringFormat(StringFormat.GenericTypographic)
            format.Trimming = StringTrimming.Word
            format.FormatFlags = format.FormatFlags Or StringFormatFlags.LineLimit
            Dim fitted As Integer
            Dim lines As Integer
            e.Graphics.MeasureString(text, Font, bounds.Size, format, fitted, lines)
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.DrawString(text.Substring(0, fitted), Font, brush, bounds, format)
            End Using
            Return charFrom + fitted
        End Function
    End Class

End Namespace
