Public Class FormReportViewer
    ' ModuleLaporan fills ReportViewerLaporan before the form is shown.
End Class
