''' <summary>
''' Shows the members from TabelMember in a list the user can narrow by typing, and on double-click
''' copies the chosen member's code and name into FormTransaksi before closing. Both filling
''' routines reuse the shared Query command, Conn connection and DR reader, and each closes DR once
''' its rows are read.
''' </summary>
Public Class FormCariMember
    Private Sub IsiTabelMember()

        Query.CommandText = "SELECT TabelMember.KodeMember, TabelMember.NamaMember, TabelMember.AlamatMember FROM TabelMember"
        Query.Connection = Conn
        DR = Query.ExecuteReader

        ' Clearing first keeps rows from an earlier fill from being listed twice.
        TabelMember.Items.Clear()
        While DR.Read
            With TabelMember.Items.Add(DR("KodeMember"))
                .subitems.add(DR("NamaMember"))
                .subitems.add(DR("AlamatMember"))
            End With
        End While
        DR.Close()

    End Sub
    Private Sub TabelMember_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabelMember.MouseDoubleClick
        With TabelMember.SelectedItems(0)
            ' SubItems(0) is the item's own text, the member code; SubItems(1) holds the name.
            FormTransaksi.TxtKodeMember.Text = .SubItems(0).Text
            FormTransaksi.TxtNamaMember.Text = .SubItems(1).Text
            FormTransaksi.DatePinjam.Value = Now
        End With
        Me.Close()
    End Sub
    Private Sub FormCariMember_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        IsiTabelMember()
    End Sub
    Private Sub TxtCari_TextChanged(sender As Object, e As System.EventArgs) Handles TxtCari.TextChanged
        ' Any other combo text, including empty, searches by name.
        If ComboCari.Text = "Kode Member" Then
            Query.CommandText = "SELECT KodeMember, NamaMember, AlamatMember FROM TabelMember where KodeMember like @Cari ;"
        Else
            Query.CommandText = "SELECT KodeMember, NamaMember, AlamatMember FROM TabelMember where NamaMember like @Cari ;"
        End If
        ' Clearing first stops an earlier keystroke's @Cari from piling up on the shared command.
        Query.Parameters.Clear()
        ' Typing "an" gives the pattern "%an%", which matches any value containing "an".
        Query.Parameters.AddWithValue("@Cari", "%" & TxtCari.Text & "%")
        Query.Connection = Conn
        DR = Query.ExecuteReader
        TabelMember.Items.Clear()
        While DR.Read
            With TabelMember.Items.Add(DR("KodeMember"))
                .subitems.add(DR("NamaMember"))
                .subitems.add(DR("AlamatMember"))
            End With
        End While
        Query.Parameters.Clear()
        DR.Close()
    End Sub
End Class
