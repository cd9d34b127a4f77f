Imports System.Data.SQLite

Public Class FormMenuUtama

    ''' <summary>
    ''' Closes whichever child screen is open in this MDI window, so each menu command can call it
    ''' before opening its own screen and only one child is ever shown at a time. When no child is
    ''' open, ActiveMdiChild is Nothing; the resulting exception is caught and ignored, so the call
    ''' simply does nothing.
    ''' </summary>
    Private Sub Tutup()
        Try
            ActiveMdiChild.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FormMenuUtama_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three report filter panels start hidden; each report command later shows only the
        ' panel that matches its report.
        RibbonPanelFilterDVD.Visible = False
        RibbonPanelFilterTglPinjam.Visible = False
        RibbonPanelFilterMember.Visible = False

        ' Koneksi runs before Conn is handed to the adapter below, so the category query has a
        ' connection to use.
        Koneksi()

        Dim Adapter As New SQLiteDataAdapter("select NamaKategori from TabelKategori", Conn)
        'SQLiteDataAdapter adalah object untuk menampung data hasil query antara windows form dengan database SQLite.

        Dim DS As New DataSet
        'DataSet digunakan untuk menampung data sementara dari tabel dapat berupa satu ataupun lebih tabel.
        Adapter.Fill(DS, "NamaKategori")
        ' The combo lists every NamaKategori from TabelKategori, filled into a DataSet table of
        ' the same name.
        With ComboKategoriDVD
            .DataSource = DS.Tables("NamaKategori")
            .ValueMember = "NamaKategori"
            ' "Semua" is the starting text, and CmdFilterKategoriDVD treats it, like an empty box,
            ' as a request for the unfiltered DVD report.
            .Text = "Semua"
        End With
        Adapter.Dispose()
        DS.Dispose()
    End Sub

    Private Sub CmdSeting_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdSeting.ItemActivated
        Tutup()
        ' MdiParent is set before Show so the form opens inside this window, and Maximized makes
        ' it fill the client area. Every screen command below follows the same Tutup, MdiParent,
        ' WindowState, Show order.
        FormSeting.MdiParent = Me
        FormSeting.WindowState = FormWindowState.Maximized
        FormSeting.Show()
    End Sub

    Private Sub CmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLogin.Click
        If TxtUserName.Text = "" Then
            MessageBox.Show("Harap mengisi Nama User terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TxtUserName.Focus()
        ElseIf TxtPassword.Text = "" Then
            MessageBox.Show("Harap mengisi User Password terlebih dahulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TxtPassword.Focus()
        ElseIf TxtUserName.Text = "" And TxtPassword.Text = "" Then
            MessageBox.Show("Harap melengkapi data User terlebih dulu !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TxtUserName.Focus()
        Else
            ' Query and DR are shared objects, not locals, so their state carries over between
            ' calls; this block clears and restores what it uses.
            With Query
                .CommandText = "SELECT NamaUser, Password, HakAkses FROM TabelUser where NamaUser = @NamaUser and Password = @Password"
                ' Parameters are cleared first so values left by an earlier use of the shared
                ' Query are not sent with this login.
                .Parameters.Clear()
                ' Both text boxes are passed as parameters rather than joined into the SQL, so
                ' quotes typed by the user stay part of the value.
                .Parameters.AddWithValue("@NamaUser", TxtUserName.Text)
                .Parameters.AddWithValue("@Password", TxtPassword.Text)
                Query.Connection = Conn
                DR = Query.ExecuteReader
                ' Any row matching both name and password counts as a successful login; only the
                ' first row is read.
                If DR.Read = True Then
                    PanelLogin.Visible = False
                    RibbonMenuUtama.Enabled = True
                    ' The fields are emptied so the login panel is blank when it is shown again
                    ' after LogOut.
                    TxtPassword.Text = ""
                    TxtUserName.Text = ""
                    Dim HakAkses As String = DR("HakAkses")
                    ' Only the exact value "Administrator" unlocks the Seting and User commands;
                    ' any other HakAkses disables both. They are set on every login, so one user's
                    ' rights never carry over to the next.
                    If HakAkses = "Administrator" Then
                        CmdSeting.Enabled = True
                        CmdUser.Enabled = True
                    Else
                        CmdSeting.Enabled = False
                        CmdUser.Enabled = False
                    End If
                Else
                    MessageBox.Show("Data User yang anda tidak sesuai, Silahkan periksa kembali !", "Peringatan !", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    TxtUserName.Focus()
                End If
                ' The reader is closed on both the success and failure paths, so the shared Query
                ' can run its next command.
                DR.Close()
                Query.Parameters.Clear()
            End With
        End If
    End Sub

    Private Sub CmdLogOut_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLogOut.ItemActivated
        If MessageBox.Show("Yakin ingin LogOut ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' LogOut closes the open screen and locks the ribbon, leaving only the login panel
            ' usable until CmdLogin succeeds again.
            Tutup()
            RibbonMenuUtama.Enabled = False
            PanelLogin.Visible = True
        End If
    End Sub

    Private Sub CmdMember_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdMember.ItemActivated
        Tutup()
        FormMember.MdiParent = Me
        FormMember.WindowState = FormWindowState.Maximized
        FormMember.Show()
    End Sub

    Private Sub CmdTransaksi_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdTransaksi.ItemActivated
        Tutup()
        FormTransaksi.MdiParent = Me
        FormTransaksi.WindowState = FormWindowState.Maximized
        FormTransaksi.Show()
    End Sub

    Private Sub CmdUser_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdUser.ItemActivated
        Tutup()
        FormUser.MdiParent = Me
        FormUser.WindowState = FormWindowState.Maximized
        FormUser.Show()
    End Sub

    Private Sub CmdHelp_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdHelp.ItemActivated
        Try
            ' Process.Start opens Help.pdf from the program folder with whatever application the
            ' system associates with PDF files. A missing file or missing viewer ends up in the
            ' message below.
            Process.Start(Application.StartupPath + "\Help.pdf")
        Catch ex As Exception
            MessageBox.Show("Gagal membuka file Help.pdf : " & ex.Message, "Error !", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CmdManageDVD_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdManageDVD.ItemActivated
        Tutup()
        FormKelolaDVD.MdiParent = Me
        FormKelolaDVD.WindowState = FormWindowState.Maximized
        FormKelolaDVD.Show()
    End Sub

    Private Sub CmdReportDVD_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs)
        Tutup()
        FormReportViewer.MdiParent = Me
        FormReportViewer.WindowState = FormWindowState.Maximized
        ' The report is built before Show, so the viewer already holds it when it appears.
        ReportDVD()
        FormReportViewer.Show()
    End Sub

    Private Sub CmdReportMember_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs)
        Tutup()
        FormReportViewer.MdiParent = Me
        FormReportViewer.WindowState = FormWindowState.Maximized
        ReportMember()
        FormReportViewer.Show()
    End Sub

    Private Sub CmdReportTransaksi_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs)
        Tutup()
        FormReportViewer.MdiParent = Me
        FormReportViewer.WindowState = FormWindowState.Maximized
        ReportTransaksi()
        FormReportViewer.Show()
    End Sub

    Private Sub CmdKwitansi_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdKwitansi.ItemActivated
        ' The receipt has no filter, so all three filter panels are hidden.
        RibbonPanelFilterDVD.Visible = False
        RibbonPanelFilterTglPinjam.Visible = False
        RibbonPanelFilterMember.Visible = False
        ' The receipt is for the loan on the Transaksi screen, read before Tutup closes it.
        Dim KodeTransaksi As String = FormTransaksi.TxtKodePinjam.Text
        Tutup()
        FormReportViewer.MdiParent = Me
        FormReportViewer.WindowState = FormWindowState.Maximized
        ReportKwitansi(KodeTransaksi)
        FormReportViewer.Show()
    End Sub

    Private Sub DateAwal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateAwal.ValueChanged
        ' Changing either end of the date range rebuilds the transaction report at once. The date
        ' controls sit on the panel that CmdLapTransaksi makes visible.
        FilterReportTransaksi()
    End Sub

    Private Sub DateAkhir_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateAkhir.ValueChanged
        FilterReportTransaksi()
    End Sub

    Private Sub CmdFilterKategoriDVD_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdFilterKategoriDVD.ItemActivated
        ' For example, with "Horor" chosen the filtered report is built; with "Semua" or an empty
        ' box the full DVD list is shown instead.
        If ComboKategoriDVD.Text = "" Or ComboKategoriDVD.Text = "Semua" Then
            ReportDVD()
        Else
            FilterReportDVD()
        End If
    End Sub

    Private Sub CmdLapDVD_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLapDVD.ItemActivated
        ' Only the DVD category filter is shown, since it is the only filter that applies to this
        ' report.
        RibbonPanelFilterDVD.Visible = True
        RibbonPanelFilterTglPinjam.Visible = False
        RibbonPanelFilterMember.Visible = False
        Tutup()
        FormReportViewer.MdiParent = Me
        FormReportViewer.WindowState = FormWindowState.Maximized
        ReportDVD()
        FormReportViewer.Show()
    End Sub

    Private Sub CmdLapMember_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLapMember.ItemActivated
        RibbonPanelFilterDVD.Visible = False
        RibbonPanelFilterTglPinjam.Visible = False
        ' Only the member filter panel is shown for the member report.
        RibbonPanelFilterMember.Visible = True
        Tutup()
        FormReportViewer.MdiParent = Me
        FormReportViewer.WindowState = FormWindowState.Maximized
        ReportMember()
        FormReportViewer.Show()
    End Sub

    Private Sub CmdLapTransaksi_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdLapTransaksi.ItemActivated
        RibbonPanelFilterDVD.Visible = False
        ' Only the loan-date panel is shown; its DateAwal and DateAkhir changes call
        ' FilterReportTransaksi.
        RibbonPanelFilterTglPinjam.Visible = True
        RibbonPanelFilterMember.Visible = False
        Tutup()
        FormReportViewer.MdiParent = Me
        FormReportViewer.WindowState = FormWindowState.Maximized
        ReportTransaksi()
        FormReportViewer.Show()
    End Sub

    Private Sub CmdExit_ItemActivated(ByVal sender As System.Object, ByVal e As Qios.DevSuite.Components.QCompositeEventArgs) Handles CmdExit.ItemActivated
        ' End stops the whole program immediately after confirmation. Open child forms are not
        ' closed one by one, so their closing events do not run.
        If MessageBox.Show("Yakin Ingin Keluar ?", "Peringatan !", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            End
        End If
    End Sub
End Class
