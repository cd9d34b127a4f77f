''' <summary>
''' Checks the settings form: the late fine, the database location and the empty-fine warning. Each
''' test opens the form from a fresh, logged-in main form. It saves through CmdSimpan and then
''' checks My.Settings, the program's connection, and other screens that read those settings.
''' </summary>
<Collection("Layar")>
Public Class SetingTest
    Private Function BukaSeting() As Rental_DVD.FormSeting
        Dim Menu = MenuUtama()
        Dim F As Rental_DVD.FormSeting = Nothing
        Jalankan(Sub()
                     Klik(Menu.CmdSeting)
                     F = Formulir.FormSeting
                 End Sub)
        Return F
    End Function

    <Fact>
    Public Sub DendaBaru_DipakaiTransaksi()
        Dim F = BukaSeting()
        Jalankan(Sub()
                     ' The new fine must be saved to My.Settings.Denda and then used by the
                     ' transaction screen.
                     F.TxtDenda.Text = "5000"
                     Klik(F.CmdSimpan)
                     Assert.Contains("berhasil di simpan", PesanTerakhir())
                     Assert.Equal("5000", Rental_DVD.My.MySettings.Default.Denda)
                     Klik(Formulir.FormMenuUtama.CmdTransaksi)
                     Dim T = Formulir.FormTransaksi
                     ' The due and returned dates are two days apart, so the expected 10000 is the
                     ' 5000 fine for each of the two days.
                     T.DateKembali.Value = New Date(2026, 12, 3)
                     T.DateDikembalikan.Value = New Date(2026, 12, 5)
                     Assert.Equal("10000", T.TxtDenda.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DatabaseLain_DibacaLaluDefaultKembali()
        Dim F = BukaSeting()
        Jalankan(Sub()
                     ' DatabaseBaru points the setting at a second database and closes the
                     ' connection. The setting is then put back and Koneksi reopens the first
                     ' database, so the program stays on the first one while the second gets a DVD
                     ' row through its own connection.
                     Dim Pertama As String = Rental_DVD.My.MySettings.Default.LokasiDatabase
                     Dim Kedua As String = DatabaseBaru()
                     Rental_DVD.My.MySettings.Default.LokasiDatabase = Pertama
                     Rental_DVD.ModuleSQLite.Koneksi()
                     Using Koneksi As New SQLiteConnection("Data Source=" & Kedua)
                         Koneksi.Open()
                         Call New SQLiteCommand("insert into TabelDVD (KodeDVD, NamaDVD, KategoriDVD, JumlahDVD, HargaDVD) values ('KD-DVD-7', 'Lain', 'Aksi', 1, 1000)", Koneksi).ExecuteNonQuery()
                     End Using

                     ' Saving the second path switches the program over, and the DVD list then
                     ' shows only that database's KD-DVD-7.
                     F.TxtLokasiDatabase.Text = Kedua
                     Klik(F.CmdSimpan)
                     Klik(Formulir.FormMenuUtama.CmdManageDVD)
                     Assert.Equal({"KD-DVD-7"}, Kode(Formulir.FormKelolaDVD.TabelDVD))

                     Klik(Formulir.FormMenuUtama.CmdSeting)
                     ' The default button sets the location text, and saving must store "Default
                     ' Database" and reconnect to the relative default file.
                     Klik(Formulir.FormSeting.CmdDefaultDatabase)
                     Klik(Formulir.FormSeting.CmdSimpan)
                     Assert.Equal("Default Database", Rental_DVD.My.MySettings.Default.LokasiDatabase)
                     Assert.EndsWith("Database\DatabaseRental.db", Rental_DVD.ModuleSQLite.Conn.ConnectionString)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DendaKosong_Peringatan()
        Dim F = BukaSeting()
        Jalankan(Sub()
                     ' The current fine is kept so the test can show that an empty fine is refused
                     ' and the setting is left unchanged.
                     Dim Sebelum As String = Rental_DVD.My.MySettings.Default.Denda
                     F.TxtDenda.Text = ""
                     Klik(F.CmdSimpan)
                     Assert.Contains("Harap mengisi Denda", PesanTerakhir())
                     Assert.Equal(Sebelum, Rental_DVD.My.MySettings.Default.Denda)
                 End Sub)
    End Sub
End Class
