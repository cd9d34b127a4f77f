''' <summary>
''' Lists films and lets the user pick one for the rental form FormTransaksi. On load every row of
''' TabelDVD is shown, typing in TxtCari refilters the list, and a double-click copies the chosen
''' film's code, title, price and cover into FormTransaksi and closes. All paths share the Query
''' command, Conn connection and DR reader, so each closes DR before returning.
''' </summary>
Public Class FormCariFilm

    Private Sub IsiTabelFilm()

        Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.KategoriDVD FROM TabelDVD"
        Query.Connection = Conn
        DR = Query.ExecuteReader

        TabelFilm.Items.Clear()
        Do While DR.Read
            ' Each row becomes one item: code in the first column, then name and category as
            ' subitems in that order.
            With TabelFilm.Items.Add(DR.Item("KodeDVD"))
                .subitems.add(DR.Item("NamaDVD"))
                .subitems.add(DR.Item("KategoriDVD"))
            End With
        Loop

        DR.Close()

    End Sub

    Private Sub FormCariFilm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call IsiTabelFilm()

    End Sub

    Private Sub TabelFilm_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabelFilm.DoubleClick

        Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.HargaDVD, TabelDVD.CoverDVD FROM TabelDVD where KodeDVD = @Kode"
        Query.Parameters.Clear()
        ' The lookup key is the first column text of the first selected row, which holds the code.
        Query.Parameters.AddWithValue("@Kode", TabelFilm.SelectedItems(0).SubItems(0).Text)
        Query.Connection = Conn
        DR = Query.ExecuteReader

        If DR.Read Then
            FormTransaksi.TxtKodeFilm.Text = DR.Item("KodeDVD")
            FormTransaksi.TxtJudulFilm.Text = DR.Item("NamaDVD")
            FormTransaksi.TxtHarga.Text = DR.Item("HargaDVD")
            ' Duration and quantity are emptied so they are entered fresh for the newly picked
            ' film.
            FormTransaksi.TxtLamaPinjam.Text = ""
            FormTransaksi.TxtJumlahPinjam.Text = ""
            FormTransaksi.CmdPinjam.Text = "Pinjam"

            ' A missing or unreadable cover makes the cast or FromStream throw, which leaves the
            ' picture blank.
            Try
                Dim Gambar() As Byte = DR.Item("CoverDVD")
                Dim MS As New IO.MemoryStream(Gambar)
                FormTransaksi.PictureCover.Image = Image.FromStream(MS)
            Catch ex As Exception
                FormTransaksi.PictureCover.Image = Nothing
            End Try
        End If

        DR.Close()
        Query.Parameters.Clear()

        Me.Close()

    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged

        If ComboCari.Text = "Kode Film" Then
            ' The search text is wrapped in % by concatenation, so "12" matches any code
            ' containing 12; any other combo choice searches titles.
            Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.KategoriDVD FROM TabelDVD where KodeDVD like '%' || @Cari || '%' "

        Else
            Query.CommandText = "SELECT TabelDVD.KodeDVD, TabelDVD.NamaDVD, TabelDVD.KategoriDVD FROM TabelDVD where NamaDVD like '%' || @Cari || '%' "

        End If
        Query.Parameters.Clear()
        Query.Parameters.AddWithValue("@Cari", TxtCari.Text)

        Query.Connection = Conn
        DR = Query.ExecuteReader

        TabelFilm.Items.Clear()
        Do While DR.Read
            With TabelFilm.Items.Add(DR.Item("KodeDVD"))
                .subitems.add(DR.Item("NamaDVD"))
                .subitems.add(DR.Item("KategoriDVD"))
            End With
        Loop

        DR.Close()
        ' Clearing stops @Cari carrying over into the next query on the shared command.
        Query.Parameters.Clear()

    End Sub
End Class
