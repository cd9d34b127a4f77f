' Manages member records through one form backed by a SQLite database: a list view shows the rows,
' double-clicking a row loads it into the edit fields, and Simpan inserts or updates depending on
' whether the current code already exists. Every database step reuses the shared Query command on
' Conn, so each method sets CommandText and the connection before running and closes its reader
' before the next query. New codes come from KodeMemberOtomatis, which runs again after each save
' or delete so the code box holds the next number. Aktif and NonAktif toggle the edit fields,
' while Bersih empties them.
Imports System.Data.SQLite
Imports System.IO

Public Class FormMember

    ''' <summary>
    ''' Reloads the list view with every member row; the first column holds KodeMember, which the
    ''' double-click handler reads back as SubItems(0) to find the record.
    ''' </summary>
    Private Sub IsiTabelMember()
        Query.CommandText = "SELECT TabelMember.KodeMember, TabelMember.NamaMember, TabelMember.NoTelp"
        Query.CommandText &= ", TabelMember.TglDaftar, TabelMember.AlamatMember FROM TabelMember"
        Query.Connection = Conn
        DR = Query.ExecuteReader
        TabelMember.Items.Clear()
        While DR.Read
            With TabelMember.Items.Add(DR.Item("KodeMember"))
                .subitems.add(DR.Item("NamaMember"))
                .subitems.add(DR.Item("NoTelp"))
                .subitems.add(DR.Item("TglDaftar"))
                .subitems.add(DR.Item("AlamatMember"))
            End With
        End While
        ' The reader must be closed here because the same command and connection are reused by the
        ' next query, such as KodeMemberOtomatis right after this in the load handler.
        DR.Close()
    End Sub

    Private Sub NonAktif()
        TxtNamaMember.Enabled = False
        TxtNoTelp.Enabled = False
        TxtAlamatMember.Enabled = False
        TglDaftar.Enabled = False
        PictureMember.Enabled = False
    End Sub

    Private Sub Aktif()
        TxtNamaMember.Enabled = True
        TxtNoTelp.Enabled = True
        TxtAlamatMember.Enabled = True
        TglDaftar.Enabled = True
        PictureMember.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the next member code into TxtKodeMember in the form DVD-MBR-n; an empty table gives
    ''' DVD-MBR-1.
    ''' </summary>
    Private Sub KodeMemberOtomatis()
        Query.CommandText = "Select KodeMember from TabelMember"
        Query.Connection = Conn
        DR = Query.ExecuteReader
        Dim Ditemukan As Boolean
        ' Only checks whether at least one row exists, so the MAX query below never runs on an
        ' empty table, where it would return a null Akhir.
        If DR.Read Then
            Ditemukan = True
        Else
            Ditemukan = False
        End If
        DR.Close()

        If Ditemukan = True Then
            ' substr from position 9 skips the eight characters of the DVD-MBR- prefix, and the
            ' cast makes MAX compare numbers rather than text, so with codes DVD-MBR-9 and
            ' DVD-MBR-12 it returns 12 instead of 9.
            Query.CommandText = "SELECT Max(CAST(substr(KodeMember, 9) AS INTEGER)) AS Akhir FROM TabelMember"
            Query.Connection = Conn
            DR = Query.ExecuteReader
            DR.Read()
            Dim Akhir As String = DR.Item("Akhir")
            Dim Pisah() As String
            Dim NoBaru As String
            Pisah = Akhir.Split("-")
            NoBaru = Pisah(UBound(Pisah))

            ' NoBaru is a numeric string, so + 1 adds numerically before & joins the text: "12"
            ' gives DVD-MBR-13.
            TxtKodeMember.Text = "DVD-MBR-" & NoBaru + 1
            DR.Close()
        Else
            TxtKodeMember.Text = "DVD-MBR-1"
        End If
    End Sub

    ''' <summary>
    ''' Resets the edit fields but not TxtKodeMember, so callers follow it with KodeMemberOtomatis
    ''' when a new code is needed.
    ''' </summary>
    Private Sub Bersih()
        TxtNamaMember.Text = ""
        TxtNoTelp.Text = ""
        PictureMember.Image = Nothing
        TxtAlamatMember.Text = ""
        TglDaftar.Value = Now
    End Sub

    ''' <summary>
    ''' Fill the list first, then propose the code for a new member.
    ''' </summary>
    Private Sub FormMember_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiTabelMember()
        KodeMemberOtomatis()
    End Sub

    Private Sub TabelMember_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabelMember.DoubleClick
        ' Loads the full row, including the photo, which the list view does not carry.
        Query.CommandText = "Select * from TabelMember where KodeMember = @KodeMember"
        Query.Connection = Conn
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@KodeMember", TabelMember.SelectedItems(0).SubItems(0).Text)
        DR = Query.ExecuteReader
        ' Parameters are cleared straight after execution so the next query on the shared command
        ' starts with none.
        Query.Parameters.Clear()
        If DR.Read Then
            TxtKodeMember.Text = DR.Item("KodeMember")
            TxtNamaMember.Text = DR.Item("NamaMember")
            TxtNoTelp.Text = DR.Item("NoTelp")
            TxtAlamatMember.Text = DR.Item("AlamatMember")
            TglDaftar.Value = DR.Item("TglDaftar")
            ' A member saved without a photo has no byte array to cast, so the cast or FromStream
            ' throws and the picture is simply cleared instead of failing the load.
            Try
                'push the binary data into a byte array
                Dim Gambar() As Byte = DR.Item("FotoMember")

                'push the bytearray into a stream
                Dim ms As New MemoryStream(Gambar)

                'set the picturebox to the resultant stream
                PictureMember.Image = System.Drawing.Image.FromStream(ms)
            Catch ex As Exception
                PictureMember.Image = Nothing
            End Try
        End If
        DR.Close()

        ' After loading, both saving and deleting are allowed; Simpan will take the update path
        ' because this code now exists in the table.
        Aktif()
        CmdHapus.Enabled = True
        CmdSimpan.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts a new entry: the fields are enabled and emptied and a fresh code is proposed, and
    ''' delete is disabled because that code has no row yet.
    ''' </summary>
    Private Sub CmdTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTambah.Click
        Aktif()
        Bersih()
        KodeMemberOtomatis()
        CmdSimpan.Enabled = True
        CmdHapus.Enabled = False
    End Sub

    ''' <summary>
    ''' Clicking the picture picks an image file; cancelling the dialog removes the current picture
    ''' rather than keeping it.
    ''' </summary>
    Private Sub PictureMember_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureMember.Click
        Dim Fd As New OpenFileDialog
        Fd.Filter = "File Gambar (*.jpg)|*.jpg|All files (*.*)|*.*"

        If Fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PictureMember.Image = System.Drawing.Image.FromFile(Fd.FileName)
        Else
            PictureMember.Image = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Filters the list on every keystroke with a substring match on the chosen column; typing ana
    ''' matches any value containing ana, and an empty box gives %% which matches every row. Any
    ''' ComboCari text other than Kode Member searches by name.
    ''' </summary>
    Private Sub TxtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        If ComboCari.Text = "Kode Member" Then
            Query.CommandText = "SELECT KodeMember, NamaMember, NoTelp"
            Query.CommandText &= ", TglDaftar, AlamatMember FROM TabelMember where  KodeMember like @Cari"
        Else
            Query.CommandText = "SELECT KodeMember, NamaMember, NoTelp"
            Query.CommandText &= ", TglDaftar, AlamatMember FROM TabelMember where  NamaMember like @Cari"
        End If

        Query.Connection = Conn
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@Cari", "%" & TxtCari.Text & "%")
        DR = Query.ExecuteReader
        Query.Parameters.Clear()
        TabelMember.Items.Clear()
        While DR.Read
            With TabelMember.Items.Add(DR.Item("KodeMember"))
                .subitems.add(DR.Item("NamaMember"))
                .subitems.add(DR.Item("NoTelp"))
                .subitems.add(DR.Item("TglDaftar"))
                .subitems.add(DR.Item("AlamatMember"))
            End With
        End While
        DR.Close()
    End Sub

    ''' <summary>
    ''' Name and address are required; phone and photo may be empty. Whether the code already has a
    ''' row decides insert versus update, so the same button serves new and edited members.
    ''' </summary>
    Private Sub CmdSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpan.Click

        If TxtNamaMember.Text <> "" Then
            If TxtAlamatMember.Text <> "" Then
                Query.CommandText = "SELECT KodeMember FROM TabelMember Where KodeMember = @KodeMember"
                Query.Connection = Conn
                Query.Parameters.Clear()
                Query.Parameters.AddWithValue("@KodeMember", TxtKodeMember.Text)
                DR = Query.ExecuteReader
                Query.Parameters.Clear()
                Dim Ditemukan As Boolean
                If DR.Read Then
                    Ditemukan = True
                Else
                    Ditemukan = False
                End If
                DR.Close()

                'rubah picturebox ke binary
                Dim ms As MemoryStream = New MemoryStream
                Dim byImage() As Byte
                Try
                    ' With no picture, Image is Nothing and Save throws, so byImage becomes
                    ' Nothing and is passed on as the photo parameter. RawFormat keeps the image
                    ' in its original format.
                    PictureMember.Image.Save(ms, PictureMember.Image.RawFormat)
                    byImage = ms.GetBuffer
                Catch ex As Exception
                    byImage = Nothing
                End Try
                ms.Close()

                Dim Pesan As String
                If Ditemukan = False Then
                    'Menyimpan Data Baru
                    With Query
                        .CommandText = "Insert into TabelMember (KodeMember, NamaMember, TglDaftar, NoTelp, AlamatMember, FotoMember) values "
                        .CommandText &= "(@KodeMember, @NamaMember, @TglDaftar, @NoTelp, @AlamatMember, @FotoMember ) ;"
                    End With
                    Pesan = "Data Member  " & TxtNamaMember.Text & " berhasil di simpan !"
                Else
                    'Edit Data
                    With Query
                        .CommandText = "Update TabelMember set KodeMember = @KodeMember, NamaMember = @NamaMember, TglDaftar = @TglDaftar"
                        .CommandText &= ", NoTelp = @NoTelp, AlamatMember = @AlamatMember, FotoMember = @FotoMember Where KodeMember = @KodeMember ;"
                    End With
                    Pesan = "Data Member  " & TxtNamaMember.Text & " berhasil di Update !"
                End If

                Try
                    Query.Connection = Conn
                    Query.Parameters.Clear()
                    Query.Parameters.AddWithValue("@KodeMember", TxtKodeMember.Text)
                    Query.Parameters.AddWithValue("@NamaMember", TxtNamaMember.Text)
                    ' The date is stored as text produced by CStr in the current culture, and the
                    ' double-click handler later assigns that stored value back into
                    ' TglDaftar.Value.
                    Query.Parameters.AddWithValue("@TglDaftar", CStr(TglDaftar.Value))
                    Query.Parameters.AddWithValue("@NoTelp", TxtNoTelp.Text)
                    Query.Parameters.AddWithValue("@AlamatMember", TxtAlamatMember.Text)
                    Query.Parameters.AddWithValue("@FotoMember", byImage)
                    Query.ExecuteNonQuery()
                    Query.Parameters.Clear()

                    ' After a successful save the form returns to its idle state: fields cleared
                    ' and disabled, the next code proposed, and the list reloaded so the saved row
                    ' shows.
                    CmdSimpan.Enabled = False
                    MessageBox.Show(Pesan, "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Bersih()
                    NonAktif()
                    KodeMemberOtomatis()
                    IsiTabelMember()
                Catch ex As Exception
                    ' On failure the fields keep their values and Simpan stays enabled, so the
                    ' user can correct the input and retry.
                    MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                MessageBox.Show("Harap mengisi Alamat Member terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                TxtAlamatMember.Focus()
            End If
        Else
            MessageBox.Show("Harap mengisi Nama Member terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TxtNamaMember.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Two confirmations are required because the member's rows in TabelTransaksi are deleted too;
    ''' declining either one leaves everything unchanged.
    ''' </summary>
    Private Sub CmdHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdHapus.Click
        If MessageBox.Show("Hapus data Member : " & TxtNamaMember.Text, "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            If MessageBox.Show("Data Transaksi yang dilakukan oleh Member : " & TxtNamaMember.Text & " juga akan terhaspus ! Anda yakin ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Try
                    Query.CommandText = "Delete from TabelMember where KodeMember = @KodeMember"
                    Query.Connection = Conn
                    Query.Parameters.Clear()
                    Query.Parameters.AddWithValue("@KodeMember", TxtKodeMember.Text)
                    Query.ExecuteNonQuery()
                    Query.Parameters.Clear()

                    'Menghapus Transaksi Yang Berhubungan Dengan Member Ini
                    Query.CommandText = "Delete from TabelTransaksi where KodeMember = @KodeMember"
                    Query.Connection = Conn
                    ' The parameter is added again because the Clear after the first delete
                    ' removed it.
                    Query.Parameters.AddWithValue("@KodeMember", TxtKodeMember.Text)
                    Query.ExecuteNonQuery()
                    Query.Parameters.Clear()

                    ' Same idle reset as after a save, except the buttons keep their current
                    ' enabled state.
                    IsiTabelMember()
                    Bersih()
                    KodeMemberOtomatis()
                    NonAktif()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the typed character is checked, so a number such as 0812.3456 can be entered while
    ''' letters, spaces and hyphens are rejected.
    ''' </summary>
    Private Sub TxtNoTelp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNoTelp.KeyPress
        ' Only digits, backspace and a period get through. All other keys are swallowed.
        If Not (e.KeyChar >= "0" And e.KeyChar <= "9") And e.KeyChar <> ControlChars.Back And e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
End Class
