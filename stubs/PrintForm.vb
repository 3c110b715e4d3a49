' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here.
' It holds only the members that ObteRel calls: Print puts an image of Form on one page
' through System.Drawing.Printing, or shows that page in a print preview window.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Property Form As Form
        Public Property PrintAction As PrintAction
        ' The printer to use; Nothing means the default printer.
        Public Property PrinterSettings As PrinterSettings
        ' Set by the designer; no job of ObteRel prints to a file.
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            ' Copied from the screen, because Mono's DrawToBitmap leaves out child controls;
            ' pending paints run first, so a menu that has just closed is not in the copy.
            Application.DoEvents()
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Dim image As New Bitmap(area.Width, area.Height)
            Using copy As Graphics = Graphics.FromImage(image)
                copy.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
            Dim document As New PrintDocument()
            If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
            AddHandler document.PrintPage,
                Sub(sender, e)
                    ' Shrunk to the page's margins where the form is wider than they are.
                    Dim scale As Single = Math.Min(1.0F, CSng(e.MarginBounds.Width / image.Width))
                    e.Graphics.DrawImage(image, e.MarginBounds.X, e.MarginBounds.Y, image.Width * scale, image.Height * scale)
                End Sub
            If PrintAction = PrintAction.PrintToPreview Then
                Using preview As New PrintPreviewDialog()
                    preview.Document = document
                    preview.ShowDialog(Form)
                End Using
            Else
                document.Print()
            End If
        End Sub

    End Class

End Namespace
