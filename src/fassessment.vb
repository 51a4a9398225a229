''' <summary>
''' Prints the full form window in landscape directly to the printer, keeping the print button out
''' of the printed image.
''' </summary>
Public Class fassessment
    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        btnPrint.Visible = False
        pfAssessment.Print(Me, PowerPacks.Printing.PrintForm.PrintOption.FullWindow)
        btnPrint.Visible = True
    End Sub

    Private Sub fassessment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pfAssessment.PrinterSettings.DefaultPageSettings.Landscape = True
        pfAssessment.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
        txtDatum.Focus()
        ' Zero width hides the focused box from view while it still holds the date text copied on
        ' the next line.
        txtDatum.Width = 0
        txtDatum.Text = UcgkvAssessment.dtksgDatum.Text
    End Sub
End Class
