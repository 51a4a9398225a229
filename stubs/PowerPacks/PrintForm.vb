' Stand-in for the Visual Basic PowerPacks PrintForm component
' (Microsoft.VisualBasic.PowerPacks.Printing.PrintForm): it prints a picture of a form, as the
' program asks, to the printer, to the print preview or to the file named in PrintFileName.

Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly = 1
            FullWindow = 2
            CompatibleModeClientAreaOnly = 3
            CompatibleModeFullWindow = 4
            Scrollable = 5
        End Enum

        Public Property DocumentName() As String = "document"
        Public Property Form() As Form
        Public Property PrintAction() As PrintAction = PrintAction.PrintToPrinter
        Private _printerSettings As New PrinterSettings

        Public Property PrinterSettings() As PrinterSettings
            Get
                Return _printerSettings
            End Get
            Set(ByVal value As PrinterSettings)
                ' Mono: settings read from a .resx come without Mono's printing services, so their
                ' page settings throw; new settings take over their printer and copies.
                _printerSettings = New PrinterSettings With {.Copies = value.Copies}
                If value.PrinterName <> "" Then _printerSettings.PrinterName = value.PrinterName
            End Set
        End Property
        Public Property PrintFileName() As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            Print(Form, PrintOption.FullWindow)
        End Sub

        ''' <summary>Takes a picture of the form (the whole window or its client area) and prints it
        ''' on one page, scaled down to the margins if it is larger.</summary>
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim whole As New Bitmap(printForm.Width, printForm.Height)
            printForm.DrawToBitmap(whole, New Rectangle(0, 0, printForm.Width, printForm.Height))
            Dim image As Bitmap = whole
            If printFormOption = PrintOption.ClientAreaOnly OrElse printFormOption = PrintOption.CompatibleModeClientAreaOnly Then
                Dim origin = printForm.PointToScreen(Point.Empty)
                Dim area As New Rectangle(origin.X - printForm.Left, origin.Y - printForm.Top, printForm.ClientSize.Width, printForm.ClientSize.Height)
                area.Intersect(New Rectangle(0, 0, whole.Width, whole.Height))
                image = whole.Clone(area, whole.PixelFormat)
            End If

            If PrintAction = PrintAction.PrintToFile Then
                image.Save(PrintFileName, Imaging.ImageFormat.Png)
                Exit Sub
            End If

            Using doc As New PrintDocument
                doc.DocumentName = DocumentName
                doc.PrinterSettings = PrinterSettings
                doc.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                AddHandler doc.PrintPage, Sub(sender, e)
                                              Dim bounds = e.MarginBounds
                                              Dim scale = Math.Min(1.0, Math.Min(bounds.Width / image.Width, bounds.Height / image.Height))
                                              e.Graphics.DrawImage(image, bounds.Left, bounds.Top, CSng(image.Width * scale), CSng(image.Height * scale))
                                          End Sub
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog With {.Document = doc}
                        preview.ShowDialog()
                    End Using
                Else
                    doc.Print()
                End If
            End Using
        End Sub
    End Class

End Namespace
