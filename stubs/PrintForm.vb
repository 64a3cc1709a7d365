' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (Visual Basic Power Packs), which no
' package registry serves. It keeps only what modGlobal.PrintForm calls: it draws the form's window into
' a PrintDocument and previews or prints that document.
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm

        Public Enum PrintOption
            FullWindow
        End Enum

        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Using image As New Bitmap(printForm.Width, printForm.Height)
                printForm.DrawToBitmap(image, New Rectangle(0, 0, printForm.Width, printForm.Height))
                Using document As New PrintDocument
                    document.DocumentName = printForm.Text
                    AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                                       e.Graphics.DrawImage(image, e.MarginBounds.Location)
                                                   End Sub
                    If PrintAction = PrintAction.PrintToPreview Then
                        Using preview As New PrintPreviewDialog
                            preview.Document = document
                            preview.ShowDialog()
                        End Using
                    Else
                        document.Print()
                    End If
                End Using
            End Using
        End Sub

    End Class

End Namespace
