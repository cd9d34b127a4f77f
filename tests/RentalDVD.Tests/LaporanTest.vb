''' <summary>
''' Checks the three reports and the receipt opened from the ribbon's report page. A shared set of
''' categories, DVDs, members and loans is seeded, and the main form is returned with that page
''' selected. Each report is opened with its ribbon item. The rows it shows are then read from the
''' DataGridView inside the report viewer, and the filter panels that match the report are checked.
''' Filters are applied by setting the ribbon's combo box or date pickers.
''' </summary>
<Collection("Layar")>
Public Class LaporanTest
    ''' <summary>Two categories, three DVDs, two members and two loans (1 and 10 December), then the Manage Laporan page.</summary>
    Private Function BukaLaporan() As Rental_DVD.FormMenuUtama
        Dim Menu = MenuUtama()
        Jalankan(Sub()
                     Sql("insert into TabelKategori values ('KT-DVD-1', 'Aksi'), ('KT-DVD-2', 'Drama')")
                     ' Three DVDs are seeded: two in Aksi and one in Drama, which gives the
                     ' category filter a 3-to-2 split.
                     Sql("insert into TabelDVD (KodeDVD, NamaDVD, KategoriDVD, JumlahDVD, HargaDVD) values ('KD-DVD-1', 'Matrix', 'Aksi', 3, 5000), ('KD-DVD-2', 'Titanic', 'Drama', 1, 4000), ('KD-DVD-3', 'Speed', 'Aksi', 2, 3000)")
                     Sql("insert into TabelMember (KodeMember, NamaMember, AlamatMember) values ('DVD-MBR-1', 'Budi', 'Jl. Mawar'), ('DVD-MBR-2', 'Ani', 'Jl. Melati')")
                     ' The loans are inserted positionally, with all nine TabelTransaksi columns.
                     ' The loan times are passed as parameters turned to text by CStr, so they are
                     ' stored in the current culture's date format.
                     Sql("insert into TabelTransaksi values ('PNJ-DVD-1', 'DVD-MBR-1', 'KD-DVD-1', 10000, @p0, 1, '2-Hari', 'Belum Kembali', 0), ('PNJ-DVD-2', 'DVD-MBR-2', 'KD-DVD-2', 4000, @p1, 1, '1-Hari', 'Belum Kembali', 0)",
                         CStr(New Date(2026, 12, 1, 10, 0, 0)), CStr(New Date(2026, 12, 10, 10, 0, 0)))
                     ' Selecting the report page puts the report items on the visible tab before
                     ' they are clicked.
                     Menu.RibbonMenuUtama.SelectedTab = Menu.RibbonPageLaporan
                 End Sub)
        Return Menu
    End Function

    ''' <summary>One column of the rows that the report viewer shows.</summary>
    Private Function Laporan(ByVal Kolom As String) As String()
        ' The report viewer's grid is taken to be its first DataGridView, and the grid's
        ' DataSource must be a DataTable for the cast to succeed.
        Dim Grid = Formulir.FormReportViewer.ReportViewerLaporan.Controls.OfType(Of DataGridView)().First()
        Return CType(Grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(b) CStr(b(Kolom))).ToArray()
    End Function

    <Fact>
    Public Sub LaporanDVD_SemuaLaluFilterKategori()
        Dim Menu = BukaLaporan()
        Jalankan(Sub()
                     Menu.CmdLapDVD.PerformClick()
                     Assert.IsType(Of Rental_DVD.FormReportViewer)(Menu.ActiveMdiChild)
                     Assert.Equal({"KD-DVD-1", "KD-DVD-2", "KD-DVD-3"}, Laporan("KodeDVD"))
                     ' Each report shows only its own filter panel: the DVD report shows the
                     ' category filter and hides the loan-date filter.
                     Assert.True(Menu.RibbonPanelFilterDVD.Visible)
                     Assert.False(Menu.RibbonPanelFilterTglPinjam.Visible)

                     Menu.ComboKategoriDVD.Text = "Aksi"
                     Klik(Menu.CmdFilterKategoriDVD)
                     Assert.Equal({"KD-DVD-1", "KD-DVD-3"}, Laporan("KodeDVD"))
                     ' "Semua" clears the category filter, so all three DVDs come back.
                     Menu.ComboKategoriDVD.Text = "Semua"
                     Klik(Menu.CmdFilterKategoriDVD)
                     Assert.Equal(3, Laporan("KodeDVD").Length)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LaporanMember_SemuaMember()
        Dim Menu = BukaLaporan()
        Jalankan(Sub()
                     Menu.CmdLapMember.PerformClick()
                     Assert.Equal({"Budi", "Ani"}, Laporan("NamaMember"))
                     Assert.True(Menu.RibbonPanelFilterMember.Visible)
                     Assert.False(Menu.RibbonPanelFilterDVD.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LaporanTransaksi_SemuaLaluFilterTanggal()
        Dim Menu = BukaLaporan()
        Jalankan(Sub()
                     Menu.CmdLapTransaksi.PerformClick()
                     Assert.Equal({"PNJ-DVD-1", "PNJ-DVD-2"}, Laporan("KodeTransaksi"))
                     Assert.Equal({"Matrix", "Titanic"}, Laporan("NamaDVD"))
                     Assert.True(Menu.RibbonPanelFilterTglPinjam.Visible)
                     Assert.False(Menu.RibbonPanelFilterDVD.Visible)

                     ' The range starts after the first loan and ends after the second, so only
                     ' PNJ-DVD-2 remains.
                     Menu.DateAwal.Value = New Date(2026, 12, 5)
                     Menu.DateAkhir.Value = New Date(2026, 12, 20)
                     Assert.Equal({"PNJ-DVD-2"}, Laporan("KodeTransaksi"))
                     ' The end is moved to the day of the second loan, which was made at 10:00,
                     ' and that loan must still be included.
                     Menu.DateAkhir.Value = New Date(2026, 12, 10)
                     Assert.Equal({"PNJ-DVD-2"}, Laporan("KodeTransaksi"))
                     ' A range wider than both loans brings both back.
                     Menu.DateAwal.Value = New Date(2026, 11, 1)
                     Menu.DateAkhir.Value = New Date(2027, 1, 5)
                     Assert.Equal({"PNJ-DVD-1", "PNJ-DVD-2"}, Laporan("KodeTransaksi"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Kwitansi_BarisPeminjamanDiLayarTransaksi()
        Dim Menu = BukaLaporan()
        Jalankan(Sub()
                     Klik(Menu.CmdTransaksi)
                     Klik(Formulir.FormTransaksi.CmdCariPeminjaman)
                     ' Row 1 of the loan search is the second loan (Titanic, price 4000); a
                     ' double-click picks it for the transaction screen.
                     KlikBaris(Formulir.FormCariTransaksi.TabelTransaksi, 1, Ganda:=True)
                     ' Klik on CmdTransaksi switched the ribbon to that button's page, so the
                     ' report page is selected again before the receipt item is clicked.
                     Menu.RibbonMenuUtama.SelectedTab = Menu.RibbonPageLaporan
                     Menu.CmdKwitansi.PerformClick()
                     Assert.IsType(Of Rental_DVD.FormReportViewer)(Menu.ActiveMdiChild)
                     ' The receipt holds one row, the selected loan's price of 4000.
                     Assert.Equal({"4000"}, Laporan("HargaPinjam"))
                     Assert.False(Menu.RibbonPanelFilterDVD.Visible)
                 End Sub)
    End Sub
End Class
