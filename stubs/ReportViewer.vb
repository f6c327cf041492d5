' Plain stand-in for the report renderer Microsoft.Reporting.WinForms, which can't be had here.
' RefreshReport checks that the embedded report it names is in the program, then shows the rows of
' the report's first data source in a plain grid instead of rendering the report.
Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport()
        Private ReadOnly grille As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(grille)
        End Sub

        Public Sub RefreshReport()
            ' The stand-in is compiled into the program, whose assembly holds the embedded report.
            If GetType(ReportViewer).Assembly.GetManifestResourceInfo(LocalReport.ReportEmbeddedResource) Is Nothing Then
                Throw New InvalidOperationException("Report not found: " & LocalReport.ReportEmbeddedResource)
            End If
            grille.DataSource = LocalReport.DataSources(0).Value
        End Sub
    End Class
End Namespace
