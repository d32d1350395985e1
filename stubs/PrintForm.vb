' Stand-in for the PrintForm component of the Visual Basic PowerPacks, which cannot be had here.
' Only the members that the forms use. It takes the window's image and prints it through
' System.Drawing.Printing.PrintDocument.

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Enum PrintOption
            ClientAreaOnly = 1
            FullWindow = 2
            CompatibleModeFullWindow = 3
        End Enum

        Public Property Form As Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        ' Nothing means the default printer.
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            Print(Form, PrintOption.FullWindow)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFlags As PrintOption)
            ' the window's image as it stands on the screen: the whole window, or its client area
            Dim area As Rectangle = printForm.Bounds
            If printFlags = PrintOption.ClientAreaOnly Then area = printForm.RectangleToScreen(printForm.ClientRectangle)
            Dim image As New Bitmap(area.Width, area.Height)
            Using g As Graphics = Graphics.FromImage(image)
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using

            Dim document As New System.Drawing.Printing.PrintDocument
            If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
            If PrintAction = System.Drawing.Printing.PrintAction.PrintToFile Then
                document.PrinterSettings.PrintToFile = True
                document.PrinterSettings.PrintFileName = PrintFileName
            End If
            AddHandler document.PrintPage, Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                                               e.Graphics.DrawImage(image, e.MarginBounds.Location)
                                           End Sub
            document.Print()
        End Sub

    End Class

End Namespace
