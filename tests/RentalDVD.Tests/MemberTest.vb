''' <summary>
''' Drives the member form through add, edit, search and delete. Each test starts from a fresh,
''' logged-in main form. Members are added through TambahMember, which fills the fields, loads a
''' JPEG photo and clicks CmdSimpan. Results are checked in the list, the last message box, and
''' TabelMember and TabelTransaksi.
''' </summary>
<Collection("Layar")>
Public Class MemberTest
    Private Function BukaMember() As Rental_DVD.FormMember
        Dim Menu = MenuUtama()
        Dim F As Rental_DVD.FormMember = Nothing
        Jalankan(Sub()
                     Klik(Menu.CmdMember)
                     F = Formulir.FormMember
                 End Sub)
        Return F
    End Function

    ''' <summary>
    ''' Clicking CmdTambah first makes the form generate the next member code. TxtNoTelp is always
    ''' "0812", and the photo is a green JPEG.
    ''' </summary>
    Private Sub TambahMember(ByVal F As Rental_DVD.FormMember, ByVal Nama As String, ByVal Alamat As String)
        Klik(F.CmdTambah)
        F.TxtNamaMember.Text = Nama
        F.TxtAlamatMember.Text = Alamat
        F.TxtNoTelp.Text = "0812"
        F.PictureMember.Image = Gambar(Color.Green)
        Klik(F.CmdSimpan)
    End Sub

    <Fact>
    Public Sub TambahSimpanDenganFoto_MuatKembaliDanUbah()
        Dim F = BukaMember()
        Jalankan(Sub()
                     Assert.Equal("DVD-MBR-1", F.TxtKodeMember.Text)
                     TambahMember(F, "Budi", "Jl. Mawar")
                     Assert.Contains("berhasil di simpan", PesanTerakhir())
                     TambahMember(F, "Ani", "Jl. Melati")
                     Assert.Equal({"DVD-MBR-1", "DVD-MBR-2"}, Kode(F.TabelMember))
                     ' After two members are saved, the next offered code is DVD-MBR-3.
                     Assert.Equal("DVD-MBR-3", F.TxtKodeMember.Text)

                     ' The member list loads a row on a double-click; the DVD list uses a single
                     ' click.
                     KlikBaris(F.TabelMember, 0, Ganda:=True)
                     Assert.Equal("Budi", F.TxtNamaMember.Text)
                     Assert.NotNull(F.PictureMember.Image)
                     F.TxtAlamatMember.Text = "Jl. Kenanga"
                     Klik(F.CmdSimpan)
                     Assert.Contains("berhasil di Update", PesanTerakhir())
                     ' The FotoMember condition checks that the update kept the photo while
                     ' changing the address.
                     Assert.Equal("Jl. Kenanga", Sql("select AlamatMember from TabelMember where KodeMember = 'DVD-MBR-1' and FotoMember is not null"))
                     Assert.Equal(2L, Sql("select count(*) from TabelMember"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub NamaAtauAlamatKosong_Peringatan()
        Dim F = BukaMember()
        Jalankan(Sub()
                     ' Each empty field gets its own warning, and neither attempt writes a row.
                     TambahMember(F, "", "Jl. Mawar")
                     Assert.Contains("Harap mengisi Nama Member", PesanTerakhir())
                     TambahMember(F, "Budi", "")
                     Assert.Contains("Harap mengisi Alamat Member", PesanTerakhir())
                     Assert.Equal(0L, Sql("select count(*) from TabelMember"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Cari_DanHapusBesertaTransaksinya()
        Dim F = BukaMember()
        Jalankan(Sub()
                     TambahMember(F, "Budi", "Jl. Mawar")
                     TambahMember(F, "Ani", "Jl. Melati")
                     ' The loans are inserted directly, one for each member, so the delete can be
                     ' checked against TabelTransaksi.
                     Sql("insert into TabelTransaksi (KodeTransaksi, KodeMember, KodeDVD) values ('PNJ-DVD-1', 'DVD-MBR-1', 'KD-DVD-1'), ('PNJ-DVD-2', 'DVD-MBR-2', 'KD-DVD-1')")
                     F.ComboCari.Text = "Nama Member"
                     F.TxtCari.Text = "Bud"
                     Assert.Equal({"DVD-MBR-1"}, Kode(F.TabelMember))
                     F.ComboCari.Text = "Kode Member"
                     F.TxtCari.Text = "MBR-2"
                     Assert.Equal({"DVD-MBR-2"}, Kode(F.TabelMember))

                     ' Clearing the search shows the full list again, so row 0 is DVD-MBR-1.
                     F.TxtCari.Text = ""
                     KlikBaris(F.TabelMember, 0, Ganda:=True)
                     Klik(F.CmdHapus)
                     ' The delete question warns that the member's transactions go too; it is
                     ' answered Yes.
                     Assert.Contains("juga akan terhaspus", PesanTerakhir())
                     Assert.Equal({"DVD-MBR-2"}, Kode(F.TabelMember))
                     Assert.Equal(0L, Sql("select count(*) from TabelTransaksi where KodeMember = 'DVD-MBR-1'"))
                     ' Only DVD-MBR-2's loan is left.
                     Assert.Equal(1L, Sql("select count(*) from TabelTransaksi"))
                 End Sub)
    End Sub
End Class
