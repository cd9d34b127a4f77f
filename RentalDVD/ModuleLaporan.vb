' Loads one of several RDLC reports into the report viewer on FormReportViewer, each filled from a
' SQLite query. Every routine runs in the same order: point LocalReport at the report file and
' drop old data sources, put the SQL into the shared Query command, fill a fresh DataSet through
' the shared DA adapter, wrap the table as a named ReportDataSource, then switch to print layout
' and refresh. Query, DA and Conn come from ModuleSQLite and are reused by every routine. Conn
' needs the connection string that Koneksi sets.
Imports System.Data.SQLite
Imports Microsoft.Reporting.WinForms
Module ModuleLaporan
    Public Sub ReportMember()
        Dim Data As DataSet
        Dim MyReportDataSource As ReportDataSource
        ' Clearing first keeps an earlier report's data source from staying bound next to the new
        ' one.
        With FormReportViewer.ReportViewerLaporan.LocalReport
            .ReportPath = "Reports\ReportMember.rdlc"
            .DataSources.Clear()
        End With
        With Query
            .CommandText = "SELECT * from TabelMember"
            .Connection = Conn
        End With
        Data = New DataSet
        With DA
            .SelectCommand = Query
            .Fill(Data, "TabelMember")
        End With
        ' The first argument must match the dataset name declared inside the .rdlc file, because
        ' LocalReport binds data by that name. "TabelMember" is only the table name given to Fill
        ' above.
        MyReportDataSource = New ReportDataSource("DataSetLaporanMember", Data.Tables("TabelMember"))
        With FormReportViewer
            .ReportViewerLaporan.LocalReport.DataSources.Add(MyReportDataSource)

            .ReportViewerLaporan.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
    End Sub
    Public Sub ReportTransaksi()
        Dim Data As DataSet
        Dim MyReportDataSource As ReportDataSource
        With FormReportViewer.ReportViewerLaporan.LocalReport
            .ReportPath = "Reports\ReportTransaksi.rdlc"
            .DataSources.Clear()
        End With
        With Query
            .CommandText = "Select * from ViewReportTransaksi"
            .Connection = Conn
        End With
        Data = New DataSet
        With DA
            .SelectCommand = Query
            .Fill(Data, "ViewReportTransaksi")
        End With
        MyReportDataSource = New ReportDataSource("DataSetTransaksi", Data.Tables("ViewReportTransaksi"))
        With FormReportViewer
            .ReportViewerLaporan.LocalReport.DataSources.Add(MyReportDataSource)

            .ReportViewerLaporan.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
    End Sub
    Public Sub ReportDVD()
        Dim Data As DataSet
        Dim MyReportDataSource As ReportDataSource
        With FormReportViewer.ReportViewerLaporan.LocalReport
            .ReportPath = "Reports\ReportDVD.rdlc"
            .DataSources.Clear()
        End With
        With Query
            .CommandText = "SELECT * from TabelDVD"
            .Connection = Conn
        End With
        Data = New DataSet
        With DA
            .SelectCommand = Query
            .Fill(Data, "TabelDVD")
        End With
        MyReportDataSource = New ReportDataSource("DataSetLaporanDVD", Data.Tables("TabelDVD"))
        With FormReportViewer
            .ReportViewerLaporan.LocalReport.DataSources.Add(MyReportDataSource)

            .ReportViewerLaporan.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
    End Sub
    ''' <summary>
    ''' Shows the receipt for one loan code. If the code matches no row, the report is rendered with
    ''' an empty table.
    ''' </summary>
    Public Sub ReportKwitansi(ByVal KodeTransaksi As String)
        Dim Data As DataSet
        Dim MyReportDataSource As ReportDataSource
        With FormReportViewer.ReportViewerLaporan.LocalReport
            .ReportPath = "Reports\ReportKwitansi.rdlc"
            .DataSources.Clear()
        End With
        With Query
            ' The receipt reads the same view as the rental report, for the one loan code only.
            .CommandText = "Select * from ViewReportTransaksi Where KodeTransaksi = @KodeTransaksi"
            .Connection = Conn
            ' Clearing before adding keeps a parameter left on the shared Query from duplicating
            ' @KodeTransaksi.
            .Parameters.Clear()
            .Parameters.AddWithValue("@KodeTransaksi", KodeTransaksi)
        End With
        Data = New DataSet
        With DA
            .SelectCommand = Query
            .Fill(Data, "ViewReportTransaksi")
        End With
        ' Cleared again so the next routine that reuses Query without clearing, such as
        ' ReportMember, does not send this parameter.
        Query.Parameters.Clear()
        MyReportDataSource = New ReportDataSource("DataSetKwitansi", Data.Tables("ViewReportTransaksi"))
        With FormReportViewer
            .ReportViewerLaporan.LocalReport.DataSources.Add(MyReportDataSource)

            .ReportViewerLaporan.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
    End Sub
    ''' <summary>
    ''' Uses the same report file and dataset name as ReportDVD, so only the rows differ. The
    ''' category is the text in FormMenuUtama's combo box, matched exactly. A category with no DVDs
    ''' gives an empty report.
    ''' </summary>
    Public Sub FilterReportDVD()
        Dim Data As DataSet
        Dim MyReportDataSource As ReportDataSource
        With FormReportViewer.ReportViewerLaporan.LocalReport
            .ReportPath = "Reports\ReportDVD.rdlc"
            .DataSources.Clear()
        End With
        With Query
            .CommandText = "SELECT * from TabelDVD Where KategoriDVD = @KategoriDVD"
            .Connection = Conn
            .Parameters.Clear()
            .Parameters.AddWithValue("@KategoriDVD", FormMenuUtama.ComboKategoriDVD.Text)
        End With
        Data = New DataSet
        With DA
            .SelectCommand = Query
            .Fill(Data, "TabelDVD")
        End With
        Query.Parameters.Clear()
        MyReportDataSource = New ReportDataSource("DataSetLaporanDVD", Data.Tables("TabelDVD"))
        With FormReportViewer
            .ReportViewerLaporan.LocalReport.DataSources.Add(MyReportDataSource)

            .ReportViewerLaporan.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
    End Sub
    ''' <summary>
    ''' Unlike the other routines, this one filters in memory. It loads every row of the view and
    ''' then removes those outside FormMenuUtama's date range.
    ''' </summary>
    Public Sub FilterReportTransaksi()
        Dim Data As DataSet
        Dim MyReportDataSource As ReportDataSource
        With FormReportViewer.ReportViewerLaporan.LocalReport
            .ReportPath = "Reports\ReportTransaksi.rdlc"
            .DataSources.Clear()
        End With
        With Query
            .CommandText = "SELECT * from ViewReportTransaksi"
            .Connection = Conn
        End With
        Data = New DataSet
        With DA
            .SelectCommand = Query
            .Fill(Data, "ViewReportTransaksi")
        End With
        ' TanggalPinjam is text in the current culture's format, so it is read back as a date and
        ' compared by day; rentals on the start and end dates are both kept.
        For Each Baris As DataRow In Data.Tables("ViewReportTransaksi").Select()
            ' Select() returns an array snapshot, so Delete inside the loop does not disturb the
            ' enumeration. Delete only marks each row. For example, a rental at 18:00 on the end
            ' day has a .Date equal to the end date, so it is kept.
            If CDate(Baris("TanggalPinjam")).Date < FormMenuUtama.DateAwal.Value.Date Or CDate(Baris("TanggalPinjam")).Date > FormMenuUtama.DateAkhir.Value.Date Then Baris.Delete()
        Next
        ' AcceptChanges removes the rows marked as deleted, so the report gets only the rows
        ' inside the range.
        Data.AcceptChanges()
        MyReportDataSource = New ReportDataSource("DataSetTransaksi", Data.Tables("ViewReportTransaksi"))
        With FormReportViewer
            .ReportViewerLaporan.LocalReport.DataSources.Add(MyReportDataSource)

            .ReportViewerLaporan.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            .ReportViewerLaporan.RefreshReport()
        End With
    End Sub
End Module
