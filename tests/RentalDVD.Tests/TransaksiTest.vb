''' <summary>
''' Drives the loan screen through its buttons, search dialogs and list menu, then checks both the
''' controls and the database rows. Each test seeds the same members and DVDs through BukaTransaksi
''' and runs its steps inside Jalankan. PilihMember, Pinjam and PinjamanTersimpan build a loan the
''' way a user would: first a member, then a film, then the typed days and copies. The assertions
''' pin down four rules: the price is copies × days × price, the stock moves with each loan, edit,
''' delete and return, a fine is charged per late day, and loan codes grow numerically.
''' </summary>
<Collection("Layar")>
Public Class TransaksiTest
    ''' <summary>Two members, two DVDs (stock 3 and 1) and the Transaksi screen opened from the ribbon.</summary>
    Private Function BukaTransaksi() As Rental_DVD.FormTransaksi
        Dim Menu = MenuUtama()
        ' F is captured and set inside the lambda, and Return F relies on the lambda having run by
        ' the time Jalankan returns.
        Dim F As Rental_DVD.FormTransaksi = Nothing
        Jalankan(Sub()
                     Sql("insert into TabelMember (KodeMember, NamaMember, AlamatMember) values ('DVD-MBR-1', 'Budi', 'Jl. Mawar'), ('DVD-MBR-2', 'Ani', 'Jl. Melati')")
                     ' The Matrix cover is a red picture encoded as JPEG in memory, and its bytes
                     ' become @p0. Titanic gets a null cover, so only film row 0 shows an image
                     ' when picked.
                     Dim Cover As New IO.MemoryStream
                     Gambar(Color.Red).Save(Cover, Imaging.ImageFormat.Jpeg)
                     ' Prices 5000 and 4000 are the base of every expected amount below; for
                     ' example, 2 Matrix copies for 3 days cost 2 × 3 × 5000 = 30000.
                     Sql("insert into TabelDVD (KodeDVD, NamaDVD, KategoriDVD, JumlahDVD, HargaDVD, CoverDVD) values ('KD-DVD-1', 'Matrix', 'Aksi', 3, 5000, @p0), ('KD-DVD-2', 'Titanic', 'Drama', 1, 4000, null)", Cover.ToArray())
                     Klik(Menu.CmdTransaksi)
                     F = Formulir.FormTransaksi
                 End Sub)
        Return F
    End Function

    ''' <summary>
    ''' Baris is a row index in the member search list, which shows DVD-MBR-1 then DVD-MBR-2. The
    ''' double click is what copies the member into the loan screen.
    ''' </summary>
    Private Sub PilihMember(ByVal F As Rental_DVD.FormTransaksi, ByVal Baris As Integer)
        Klik(F.CmdCariMember)
        KlikBaris(Formulir.FormCariMember.TabelMember, Baris, Ganda:=True)
    End Sub

    ''' <summary>
    ''' Film row 0 is Matrix and row 1 is Titanic. Days and copies are strings so tests can pass
    ''' empty text to reach the fill-in warnings, and both are typed after the film pick, just
    ''' before CmdPinjam.
    ''' </summary>
    Private Sub Pinjam(ByVal F As Rental_DVD.FormTransaksi, ByVal Baris As Integer, ByVal Hari As String, ByVal Jumlah As String)
        Klik(F.CmdCariFilm)
        KlikBaris(Formulir.FormCariFilm.TabelFilm, Baris, Ganda:=True)
        F.TxtLamaPinjam.Text = Hari
        F.TxtJumlahPinjam.Text = Jumlah
        Klik(F.CmdPinjam)
    End Sub

    ''' <summary>A loan of one Matrix copy for two days from 1 December, by Budi, stored as the screen stores it.</summary>
    Private Sub PinjamanTersimpan(ByVal F As Rental_DVD.FormTransaksi)
        PilihMember(F, 0)
        ' The date is set after the member pick and before the save, so the stored loan date is 1
        ' December. One copy × 2 days × 5000 makes a 10000 loan, due on 3 December.
        F.DatePinjam.Value = New Date(2026, 12, 1, 10, 0, 0)
        Pinjam(F, 0, "2", "1")
    End Sub

    <Fact>
    Public Sub KodePinjam_MulaiSatu_DanSesudahSepuluhSebelas()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     ' With no loans stored, numbering starts at 1.
                     Assert.Equal("PNJ-DVD-1", F.TxtKodePinjam.Text)
                     For i = 1 To 10
                         Sql("insert into TabelTransaksi (KodeTransaksi, KodeMember, KodeDVD) values ('PNJ-DVD-" & i & "', 'DVD-MBR-1', 'KD-DVD-1')")
                     Next
                     ' Once codes 1 to 10 exist, the next must be 11. A plain text maximum would
                     ' be PNJ-DVD-9 and give 10, so this pins a numeric order.
                     Klik(F.CmdBaru)
                     Assert.Equal("PNJ-DVD-11", F.TxtKodePinjam.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CariMember_DaftarCariDanPilih()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     Klik(F.CmdCariMember)
                     Dim Cari = Formulir.FormCariMember
                     ' Unfiltered, both members are listed in code order.
                     Assert.Equal({"DVD-MBR-1", "DVD-MBR-2"}, Kode(Cari.TabelMember))
                     Cari.ComboCari.Text = "Nama Member"
                     ' Filtering is a substring match on the chosen column: An matches Ani only,
                     ' and MBR-1 matches DVD-MBR-1 only.
                     Cari.TxtCari.Text = "An"
                     Assert.Equal({"DVD-MBR-2"}, Kode(Cari.TabelMember))
                     Cari.ComboCari.Text = "Kode Member"
                     Cari.TxtCari.Text = "MBR-1"
                     Assert.Equal({"DVD-MBR-1"}, Kode(Cari.TabelMember))
                     ' Picking a row closes the dialog and fills the member code and name.
                     KlikBaris(Cari.TabelMember, 0, Ganda:=True)
                     Assert.Equal("DVD-MBR-1", F.TxtKodeMember.Text)
                     Assert.Equal("Budi", F.TxtNamaMember.Text)
                     Assert.False(Cari.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CariFilm_DaftarCariDanPilihDenganHargaDanCover()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     Klik(F.CmdCariFilm)
                     Dim Cari = Formulir.FormCariFilm
                     Assert.Equal({"KD-DVD-1", "KD-DVD-2"}, Kode(Cari.TabelFilm))
                     Cari.ComboCari.Text = "Judul Film"
                     ' tan is found inside Titanic, and DVD-1 inside KD-DVD-1 but not inside
                     ' KD-DVD-2.
                     Cari.TxtCari.Text = "tan"
                     Assert.Equal({"KD-DVD-2"}, Kode(Cari.TabelFilm))
                     Cari.ComboCari.Text = "Kode Film"
                     Cari.TxtCari.Text = "DVD-1"
                     Assert.Equal({"KD-DVD-1"}, Kode(Cari.TabelFilm))
                     KlikBaris(Cari.TabelFilm, 0, Ganda:=True)
                     Assert.Equal("KD-DVD-1", F.TxtKodeFilm.Text)
                     Assert.Equal("Matrix", F.TxtJudulFilm.Text)
                     ' Picking fills the price as text and loads the stored JPEG cover.
                     Assert.Equal("5000", F.TxtHarga.Text)
                     Assert.NotNull(F.PictureCover.Image)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Pinjam_SimpanBarisStokTurunTotalDanUbah()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     PilihMember(F, 0)
                     ' 2 copies × 3 days × 5000 = 30000, and Matrix stock drops from 3 to 1.
                     Pinjam(F, 0, "3", "2")
                     Assert.Contains("Data DVD Matrix berhasil di pinjam", PesanTerakhir())
                     ' A row not yet returned carries the text Belum Kembali, and the days are
                     ' stored as a string such as 3-Hari. Counts and numbers from Sql are compared
                     ' as Long.
                     Assert.Equal(30000L, Sql("select HargaPinjam from TabelTransaksi where KodeTransaksi = 'PNJ-DVD-1' and KodeDVD = 'KD-DVD-1' and TanggalKembali = 'Belum Kembali' and LamaPinjam = '3-Hari'"))
                     Assert.Equal(1L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-1'"))
                     ' Titanic costs 1 × 2 × 4000 = 8000 under the same loan code, for a total of
                     ' 30000 + 8000 = 38000, and its only copy leaves stock 0.
                     Pinjam(F, 1, "2", "1")
                     Assert.Equal({"PNJ-DVD-1", "PNJ-DVD-1"}, Kode(F.TabelPinjam))
                     Assert.Equal("38000", F.TxtTotalBayar.Text)
                     Assert.Equal(0L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-2'"))

                     ' Borrowing a film already in the loan edits its row instead of adding one.
                     ' Stock becomes 1 + 2 given back − 1 taken = 2, the price becomes 1 × 1 ×
                     ' 5000 = 5000, the total becomes 5000 + 8000 = 13000, and the row count stays
                     ' 2.
                     Pinjam(F, 0, "1", "1")
                     Assert.Contains("berhasil di Edit", PesanTerakhir())
                     Assert.Equal(2L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-1'"))
                     Assert.Equal(2L, Sql("select count(*) from TabelTransaksi"))
                     Assert.Equal(5000L, Sql("select HargaPinjam from TabelTransaksi where KodeDVD = 'KD-DVD-1'"))
                     Assert.Equal("13000", F.TxtTotalBayar.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Pinjam_IsianKosongAtauGagal_TidakMenyimpanDanStokTetap()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     PilihMember(F, 0)
                     ' Each empty field stops the save with its own warning, and nothing is
                     ' written.
                     Pinjam(F, 0, "", "1")
                     Assert.Contains("Harap mengisi lama peminjaman", PesanTerakhir())
                     Pinjam(F, 0, "2", "")
                     Assert.Contains("Harap mengisi jumlah DVD Matrix", PesanTerakhir())
                     Assert.Equal(0L, Sql("select count(*) from TabelTransaksi"))

                     ' A save that fails, here on an emptied price, leaves the stock as it was.
                     F.TxtHarga.Text = ""
                     ' The copy count is typed again because the previous step left it empty; the
                     ' days still hold 2.
                     F.TxtJumlahPinjam.Text = "1"
                     Klik(F.CmdPinjam)
                     ' Failures are reported with a message starting with Error !.
                     Assert.StartsWith("Error !", PesanTerakhir())
                     Assert.Equal(0L, Sql("select count(*) from TabelTransaksi"))
                     Assert.Equal(3L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-1'"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Pinjam_StokKurang_TanyaLaluBukaManageDVD()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     PilihMember(F, 0)
                     ' Asking for 2 copies of Titanic, which has 1, gives the shortage message. No
                     ' row is saved, stock stays 1, and the DVD management screen is expected to
                     ' become the active child window.
                     Pinjam(F, 1, "2", "2")
                     Assert.Contains("tidak mencukupi", PesanTerakhir())
                     Assert.Equal(0L, Sql("select count(*) from TabelTransaksi"))
                     Assert.Equal(1L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-2'"))
                     Assert.IsType(Of Rental_DVD.FormKelolaDVD)(Formulir.FormMenuUtama.ActiveMdiChild)
                 End Sub)
    End Sub

    <Fact>
    Public Sub MenuDaftar_EditMemuatDanDeleteMenghapusBaris()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     PilihMember(F, 0)
                     Pinjam(F, 0, "3", "2")
                     Pinjam(F, 1, "1", "1")
                     ' Edit and Delete act on the selected row of the loan list, where row 0 is
                     ' Matrix and row 1 is Titanic.
                     F.TabelPinjam.Items(0).Selected = True
                     F.EditDVDToolStrip.PerformClick()
                     ' Edit loads the row back into the fields, days and copies included.
                     Assert.Equal("KD-DVD-1", F.TxtKodeFilm.Text)
                     Assert.Equal("3", F.TxtLamaPinjam.Text)
                     Assert.Equal("2", F.TxtJumlahPinjam.Text)

                     ' Row 0 is unselected first so that only Titanic is deleted.
                     F.TabelPinjam.Items(0).Selected = False
                     F.TabelPinjam.Items(1).Selected = True
                     F.DeleteToolStrip.PerformClick()
                     Assert.Contains("Hapus Data Peminjaman DVD Titanic", PesanTerakhir())
                     Assert.Equal({"PNJ-DVD-1"}, Kode(F.TabelPinjam))
                     Assert.Equal(0L, Sql("select count(*) from TabelTransaksi where KodeDVD = 'KD-DVD-2'"))
                     ' Deleting a row that is not yet returned gives its copy back, so Titanic
                     ' stock goes from 0 to 1.
                     Assert.Equal(1L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-2'"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub HapusPeminjaman_MenghapusSemuaBaris()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     PilihMember(F, 0)
                     Pinjam(F, 0, "3", "1")
                     Pinjam(F, 1, "1", "1")
                     ' Deleting the whole loan PNJ-DVD-1 takes the stock sum from 2 + 0 back to
                     ' the seeded 3 + 1 = 4.
                     Klik(F.CmdHapusPeminjaman)
                     Assert.Contains("Hapus data transaksi DVD PNJ-DVD-1", PesanTerakhir())
                     Assert.Equal(0L, Sql("select count(*) from TabelTransaksi"))
                     Assert.Empty(F.TabelPinjam.Items)
                     Assert.Equal(4L, Sql("select sum(JumlahDVD) from TabelDVD"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub CariPeminjaman_CariDanMuatPinjaman()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     PinjamanTersimpan(F)
                     ' CmdBaru clears the screen for a second loan, made by Ani on Titanic, which
                     ' gets code PNJ-DVD-2.
                     Klik(F.CmdBaru)
                     PilihMember(F, 1)
                     Pinjam(F, 1, "1", "1")
                     Klik(F.CmdBaru)

                     Klik(F.CmdCariPeminjaman)
                     Dim Cari = Formulir.FormCariTransaksi
                     Assert.Equal({"PNJ-DVD-1", "PNJ-DVD-2"}, Kode(Cari.TabelTransaksi))
                     ' The transaction search filters by substring on the chosen column, like the
                     ' member search.
                     Cari.ComboCari.Text = "Nama Member"
                     Cari.TxtCari.Text = "An"
                     Assert.Equal({"PNJ-DVD-2"}, Kode(Cari.TabelTransaksi))
                     Cari.ComboCari.Text = "Kode Member"
                     Cari.TxtCari.Text = "MBR-1"
                     Assert.Equal({"PNJ-DVD-1"}, Kode(Cari.TabelTransaksi))
                     Cari.ComboCari.Text = "Kode Transaksi"
                     Cari.TxtCari.Text = "DVD-1"
                     ' Choosing the first row loads loan 1 back: its member, date and rows, a
                     ' total of 1 × 2 × 5000 = 10000, and an enabled return button.
                     KlikBaris(Cari.TabelTransaksi, 0, Ganda:=True)

                     Assert.Equal("PNJ-DVD-1", F.TxtKodePinjam.Text)
                     Assert.Equal("Budi", F.TxtNamaMember.Text)
                     Assert.Equal(New Date(2026, 12, 1), F.DatePinjam.Value.Date)
                     Assert.Equal({"PNJ-DVD-1"}, Kode(F.TabelPinjam))
                     Assert.Equal("10000", F.TxtTotalBayar.Text)
                     Assert.True(F.CmdKembali.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Kembali_DendaTigaHariStokKembaliDanKeduaKaliHanyaTanggal()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     ' The fine per day comes from the application settings and is held as text.
                     Rental_DVD.My.MySettings.Default.Denda = "2000"
                     PinjamanTersimpan(F)
                     ' One copy is out, so stock has gone from 3 to 2.
                     Assert.Equal(2L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-1'"))
                     Klik(F.CmdBaru)
                     Klik(F.CmdCariPeminjaman)
                     KlikBaris(Formulir.FormCariTransaksi.TabelTransaksi, 0, Ganda:=True)
                     F.TabelPinjam.Items(0).Selected = True
                     F.EditDVDToolStrip.PerformClick()
                     ' Editing the row shows the due date: 1 December plus 2 days is 3 December.
                     Assert.Equal(New Date(2026, 12, 3), F.DateKembali.Value.Date)
                     ' A return on 6 December is 3 days late, so the fine is 3 × 2000 = 6000; the
                     ' fine is expected to update on the date change alone.
                     F.DateDikembalikan.Value = New Date(2026, 12, 6)
                     Assert.Equal("6000", F.TxtDenda.Text)
                     ' Returning stores the fine and puts the copy back, taking stock from 2 to 3.
                     Klik(F.CmdKembali)
                     Assert.Contains("berhasil di kembalikan", PesanTerakhir())
                     Assert.Equal(6000L, Sql("select Denda from TabelTransaksi where KodeDVD = 'KD-DVD-1'"))
                     Assert.Equal(3L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-1'"))

                     ' A second return only reports the stored return date, formatted by CStr in
                     ' the current culture, and leaves stock at 3.
                     Klik(F.CmdKembali)
                     Assert.Contains("telah dikembalikan pada tanggal " & CStr(New Date(2026, 12, 6)), PesanTerakhir())
                     Assert.Equal(3L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-1'"))

                     ' Deleting the returned row gives no copies back a second time.
                     F.TabelPinjam.Items(0).Selected = True
                     F.DeleteToolStrip.PerformClick()
                     Assert.Equal(0L, Sql("select count(*) from TabelTransaksi"))
                     Assert.Equal(3L, Sql("select JumlahDVD from TabelDVD where KodeDVD = 'KD-DVD-1'"))

                     ' A film that is not in this loan: the error is told and the screen goes on working.
                     Klik(F.CmdCariFilm)
                     KlikBaris(Formulir.FormCariFilm.TabelFilm, 1, Ganda:=True)
                     Klik(F.CmdKembali)
                     Assert.StartsWith("Error !", PesanTerakhir())
                     Klik(F.CmdBaru)
                     ' The table is empty after the delete, so numbering restarts at PNJ-DVD-1.
                     Assert.Equal("PNJ-DVD-1", F.TxtKodePinjam.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Denda_TepatWaktuNol_LewatBulanDihitungTigaPuluhHari()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     Rental_DVD.My.MySettings.Default.Denda = "1000"
                     ' Denda is called once directly for the first case; a return one day before
                     ' the due date costs 0.
                     F.DateKembali.Value = New Date(2026, 11, 28)
                     F.DateDikembalikan.Value = New Date(2026, 11, 27)
                     F.Denda()
                     Assert.Equal("0", F.TxtDenda.Text)
                     ' 28 November to 3 December counts 5 days, so the fine is 5 × 1000 = 5000,
                     ' recomputed on the date change alone.
                     F.DateDikembalikan.Value = New Date(2026, 12, 3)
                     Assert.Equal("5000", F.TxtDenda.Text)
                     F.DateKembali.Value = New Date(2026, 12, 28)
                     ' 28 December to 3 January is 6 calendar days, yet 5000 (5 days) is expected:
                     ' each month is counted as 30 days, so (30 − 28) + 3 = 5.
                     F.DateDikembalikan.Value = New Date(2027, 1, 3)
                     Assert.Equal("5000", F.TxtDenda.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UangBayar_MemberiKembalian()
        Dim F = BukaTransaksi()
        Jalankan(Sub()
                     PilihMember(F, 0)
                     Pinjam(F, 0, "3", "2")
                     ' The loan is 2 × 3 × 5000 = 30000, so paying 50000 is expected to show 20000
                     ' change as soon as the amount is typed.
                     F.TxtUangBayar.Text = "50000"
                     Assert.Equal("20000", F.TxtKembalian.Text)
                 End Sub)
    End Sub
End Class
