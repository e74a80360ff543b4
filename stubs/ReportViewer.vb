' Plain stand-in for the ReportViewer control (Microsoft.Reporting.WinForms), a Windows-only report
' renderer. No RDLC is rendered: RefreshReport shows the rows of the first data source in a grid.
Imports System.Collections.ObjectModel
Imports System.Windows.Forms

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport()
        Public ReadOnly Property Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Sub RefreshReport()
            If LocalReport.DataSources.Count > 0 Then Grid.DataSource = LocalReport.DataSources(0).Value
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

End Namespace
