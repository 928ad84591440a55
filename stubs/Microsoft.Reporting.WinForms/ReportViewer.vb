' Stand-in for the ReportViewer control of Microsoft Report Viewer (a report renderer that is not to be had here):
' renders no report, shows only which report it holds and how many rows its data sources have.
Public Class ReportViewer
    Inherits UserControl

    Private ReadOnly info As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

    Public ReadOnly Property LocalReport As New LocalReport

    Public Sub New()
        Controls.Add(info)
    End Sub

    Public Sub RefreshReport()
        info.Text = "Bericht " & LocalReport.ReportEmbeddedResource
        For Each ds In LocalReport.DataSources
            Dim rows = If(TryCast(ds.Value, IList), TryCast(ds.Value, IListSource)?.GetList())
            info.Text &= vbCrLf & ds.Name & ": " & If(rows Is Nothing, 0, rows.Count) & " Zeilen"
        Next
    End Sub
End Class

Public Class LocalReport
    Public Property ReportEmbeddedResource As String
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
End Class

Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object
End Class
