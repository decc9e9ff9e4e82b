' Stand-in for the VB PowerPacks PrintForm component, which no package registry serves: only the
' members the program uses. Print draws the form as shown (DrawToBitmap) and previews, saves or
' prints that image as PrintAction says.

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Private settings As New PrinterSettings
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property DocumentName As String = "document"
        Public Property PrintFileName As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>A designer resource without settings gives Nothing: the default settings stay.</summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                Return settings
            End Get
            Set(value As PrinterSettings)
                If value IsNot Nothing Then settings = value
            End Set
        End Property

        Public Sub Print()
            Dim image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Draw(Form, image, Point.Empty)
            If PrintAction = PrintAction.PrintToFile Then
                image.Save(PrintFileName)
            ElseIf PrintAction = PrintAction.PrintToPreview Then
                Dim box As New PictureBox With {.Image = image, .SizeMode = PictureBoxSizeMode.AutoSize}
                Dim preview As New Form With {.Text = DocumentName, .AutoScroll = True, .ClientSize = image.Size}
                preview.Controls.Add(box)
                preview.ShowDialog()
            Else
                Dim doc As New PrintDocument With {.DocumentName = DocumentName, .PrinterSettings = settings}
                AddHandler doc.PrintPage, Sub(s, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                doc.Print()
            End If
        End Sub

        ''' <summary>Mono's DrawToBitmap draws a control without its children: each is drawn in turn.</summary>
        Private Shared Sub Draw(control As Control, image As Bitmap, at As Point)
            control.DrawToBitmap(image, New Rectangle(at, control.Size))
            For i = control.Controls.Count - 1 To 0 Step -1
                Dim child = control.Controls(i)
                If child.Visible Then Draw(child, image, New Point(at.X + child.Left, at.Y + child.Top))
            Next
        End Sub
    End Class

End Namespace
