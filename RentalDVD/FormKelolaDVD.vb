''' <summary>
''' Manages two database tables, one of DVD titles and one of categories, through list views, input
''' boxes, pictures and buttons on a single form. Every query runs through the shared Query, Conn
''' and DR objects: each method sets its own CommandText and Connection, clears parameters before
''' binding new ones, and closes DR before it ends, so the methods can run one after another on the
''' same objects. Clicking a list row loads that record into the inputs; saving checks whether the
''' code already exists to choose between update and insert, then reloads the list. New codes are
''' derived from the largest stored code, and the search boxes refill the same lists with LIKE
''' filters.
''' </summary>
Public Class FormKelolaDVD
    ''' <summary>
    ''' Unlocks the DVD edit fields; the code box is not among them, so a generated or loaded code
    ''' cannot be typed over.
    ''' </summary>
    Private Sub AktifDVD()
        TxtJudulFilm.Enabled = True
        TxtJumlahFilm.Enabled = True
        TxtHargaFilm.Enabled = True
        ComboKategori.Enabled = True
        PictureCover.Enabled = True
        PicturePreview.Enabled = True
    End Sub

    ''' <summary>
    ''' Reverse of AktifDVD, locking the same six controls.
    ''' </summary>
    Private Sub NonAktifDVD()
        TxtJudulFilm.Enabled = False
        TxtJumlahFilm.Enabled = False
        TxtHargaFilm.Enabled = False
        ComboKategori.Enabled = False
        PictureCover.Enabled = False
        PicturePreview.Enabled = False
    End Sub

    ''' <summary>
    ''' Empties the DVD inputs and both pictures but leaves the code box alone, so callers set the
    ''' code separately.
    ''' </summary>
    Private Sub Bersih()
        TxtJudulFilm.Text = ""
        TxtJumlahFilm.Text = ""
        TxtHargaFilm.Text = ""
        ComboKategori.Text = ""
        PictureCover.Image = Nothing
        PicturePreview.Image = Nothing
    End Sub

    ''' <summary>
    ''' Reloads the whole DVD list. Each row shows the code as item text, then name, price, category
    ''' and stock, which differs from the column order in the SELECT.
    ''' </summary>
    Private Sub IsiTabelDVD()
        Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.KategoriDVD, TabelDVD.JumlahDVD, TabelDVD.HargaDVD FROM TabelDVD"
        Query.Connection = Conn
        DR = Query.ExecuteReader

        TabelDVD.Items.Clear() 'operasi clear data pada listview

        Dim ListItem As ListViewItem
        Do While DR.Read 'loop sampai record terakhir
            ListItem = TabelDVD.Items.Add(DR("KodeDVD")) 'ikut kolom 1
            ListItem.SubItems.add(DR("NamaDVD")) 'ikut kolom 2
            ListItem.SubItems.add(DR("HargaDVD")) 'ikut kolom 3
            ListItem.SubItems.add(DR("KategoriDVD")) 'ikut kolom ke 4
            ListItem.SubItems.add(DR("JumlahDVD")) 'ikut judul kolom ke 5
        Loop
        DR.Close() 'Menutup DataReader
    End Sub

    ''' <summary>
    ''' Reloads the category list with ID in the first column and name in the second;
    ''' TabelKategori_Click reads them back from those positions.
    ''' </summary>
    Private Sub IsiTabelKategori()
        Query.CommandText = "SELECT * FROM TabelKategori"
        Query.Connection = Conn
        DR = Query.ExecuteReader

        TabelKategori.Items.Clear() 'operasi clear data pada listview

        Dim ListItem As ListViewItem
        Do While DR.Read 'loop sampai record terakhir
            ListItem = TabelKategori.Items.Add(DR("IDKategori")) 'ikut kolom 1
            ListItem.SubItems.add(DR("NamaKategori")) 'ikut kolom 2
        Loop
        DR.Close() 'Menutup DataReader
    End Sub

    ''' <summary>
    ''' Sets the code box to the stored DVD code with the highest number, plus one.
    ''' </summary>
    Private Sub KodeDVDOtomatis()
        ' Sorting by length first puts longer numbers higher, so "KD-DVD-10" sorts above
        ' "KD-DVD-9" even though plain text order would put 9 last.
        Query.CommandText = "select KodeDVD as akhir from TabelDVD order by length(KodeDVD) desc, KodeDVD desc limit 1" 'Mencari Kode terbesar
        Query.Connection = Conn
        DR = Query.ExecuteReader

        ' On an empty table no row is read and numbering starts at "KD-DVD-1".
        If DR.Read() = True Then

            Dim Akhir As String = DR("akhir") 'Menyimpan Kode dalam variable Data Type String
            ' For "KD-DVD-12" the split gives "KD", "DVD", "12", and UBound picks the last piece,
            ' "12".
            Dim PecahData() As String = Akhir.Split("-") 'Memecah Kode DVD pada Tanda Hubung
            Dim NomorUrut As String = PecahData(UBound(PecahData)) 'Menyimpan Pecahan Array Terakhir

            ' The + binds tighter than &, so "12" + 1 is added as numbers first, giving 13 and
            ' then "KD-DVD-13".
            TxtKodeFilm.Text = "KD-DVD-" & NomorUrut + 1 'Setelah Variable Diolah maka Penggabungan Kembali Kode disatukan

        Else
            TxtKodeFilm.Text = "KD-DVD-1"
        End If
        DR.Close() 'Menutup DataReader '

    End Sub

    ''' <summary>
    ''' Works like KodeDVDOtomatis for category IDs with the "KT-DVD-" prefix; on an empty table it
    ''' starts at "KT-DVD-1".
    ''' </summary>
    Private Sub KodeKategoriOtomatis()
        Query.CommandText = "select IDKategori as akhir from TabelKategori order by length(IDKategori) desc, IDKategori desc limit 1" 'Mencari Kode terbesar
        Query.Connection = Conn
        DR = Query.ExecuteReader

        If DR.Read() = True Then

            Dim Akhir As String = DR("akhir") 'Menyimpan Kode dalam variable Data Type String
            Dim PecahData() As String = Akhir.Split("-") 'Memecah Kode DVD pada Tanda Hubung
            Dim NomorUrut As String = PecahData(UBound(PecahData)) 'Menyimpan Pecahan Array Terakhir

            TxtKodeKategori.Text = "KT-DVD-" & NomorUrut + 1 'Setelah Variable Diolah maka Penggabungan Kembali Kode disatukan

        Else
            TxtKodeKategori.Text = "KT-DVD-1"
        End If
        DR.Close() 'Menutup DataReader '
    End Sub

    ''' <summary>
    ''' Startup order: bind the category combo, fill both lists, then generate the next free DVD and
    ''' category codes.
    ''' </summary>
    Private Sub FormKelolaDVD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Parks the zoom picture at x = -20; CmdFullScreen_Click docks it to fill the form and
        ' PictureZoomCover_Click moves it back here.
        PictureZoomCover.Location = New Point(-20, 0)
        ' The combo is bound to a DataTable named "NamaKategori", and setting Text to ""
        ' afterwards leaves it showing no choice. The list is loaded only here, so categories
        ' added later appear in it only after the form is reopened.
        Dim Adapter As New SQLite.SQLiteDataAdapter("select NamaKategori from TabelKategori", Conn)
        Dim DS As New DataSet()
        Adapter.Fill(DS, "NamaKategori")
        With ComboKategori
            .DataSource = DS.Tables("NamaKategori")
            .ValueMember = "NamaKategori"
            .Text = ""
        End With
        Adapter.Dispose()
        DS.Dispose() 'Menghapus DataSet
        IsiTabelDVD()
        IsiTabelKategori()
        KodeDVDOtomatis()
        KodeKategoriOtomatis()
    End Sub

    ''' <summary>
    ''' Loads the selected DVD into the inputs and enables saving and deleting, so Simpan updates
    ''' this code instead of inserting.
    ''' </summary>
    Private Sub TabelDVD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabelDVD.Click
        AktifDVD()
        CmdSimpan.Enabled = True
        CmdHapus.Enabled = True
        ' SubItems(0) is the item text itself, which IsiTabelDVD and the search fill with KodeDVD.
        With TabelDVD.SelectedItems(0)
            Dim Kode = .subitems(0).Text
            Query.CommandText = "SELECT * FROM TabelDVD Where KodeDVD = @Kode"
            Query.Connection = Conn
            ' Clears parameters left by an earlier command before binding @Kode on the shared
            ' Query.
            Query.Parameters.Clear()
            Query.Parameters.AddWithValue("@Kode", Kode)
            DR = Query.ExecuteReader
            While DR.Read()
                TxtKodeFilm.Text = DR("KodeDVD")
                TxtJudulFilm.Text = DR("NamaDVD")
                TxtHargaFilm.Text = DR("HargaDVD")
                TxtJumlahFilm.Text = DR("JumlahDVD")
                ComboKategori.Text = DR("KategoriDVD")
                ' A null or unreadable blob lands in its own Catch and clears only that picture.
                Try
                    Dim imgArray() As Byte = DR("CoverDVD")
                    PictureCover.Image = Image.FromStream(New IO.MemoryStream(imgArray))
                Catch ex As Exception
                    PictureCover.Image = Nothing
                End Try
                Try
                    Dim imgArraySmall() As Byte = DR("PreviewDVD")
                    PicturePreview.Image = Image.FromStream(New IO.MemoryStream(imgArraySmall))

                Catch ex As Exception
                    PicturePreview.Image = Nothing
                End Try
            End While
            ' The reader is closed before clearing parameters so the shared Query and DR are free
            ' for the next handler.
            DR.Close()
            Query.Parameters.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Copies the clicked row's ID and name straight from the list columns without a database
    ''' query.
    ''' </summary>
    Private Sub TabelKategori_Click(sender As System.Object, e As System.EventArgs) Handles TabelKategori.Click
        With TabelKategori.SelectedItems(0)
            TxtKodeKategori.Text = .subitems(0).Text
            TxtNamaKategori.Text = .subitems(1).Text
        End With
        TxtNamaKategori.Enabled = True
        CmdHapusKategori.Enabled = True
        CmdSimpanKategori.Enabled = True
    End Sub

    ''' <summary>
    ''' Prepares a blank entry with a freshly generated code; Hapus stays disabled because this code
    ''' is not stored yet.
    ''' </summary>
    Private Sub CmdTambah_Click(sender As System.Object, e As System.EventArgs) Handles CmdTambah.Click
        AktifDVD()
        Bersih()
        KodeDVDOtomatis()
        CmdSimpan.Enabled = True
        CmdHapus.Enabled = False
    End Sub

    ''' <summary>
    ''' Generates the next category ID and empties the name; Hapus is disabled because that ID is
    ''' not stored yet.
    ''' </summary>
    Private Sub CmdTambahKategori_Click(sender As System.Object, e As System.EventArgs) Handles CmdTambahKategori.Click
        KodeKategoriOtomatis()
        TxtNamaKategori.Enabled = True
        TxtNamaKategori.Text = ""
        CmdHapusKategori.Enabled = False
        CmdSimpanKategori.Enabled = True
    End Sub

    ''' <summary>
    ''' Turns both pictures into byte arrays, then upserts the DVD: it looks up the code first and
    ''' runs UPDATE if a row exists, otherwise INSERT.
    ''' </summary>
    Private Sub CmdSimpan_Click(sender As System.Object, e As System.EventArgs) Handles CmdSimpan.Click
        Dim Cover As Byte()
        Dim Preview As Byte()
        Dim StreamC As New IO.MemoryStream
        Dim StreamP As New IO.MemoryStream
        ' A box that holds no image makes its Save throw, and only that column is written as
        ' Nothing.
        Try
            PictureCover.Image.Save(StreamC, PictureCover.Image.RawFormat)
            Cover = StreamC.GetBuffer()
        Catch ex As Exception
            Cover = Nothing
        End Try
        Try
            PicturePreview.Image.Save(StreamP, PicturePreview.Image.RawFormat)
            Preview = StreamP.GetBuffer()
        Catch ex As Exception
            Preview = Nothing
        End Try
        StreamC.Close()
        StreamP.Close()
        Dim Str As String
        ' The existence check runs and closes its reader before the write command reuses Query.
        Query.CommandText = "select * from TabelDVD where KodeDVD = @KodeDVD"
        Query.Connection = Conn
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
        DR = Query.ExecuteReader
        Dim Ditemukan As Boolean
        If DR.Read = True Then
            Ditemukan = True
        Else
            Ditemukan = False
        End If
        DR.Close()
        Query.Parameters.Clear()
        Dim Pesan As String
        Try
            ' Ditemukan picks the statement and message; both statements take the same seven
            ' parameters, bound once below.
            If Ditemukan = True Then
                Str = "update TabelDVD set KodeDVD = @KodeDVD, NamaDVD = @NamaDVD, KategoriDVD = @KategoriDVD, JumlahDVD = @JumlahDVD"
                Str = Str & ", CoverDVD = @CoverDVD, PreviewDVD = @PreviewDVD, HargaDVD = @HargaDVD where KodeDVD = @KodeDVD"
                Pesan = "Data Film " & TxtJudulFilm.Text & " berhasil di ubah !"
            Else
                Str = "insert into TabelDVD (KodeDVD, NamaDVD, KategoriDVD, JumlahDVD, CoverDVD, PreviewDVD, HargaDVD) values (@KodeDVD, @NamaDVD, @KategoriDVD"
                Str = Str & ", @JumlahDVD, @CoverDVD, @PreviewDVD, @HargaDVD)"
                Pesan = "Data Film " & TxtJudulFilm.Text & " berhasil di simpan !"
            End If
            ' Stock and price go in as the raw text of their boxes, and the category as the
            ' combo's text.
            With Query
                .Connection = Conn
                .CommandText = Str
                .Parameters.Clear()
                .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                .Parameters.AddWithValue("@NamaDVD", TxtJudulFilm.Text)
                .Parameters.AddWithValue("@KategoriDVD", ComboKategori.Text)
                .Parameters.AddWithValue("@JumlahDVD", TxtJumlahFilm.Text)
                .Parameters.AddWithValue("@HargaDVD", TxtHargaFilm.Text)
                .Parameters.AddWithValue("@CoverDVD", Cover)
                .Parameters.AddWithValue("@PreviewDVD", Preview)
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
            ' After a write, the list is reloaded and Hapus enabled, since the code now exists in
            ' the table. Any failure in the write is shown in a message box and leaves the list as
            ' it was.
            MessageBox.Show(Pesan, "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            IsiTabelDVD()
            CmdHapus.Enabled = True
        Catch ex As Exception
            MessageBox.Show("Error Coy : " & ex.Message() & " !", "Error !")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by the code in the code box after a Yes answer, then clears and locks the inputs and
    ''' reloads the list.
    ''' </summary>
    Private Sub CmdHapus_Click(sender As System.Object, e As System.EventArgs) Handles CmdHapus.Click
        If MessageBox.Show("Hapus data DVD " & TxtJudulFilm.Text & " ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Try
                With Query
                    .Connection = Conn
                    .CommandText = "Delete from TabelDVD where KodeDVD = @KodeDVD"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With
                MessageBox.Show("Data DVD " & TxtJudulFilm.Text & " berhasil di hapus !", "Informasi !", MessageBoxButtons.OK)
                Bersih()
                IsiTabelDVD()
                NonAktifDVD()
                CmdSimpan.Enabled = False
            Catch ex As Exception
                MessageBox.Show("Error : " & ex.Message(), "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Lets through digits, Backspace and "."; setting Handled for any other key stops it from
    ''' reaching the box.
    ''' </summary>
    Private Sub TxtHargaFilm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtHargaFilm.KeyPress
        If (e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse e.KeyChar = ControlChars.Back OrElse e.KeyChar = "." Then 'Menentukan Input 0 - 9, BackSpace
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same key filter as the price box, also allowing ".".
    ''' </summary>
    Private Sub TxtJumlahFilm_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtJumlahFilm.KeyPress
        If (e.KeyChar >= "0" AndAlso e.KeyChar <= "9") OrElse e.KeyChar = ControlChars.Back OrElse e.KeyChar = "." Then 'Input 0 - 9, BackSpace
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Choosing a file loads it as the cover; cancelling the dialog clears the cover at once.
    ''' </summary>
    Private Sub PictureCover_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureCover.DoubleClick
        Dim Fd As New OpenFileDialog
        Fd.Filter = "File Gambar (*.jpg)|*.jpg|All files (*.*)|*.*"
        If Fd.ShowDialog() = DialogResult.OK Then
            PictureCover.Image = System.Drawing.Image.FromFile(Fd.FileName)
        Else
            PictureCover.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Loads a chosen file as the preview; unlike the cover, cancelling asks before clearing the
    ''' picture.
    ''' </summary>
    Private Sub PicturePreview_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicturePreview.DoubleClick
        Dim Fd As New OpenFileDialog
        Fd.Filter = "File Gambar (*.jpg)|*.jpg|All files (*.*)|*.*"
        If Fd.ShowDialog() = DialogResult.OK Then
            PicturePreview.Image = System.Drawing.Image.FromFile(Fd.FileName)
        Else
            If MessageBox.Show("Kosongkan preview DVD " & TxtJudulFilm.Text & " ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                PicturePreview.Image = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves a category: a blank name is refused with a warning and focus; otherwise the ID is
    ''' looked up to choose UPDATE or INSERT.
    ''' </summary>
    Private Sub CmdSimpanKategori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpanKategori.Click
        Dim Str As String
        Dim Pesan As String
        Dim Ditemukan As Boolean
        If Not TxtNamaKategori.Text = "" Then
            Query.CommandText = "select IDKategori from TabelKategori where IDKategori = @IDKategori"
            Query.Connection = Conn
            Query.Parameters.Clear()
            Query.Parameters.AddWithValue("@IDKategori", TxtKodeKategori.Text)
            DR = Query.ExecuteReader
            If DR.Read = True Then
                Ditemukan = True
            Else
                Ditemukan = False
            End If
            DR.Close()
            Query.Parameters.Clear()
            ' The lookup's reader is already closed here, so the chosen statement can run on the
            ' same Query.
            If Ditemukan = True Then
                Str = "update TabelKategori set IDKategori = @IDKategori, NamaKategori = @NamaKategori where IDKategori = @IDKategori ;"
                Pesan = "Data Kategori " & TxtNamaKategori.Text & " berhasil di Update !"
            Else
                Str = "insert into TabelKategori (IDKategori, NamaKategori) values (@IDKategori, @NamaKategori) ;"
                Pesan = "Data Kategori " & TxtNamaKategori.Text & " berhasil di Simpan !"
            End If
            Try
                With Query
                    .Connection = Conn
                    .CommandText = Str
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@IDKategori", TxtKodeKategori.Text)
                    .Parameters.AddWithValue("@NamaKategori", TxtNamaKategori.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With
                MessageBox.Show(Pesan, "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' After saving, the list reloads and a new ID is generated, leaving the form ready
                ' for the next category with Simpan disabled until Tambah or a row click.
                IsiTabelKategori()
                TxtNamaKategori.Text = ""
                KodeKategoriOtomatis()
                CmdSimpanKategori.Enabled = False
            Catch ex As Exception
                MessageBox.Show(ex.Message(), "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("Silahkan mengisi Nama Kategori Film terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TxtNamaKategori.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the category whose ID is in the ID box after a Yes answer, then generates a fresh ID
    ''' and reloads the list.
    ''' </summary>
    Private Sub CmdHapusKategori_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdHapusKategori.Click
        If MessageBox.Show("Hapus data Kategori DVD " & TxtNamaKategori.Text & " ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Try
                With Query
                    .Connection = Conn
                    .CommandText = "Delete from TabelKategori where IDKategori = @IDKategori ;"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@IDKategori", TxtKodeKategori.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With
                MessageBox.Show("Data DVD " & TxtNamaKategori.Text & " berhasil di hapus !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                KodeKategoriOtomatis()
                TxtNamaKategori.Text = ""
                IsiTabelKategori()
                CmdHapusKategori.Enabled = False
            Catch ex As Exception
                MessageBox.Show(ex.Message(), "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Refilters the DVD list on each keystroke, by code when the search combo reads "Kode FILM"
    ''' and by name for any other value.
    ''' </summary>
    Private Sub TxtCari_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtCari.TextChanged
        If ComboCari.Text = "Kode FILM" Then
            Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.KategoriDVD, TabelDVD.JumlahDVD, TabelDVD.HargaDVD FROM TabelDVD where KodeDVD like @Cari ;"
        Else
            Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.KategoriDVD, TabelDVD.JumlahDVD, TabelDVD.HargaDVD FROM TabelDVD where NamaDVD like @Cari ;"
        End If
        Query.Connection = Conn
        Query.Parameters.Clear()
        ' The text is wrapped in % so it matches anywhere; typing "07" matches "KD-DVD-107", and
        ' an empty box gives "%%", which lists every row.
        Query.Parameters.AddWithValue("@Cari", "%" & TxtCari.Text & "%")
        DR = Query.ExecuteReader
        TabelDVD.Items.Clear() 'operasi clear data pada listview
        Dim ListItem As ListViewItem
        Do While DR.Read 'loop sampai record terakhir
            ListItem = TabelDVD.Items.Add(DR("KodeDVD")) 'ikut kolom 1
            ListItem.SubItems.add(DR("NamaDVD")) 'ikut kolom 2
            ListItem.SubItems.add(DR("HargaDVD")) 'ikut kolom 3
            ListItem.SubItems.add(DR("KategoriDVD")) 'ikut kolom ke 4
            ListItem.SubItems.add(DR("JumlahDVD")) 'ikut judul kolom ke 5
        Loop
        DR.Close() 'Menutup DataReader
        Query.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' Category version of the search: by ID when the combo reads "ID Kategori", otherwise by name,
    ''' with the same % wrapping.
    ''' </summary>
    Private Sub TxtCariKategori_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtCariKategori.TextChanged
        If ComboCariKategori.Text = "ID Kategori" Then
            Query.CommandText = "SELECT * FROM TabelKategori where IDKategori like @Cari ;"
        Else
            Query.CommandText = "SELECT * FROM TabelKategori where NamaKategori like @Cari ;"
        End If
        Query.Connection = Conn
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@Cari", "%" & TxtCariKategori.Text & "%")
        DR = Query.ExecuteReader
        TabelKategori.Items.Clear() 'operasi clear data pada listview
        Dim ListItem As ListViewItem
        Do While DR.Read 'loop sampai record terakhir
            ListItem = TabelKategori.Items.Add(DR("IDKategori")) 'ikut kolom 1
            ListItem.SubItems.add(DR("NamaKategori")) 'ikut kolom 2
        Loop
        DR.Close() 'Menutup DataReader
        Query.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' Docks the zoom box over the whole form and shows the preview picture in it, not the cover.
    ''' </summary>
    Private Sub CmdFullScreen_Click(sender As System.Object, e As System.EventArgs) Handles CmdFullScreen.Click
        PictureZoomCover.Location = New Point(0, 0)
        PictureZoomCover.Dock = DockStyle.Fill
        PictureZoomCover.Image = PicturePreview.Image
    End Sub

    ''' <summary>
    ''' Undocks and returns the zoom box to its parked spot at x = -20, dropping its image.
    ''' </summary>
    Private Sub PictureZoomCover_Click(sender As System.Object, e As System.EventArgs) Handles PictureZoomCover.Click
        PictureZoomCover.Dock = DockStyle.None
        PictureZoomCover.Location = New Point(-20, 0)
        PictureZoomCover.Image = Nothing
    End Sub
End Class
