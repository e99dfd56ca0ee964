' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm (Visual Basic PowerPacks),
' which cannot be had here. It holds only the members the settings window uses: Print draws the
' form into a bitmap and prints it through System.Drawing.Printing.PrintDocument.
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
            Using image As New Bitmap(Form.Width, Form.Height), document As New PrintDocument()
                Form.DrawToBitmap(image, New Rectangle(0, 0, image.Width, image.Height))
                document.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                document.Print()
            End Using
        End Sub
    End Class

End Namespace
