' Stand-in for PowerPacks' PrintForm (Microsoft.VisualBasic.PowerPacks.Printing), which is not to
' be had on these machines. It is compiled into the program, keeps only the members the program
' calls, and prints the form it is given as one page of a PrintDocument.
Imports System.ComponentModel
Imports System.Drawing.Printing

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Property Form As Form
        Public Property PrinterSettings As PrinterSettings = New PrinterSettings()

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Draws the whole form, scaled to fit inside the margins, on one page printed with
        ''' PrinterSettings and its page settings (landscape among them).
        ''' </summary>
        Public Sub Print()
            Using image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height), document As New PrintDocument()
                Form.DrawToBitmap(image, New Rectangle(Point.Empty, Form.ClientSize))
                DrawChildren(Form, Point.Empty, image)
                document.PrinterSettings = PrinterSettings
                document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                AddHandler document.PrintPage,
                    Sub(sender, e)
                        Dim area As Rectangle = e.MarginBounds
                        Dim scale As Double = Math.Min(area.Width / image.Width, area.Height / image.Height)
                        e.Graphics.DrawImage(image, area.Left, area.Top, CInt(image.Width * scale), CInt(image.Height * scale))
                    End Sub
                document.Print()
            End Using
        End Sub

        ''' <summary>
        ''' Mono's Control.DrawToBitmap paints a control without its children, so each visible child
        ''' is drawn in turn at its place, from the bottom of the z-order up.
        ''' </summary>
        Private Shared Sub DrawChildren(ByVal parent As Control, ByVal origin As Point, ByVal image As Bitmap)
            For i As Integer = parent.Controls.Count - 1 To 0 Step -1
                Dim child As Control = parent.Controls(i)
                If Not child.Visible Then Continue For
                Dim at As New Point(origin.X + child.Left, origin.Y + child.Top)
                child.DrawToBitmap(image, New Rectangle(at, child.Size))
                DrawChildren(child, at, image)
            Next
        End Sub

    End Class
End Namespace
