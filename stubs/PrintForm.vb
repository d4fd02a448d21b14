' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here.
' It prints the image of Form through a PrintDocument, or shows it in a print preview.
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm

        Public Property Form As Form
        Public Property PrintAction As PrintAction

        Public Sub Print()
            Dim image As New Bitmap(Form.Width, Form.Height)
            Form.DrawToBitmap(image, New Rectangle(Point.Empty, image.Size))
            Using document As New PrintDocument
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog
                        preview.Document = document
                        preview.ShowDialog()
                    End Using
                Else
                    document.PrinterSettings.PrintToFile = (PrintAction = PrintAction.PrintToFile)
                    document.Print()
                End If
            End Using
            image.Dispose()
        End Sub

    End Class

End Namespace
