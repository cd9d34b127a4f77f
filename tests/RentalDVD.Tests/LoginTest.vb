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
End Class
