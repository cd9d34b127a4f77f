<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMenuUtama
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonMenuUtama = New Qios.DevSuite.Components.Ribbon.QRibbon()
        Me.QRibbonPage1 = New Qios.DevSuite.Components.Ribbon.QRibbonPage()
        Me.RibbonPanelDVD = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CmdManageDVD = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.RibbonPanelOther = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CmdSeting = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdLogOut = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.QRibbonPanel1 = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CmdMember = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdTransaksi = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.QRibbonPage2 = New Qios.DevSuite.Components.Ribbon.QRibbonPage()
        Me.QRibbonPanel2 = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.CmdUser = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdHelp = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.RibbonPageLaporan = New Qios.DevSuite.Components.Ribbon.QRibbonPage()
        Me.QRibbonPanel4 = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.QCompositeText1 = New Qios.DevSuite.Components.QCompositeText()
        Me.QRibbonItem1 = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        Me.CmdLapDVD = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdLapMember = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdLapTransaksi = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.CmdKwitansi = New Qios.DevSuite.Components.QCompositeMenuItem()
        Me.RibbonPanelFilterDVD = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.QCompositeItemControl3 = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.ComboKategoriDVD = New Qios.DevSuite.Components.QComboBox()
        Me.CmdFilterKategoriDVD = New Qios.DevSuite.Components.QCompositeButton()
        Me.RibbonPanelFilterTglPinjam = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.QCompositeItemControl4 = New Qios.DevSuite.Components.QCompositeItemControl()
        Me.PanelFilterTgl = New Qios.DevSuite.Components.QPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DateAwal = New System.Windows.Forms.DateTimePicker()
        Me.DateAkhir = New System.Windows.Forms.DateTimePicker()
        Me.RibbonPanelFilterMember = New Qios.DevSuite.Components.Ribbon.QRibbonPanel()
        Me.ComboKategori = New System.Windows.Forms.ComboBox()
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateTimeAwal = New System.Windows.Forms.DateTimePicker()
        Me.DateTimeAkhir = New System.Windows.Forms.DateTimePicker()
        Me.PanelLogin = New Qios.DevSuite.Components.QPanel()
        Me.CmdLogin = New Qios.DevSuite.Components.QButton()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.TxtUserName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BalloonInfo = New Qios.DevSuite.Components.QCompositeBalloon()
        Me.ShapeInfo = New Qios.DevSuite.Components.QShape()
        Me.TemaUtama = New Qios.DevSuite.Components.QGlobalColorSchemeManager(Me.components)
        Me.CmdExit = New Qios.DevSuite.Components.Ribbon.QRibbonItem()
        CType(Me.RibbonMenuUtama, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonMenuUtama.SuspendLayout()
        CType(Me.QRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QRibbonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonPageLaporan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RibbonPageLaporan.SuspendLayout()
        Me.PanelFilterTgl.SuspendLayout()
        Me.QPanel1.SuspendLayout()
        Me.PanelLogin.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonMenuUtama
        '
        Me.RibbonMenuUtama.ActiveTabPage = Me.QRibbonPage1
        Me.RibbonMenuUtama.Controls.Add(Me.QRibbonPage1)
        Me.RibbonMenuUtama.Controls.Add(Me.QRibbonPage2)
        Me.RibbonMenuUtama.Controls.Add(Me.RibbonPageLaporan)
        Me.RibbonMenuUtama.Cursor = System.Windows.Forms.Cursors.Default
        Me.RibbonMenuUtama.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonMenuUtama.Enabled = False
        Me.RibbonMenuUtama.Location = New System.Drawing.Point(0, 0)
        Me.RibbonMenuUtama.Name = "RibbonMenuUtama"
        Me.RibbonMenuUtama.PersistGuid = New System.Guid("a562d25f-554f-4d4c-8d94-317b4f56925c")
        Me.RibbonMenuUtama.Size = New System.Drawing.Size(839, 122)
        Me.RibbonMenuUtama.TabIndex = 0
        Me.RibbonMenuUtama.Text = "QRibbon1"
        '
        'QRibbonPage1
        '
        Me.QRibbonPage1.ButtonOrder = 0
        Me.QRibbonPage1.Items.Add(Me.RibbonPanelDVD)
        Me.QRibbonPage1.Items.Add(Me.RibbonPanelOther)
        Me.QRibbonPage1.Items.Add(Me.QRibbonPanel1)
        Me.QRibbonPage1.Location = New System.Drawing.Point(2, 31)
        Me.QRibbonPage1.Name = "QRibbonPage1"
        Me.QRibbonPage1.PersistGuid = New System.Guid("b2627be8-9b36-431b-982b-2bc9d0df4e6e")
        Me.QRibbonPage1.Size = New System.Drawing.Size(833, 87)
        Me.QRibbonPage1.Text = "Menu Utama"
        '
        'RibbonPanelDVD
        '
        Me.RibbonPanelDVD.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Horizontal
        Me.RibbonPanelDVD.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonPanelDVD.Items.Add(Me.CmdManageDVD)
        Me.RibbonPanelDVD.Items.Add(Me.CmdExit)
        Me.RibbonPanelDVD.Title = "Data DVD"
        '
        'CmdManageDVD
        '
        Me.CmdManageDVD.Title = "Manage DVD"
        '
        'RibbonPanelOther
        '
        Me.RibbonPanelOther.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Horizontal
        Me.RibbonPanelOther.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.RibbonPanelOther.Items.Add(Me.CmdSeting)
        Me.RibbonPanelOther.Items.Add(Me.CmdLogOut)
        Me.RibbonPanelOther.Title = "Other"
        '
        'CmdSeting
        '
        Me.CmdSeting.Title = "Pengaturan"
        '
        'CmdLogOut
        '
        Me.CmdLogOut.Title = "LogOut"
        Me.CmdLogOut.ToolTipText = "Klick Untuk Ganti User atau Keluar !"
        '
        'QRibbonPanel1
        '
        Me.QRibbonPanel1.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Horizontal
        Me.QRibbonPanel1.Items.Add(Me.CmdMember)
        Me.QRibbonPanel1.Items.Add(Me.CmdTransaksi)
        Me.QRibbonPanel1.Title = "Member"
        '
        'CmdMember
        '
        Me.CmdMember.Title = "Manage Member"
        '
        'CmdTransaksi
        '
        Me.CmdTransaksi.Title = "Transaksi"
        '
        'QRibbonPage2
        '
        Me.QRibbonPage2.ButtonOrder = 2
        Me.QRibbonPage2.Items.Add(Me.QRibbonPanel2)
        Me.QRibbonPage2.Location = New System.Drawing.Point(2, 31)
        Me.QRibbonPage2.Name = "QRibbonPage2"
        Me.QRibbonPage2.PersistGuid = New System.Guid("21429d9a-c43d-406e-b74e-d001fb97d399")
        Me.QRibbonPage2.Size = New System.Drawing.Size(833, 87)
        Me.QRibbonPage2.Text = "Bantuan ?"
        '
        'QRibbonPanel2
        '
        Me.QRibbonPanel2.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Horizontal
        Me.QRibbonPanel2.Configuration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.QRibbonPanel2.Items.Add(Me.CmdUser)
        Me.QRibbonPanel2.Items.Add(Me.CmdHelp)
        Me.QRibbonPanel2.Title = "User"
        '
        'CmdUser
        '
        Me.CmdUser.Title = "Manage User"
        '
        'CmdHelp
        '
        Me.CmdHelp.Title = "Bantuan"
        '
        'RibbonPageLaporan
        '
        Me.RibbonPageLaporan.ButtonOrder = 1
        Me.RibbonPageLaporan.Items.Add(Me.QRibbonPanel4)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelFilterDVD)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelFilterTglPinjam)
        Me.RibbonPageLaporan.Items.Add(Me.RibbonPanelFilterMember)
        Me.RibbonPageLaporan.Location = New System.Drawing.Point(2, 31)
        Me.RibbonPageLaporan.Name = "RibbonPageLaporan"
        Me.RibbonPageLaporan.PersistGuid = New System.Guid("8418be23-34da-42ee-af42-a3ca66fe97d8")
        Me.RibbonPageLaporan.Size = New System.Drawing.Size(833, 87)
        Me.RibbonPageLaporan.Text = "Manage Laporan"
        '
        'QRibbonPanel4
        '
        Me.QRibbonPanel4.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Horizontal
        Me.QRibbonPanel4.Configuration.ItemAreaConfiguration.MinimumSize = New System.Drawing.Size(120, 0)
        Me.QRibbonPanel4.Items.Add(Me.QCompositeText1)
        Me.QRibbonPanel4.Items.Add(Me.QRibbonItem1)
        Me.QRibbonPanel4.Title = "Pilih Laporan"
        '
        'QCompositeText1
        '
        Me.QCompositeText1.Configuration.Margin = New Qios.DevSuite.Components.QMargin(4, 5, 0, 0)
        Me.QCompositeText1.Title = "Jenis Laporan"
        '
        'QRibbonItem1
        '
        Me.QRibbonItem1.ChildItems.Add(Me.CmdLapDVD)
        Me.QRibbonItem1.ChildItems.Add(Me.CmdLapMember)
        Me.QRibbonItem1.ChildItems.Add(Me.CmdLapTransaksi)
        Me.QRibbonItem1.ChildItems.Add(Me.CmdKwitansi)
        Me.QRibbonItem1.Configuration.Margin = New Qios.DevSuite.Components.QMargin(0, 3, 0, 0)
        Me.QRibbonItem1.Title = "Pilih Laporan"
        '
        'CmdLapDVD
        '
        Me.CmdLapDVD.Title = "Laporan DVD"
        '
        'CmdLapMember
        '
        Me.CmdLapMember.Title = "Laporan Member"
        '
        'CmdLapTransaksi
        '
        Me.CmdLapTransaksi.Title = "Laporan Transaksi"
        '
        'CmdKwitansi
        '
        Me.CmdKwitansi.Title = "Kwitansi"
        '
        'RibbonPanelFilterDVD
        '
        Me.RibbonPanelFilterDVD.Configuration.ItemAreaConfiguration.Direction = Qios.DevSuite.Components.QPartDirection.Horizontal
        Me.RibbonPanelFilterDVD.Items.Add(Me.QCompositeItemControl3)
        Me.RibbonPanelFilterDVD.Items.Add(Me.CmdFilterKategoriDVD)
        Me.RibbonPanelFilterDVD.Title = "Filter Kategori DVD"
        '
        'QCompositeItemControl3
        '
        Me.QCompositeItemControl3.Configuration.Margin = New Qios.DevSuite.Components.QMargin(3, 5, 1, 1)
        Me.QCompositeItemControl3.Control = Me.ComboKategoriDVD
        Me.QCompositeItemControl3.ControlSize = New System.Drawing.Size(115, 21)
        '
        'ComboKategoriDVD
        '
        Me.ComboKategoriDVD.Location = New System.Drawing.Point(130, 10)
        Me.ComboKategoriDVD.Name = "ComboKategoriDVD"
        Me.ComboKategoriDVD.Size = New System.Drawing.Size(115, 21)
        Me.ComboKategoriDVD.TabIndex = 3
        '
        'CmdFilterKategoriDVD
        '
        Me.CmdFilterKategoriDVD.Configuration.Margin = New Qios.DevSuite.Components.QMargin(3, 2, 2, 2)
        Me.CmdFilterKategoriDVD.Configuration.MinimumSize = New System.Drawing.Size(115, 22)
        Me.CmdFilterKategoriDVD.Title = "Filter"
        '
        'RibbonPanelFilterTglPinjam
        '
        Me.RibbonPanelFilterTglPinjam.Items.Add(Me.QCompositeItemControl4)
        Me.RibbonPanelFilterTglPinjam.Title = "Filter Tanggal Pinjam"
        '
        'QCompositeItemControl4
        '
        Me.QCompositeItemControl4.Control = Me.PanelFilterTgl
        Me.QCompositeItemControl4.ControlSize = New System.Drawing.Size(171, 53)
        '
        'PanelFilterTgl
        '
        Me.PanelFilterTgl.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.PanelFilterTgl.Controls.Add(Me.Label5)
        Me.PanelFilterTgl.Controls.Add(Me.Label6)
        Me.PanelFilterTgl.Controls.Add(Me.DateAwal)
        Me.PanelFilterTgl.Controls.Add(Me.DateAkhir)
        Me.PanelFilterTgl.Location = New System.Drawing.Point(257, 6)
        Me.PanelFilterTgl.Name = "PanelFilterTgl"
        Me.PanelFilterTgl.Size = New System.Drawing.Size(171, 53)
        Me.PanelFilterTgl.TabIndex = 3
        Me.PanelFilterTgl.Text = "QPanel2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(5, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Tgl Akhir :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(5, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Tgl Awal :"
        '
        'DateAwal
        '
        Me.DateAwal.CustomFormat = "dd/MM/yyyy"
        Me.DateAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateAwal.Location = New System.Drawing.Point(72, 1)
        Me.DateAwal.Name = "DateAwal"
        Me.DateAwal.Size = New System.Drawing.Size(92, 23)
        Me.DateAwal.TabIndex = 7
        '
        'DateAkhir
        '
        Me.DateAkhir.CustomFormat = "dd/MM/yyyy"
        Me.DateAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateAkhir.Location = New System.Drawing.Point(72, 27)
        Me.DateAkhir.Name = "DateAkhir"
        Me.DateAkhir.Size = New System.Drawing.Size(92, 23)
        Me.DateAkhir.TabIndex = 8
        '
        'RibbonPanelFilterMember
        '
        Me.RibbonPanelFilterMember.Title = "Filter Member"
        '
        'ComboKategori
        '
        Me.ComboKategori.FormattingEnabled = True
        Me.ComboKategori.Location = New System.Drawing.Point(485, 6)
        Me.ComboKategori.Name = "ComboKategori"
        Me.ComboKategori.Size = New System.Drawing.Size(135, 21)
        Me.ComboKategori.TabIndex = 2
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.QPanel1.Controls.Add(Me.Label4)
        Me.QPanel1.Controls.Add(Me.Label3)
        Me.QPanel1.Controls.Add(Me.DateTimeAwal)
        Me.QPanel1.Controls.Add(Me.DateTimeAkhir)
        Me.QPanel1.Location = New System.Drawing.Point(485, 6)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(174, 58)
        Me.QPanel1.TabIndex = 2
        Me.QPanel1.Text = "QPanel1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(6, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Tgl Akhir :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(6, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Tgl Awal :"
        '
        'DateTimeAwal
        '
        Me.DateTimeAwal.CustomFormat = "dd/MM/yyyy"
        Me.DateTimeAwal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeAwal.Location = New System.Drawing.Point(73, 3)
        Me.DateTimeAwal.Name = "DateTimeAwal"
        Me.DateTimeAwal.Size = New System.Drawing.Size(92, 23)
        Me.DateTimeAwal.TabIndex = 3
        '
        'DateTimeAkhir
        '
        Me.DateTimeAkhir.CustomFormat = "dd/MM/yyyy"
        Me.DateTimeAkhir.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeAkhir.Location = New System.Drawing.Point(73, 29)
        Me.DateTimeAkhir.Name = "DateTimeAkhir"
        Me.DateTimeAkhir.Size = New System.Drawing.Size(92, 23)
        Me.DateTimeAkhir.TabIndex = 4
        '
        'PanelLogin
        '
        Me.PanelLogin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelLogin.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.PanelLogin.Controls.Add(Me.CmdLogin)
        Me.PanelLogin.Controls.Add(Me.TxtPassword)
        Me.PanelLogin.Controls.Add(Me.TxtUserName)
        Me.PanelLogin.Controls.Add(Me.Label2)
        Me.PanelLogin.Controls.Add(Me.Label1)
        Me.PanelLogin.Location = New System.Drawing.Point(280, 150)
        Me.PanelLogin.Name = "PanelLogin"
        Me.PanelLogin.Size = New System.Drawing.Size(328, 134)
        Me.PanelLogin.TabIndex = 1
        Me.PanelLogin.Text = "QPanel1"
        '
        'CmdLogin
        '
        Me.CmdLogin.Image = Nothing
        Me.CmdLogin.Location = New System.Drawing.Point(221, 89)
        Me.CmdLogin.Name = "CmdLogin"
        Me.CmdLogin.Size = New System.Drawing.Size(75, 23)
        Me.CmdLogin.TabIndex = 4
        Me.CmdLogin.Text = "Login"
        '
        'TxtPassword
        '
        Me.TxtPassword.Location = New System.Drawing.Point(128, 60)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(168, 23)
        Me.TxtPassword.TabIndex = 3
        Me.TxtPassword.Text = "pass"
        '
        'TxtUserName
        '
        Me.TxtUserName.Location = New System.Drawing.Point(128, 31)
        Me.TxtUserName.Name = "TxtUserName"
        Me.TxtUserName.Size = New System.Drawing.Size(168, 23)
        Me.TxtUserName.TabIndex = 2
        Me.TxtUserName.Text = "Ixnorio"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(26, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "User Password"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(26, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "User Name"
        '
        'BalloonInfo
        '
        Me.BalloonInfo.Configuration.BalloonWindowAppearance.Shape = Me.ShapeInfo
        Me.BalloonInfo.AddListener(Me.CmdLogin, "Masukan User Name dan Password anda !")
        '
        'ShapeInfo
        '
        Me.ShapeInfo.ClonedBaseShapeType = Qios.DevSuite.Components.QBaseShapeType.Bevel
        '
        'TemaUtama
        '
        Me.TemaUtama.Global.CurrentTheme = "LunaBlue"
        Me.TemaUtama.Global.InheritCurrentThemeFromWindows = False
        '
        'CmdExit
        '
        Me.CmdExit.Title = "Exit"
        '
        'FormMenuUtama
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(839, 362)
        Me.Controls.Add(Me.RibbonMenuUtama)
        Me.Controls.Add(Me.PanelLogin)
        Me.IsMdiContainer = True
        Me.Name = "FormMenuUtama"
        Me.Text = "Rental DVD.Net 4"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonMenuUtama, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonMenuUtama.ResumeLayout(False)
        CType(Me.QRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QRibbonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonPageLaporan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RibbonPageLaporan.ResumeLayout(False)
        Me.PanelFilterTgl.ResumeLayout(False)
        Me.PanelFilterTgl.PerformLayout()
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        Me.PanelLogin.ResumeLayout(False)
        Me.PanelLogin.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonMenuUtama As Qios.DevSuite.Components.Ribbon.QRibbon
    Friend WithEvents QRibbonPage1 As Qios.DevSuite.Components.Ribbon.QRibbonPage
    Friend WithEvents RibbonPanelDVD As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CmdManageDVD As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents RibbonPanelOther As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents QRibbonPage2 As Qios.DevSuite.Components.Ribbon.QRibbonPage
    Friend WithEvents CmdSeting As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents PanelLogin As Qios.DevSuite.Components.QPanel
    Friend WithEvents CmdLogin As Qios.DevSuite.Components.QButton
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents TxtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdLogOut As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents QRibbonPanel1 As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CmdMember As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdTransaksi As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents QRibbonPanel2 As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents CmdUser As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdHelp As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents BalloonInfo As Qios.DevSuite.Components.QCompositeBalloon
    Friend WithEvents ShapeInfo As Qios.DevSuite.Components.QShape
    Friend WithEvents ComboKategori As System.Windows.Forms.ComboBox
    Friend WithEvents TemaUtama As Qios.DevSuite.Components.QGlobalColorSchemeManager
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents DateTimeAwal As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimeAkhir As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RibbonPageLaporan As Qios.DevSuite.Components.Ribbon.QRibbonPage
    Friend WithEvents QRibbonPanel4 As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents QCompositeText1 As Qios.DevSuite.Components.QCompositeText
    Friend WithEvents QRibbonItem1 As Qios.DevSuite.Components.Ribbon.QRibbonItem
    Friend WithEvents CmdLapDVD As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdLapMember As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdLapTransaksi As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents CmdKwitansi As Qios.DevSuite.Components.QCompositeMenuItem
    Friend WithEvents RibbonPanelFilterDVD As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents QCompositeItemControl3 As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents ComboKategoriDVD As Qios.DevSuite.Components.QComboBox
    Friend WithEvents CmdFilterKategoriDVD As Qios.DevSuite.Components.QCompositeButton
    Friend WithEvents RibbonPanelFilterTglPinjam As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents RibbonPanelFilterMember As Qios.DevSuite.Components.Ribbon.QRibbonPanel
    Friend WithEvents QCompositeItemControl4 As Qios.DevSuite.Components.QCompositeItemControl
    Friend WithEvents PanelFilterTgl As Qios.DevSuite.Components.QPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DateAwal As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateAkhir As System.Windows.Forms.DateTimePicker
    Friend WithEvents CmdExit As Qios.DevSuite.Components.Ribbon.QRibbonItem

End Class
