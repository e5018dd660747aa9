' Stand-in for the PrintForm component of the Visual Basic Power Packs, which no package registry
' serves. It prints the form's client area, as it appears on the screen, to the printer of
' PrinterSettings. Only the members that Main uses are here.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            ' The closed dialog leaves the X display and the form repaints there asynchronously, so
            ' events are handled for about a third of a second before the form is redrawn and copied.
            For round As Integer = 1 To 10
                Application.DoEvents()
                Threading.Thread.Sleep(30)
            Next
            Form.Refresh()
            Using image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height), document As New PrintDocument
                Using g As Graphics = Graphics.FromImage(image)
                    g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
                End Using
                document.DocumentName = DocumentName
                document.PrinterSettings = PrinterSettings
                AddHandler document.PrintPage, Sub(sender As Object, e As PrintPageEventArgs) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                document.Print()
            End Using
        End Sub

    End Class

End Namespace
