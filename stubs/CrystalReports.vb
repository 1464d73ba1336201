' Stand-in for Crystal Reports, a report engine and renderer that is not rebuilt here: a report is
' known by the name of its report file, and the viewer shows that name.
Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Public Overridable Property ResourceName As String

        Public Overridable Sub Refresh()
        End Sub
    End Class
End Namespace

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Label
        Private _reportSource As Object

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                Text = "Rapport: " & CType(value, CrystalDecisions.CrystalReports.Engine.ReportClass).ResourceName
            End Set
        End Property
    End Class
End Namespace
