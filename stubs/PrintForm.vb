' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here. There is
' no printer on this machine: Print draws the form as it stands and writes it as a PNG file instead.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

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
            Using bmp As New Bitmap(Form.Width, Form.Height)
                Form.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
                bmp.Save(fileName, ImageFormat.Png)
            End Using
        End Sub
    End Class
End Namespace
