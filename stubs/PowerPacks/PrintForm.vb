' Stand-in for the PowerPacks PrintForm component, which is not to be had here. Print captures
' the window as it is shown on screen and hands the page to the printer; the printer is a device
' that is not here, so the page is delivered as a PNG file and its path written on standard output.
Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Enum PrintOption
            ClientAreaOnly
            FullWindow
            CompatibleModeFullWindow
        End Enum

        Public Property Form As Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrintFileName As String
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            printForm.Refresh()
            Dim area As Rectangle
            If printFormOption = PrintOption.ClientAreaOnly Then
                area = printForm.RectangleToScreen(printForm.ClientRectangle)
            Else
                area = printForm.Bounds
            End If
            Using page As New Bitmap(area.Width, area.Height)
                Using canvas As Graphics = Graphics.FromImage(page)
                    canvas.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                Dim fileName As String = PrintFileName
                If PrintAction <> System.Drawing.Printing.PrintAction.PrintToFile OrElse String.IsNullOrEmpty(fileName) Then
                    fileName = System.IO.Path.Combine(System.IO.Path.GetTempPath(), printForm.Name & ".png")
                End If
                page.Save(fileName, System.Drawing.Imaging.ImageFormat.Png)
                Console.WriteLine(fileName)
            End Using
        End Sub

    End Class

End Namespace
