''' <summary>
''' Drives the DVD management form the way a user would, on the shared UI thread. Each test starts
''' from a fresh database and a logged-in main form, fills the form's text boxes and pictures, and
''' clicks its buttons. It then checks three things: the rows in the list, the last message box the
''' program showed, and the rows actually written to the database. The category tab lives on the
''' same form and is tested through the same helpers.
''' </summary>
<Collection("Layar")>
Public Class KelolaDVDTest
    ''' <summary>
    ''' Opens the DVD form with two categories already in the database.
    ''' </summary>
    Private Function BukaKelolaDVD() As Rental_DVD.FormKelolaDVD
        Dim Menu = MenuUtama()
        Dim F As Rental_DVD.FormKelolaDVD = Nothing
        Jalankan(Sub()
                     ' The categories are inserted before the form opens, so the form can load
                     ' them into ComboKategori when it is shown; the first test expects both of
                     ' them there.
                     Sql("insert into TabelKategori values ('KT-DVD-1', 'Aksi'), ('KT-DVD-2', 'Drama')")
                     Klik(Menu.CmdManageDVD)
                     ' The form is read from the program's default instance after the click opens
                     ' it, still on the UI thread.
                     F = Formulir.FormKelolaDVD
                 End Sub)
        Return F
    End Function

    ''' <summary>
    ''' Adds one DVD with 3 copies at a price of 5000. Clicking CmdTambah first lets the form put
    ''' the next free code in TxtKodeFilm. The red cover and blue preview are separate JPEG files,
    ''' so the saved row carries two different images.
    ''' </summary>
    Private Sub TambahDVD(ByVal F As Rental_DVD.FormKelolaDVD, ByVal Judul As String, ByVal Kategori As String)
        Klik(F.CmdTambah)
        F.TxtJudulFilm.Text = Judul
        F.ComboKategori.Text = Kategori
        F.TxtJumlahFilm.Text = "3"
        F.TxtHargaFilm.Text = "5000"
        F.PictureCover.Image = Gambar(Color.Red)
        F.PicturePreview.Image = Gambar(Color.Blue)
        Klik(F.CmdSimpan)
    End Sub

    <Fact>
    Public Sub TambahSimpanUbah_DenganGambar()
        Dim F = BukaKelolaDVD()
        Jalankan(Sub()
                     Assert.Equal(2, F.ComboKategori.Items.Count)
                     Klik(F.CmdTambah)
                     ' With an empty TabelDVD, the first generated code is KD-DVD-1.
                     Assert.Equal("KD-DVD-1", F.TxtKodeFilm.Text)
                     TambahDVD(F, "Matrix", "Aksi")
                     Assert.Contains("berhasil di simpan", PesanTerakhir())
                     TambahDVD(F, "Titanic", "Drama")
                     Assert.Equal({"KD-DVD-1", "KD-DVD-2"}, Kode(F.TabelDVD))
                     ' SQLite returns count(*) as a 64-bit integer, so the expected value is
                     ' written as a Long; an Integer 2 would not compare equal.
                     Assert.Equal(2L, Sql("select count(*) from TabelDVD where CoverDVD is not null and PreviewDVD is not null"))

                     ' A single click loads the selected row back into the text boxes and both
                     ' picture boxes.
                     KlikBaris(F.TabelDVD, 0)
                     Assert.Equal("Matrix", F.TxtJudulFilm.Text)
                     Assert.NotNull(F.PictureCover.Image)
                     Assert.NotNull(F.PicturePreview.Image)
                     F.TxtJudulFilm.Text = "Matrix Reloaded"
                     F.TxtJumlahFilm.Text = "5"
                     ' Saving while a row is loaded updates that row rather than adding one, which
                     ' is why the count stays at 2 below.
                     Klik(F.CmdSimpan)
                     Assert.Contains("berhasil di ubah", PesanTerakhir())
                     Assert.Equal(5L, Sql("select JumlahDVD from TabelDVD where NamaDVD = 'Matrix Reloaded' and KategoriDVD = 'Aksi'"))
                     Assert.Equal(2L, Sql("select count(*) from TabelDVD"))

                     ' A preview emptied on its own keeps the cover, in the database and when loaded again.
                     F.PicturePreview.Image = Nothing
                     Klik(F.CmdSimpan)
                     ' The row must keep its cover while its preview is empty, so each image
                     ' column is checked on its own.
                     Assert.Equal(1L, Sql("select count(*) from TabelDVD where KodeDVD = 'KD-DVD-1' and CoverDVD is not null and PreviewDVD is null"))
                     KlikBaris(F.TabelDVD, 0)
                     Assert.NotNull(F.PictureCover.Image)
                     Assert.Null(F.PicturePreview.Image)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CariKodeAtauJudul_DanHapus()
        Dim F = BukaKelolaDVD()
        Jalankan(Sub()
                     TambahDVD(F, "Matrix", "Aksi")
                     TambahDVD(F, "Titanic", "Drama")
                     ' Setting the search text filters the list straight away; ComboCari chooses
                     ' the column. "DVD-2" is only part of a code, so matching is by contained
                     ' text.
                     F.ComboCari.Text = "Kode FILM"
                     F.TxtCari.Text = "DVD-2"
                     Assert.Equal({"KD-DVD-2"}, Kode(F.TabelDVD))
                     F.ComboCari.Text = "Judul FILM"
                     F.TxtCari.Text = "Matr"
                     Assert.Equal({"KD-DVD-1"}, Kode(F.TabelDVD))

                     ' After the title filter only KD-DVD-1 is listed, so row 0 is that DVD. The
                     ' delete question is answered Yes, because nothing was queued.
                     KlikBaris(F.TabelDVD, 0)
                     Klik(F.CmdHapus)
                     Assert.Contains("berhasil di hapus", PesanTerakhir())
                     Assert.Equal({"KD-DVD-2"}, Kode(F.TabelDVD))
                     Assert.Equal(0L, Sql("select count(*) from TabelDVD where KodeDVD = 'KD-DVD-1'"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub PreviewLayarPenuh_KlikMenutup()
        Dim F = BukaKelolaDVD()
        Jalankan(Sub()
                     TambahDVD(F, "Matrix", "Aksi")
                     KlikBaris(F.TabelDVD, 0)
                     F.CmdFullScreen.PerformClick()
                     Assert.Equal(DockStyle.Fill, F.PictureZoomCover.Dock)
                     Assert.Same(F.PicturePreview.Image, F.PictureZoomCover.Image)
                     ' OnClick is protected, so it is invoked through reflection to click the
                     ' zoomed picture, which should clear it and undock it.
                     GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(F.PictureZoomCover, {EventArgs.Empty})
                     Assert.Null(F.PictureZoomCover.Image)
                     Assert.Equal(DockStyle.None, F.PictureZoomCover.Dock)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Kategori_TambahSimpanUbahCariHapus()
        ' No categories are seeded here, so the category codes start from KT-DVD-1.
        Dim Menu = MenuUtama()
        Jalankan(Sub()
                     Klik(Menu.CmdManageDVD)
                     Dim F = Formulir.FormKelolaDVD
                     Assert.Equal("KD-DVD-1", F.TxtKodeFilm.Text)
                     Assert.Equal("KT-DVD-1", F.TxtKodeKategori.Text)
                     For Each Nama In {"Aksi", "Drama"}
                         Klik(F.CmdTambahKategori)
                         F.TxtNamaKategori.Text = Nama
                         Klik(F.CmdSimpanKategori)
                     Next
                     Assert.Equal({"KT-DVD-1", "KT-DVD-2"}, Kode(F.TabelKategori))
                     ' After two saves the form already offers the next code, KT-DVD-3.
                     Assert.Equal("KT-DVD-3", F.TxtKodeKategori.Text)

                     ' Row 1 is KT-DVD-2 ("Drama"); saving while it is selected renames it instead
                     ' of adding a third category.
                     KlikBaris(F.TabelKategori, 1)
                     F.TxtNamaKategori.Text = "Komedi"
                     Klik(F.CmdSimpanKategori)
                     Assert.Contains("berhasil di Update", PesanTerakhir())
                     Assert.Equal("Komedi", Sql("select NamaKategori from TabelKategori where IDKategori = 'KT-DVD-2'"))

                     F.ComboCariKategori.Text = "Nama Kategori"
                     F.TxtCariKategori.Text = "Kom"
                     Assert.Equal({"KT-DVD-2"}, Kode(F.TabelKategori))
                     F.ComboCariKategori.Text = "ID Kategori"
                     ' Searching by ID with the full code leaves exactly one row.
                     F.TxtCariKategori.Text = "KT-DVD-1"
                     Assert.Equal({"KT-DVD-1"}, Kode(F.TabelKategori))

                     ' With the ID filter applied, row 0 is KT-DVD-1, the category that gets
                     ' deleted.
                     KlikBaris(F.TabelKategori, 0)
                     Klik(F.CmdHapusKategori)
                     Assert.Equal(0L, Sql("select count(*) from TabelKategori where IDKategori = 'KT-DVD-1'"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub KategoriNamaKosong_Peringatan()
        Dim Menu = MenuUtama()
        Jalankan(Sub()
                     Klik(Menu.CmdManageDVD)
                     Dim F = Formulir.FormKelolaDVD
                     Klik(F.CmdTambahKategori)
                     ' Saving straight after CmdTambahKategori leaves the name empty; the form
                     ' must warn and write nothing.
                     Klik(F.CmdSimpanKategori)
                     Assert.Contains("Silahkan mengisi Nama Kategori", PesanTerakhir())
                     Assert.Equal(0L, Sql("select count(*) from TabelKategori"))
                 End Sub)
    End Sub
End Class
