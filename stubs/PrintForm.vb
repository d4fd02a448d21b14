' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here.
' It prints the image of Form (its client area) through a PrintDocument, or shows it in a print preview.
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm

        Public Property Form As Form
        Public Property PrintAction As PrintAction

        Public Sub Print()
            ' Mono's DrawToBitmap leaves out the child controls, so the image is taken from the
            ' screen, as the form shows it.
            Form.Refresh()
            Dim image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(image)
                g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, image.Size)
            End Using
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
