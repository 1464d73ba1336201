' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here. There is
' no printer on this machine: Print draws the form as it stands and writes it as a PNG file instead.
Namespace Microsoft.VisualBasic.PowerPacks.Printing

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

        ''' <summary>
        ''' Writes the form's image to PrintFileName, or where that is empty to DocumentName.png in the
        ''' working folder.
        ''' </summary>
        Public Sub Print()
            Dim fileName As String = PrintFileName
            If String.IsNullOrEmpty(fileName) Then fileName = DocumentName & ".png"
            Using bmp As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height), g As Graphics = Graphics.FromImage(bmp)
                Painter.Draw(Form, g)
                bmp.Save(fileName, ImageFormat.Png)
            End Using
        End Sub

        ''' <summary>
        ''' Paints a control and then, back to front, its children where they stand.
        ''' </summary>
        Private Class Painter
            Inherits Control

            Private Shared ReadOnly Instance As New Painter

            Friend Shared Sub Draw(ByVal c As Control, ByVal g As Graphics)
                Dim e As New PaintEventArgs(g, New Rectangle(Point.Empty, c.ClientSize))
                Instance.InvokePaintBackground(c, e)
                Instance.InvokePaint(c, e)
                For i As Integer = c.Controls.Count - 1 To 0 Step -1
                    Dim child As Control = c.Controls(i)
                    If child.Visible Then
                        Dim state As Drawing2D.GraphicsState = g.Save()
                        g.TranslateTransform(child.Left, child.Top)
                        g.IntersectClip(New Rectangle(Point.Empty, child.Size))
                        Draw(child, g)
                        g.Restore(state)
                    End If
                Next
            End Sub
        End Class
    End Class
End Namespace
