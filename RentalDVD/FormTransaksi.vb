' Manages DVD rental transactions in a SQLite database. It records loans under a generated
' transaction code, edits or deletes single DVD rows, marks returns with a fine, and keeps each
' DVD's stock count in step with these changes. Every method shares one command object Query,
' connection Conn and reader DR, so each step sets its SQL, clears and adds parameters, and closes
' the reader before the next query runs. One transaction code groups several rows, one per DVD,
' and row-level actions take their keys from the list view TabelPinjam, which IsiTabelPinjam
' refills. The TanggalKembali column holds the text 'Belum Kembali' until a return writes the
' return date into it, and each step that gives copies back to stock checks that text so returned
' copies are not counted twice.
Imports System.Data.SQLite
Imports System.IO

Public Class FormTransaksi
    ''' <summary>
    ''' Refills TabelPinjam with every row of the transaction code in TxtKodePinjam. Because of the
    ''' inner joins, a row whose member or DVD record no longer exists is not listed. Subitem
    ''' positions follow the order of the adds: 0 is the transaction code, 4 is KodeDVD and 5 is
    ''' NamaDVD. EditDVD and the row-delete handler read those indexes, so reordering the adds would
    ''' break them.
    ''' </summary>
    Public Sub IsiTabelPinjam()
        Query.CommandText = "SELECT TabelTransaksi.KodeTransaksi, TabelMember.KodeMember, TabelMember.NamaMember, TabelTransaksi.TanggalPinjam"
        Query.CommandText &= ", TabelTransaksi.LamaPinjam, TabelTransaksi.HargaPinjam, TabelTransaksi.TanggalKembali, TabelTransaksi.Denda, TabelTransaksi.JumlahPinjam, TabelDVD.KodeDVD, TabelDVD.NamaDVD FROM TabelTransaksi INNER JOIN TabelMember "
        Query.CommandText &= "ON TabelMember.KodeMember = TabelTransaksi.KodeMember INNER JOIN TabelDVD ON TabelDVD.KodeDVD = TabelTransaksi.KodeDVD "
        Query.CommandText &= "WHERE TabelTransaksi.KodeTransaksi = @KodeTransaksi"
        Query.Connection = Conn
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
        DR = Query.ExecuteReader
        Query.Parameters.Clear()
        TabelPinjam.Items.Clear()
        Do While DR.Read
            With TabelPinjam.Items.Add(DR("KodeTransaksi"))
                .subitems.add(DR("KodeMember"))
                .subitems.add(DR("NamaMember"))
                .subitems.add(DR("TanggalPinjam"))
                .subitems.add(DR("KodeDVD"))
                .subitems.add(DR("NamaDVD"))
                .subitems.add(DR("LamaPinjam"))
                .subitems.add(DR("JumlahPinjam"))
                .subitems.add(DR("HargaPinjam"))
                .subitems.add(DR("TanggalKembali"))
                .subitems.add(DR("Denda"))
            End With
        Loop
        DR.Close()
    End Sub

    ''' <summary>
    ''' Loads the first selected list row back into the entry fields so CmdPinjam can save it again
    ''' as an edit. It needs a selected row, because its keys come from subitems 0 and 4 of
    ''' SelectedItems(0). TxtHarga receives the DVD's unit price HargaDVD, not the row total stored
    ''' in HargaPinjam.
    ''' </summary>
    Private Sub EditDVD()
        Dim ArrayLamaPinjam() As String
        Dim LamaPinjam As String
        Dim CoverArray As Byte()
        Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.HargaDVD, TabelTransaksi.LamaPinjam, TabelTransaksi.JumlahPinjam, TabelDVD.CoverDVD "
        Query.CommandText &= "FROM TabelDVD INNER JOIN TabelTransaksi ON TabelTransaksi.KodeDVD = TabelDVD.KodeDVD "
        Query.CommandText &= "WHERE TabelTransaksi.KodeTransaksi = @KodeTransaksi "
        Query.CommandText &= "AND TabelDVD.KodeDVD = @KodeDVD ;"
        Query.Connection = Conn
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@KodeTransaksi", TabelPinjam.SelectedItems.Item(0).SubItems.Item(0).Text)
        Query.Parameters.AddWithValue("@KodeDVD", TabelPinjam.SelectedItems.Item(0).SubItems.Item(4).Text)
        DR = Query.ExecuteReader
        Query.Parameters.Clear()
        If DR.Read Then
            TxtKodeFilm.Text = DR("KodeDVD")
            TxtJudulFilm.Text = DR("NamaDVD")
            LamaPinjam = DR("LamaPinjam")
            ' CmdPinjam stores LamaPinjam as, for example, "3-Hari". Splitting on "-" and taking
            ' element 0 gives back "3".
            ArrayLamaPinjam = LamaPinjam.Split("-")
            TxtLamaPinjam.Text = ArrayLamaPinjam(0)
            TxtHarga.Text = DR("HargaDVD")
            TxtJumlahPinjam.Text = DR("JumlahPinjam")
            ' A missing cover, or bytes that Image cannot read, throws here. The error is caught
            ' and the picture is left empty, so the rest of the load still completes.
            Try
                CoverArray = DR("CoverDVD")
                PictureCover.Image = Image.FromStream(New IO.MemoryStream(CoverArray))
            Catch ex As Exception
                PictureCover.Image = Nothing
            End Try
        End If
        DR.Close()
    End Sub

    ''' <summary>
    ''' Sorting by length before text makes "PNJ-DVD-10" rank above "PNJ-DVD-9", which a plain text
    ''' sort would place after it. The part after the last "-" is then increased by one, so the next
    ''' code is "PNJ-DVD-11". An empty table gives "PNJ-DVD-1".
    ''' </summary>
    Private Sub KodePinjamOtomatis()
        Query.CommandText = "select KodeTransaksi as akhir from TabelTransaksi order by length(KodeTransaksi) desc, KodeTransaksi desc limit 1"
        Query.Connection = Conn
        DR = Query.ExecuteReader
        If DR.Read Then
            Dim kodeTransaksi As String = DR("akhir")
            Dim pisah As String() = kodeTransaksi.Split(CChar("-"))
            Dim kdTransaksi As String = pisah(UBound(pisah))
            ' "+" binds tighter than "&", so the number text is first converted and added to 1,
            ' and only then is the result appended to the prefix.
            TxtKodePinjam.Text = "PNJ-DVD-" & kdTransaksi + 1
        Else
            TxtKodePinjam.Text = "PNJ-DVD-1"
        End If
        DR.Close()
    End Sub

    ''' <summary>
    ''' Clears the member and film fields and resets the loan date to now. Emptying TxtLamaPinjam
    ''' fires its TextChanged handler, which also resets DateKembali. The transaction code,
    ''' quantity, total and fine fields are left unchanged.
    ''' </summary>
    Private Sub Bersih()
        TxtKodeMember.Text = ""
        TxtNamaMember.Text = ""
        DatePinjam.Value = Now()
        TxtKodeFilm.Text = ""
        TxtJudulFilm.Text = ""
        TxtHarga.Text = ""
        TxtLamaPinjam.Text = ""
    End Sub

    ''' <summary>
    ''' Sums HargaPinjam over every row of the current code. Each row already holds price × days ×
    ''' quantity, so rows of 6000 and 12000 give a total of 18000.
    ''' </summary>
    Public Sub IsiTotalBayar()
        Query.CommandText = "SELECT Sum(TabelTransaksi.HargaPinjam) AS TotalBayar FROM TabelTransaksi WHERE TabelTransaksi.KodeTransaksi = @KodeTransaksi"
        Query.Connection = Conn
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
        DR = Query.ExecuteReader
        Query.Parameters.Clear()
        If DR.Read Then
            TxtTotalBayar.Text = DR("TotalBayar")
        Else
            TxtTotalBayar.Text = "0"
        End If
        DR.Close()
    End Sub

    ''' <summary>
    ''' Fine is the number of days late times My.Settings.Denda, where each whole month of
    ''' difference, counted across years, is 30 days. Example: due 28 Jan, returned 3 Feb gives
    ''' (3 - 28) + 1 × 30 = 5 days; due 28 Dec, returned 3 Jan also gives 5. A return on or before
    ''' the due date gives 0.
    ''' </summary>
    Public Sub Denda()
        Dim Bulan As String
        ' The comparison includes the time of day. A return later on the due day passes this test,
        ' but its day and month differences are both zero, so the fine comes out as 0.
        If DateDikembalikan.Value > DateKembali.Value Then
            Bulan = (DateDikembalikan.Value.Year - DateKembali.Value.Year) * 12 + DateDikembalikan.Value.Month - DateKembali.Value.Month
            If Bulan <> 0 Then
                Bulan = Bulan * 30
                TxtDenda.Text = ((DateDikembalikan.Value.Day - DateKembali.Value.Day) + Bulan) * My.Settings.Denda
            Else
                TxtDenda.Text = (DateDikembalikan.Value.Day - DateKembali.Value.Day) * My.Settings.Denda
            End If
        Else
            TxtDenda.Text = "0"
        End If
    End Sub


    ''' <summary>
    ''' The search button stays disabled after the member search opens. CmdBaru is what enables it
    ''' again in this form.
    ''' </summary>
    Private Sub CmdCariMember_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCariMember.Click
        CmdCariMember.Enabled = False
        FormCariMember.Show()
    End Sub

    Private Sub CmdCariFilm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCariFilm.Click
        FormCariFilm.Show()
    End Sub

    ''' <summary>
    ''' Opening the form generates the first transaction code, so the code field is filled before
    ''' any save.
    ''' </summary>
    Private Sub FormTransaksi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KodePinjamOtomatis()
    End Sub

    Private Sub CmdCariPeminjaman_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCariPeminjaman.Click
        FormCariTransaksi.Show()
    End Sub

    ''' <summary>
    ''' Double-clicking a row and the Edit menu item both load the row through EditDVD.
    ''' </summary>
    Private Sub TabelPinjam_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabelPinjam.DoubleClick
        EditDVD()
    End Sub

    ''' <summary>
    ''' Deletes only the selected DVD row, and the confirmation shows subitem 5, the DVD title. The
    ''' stock update runs before the delete because its subquery reads the row that is about to be
    ''' removed. A row that was already returned adds 0 through ifnull.
    ''' </summary>
    Private Sub ToolStripDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStrip.Click
        If MessageBox.Show("Hapus Data Peminjaman DVD " & TabelPinjam.SelectedItems.Item(0).SubItems.Item(5).Text & " ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            Try
                With Query
                    .Connection = Conn
                    ' Copies of a row not yet returned go back to stock first.
                    .CommandText = "Update TabelDVD Set JumlahDVD = JumlahDVD + ifnull((Select JumlahPinjam From TabelTransaksi Where KodeTransaksi = @KodeTransaksi And KodeDVD = @KodeDVD And TanggalKembali = 'Belum Kembali'), 0) Where KodeDVD = @KodeDVD ;"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@KodeTransaksi", TabelPinjam.SelectedItems.Item(0).SubItems.Item(0).Text)
                    .Parameters.AddWithValue("@KodeDVD", TabelPinjam.SelectedItems.Item(0).SubItems.Item(4).Text)
                    .ExecuteNonQuery()
                    .CommandText = "Delete From TabelTransaksi Where KodeTransaksi = @KodeTransaksi And KodeDVD = @KodeDVD ;"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@KodeTransaksi", TabelPinjam.SelectedItems.Item(0).SubItems.Item(0).Text)
                    .Parameters.AddWithValue("@KodeDVD", TabelPinjam.SelectedItems.Item(0).SubItems.Item(4).Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With
                IsiTabelPinjam()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub EditDVDToolStrip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditDVDToolStrip.Click
        EditDVD()
    End Sub

    ''' <summary>
    ''' Saves the DVD in the entry fields as a row of the current transaction. It inserts a new row,
    ''' or overwrites the row if this code already has this DVD. It checks film, then days, then
    ''' quantity, and moves focus to the first one that is empty.
    ''' </summary>
    Private Sub CmdPinjam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdPinjam.Click
        If TxtKodeFilm.Text <> "" Then
            If TxtLamaPinjam.Text <> "" Then
                If TxtJumlahPinjam.Text <> "" Then
                    Try
                        With Query
                            Dim JumlahStokDVD As String
                            .CommandText = "select JumlahDVD from TabelDVD where KodeDVD = @KodeDVD"
                            .Connection = Conn
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                            DR = .ExecuteReader
                            .Parameters.Clear()
                            DR.Read()
                            ' If the DVD code has no row, Read returns False and this read throws.
                            ' The outer Catch then closes the reader.
                            JumlahStokDVD = DR("JumlahDVD")
                            DR.Close()
                            ' Copies that this loan row already holds, not yet returned, are added
                            ' back, so editing the row only takes the difference.
                            .CommandText = "select ifnull(sum(JumlahPinjam), 0) from TabelTransaksi where KodeTransaksi = @KodeTransaksi And KodeDVD = @KodeDVD And TanggalKembali = 'Belum Kembali'"
                            .Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
                            .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                            ' Worked example: stock is 5 and this row holds 2 unreturned copies,
                            ' edited to 3. The code computes 5 + 2 = 7, then 7 − 3 = 4, and writes
                            ' 4 as the new stock. A new row adds 0 here, so the same request gives
                            ' 5 − 3 = 2.
                            JumlahStokDVD = JumlahStokDVD + .ExecuteScalar
                            .Parameters.Clear()
                            ' Stock is lowered only when the result stays at zero or above. This
                            ' happens before the transaction row is inserted or updated, in one
                            ' transaction, so a failed save leaves the stock as it was.
                            JumlahStokDVD = JumlahStokDVD - TxtJumlahPinjam.Text
                            If JumlahStokDVD >= 0 Then
                                ' The transaction is opened on Conn, so the stock update and the
                                ' insert or update that follow commit or roll back together.
                                Dim Simpan As SQLiteTransaction = Conn.BeginTransaction
                                With Query
                                    .CommandText = "Update TabelDVD set JumlahDVD = @JumlahDVD where KodeDVD = @KodeDVD"
                                    .Connection = Conn
                                    .Parameters.Clear()
                                    .Parameters.AddWithValue("@JumlahDVD", JumlahStokDVD)
                                    .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                                    .ExecuteNonQuery()
                                    .Parameters.Clear()
                                End With
                                ' EditTransaksi is True when this code already has a row for this
                                ' DVD, and it decides between the insert and the update. Through
                                ' this path, a code therefore holds at most one row per DVD.
                                Dim EditTransaksi As Boolean

                                With Query
                                    .CommandText = "select KodeDVD From TabelTransaksi Where KodeTransaksi = @KodeTransaksi And KodeDVD = @KodeDVD"
                                    .Connection = Conn
                                    .Parameters.Clear()
                                    .Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
                                    .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                                    DR = .ExecuteReader
                                    .Parameters.Clear()
                                    If DR.Read Then
                                        EditTransaksi = True
                                    Else
                                        EditTransaksi = False
                                    End If
                                    DR.Close()
                                End With

                                If EditTransaksi = False Then
                                    With Query
                                        .CommandText = "Insert into TabelTransaksi (KodeTransaksi, KodeMember, KodeDVD, HargaPinjam, TanggalPinjam, LamaPinjam, TanggalKembali, Denda, JumlahPinjam) Values "
                                        .CommandText &= "(@KodeTransaksi, @KodeMember, @KodeDVD, @HargaPinjam, @TanggalPinjam , @LamaPinjam,  'Belum Kembali', @Denda, @JumlahPinjam)"
                                    End With
                                Else
                                    With Query
                                        ' The update also sets TanggalKembali back to 'Belum
                                        ' Kembali'. A row that was already returned becomes an
                                        ' open loan again: its copies were not added back at the
                                        ' stock step, so the new quantity is taken from stock once
                                        ' more.
                                        .CommandText = "Update TabelTransaksi Set KodeTransaksi = @KodeTransaksi, KodeMember = @KodeMember"
                                        .CommandText &= ", KodeDVD = @KodeDVD, HargaPinjam = @HargaPinjam, TanggalPinjam = @TanggalPinjam, LamaPinjam = @LamaPinjam, TanggalKembali = 'Belum Kembali', Denda = @Denda"
                                        .CommandText &= ", JumlahPinjam = @JumlahPinjam Where KodeTransaksi = @KodeTransaksi And KodeDVD = @KodeDVD ;"
                                    End With
                                End If
                                Try
                                    ' Multiplies price × days × quantity from the text fields by
                                    ' implicit conversion, for example 3000 × 3 × 2 = 18000, and
                                    ' stores the result in HargaPinjam. A non-numeric field throws
                                    ' here, inside the inner Try, so the stock update is rolled
                                    ' back.
                                    Dim TotalBayar As String = (TxtHarga.Text * TxtLamaPinjam.Text) * TxtJumlahPinjam.Text
                                    With Query
                                        .Connection = Conn
                                        .Parameters.Clear()
                                        .Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
                                        .Parameters.AddWithValue("@KodeMember", TxtKodeMember.Text)
                                        .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                                        ' The loan date is stored as text produced by CStr, so its
                                        ' format follows the current culture settings.
                                        .Parameters.AddWithValue("@TanggalPinjam", CStr(DatePinjam.Value))
                                        ' The "-Hari" suffix is what EditDVD splits off when it
                                        ' loads the row back.
                                        .Parameters.AddWithValue("@LamaPinjam", TxtLamaPinjam.Text & "-Hari")
                                        .Parameters.AddWithValue("@Denda", TxtDenda.Text)
                                        .Parameters.AddWithValue("@JumlahPinjam", TxtJumlahPinjam.Text)
                                        .Parameters.AddWithValue("@HargaPinjam", TotalBayar)
                                        .ExecuteNonQuery()
                                        .Parameters.Clear()
                                    End With
                                    ' Commit happens only after both the stock write and the
                                    ' transaction row succeed. The list and total are refreshed
                                    ' afterwards so they show the saved state.
                                    Simpan.Commit()
                                    IsiTabelPinjam()
                                    IsiTotalBayar()
                                    If EditTransaksi = True Then
                                        MessageBox.Show("Data DVD " & TxtJudulFilm.Text & " berhasil di Edit !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    Else
                                        MessageBox.Show("Data DVD " & TxtJudulFilm.Text & " berhasil di pinjam !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    End If
                                Catch ex As Exception
                                    ' Rollback undoes the stock update made earlier in this
                                    ' transaction.
                                    Simpan.Rollback()
                                    MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                End Try
                            Else
                                If MessageBox.Show("Jumlah Stok DVD " & TxtJudulFilm.Text & " tidak mencukupi silahkan periksa kembali ! , Manage data DVD sekarang ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                    ' Closes whichever MDI child is active, then opens
                                    ' FormKelolaDVD maximized inside FormMenuUtama.
                                    FormMenuUtama.ActiveMdiChild.Close()
                                    FormKelolaDVD.MdiParent = FormMenuUtama
                                    FormKelolaDVD.WindowState = FormWindowState.Maximized
                                    FormKelolaDVD.Show()
                                End If
                            End If
                        End With
                    Catch ex As Exception
                        ' A reader left open would block every later query on the shared command.
                        DR.Close()
                        MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Else
                    MessageBox.Show("Harap mengisi jumlah DVD " & TxtJudulFilm.Text & " yang anda pinjam terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    TxtJumlahPinjam.Focus()
                End If
            Else
                MessageBox.Show("Harap mengisi lama peminjaman terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TxtLamaPinjam.Focus()
            End If
        Else
            MessageBox.Show("Harap memilih DVD yang akan di pinjam terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            CmdCariFilm.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Starts a new transaction in the form only. It disables CmdKembali, enables member search
    ''' again, generates the next code and clears the list and fields without touching the database.
    ''' </summary>
    Private Sub CmdBaru_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdBaru.Click
        CmdKembali.Enabled = False
        CmdCariMember.Enabled = True
        KodePinjamOtomatis()
        TabelPinjam.Items.Clear()
        Bersih()
    End Sub

    ''' <summary>
    ''' Deletes every row of the current code. The stock update has no outer WHERE, so it visits
    ''' every DVD row: the correlated subquery adds that DVD's unreturned quantity for this code,
    ''' and DVDs outside the transaction get 0 through ifnull. The rows are deleted only after this,
    ''' and the form then moves to a fresh code.
    ''' </summary>
    Private Sub CmdHapusPeminjaman_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdHapusPeminjaman.Click
        If MessageBox.Show("Hapus data transaksi DVD " & TxtKodePinjam.Text & " dari Member " & TxtNamaMember.Text & " ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Try
                With Query
                    ' Copies of the rows not yet returned go back to stock first.
                    .CommandText = "Update TabelDVD Set JumlahDVD = JumlahDVD + ifnull((Select Sum(JumlahPinjam) From TabelTransaksi Where KodeTransaksi = @KodeTransaksi And TabelTransaksi.KodeDVD = TabelDVD.KodeDVD And TanggalKembali = 'Belum Kembali'), 0) ;"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
                    .ExecuteNonQuery()
                    .CommandText = "Delete from TabelTransaksi Where KodeTransaksi = @KodeTransaksi"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With
                TabelPinjam.Items.Clear()
                KodePinjamOtomatis()
                Bersih()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits, Backspace and "." only; any other key is marked handled and never reaches
    ''' the box. TxtLamaPinjam, TxtHarga and TxtJumlahPinjam use the same filter.
    ''' </summary>
    Private Sub TxtUangBayar_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUangBayar.KeyPress
        If Not ((e.KeyChar >= CChar("0") AndAlso e.KeyChar <= CChar("9")) OrElse e.KeyChar = ControlChars.Back OrElse e.KeyChar = CChar(".")) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Change is payment minus total, for example 20000 − 18000 = 2000. It goes negative when the
    ''' payment is short, and it is not computed while either box is empty.
    ''' </summary>
    Private Sub TxtUangBayar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtUangBayar.TextChanged
        If TxtUangBayar.Text <> "" And TxtTotalBayar.Text <> "" Then
            TxtKembalian.Text = TxtUangBayar.Text - TxtTotalBayar.Text
        End If
    End Sub

    Private Sub TxtLamaPinjam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLamaPinjam.KeyPress
        If Not ((e.KeyChar >= CChar("0") AndAlso e.KeyChar <= CChar("9")) OrElse e.KeyChar = ControlChars.Back OrElse e.KeyChar = CChar(".")) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtHarga_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtHarga.KeyPress
        If Not ((e.KeyChar >= CChar("0") AndAlso e.KeyChar <= CChar("9")) OrElse e.KeyChar = ControlChars.Back OrElse e.KeyChar = CChar(".")) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The due date is the loan date plus the typed number of days, for example 1 March + 7 = 8
    ''' March. Changing DateKembali does not recompute the fine; only a change to DateDikembalikan
    ''' does that.
    ''' </summary>
    Private Sub TxtLamaPinjam_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtLamaPinjam.TextChanged
        If TxtLamaPinjam.Text <> "" Then
            DateKembali.Value = DatePinjam.Value.AddDays(TxtLamaPinjam.Text)
        Else
            DateKembali.Value = Now()
        End If
    End Sub

    ''' <summary>
    ''' Marks the DVD in the entry fields as returned. A row still holding 'Belum Kembali' is
    ''' updated. Otherwise the column already holds the return date, which the warning shows, and
    ''' stock is not increased a second time. The fine written is whatever TxtDenda currently holds.
    ''' </summary>
    Private Sub CmdKembali_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdKembali.Click
        If TxtKodeFilm.Text <> "" Then
            Try
                Dim StatusPengembalian As String
                With Query
                    .CommandText = "Select TanggalKembali From TabelTransaksi where KodeTransaksi = @KodeTransaksi And KodeDVD = @KodeDVD ;"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
                    .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                    DR = .ExecuteReader
                    .Parameters.Clear()
                    DR.Read()
                    ' With no matching row, Read returns False and this read throws. The Catch
                    ' below closes the reader.
                    StatusPengembalian = DR("TanggalKembali")
                    DR.Close()
                End With
                If StatusPengembalian.ToString = "Belum Kembali" Then
                    With Query
                        .CommandText = "Update TabelTransaksi Set TanggalKembali = @TanggalKembali, Denda = @Denda where KodeTransaksi = @KodeTransaksi And KodeDVD = @KodeDVD ;"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@TanggalKembali", CStr(DateDikembalikan.Value))
                        .Parameters.AddWithValue("@Denda", TxtDenda.Text)
                        .Parameters.AddWithValue("@KodeTransaksi", TxtKodePinjam.Text)
                        .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    MessageBox.Show("DVD " & TxtJudulFilm.Text & " berhasil di kembalikan !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    IsiTabelPinjam()
                    With Query
                        ' Stock grows by the quantity in TxtJumlahPinjam, not by the stored
                        ' JumlahPinjam. It matches the row only when the fields were loaded from
                        ' that row, as EditDVD does.
                        .CommandText = "Update TabelDVD Set JumlahDVD = (JumlahDVD + @JumlahPinjam) Where KodeDVD = @KodeDVD;"
                        .Connection = Conn
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@JumlahPinjam", TxtJumlahPinjam.Text)
                        .Parameters.AddWithValue("@KodeDVD", TxtKodeFilm.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                Else
                    MessageBox.Show("Data DVD " & TxtJudulFilm.Text & " telah dikembalikan pada tanggal " & StatusPengembalian & " !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            Catch ex As Exception
                DR.Close()
                MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            MessageBox.Show("Harap memilih Film yang ingin di kembalikan terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TabelPinjam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Every change to the return date recalculates the fine, so TxtDenda is current before
    ''' CmdKembali writes it.
    ''' </summary>
    Private Sub DateDikembalikan_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateDikembalikan.ValueChanged
        Denda()
    End Sub

    ''' <summary>
    ''' Same key filter as the other numeric boxes: digits, Backspace and "." only.
    ''' </summary>
    Private Sub TxtJumlahPinjam_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtJumlahPinjam.KeyPress
        If Not ((e.KeyChar >= CChar("0") AndAlso e.KeyChar <= CChar("9")) OrElse e.KeyChar = ControlChars.Back OrElse e.KeyChar = CChar(".")) Then
            e.Handled = True
        End If
    End Sub

End Class
