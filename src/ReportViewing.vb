Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Windows.Forms
Module ReportViewing
    ''' <summary>
    ''' Shows report in viewer (Nothing empties it), then closes and disposes the report that the
    ''' viewer showed before, so repeated searches do not pile up report documents.
    ''' </summary>
    Public Sub ReplaceReport(ByVal viewer As CrystalReportViewer, ByVal report As ReportDocument)
        Dim old As ReportDocument = TryCast(viewer.ReportSource, ReportDocument)
        viewer.ReportSource = report
        If old IsNot Nothing Then
            old.Close()
            old.Dispose()
        End If
    End Sub
End Module
