''' <summary>
''' Exercises the user screen: adding, editing, searching and deleting accounts, and how the chosen
''' access right limits the main menu after login. BukaUser opens the screen from the main menu, and
''' TambahUser fills a new record with an optional access option and a photo before saving. Every
''' test runs inside Jalankan and checks both the controls and the TabelUser rows, expecting
''' USR-DVD-1 to exist beforehand.
''' </summary>
<Collection("Layar")>
Public Class UserTest
    Private Function BukaUser() As Rental_DVD.FormUser
        Dim Menu = MenuUtama()
        Dim F As Rental_DVD.FormUser = Nothing
        Jalankan(Sub()
                     Klik(Menu.CmdUser)
                     F = Formulir.FormUser
                 End Sub)
        Return F
    End Function

    ''' <summary>
    ''' Hak Nothing leaves every access option unchecked, which triggers the missing-access warning;
    ''' the yellow picture makes FotoUser non-null when the record is saved.
    ''' </summary>
    Private Sub TambahUser(ByVal F As Rental_DVD.FormUser, ByVal Nama As String, ByVal Password As String, ByVal Hak As RadioButton)
        Klik(F.CmdTambah)
        F.TxtNamaUser.Text = Nama
        F.TxtPassword.Text = Password
        If Hak IsNot Nothing Then Hak.Checked = True
        F.PictureUser.Image = Gambar(Color.Yellow)
        Klik(F.CmdSimpan)
    End Sub

    <Fact>
    Public Sub UserOnlyBaru_LoginTanpaPengaturanDanManageUser()
        Dim F = BukaUser()
        Jalankan(Sub()
                     ' One stored user makes the next code USR-DVD-2.
                     Assert.Equal("USR-DVD-2", F.TxtKodeUser.Text)
                     TambahUser(F, "Kasir", "rahasia", F.OptUser)
                     Assert.Contains("berhasil di simpan", PesanTerakhir())
                     Assert.Equal({"USR-DVD-1", "USR-DVD-2"}, Kode(F.TabelUser))
                     Assert.Equal("User Only", Sql("select HakAkses from TabelUser where NamaUser = 'Kasir' and FotoUser is not null"))

                     ' Double-clicking a row loads it back, its access option and photo included.
                     KlikBaris(F.TabelUser, 1, Ganda:=True)
                     Assert.True(F.OptUser.Checked)
                     Assert.NotNull(F.PictureUser.Image)

                     Dim Menu = Formulir.FormMenuUtama
                     ' Logging in as a User Only account leaves the ribbon usable but disables the
                     ' settings and user management buttons.
                     Klik(Menu.CmdLogOut)
                     Menu.TxtUserName.Text = "Kasir"
                     Menu.TxtPassword.Text = "rahasia"
                     Klik(Menu.CmdLogin)
                     Assert.True(Menu.RibbonMenuUtama.Enabled)
                     Assert.False(Menu.CmdSeting.Enabled)
                     Assert.False(Menu.CmdUser.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub NamaPasswordAtauHakAksesKosong_Peringatan()
        Dim F = BukaUser()
        Jalankan(Sub()
                     TambahUser(F, "", "rahasia", F.OptAdmin)
                     Assert.Contains("Harap mengisi Nama User", PesanTerakhir())
                     TambahUser(F, "Kasir", "", F.OptAdmin)
                     Assert.Contains("Harap mengisi Password User", PesanTerakhir())
                     TambahUser(F, "Kasir", "rahasia", Nothing)
                     Assert.Contains("Harap memilih Hak Akses", PesanTerakhir())
                     ' None of the three invalid adds is stored, so only the existing user
                     ' remains.
                     Assert.Equal(1L, Sql("select count(*) from TabelUser"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub UbahCariDanHapus()
        Dim F = BukaUser()
        Jalankan(Sub()
                     TambahUser(F, "Kasir", "rahasia", F.OptUser)
                     ' Saving again after a save updates the same record, USR-DVD-2, instead of
                     ' adding one.
                     F.OptAdmin.Checked = True
                     Klik(F.CmdSimpan)
                     Assert.Contains("berhasil di ubah", PesanTerakhir())
                     Assert.Equal("Administrator", Sql("select HakAkses from TabelUser where IDUser = 'USR-DVD-2'"))

                     F.ComboCari.Text = "Nama User"
                     ' The search is a substring match on the chosen column: Kas finds only Kasir,
                     ' and DVD-1 finds only USR-DVD-1.
                     F.TxtCari.Text = "Kas"
                     Assert.Equal({"USR-DVD-2"}, Kode(F.TabelUser))
                     F.ComboCari.Text = "Kode User"
                     F.TxtCari.Text = "DVD-1"
                     Assert.Equal({"USR-DVD-1"}, Kode(F.TabelUser))

                     ' This loads USR-DVD-1, the user that existed beforehand, and then deletes
                     ' it.
                     KlikBaris(F.TabelUser, 0, Ganda:=True)
                     Klik(F.CmdHapus)
                     Assert.Equal(0L, Sql("select count(*) from TabelUser where IDUser = 'USR-DVD-1'"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub KodeSetelahUserKesepuluh_Sebelas()
        Dim F = BukaUser()
        Jalankan(Sub()
                     ' Codes 2 to 10 plus the existing user make ten users, so the next code is
                     ' 11, which a text maximum (USR-DVD-9) would not give.
                     For i = 2 To 10
                         Sql("insert into TabelUser (IDUser, NamaUser, Password, HakAkses) values ('USR-DVD-" & i & "', 'U" & i & "', 'p', 'User Only')")
                     Next
                     Klik(F.CmdTambah)
                     Assert.Equal("USR-DVD-11", F.TxtKodeUser.Text)
                 End Sub)
    End Sub
End Class
