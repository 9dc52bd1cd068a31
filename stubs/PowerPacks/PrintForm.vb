' Stand-in for Visual Basic Power Packs' PrintForm, which no package registry serves. It holds
' only the members that MeldeVex calls. Print takes an image of the form as it shows on screen
' and prints it as one page on the printer that PrinterSettings names, or on the default printer
' when PrinterSettings is Nothing. Only PrintToPrinter, the action the form sets, is carried out.
Public Class PrintForm
    Inherits Component

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property DocumentName As String
    Public Property Form As System.Windows.Forms.Form
    Public Property PrintAction As PrintAction
    Public Property PrinterSettings As PrinterSettings
    Public Property PrintFileName As String

    Public Sub Print()
        Using image As New Bitmap(Form.Width, Form.Height), document As New PrintDocument()
            ' Mono's Form.DrawToBitmap paints only the background, so the screen is copied.
            Using graphics As Graphics = Graphics.FromImage(image)
                graphics.CopyFromScreen(Form.Location, Point.Empty, Form.Size)
            End Using
            document.DocumentName = DocumentName
            If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
            AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
            document.Print()
        End Using
    End Sub
End Class
