' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (Visual Basic PowerPacks),
' which cannot be had here. It holds only the members the settings window uses: Print copies the
' form's client area, as it stands on the screen, into a bitmap and prints it through
' System.Drawing.Printing.PrintDocument. (Mono's DrawToBitmap leaves out a form's controls.)
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            Using image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height), document As New PrintDocument()
                Using canvas = Graphics.FromImage(image)
                    canvas.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
                End Using
                document.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                document.Print()
            End Using
        End Sub
    End Class

End Namespace
