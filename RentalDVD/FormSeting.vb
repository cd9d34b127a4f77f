''' <summary>
''' Shows the saved database location and fine, lets the user pick a database file or the "Default
''' Database" label, and stores both values in My.Settings. Saving then closes Conn and calls
''' Koneksi.
''' </summary>
Public Class FormSeting

    Private Sub FormSeting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtLokasiDatabase.Text = My.Settings.LokasiDatabase
        TxtDenda.Text = My.Settings.Denda
    End Sub

    Private Sub CmdPilihDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPilihDatabase.Click
        Dim Fd As New OpenFileDialog
        Fd.Filter = "File Database (*.db)|*.db|All files (*.*)|*.*"
        If Fd.ShowDialog() = DialogResult.OK Then
            TxtLokasiDatabase.Text = Fd.FileName
        End If
    End Sub

    Private Sub CmdDefaultDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDefaultDatabase.Click
        ' This literal label is stored as it stands in place of a file path.
        TxtLokasiDatabase.Text = "Default Database"
    End Sub

    Private Sub TxtDenda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDenda.KeyPress
        ' Only digits and backspace pass, so the fine can hold no decimal point or minus sign.
        ' Text pasted into the box does not raise KeyPress and is not filtered here.
        If Not ((e.KeyChar >= CChar("0") AndAlso e.KeyChar <= CChar("9")) OrElse e.KeyChar = ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub CmdSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSimpan.Click
        ' An empty fine blocks the whole save, including a changed database path.
        If TxtDenda.Text <> "" Then
            My.Settings.LokasiDatabase = TxtLokasiDatabase.Text
            My.Settings.Denda = TxtDenda.Text
            ' Save keeps both values for the next start, when the load handler reads them back.
            My.Settings.Save()
            ' The next screen works on the chosen database.
            Conn.Close()
            Koneksi()
            MessageBox.Show("Pengaturan berhasil di simpan !", "Informasi !", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Harap mengisi Denda terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TxtDenda.Focus()
        End If
    End Sub
End Class
