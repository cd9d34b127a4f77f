Imports System.IO
Imports System.Data.SQLite

Public Class FormUser

#Region "Prosedur-Prosedur"
    ''' <summary>
    ''' Fills the list from every row of TabelUser, with the ID as the item text and name, password
    ''' and access level as sub-items in that order. The list is cleared first, so repeated calls
    ''' after a save or delete do not duplicate rows.
    ''' </summary>
    Private Sub IsiTabelUser()
        Query.CommandText = "SELECT IDUser, NamaUser, Password, HakAkses from TabelUser"
        Query.Connection = Conn
        DR = Query.ExecuteReader
        TabelUser.Items.Clear()
        Do While (DR.Read())
            With TabelUser.Items.Add(DR.Item("IDUser"))
                .subitems.add(DR.Item("NamaUser"))
                .subitems.add(DR.Item("Password"))
                .subitems.add(DR.Item("HakAkses"))
            End With
        Loop
        DR.Close()
    End Sub

    ''' <summary>
    ''' Puts the next free ID in TxtKodeUser. It first checks whether the table has any rows at all,
    ''' because Max over an empty table gives NULL and the numeric step below could not handle it.
    ''' </summary>
    Private Sub KodeUserOtomatis()
        Query.CommandText = "Select IDUser from TabelUser"
        Query.Connection = Conn
        DR = Query.ExecuteReader

        Dim Ditemukan As Boolean
        If DR.Read = True Then
            Ditemukan = True
        Else
            Ditemukan = False
        End If
        DR.Close()
        If Ditemukan = True Then
            ' Cuts off the first eight characters ("USR-DVD-") and casts the rest to an integer,
            ' so the maximum is numeric. For example, with USR-DVD-9 and USR-DVD-12 it returns 12,
            ' whereas a text comparison would pick "9".
            Query.CommandText = "SELECT Max(CAST(substr(IDUser, 9) AS INTEGER)) AS Akhir FROM TabelUser"
            Query.Connection = Conn
            DR = Query.ExecuteReader
            DR.Read()
            Dim Akhir As String = DR.Item("Akhir")

            ' The value is a bare number, so the split finds no dash and the last piece is the
            ' whole value.
            Dim Pisah() As String = Akhir.Split("-")
            Dim NoBaru As String = Pisah(UBound(Pisah))

            ' The + runs before &, so "12" + 1 becomes 13 and the field reads USR-DVD-13.
            TxtKodeUser.Text = "USR-DVD-" & NoBaru + 1
            DR.Close()
        Else
            TxtKodeUser.Text = "USR-DVD-1"
        End If
    End Sub

    ''' <summary>
    ''' Enables the inputs that a new or selected user needs. TxtKodeUser is not touched because its
    ''' value is always generated or loaded.
    ''' </summary>
    Private Sub Aktif()
        TxtNamaUser.Enabled = True
        TxtPassword.Enabled = True
        PictureUser.Enabled = True
        PanelHakAkses.Enabled = True
    End Sub

    Private Sub NonAktif()
        TxtNamaUser.Enabled = False
        TxtPassword.Enabled = False
        PictureUser.Enabled = False
        PanelHakAkses.Enabled = False
    End Sub

    ''' <summary>
    ''' Clears the entry fields but leaves TxtKodeUser alone, so a code generated just before is
    ''' kept.
    ''' </summary>
    Private Sub Bersih()
        TxtNamaUser.Text = ""
        TxtPassword.Text = ""
        PictureUser.Image = Nothing
        OptUser.Checked = False
        OptAdmin.Checked = False
    End Sub
#End Region

#Region "Program Utama"
    Private Sub FormUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiTabelUser()
        KodeUserOtomatis()
    End Sub

    Private Sub CmdTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdTambah.Click
        ' Order matters here: the new ID is generated before the fields are cleared. Delete is
        ' disabled because the record does not exist yet, and Save is enabled.
        KodeUserOtomatis()
        Aktif()
        Bersih()
        CmdHapus.Enabled = False
        CmdSimpan.Enabled = True
    End Sub

    Private Sub PictureUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureUser.Click
        Dim OpenFileImage As New OpenFileDialog
        OpenFileImage.Filter = "File Gambar (*.jpg)|*.jpg|All files (*.*)|*.*"

        ' If the dialog is cancelled, any picture already shown is removed.
        If OpenFileImage.ShowDialog = DialogResult.OK Then
            PictureUser.Image = Image.FromFile(OpenFileImage.FileName)
        Else
            PictureUser.Image = Nothing
        End If
    End Sub

    Private Sub TabelUser_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabelUser.DoubleClick
        Query.CommandText = "Select * from TabelUser where IDUser = @KodeUser"
        Query.Connection = Conn
        ' Uses the code of the first selected row to load the full record, including the photo
        ' column that the list does not show.
        Query.Parameters.AddWithValue("@KodeUser", TabelUser.SelectedItems(0).SubItems(0).Text)
        DR = Query.ExecuteReader
        ' Query is a shared command object, so its parameters are cleared right after use.
        ' Otherwise a later query on it would still carry @KodeUser.
        Query.Parameters.Clear()
        If DR.Read Then
            TxtKodeUser.Text = DR.Item("IDUser")
            TxtNamaUser.Text = DR.Item("NamaUser")
            TxtPassword.Text = DR.Item("Password")
            Dim HakAkses As String = DR.Item("HakAkses")
            ' Any stored value other than "Administrator" selects the user option.
            If HakAkses = "Administrator" Then
                OptAdmin.Checked = True
            Else
                OptUser.Checked = True
            End If
            ' A NULL photo or bytes that are not a readable image fail inside this block, and the
            ' picture box is simply emptied.
            Try
                Dim TampungImage() As Byte = DR.Item("FotoUser")
                Dim TampungData As New System.IO.MemoryStream(TampungImage)
                PictureUser.Image = Image.FromStream(TampungData)
            Catch ex As Exception
                PictureUser.Image = Nothing
            End Try
        End If
        DR.Close()
        CmdHapus.Enabled = True
        CmdSimpan.Enabled = True
    End Sub

    Private Sub CmdSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpan.Click
        Dim PictureToByte As Byte()
        Dim Stream As New System.IO.MemoryStream
        ' With no picture loaded, Image is Nothing and the Save call throws. The catch then leaves
        ' the photo bytes as Nothing.
        Try
            PictureUser.Image.Save(Stream, PictureUser.Image.RawFormat)
            PictureToByte = Stream.GetBuffer
        Catch ex As Exception
            PictureToByte = Nothing
        End Try
        Stream.Close()

        Dim HakAkses As String
        Dim Ditemukan As Boolean
        If OptAdmin.Checked = True Then
            HakAkses = "Administrator"
        Else
            HakAkses = "User Only"
        End If

        ' Whether the current code already exists decides below between UPDATE and INSERT. The
        ' same Save button serves both adding and editing.
        Query.CommandText = "select IDUser from TabelUser where IDUser = @KodeUser"
        Query.Connection = Conn
        Query.Parameters.AddWithValue("@KodeUser", TxtKodeUser.Text)
        DR = Query.ExecuteReader
        Query.Parameters.Clear()
        If DR.Read = True Then
            Ditemukan = True
        Else
            Ditemukan = False
        End If
        DR.Close()

        ' Checks run in this order: name, then password, then access level. Only the first failure
        ' is reported, and focus moves to the empty field.
        If TxtNamaUser.Text <> "" Then
            If TxtPassword.Text <> "" Then
                If OptAdmin.Checked = Not True And OptUser.Checked = Not True Then
                    MessageBox.Show("Harap memilih Hak Akses terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    Try
                        Dim SQLString As String
                        Dim Pesan As String
                        If Ditemukan = True Then
                            ' Sets IDUser to the same value it is matched on, so the key does not
                            ' actually change.
                            SQLString = "update TabelUser set IDUser = @KodeUser, NamaUser = @NamaUser, Password = @Password, HakAkses = @Akses"
                            SQLString = SQLString & ", FotoUser = @GambarUser where IDUser = @KodeUser ;"
                            Pesan = "Data User " & TxtNamaUser.Text & " berhasil di ubah !"
                        Else
                            SQLString = "insert into TabelUser (IDUser, NamaUser, Password, HakAkses, FotoUser) values (@KodeUser, @NamaUser, @Password"
                            SQLString = SQLString & ", @Akses, @GambarUser) ;"
                            Pesan = "Data User " & TxtNamaUser.Text & " berhasil di simpan !"
                        End If
                        With Query
                            .Connection = Conn
                            .CommandText = SQLString
                            ' Clears the parameters before adding, so no leftovers from earlier
                            ' uses of the shared command are sent.
                            .Parameters.Clear()
                            .Parameters.AddWithValue("@KodeUser", TxtKodeUser.Text)
                            .Parameters.AddWithValue("@NamaUser", TxtNamaUser.Text)
                            .Parameters.AddWithValue("@Password", TxtPassword.Text)
                            .Parameters.AddWithValue("@Akses", HakAkses)
                            .Parameters.AddWithValue("@GambarUser", PictureToByte)
                            .ExecuteNonQuery()
                            .Parameters.Clear()
                        End With
                        MessageBox.Show(Pesan, "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Reloads the list so it shows the saved row. Delete is enabled because
                        ' the record now exists.
                        IsiTabelUser()
                        CmdHapus.Enabled = True
                    Catch ex As Exception
                        MessageBox.Show("Error Coy : " & ex.Message & " !", "Error !")
                    End Try
                End If
            Else
                MessageBox.Show("Harap mengisi Password User terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TxtPassword.Focus()
            End If
        Else
            MessageBox.Show("Harap mengisi Nama User terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TxtNamaUser.Focus()
        End If

    End Sub

    Private Sub CmdHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdHapus.Click
        Dim HapusUser As DialogResult
        ' The record removed is the one whose code is in TxtKodeUser. The form fields are left
        ' filled after the delete, and only the list is refreshed.
        HapusUser = MessageBox.Show("Hapus Data User " & TxtNamaUser.Text & " ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If HapusUser = DialogResult.Yes Then
            Try
                With Query
                    .CommandText = "Delete From TabelUser Where IDUser = @KodeUser"
                    .Connection = Conn
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@KodeUser", TxtKodeUser.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With
                IsiTabelUser()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        ' Any combo text other than "Kode User" searches by name instead.
        If ComboCari.Text = "Kode User" Then
            ' Wraps the search text in % on both sides, so it matches anywhere in the column. An
            ' empty search box matches every non-NULL value and so lists the whole table again.
            ' SQLite's LIKE ignores ASCII case.
            Query.CommandText = "SELECT IDUser, NamaUser, Password, HakAkses FROM TabelUser where IDUser like '%' || @Cari || '%' ;"
        Else
            Query.CommandText = "SELECT IDUser, NamaUser, Password, HakAkses FROM TabelUser where NamaUser like '%' || @Cari || '%' ;"
        End If

        Query.Connection = Conn
        Query.Parameters.AddWithValue("@Cari", TxtCari.Text)
        DR = Query.ExecuteReader
        Query.Parameters.Clear()
        ' Fills the list in the same column order as IsiTabelUser, but with only the rows that
        ' match.
        TabelUser.Items.Clear()
        Do While (DR.Read())
            With TabelUser.Items.Add(DR.Item("IDUser"))
                .subitems.add(DR.Item("NamaUser"))
                .subitems.add(DR.Item("Password"))
                .subitems.add(DR.Item("HakAkses"))
            End With
        Loop
        DR.Close()
    End Sub

#End Region
End Class
