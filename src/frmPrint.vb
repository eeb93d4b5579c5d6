' Prints the rich text box's content across pages, keeping the next start offset in a field that
' BeginPrint resets before each job.
Imports System.Drawing.Printing
Imports RichTextBoxPrint.vb.RichTextBoxPrintCtrl
Public Class frmPrint

    Dim checkPrint As Integer
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        checkPrint = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The returned value becomes the next page's starting character.
        checkPrint = RichTextBoxPrintCtrl1.Print(checkPrint, RichTextBoxPrintCtrl1.TextLength, e)

        ' More pages are requested until that offset reaches the text length.
        If (checkPrint < RichTextBoxPrintCtrl1.TextLength) Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub
End Class
