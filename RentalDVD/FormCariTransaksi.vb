' Lists rental transactions joined with their member in a list view, filters that list as the user
' types, and on double-click loads the chosen transaction into FormTransaksi and closes. All three
' paths reuse the same Query command, Conn connection and DR reader. That is why each path closes
' the reader, and the parameterised paths clear parameters, before another query can run. Load
' fills the full list, and the text-change handler replaces it with a LIKE match on the column
' chosen in ComboCari.
Imports System.Data.SQLite
Public Class FormCariTransaksi

    ''' <summary>
    ''' Column order is KodeTransaksi, KodeMember, NamaMember, TanggalPinjam; the double-click
    ''' handler depends on the transaction code being the item's own text.
    ''' </summary>
    Private Sub IsiTabelTransaksi()

        ' DISTINCT collapses joined rows that repeat all four values.
        Query.CommandText = "SELECT DISTINCT TabelTransaksi.KodeTransaksi, TabelMember.KodeMember, TabelMember.NamaMember, TabelTransaksi.TanggalPinjam "
        Query.CommandText += "FROM TabelTransaksi INNER JOIN TabelMember ON TabelMember.KodeMember = TabelTransaksi.KodeMember"
        Query.Connection = Conn

        DR = Query.ExecuteReader
        ' Clearing before the read loop replaces the list instead of appending to it.
        TabelTransaksi.Items.Clear()
        Do While DR.Read
            With Me.TabelTransaksi.Items.Add(DR.Item("KodeTransaksi"))

                .subitems.add(DR.Item("KodeMember"))
                .subitems.add(DR.Item("NamaMember"))
                .subitems.add(DR.Item("TanggalPinjam"))

            End With

        Loop

        ' Closing the reader frees Query and Conn for the next query.
        DR.Close()


    End Sub

    Private Sub FormCariTransaksi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call IsiTabelTransaksi()
    End Sub

    Private Sub TabelTransaksi_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabelTransaksi.DoubleClick


        Query.CommandText = "SELECT TabelMember.KodeMember, TabelMember.NamaMember, TabelTransaksi.KodeTransaksi, TabelTransaksi.TanggalPinjam "
        Query.CommandText += "FROM TabelTransaksi INNER JOIN TabelMember ON TabelMember.KodeMember = TabelTransaksi.KodeMember "
        Query.CommandText += "where KodeTransaksi = @KodeTransaksi"
        Query.Parameters.Clear()
        ' SubItems(0) of a ListViewItem is the item's own text, here KodeTransaksi, so a row must
        ' be selected.
        Query.Parameters.AddWithValue("@KodeTransaksi", TabelTransaksi.SelectedItems(0).SubItems(0).Text)
        Query.Connection = Conn
        DR = Query.ExecuteReader

        ' Only the first matching row is copied, and if none matches, the fields stay unchanged.
        If DR.Read Then
            FormTransaksi.TxtKodePinjam.Text = DR.Item("KodeTransaksi")
            FormTransaksi.TxtKodeMember.Text = DR.Item("KodeMember")
            FormTransaksi.TxtNamaMember.Text = DR.Item("NamaMember")
            FormTransaksi.DatePinjam.Value = DR.Item("TanggalPinjam")
            ' Film fields and the cover are blanked so no earlier film entry sits beside the newly
            ' loaded transaction.
            FormTransaksi.TxtKodeFilm.Text = ""
            FormTransaksi.TxtJudulFilm.Text = ""
            FormTransaksi.TxtLamaPinjam.Text = ""
            FormTransaksi.TxtJumlahPinjam.Text = ""
            FormTransaksi.TxtHarga.Text = ""
            FormTransaksi.PictureCover.Image = Nothing
            FormTransaksi.CmdKembali.Enabled = True
        End If
        DR.Close()
        Query.Parameters.Clear()
        Me.Close()

        ' These refreshes run after the reader is closed, so the shared Query is free for them.
        FormTransaksi.IsiTotalBayar()
        FormTransaksi.IsiTabelPinjam()

    End Sub

    Private Sub TxtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtCari.TextChanged
        ' Any other combo text, including an empty one, searches by member name.
        If ComboCari.Text = "Kode Transaksi" Then
            Query.CommandText = "SELECT DISTINCT TabelTransaksi.KodeTransaksi, TabelMember.KodeMember, TabelMember.NamaMember, TabelTransaksi.TanggalPinjam "
            Query.CommandText += "FROM TabelTransaksi INNER JOIN TabelMember ON TabelMember.KodeMember = TabelTransaksi.KodeMember Where KodeTransaksi like @Cari ;"
        ElseIf ComboCari.Text = "Kode Member" Then
            Query.CommandText = "SELECT DISTINCT TabelTransaksi.KodeTransaksi, TabelMember.KodeMember, TabelMember.NamaMember, TabelTransaksi.TanggalPinjam "
            Query.CommandText += "FROM TabelTransaksi INNER JOIN TabelMember ON TabelMember.KodeMember = TabelTransaksi.KodeMember Where TabelMember.KodeMember like @Cari ;"
        Else
            Query.CommandText = "SELECT DISTINCT TabelTransaksi.KodeTransaksi, TabelMember.KodeMember, TabelMember.NamaMember, TabelTransaksi.TanggalPinjam "
            Query.CommandText += "FROM TabelTransaksi INNER JOIN TabelMember ON TabelMember.KodeMember = TabelTransaksi.KodeMember Where TabelMember.NamaMember like @Cari ;"
        End If
        Query.Parameters.Clear()
        ' The % wildcards make a substring match, so "12" finds "TR012", and empty text matches
        ' every non-null value.
        Query.Parameters.AddWithValue("@Cari", "%" & TxtCari.Text & "%")
        Query.Connection = Conn

        DR = Query.ExecuteReader
        TabelTransaksi.Items.Clear()
        Do While DR.Read
            With Me.TabelTransaksi.Items.Add(DR.Item("KodeTransaksi"))
                .subitems.add(DR.Item("KodeMember"))
                .subitems.add(DR.Item("NamaMember"))
                .subitems.add(DR.Item("TanggalPinjam"))

            End With

        Loop

        DR.Close()
        ' Clearing parameters leaves no stale @Cari on the shared command for the next caller.
        Query.Parameters.Clear()


    End Sub
End Class
