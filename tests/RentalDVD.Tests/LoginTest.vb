''' <summary>
''' Checks login, logout and exit on the main form. Each test gets a fresh database and logs in
''' through MenuUtama with the given name and password. It then reads the ribbon, the login panel
''' and the last message box. The confirmation questions are answered Yes by default, or by an
''' answer queued before the click.
''' </summary>
<Collection("Layar")>
Public Class LoginTest
    <Fact>
    Public Sub Administrator_MembukaRibbonDenganPengaturanDanUser()
        Dim Menu = MenuUtama()
        Jalankan(Sub()
                     Assert.True(Menu.RibbonMenuUtama.Enabled)
                     Assert.False(Menu.PanelLogin.Visible)
                     Assert.True(Menu.CmdSeting.Enabled)
                     Assert.True(Menu.CmdUser.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub PasswordSalah_PesanErrorDanRibbonTerkunci()
        ' A wrong password must leave the ribbon disabled and the login panel visible.
        Dim Menu = MenuUtama("Ixnorio", "salah")
        Jalankan(Sub()
                     Assert.Contains("Data User yang anda tidak sesuai", PesanTerakhir())
                     Assert.False(Menu.RibbonMenuUtama.Enabled)
                     Assert.True(Menu.PanelLogin.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub NamaUserKosong_Peringatan()
        ' An empty string, not Nothing, is passed as the name so that the login is still attempted
        ' and rejected.
        Dim Menu = MenuUtama("", "pass")
        Jalankan(Sub()
                     Assert.Contains("Harap mengisi Nama User", PesanTerakhir())
                     Assert.False(Menu.RibbonMenuUtama.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LogOut_BertanyaLaluKembaliKeLogin()
        Dim Menu = MenuUtama()
        Jalankan(Sub()
                     ' An MDI child is opened first, so the test can show that logging out closes
                     ' it.
                     Klik(Menu.CmdManageDVD)
                     Klik(Menu.CmdLogOut)
                     Assert.Contains("Yakin ingin LogOut", PesanTerakhir())
                     Assert.True(Menu.PanelLogin.Visible)
                     Assert.False(Menu.RibbonMenuUtama.Enabled)
                     Assert.Null(Menu.ActiveMdiChild)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Exit_BertanyaDanTidakBerartiTetapTerbuka()
        Dim Menu = MenuUtama()
        Jalankan(Sub()
                     ' The No answer is queued before the click, so the exit question is refused
                     ' and the form stays open.
                     Jawaban.Enqueue(DialogResult.No)
                     Klik(Menu.CmdExit)
                     Assert.Contains("Yakin Ingin Keluar", PesanTerakhir())
                     Assert.True(Menu.Visible)
                 End Sub)
    End Sub
End Class
