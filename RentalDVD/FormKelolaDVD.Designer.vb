<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormKelolaDVD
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
        Me.QShapeTab = New Qios.DevSuite.Components.QShape()
        Me.QTabControl1 = New Qios.DevSuite.Components.QTabControl()
        Me.TabDataDVD = New Qios.DevSuite.Components.QTabPage()
        Me.TabelDVD = New System.Windows.Forms.ListView()
        Me.ColumnHeaderKodeFilm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderJudulFilm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderHarga = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderKategoriFilm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderJumlah = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboCari = New System.Windows.Forms.ComboBox()
        Me.TxtCari = New System.Windows.Forms.TextBox()
        Me.CmdHapus = New Qios.DevSuite.Components.QButton()
        Me.CmdSimpan = New Qios.DevSuite.Components.QButton()
        Me.CmdTambah = New Qios.DevSuite.Components.QButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PicturePreview = New System.Windows.Forms.PictureBox()
        Me.ContextMenuZoom = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CmdFullScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureCover = New System.Windows.Forms.PictureBox()
        Me.TxtHargaFilm = New System.Windows.Forms.TextBox()
        Me.TxtJudulFilm = New System.Windows.Forms.TextBox()
        Me.TxtKodeFilm = New System.Windows.Forms.TextBox()
        Me.QPanel2 = New Qios.DevSuite.Components.QPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtJumlahFilm = New System.Windows.Forms.TextBox()
        Me.ComboKategori = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabDataKategori = New Qios.DevSuite.Components.QTabPage()
        Me.TabelKategori = New System.Windows.Forms.ListView()
        Me.ColumnHeaderIDKategori = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderNamaKategori = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.QPanel3 = New Qios.DevSuite.Components.QPanel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtCariKategori = New System.Windows.Forms.TextBox()
        Me.ComboCariKategori = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CmdHapusKategori = New Qios.DevSuite.Components.QButton()
        Me.TxtNamaKategori = New System.Windows.Forms.TextBox()
        Me.TxtKodeKategori = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmdSimpanKategori = New Qios.DevSuite.Components.QButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmdTambahKategori = New Qios.DevSuite.Components.QButton()
        Me.PictureZoomCover = New System.Windows.Forms.PictureBox()
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTabControl1.SuspendLayout()
        Me.TabDataDVD.SuspendLayout()
        Me.QPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicturePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuZoom.SuspendLayout()
        CType(Me.PictureCover, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QPanel2.SuspendLayout()
        Me.TabDataKategori.SuspendLayout()
        Me.QPanel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureZoomCover, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'QShapeTab
        '
        Me.QShapeTab.ClonedBaseShapeType = CType(8, Qios.DevSuite.Components.QBaseShapeType)
        '
        'QTabControl1
        '
        Me.QTabControl1.ActiveTabPage = Me.TabDataDVD
        Me.QTabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.QTabControl1.Controls.Add(Me.TabDataDVD)
        Me.QTabControl1.Controls.Add(Me.TabDataKategori)
        Me.QTabControl1.Location = New System.Drawing.Point(109, 0)
        Me.QTabControl1.Name = "QTabControl1"
        Me.QTabControl1.PersistGuid = New System.Guid("5746209c-8873-4bca-b582-02710e22f732")
        Me.QTabControl1.Size = New System.Drawing.Size(800, 445)
        Me.QTabControl1.TabIndex = 0
        Me.QTabControl1.TabStripTopConfiguration.ButtonConfiguration.Appearance.Shape = Me.QShapeTab
        Me.QTabControl1.TabStripTopConfiguration.FontStyleHot = New Qios.DevSuite.Components.QFontStyle(False, False, False, False)
        Me.QTabControl1.Text = "QTabControl1"
        '
        'TabDataDVD
        '
        Me.TabDataDVD.ButtonOrder = 0
        Me.TabDataDVD.Controls.Add(Me.TabelDVD)
        Me.TabDataDVD.Controls.Add(Me.QPanel1)
        Me.TabDataDVD.Controls.Add(Me.GroupBox1)
        Me.TabDataDVD.Controls.Add(Me.PictureCover)
        Me.TabDataDVD.Controls.Add(Me.TxtHargaFilm)
        Me.TabDataDVD.Controls.Add(Me.TxtJudulFilm)
        Me.TabDataDVD.Controls.Add(Me.TxtKodeFilm)
        Me.TabDataDVD.Controls.Add(Me.QPanel2)
        Me.TabDataDVD.Location = New System.Drawing.Point(0, 30)
        Me.TabDataDVD.Name = "TabDataDVD"
        Me.TabDataDVD.PersistGuid = New System.Guid("67805c50-703a-4f39-b611-bde1bc54d199")
        Me.TabDataDVD.Size = New System.Drawing.Size(798, 413)
        Me.TabDataDVD.Text = "Manage Data DVD"
        '
        'TabelDVD
        '
        Me.TabelDVD.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderKodeFilm, Me.ColumnHeaderJudulFilm, Me.ColumnHeaderHarga, Me.ColumnHeaderKategoriFilm, Me.ColumnHeaderJumlah})
        Me.TabelDVD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelDVD.FullRowSelect = True
        Me.TabelDVD.GridLines = True
        Me.TabelDVD.Location = New System.Drawing.Point(0, 352)
        Me.TabelDVD.Name = "TabelDVD"
        Me.TabelDVD.Size = New System.Drawing.Size(798, 61)
        Me.TabelDVD.TabIndex = 1
        Me.TabelDVD.UseCompatibleStateImageBehavior = False
        Me.TabelDVD.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderKodeFilm
        '
        Me.ColumnHeaderKodeFilm.Text = "Kode Film"
        Me.ColumnHeaderKodeFilm.Width = 101
        '
        'ColumnHeaderJudulFilm
        '
        Me.ColumnHeaderJudulFilm.Text = "Judul Film"
        Me.ColumnHeaderJudulFilm.Width = 300
        '
        'ColumnHeaderHarga
        '
        Me.ColumnHeaderHarga.Text = "Harga Film"
        Me.ColumnHeaderHarga.Width = 132
        '
        'ColumnHeaderKategoriFilm
        '
        Me.ColumnHeaderKategoriFilm.Text = "Kategori Film"
        Me.ColumnHeaderKategoriFilm.Width = 167
        '
        'ColumnHeaderJumlah
        '
        Me.ColumnHeaderJumlah.Text = "Jumlah"
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.TransparentPale
        Me.QPanel1.Controls.Add(Me.Label8)
        Me.QPanel1.Controls.Add(Me.ComboCari)
        Me.QPanel1.Controls.Add(Me.TxtCari)
        Me.QPanel1.Controls.Add(Me.CmdHapus)
        Me.QPanel1.Controls.Add(Me.CmdSimpan)
        Me.QPanel1.Controls.Add(Me.CmdTambah)
        Me.QPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel1.Location = New System.Drawing.Point(0, 300)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(798, 52)
        Me.QPanel1.TabIndex = 2
        Me.QPanel1.Text = "QPanel1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(377, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 15)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Cari berdasarkan"
        '
        'ComboCari
        '
        Me.ComboCari.FormattingEnabled = True
        Me.ComboCari.Items.AddRange(New Object() {"Kode FILM", "Judul FILM"})
        Me.ComboCari.Location = New System.Drawing.Point(478, 14)
        Me.ComboCari.Name = "ComboCari"
        Me.ComboCari.Size = New System.Drawing.Size(106, 23)
        Me.ComboCari.TabIndex = 5
        Me.ComboCari.Text = "Judul FILM"
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(590, 14)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(191, 23)
        Me.TxtCari.TabIndex = 4
        '
        'CmdHapus
        '
        Me.CmdHapus.Enabled = False
        Me.CmdHapus.Image = Nothing
        Me.CmdHapus.Location = New System.Drawing.Point(283, 14)
        Me.CmdHapus.Name = "CmdHapus"
        Me.CmdHapus.Size = New System.Drawing.Size(75, 23)
        Me.CmdHapus.TabIndex = 2
        Me.CmdHapus.Text = "Hapus"
        '
        'CmdSimpan
        '
        Me.CmdSimpan.Enabled = False
        Me.CmdSimpan.Image = Nothing
        Me.CmdSimpan.Location = New System.Drawing.Point(202, 14)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpan.TabIndex = 1
        Me.CmdSimpan.Text = "Simpan"
        '
        'CmdTambah
        '
        Me.CmdTambah.Image = Nothing
        Me.CmdTambah.Location = New System.Drawing.Point(121, 14)
        Me.CmdTambah.Name = "CmdTambah"
        Me.CmdTambah.Size = New System.Drawing.Size(75, 23)
        Me.CmdTambah.TabIndex = 0
        Me.CmdTambah.Text = "Tambah"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PicturePreview)
        Me.GroupBox1.Location = New System.Drawing.Point(248, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 282)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Capture Preview"
        '
        'PicturePreview
        '
        Me.PicturePreview.BackColor = System.Drawing.Color.White
        Me.PicturePreview.ContextMenuStrip = Me.ContextMenuZoom
        Me.PicturePreview.Enabled = False
        Me.PicturePreview.Location = New System.Drawing.Point(6, 22)
        Me.PicturePreview.Name = "PicturePreview"
        Me.PicturePreview.Size = New System.Drawing.Size(522, 254)
        Me.PicturePreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicturePreview.TabIndex = 0
        Me.PicturePreview.TabStop = False
        '
        'ContextMenuZoom
        '
        Me.ContextMenuZoom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdFullScreen})
        Me.ContextMenuZoom.Name = "ContextMenuZoom"
        Me.ContextMenuZoom.Size = New System.Drawing.Size(132, 26)
        '
        'CmdFullScreen
        '
        Me.CmdFullScreen.Name = "CmdFullScreen"
        Me.CmdFullScreen.Size = New System.Drawing.Size(152, 22)
        Me.CmdFullScreen.Text = "Full Screen"
        '
        'PictureCover
        '
        Me.PictureCover.BackColor = System.Drawing.Color.White
        Me.PictureCover.Enabled = False
        Me.PictureCover.Location = New System.Drawing.Point(104, 156)
        Me.PictureCover.Name = "PictureCover"
        Me.PictureCover.Size = New System.Drawing.Size(138, 129)
        Me.PictureCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureCover.TabIndex = 10
        Me.PictureCover.TabStop = False
        '
        'TxtHargaFilm
        '
        Me.TxtHargaFilm.Enabled = False
        Me.TxtHargaFilm.Location = New System.Drawing.Point(104, 70)
        Me.TxtHargaFilm.Name = "TxtHargaFilm"
        Me.TxtHargaFilm.Size = New System.Drawing.Size(138, 23)
        Me.TxtHargaFilm.TabIndex = 2
        '
        'TxtJudulFilm
        '
        Me.TxtJudulFilm.Enabled = False
        Me.TxtJudulFilm.Location = New System.Drawing.Point(104, 41)
        Me.TxtJudulFilm.Name = "TxtJudulFilm"
        Me.TxtJudulFilm.Size = New System.Drawing.Size(138, 23)
        Me.TxtJudulFilm.TabIndex = 1
        '
        'TxtKodeFilm
        '
        Me.TxtKodeFilm.Enabled = False
        Me.TxtKodeFilm.Location = New System.Drawing.Point(104, 12)
        Me.TxtKodeFilm.Name = "TxtKodeFilm"
        Me.TxtKodeFilm.Size = New System.Drawing.Size(138, 23)
        Me.TxtKodeFilm.TabIndex = 0
        '
        'QPanel2
        '
        Me.QPanel2.Controls.Add(Me.Label11)
        Me.QPanel2.Controls.Add(Me.Label5)
        Me.QPanel2.Controls.Add(Me.TxtJumlahFilm)
        Me.QPanel2.Controls.Add(Me.ComboKategori)
        Me.QPanel2.Controls.Add(Me.Label3)
        Me.QPanel2.Controls.Add(Me.Label2)
        Me.QPanel2.Controls.Add(Me.Label4)
        Me.QPanel2.Controls.Add(Me.Label1)
        Me.QPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel2.Location = New System.Drawing.Point(0, 0)
        Me.QPanel2.Name = "QPanel2"
        Me.QPanel2.Size = New System.Drawing.Size(798, 300)
        Me.QPanel2.TabIndex = 13
        Me.QPanel2.Text = "QPanel2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(13, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 15)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Jumlah FILM"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(13, 155)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 15)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Cover FILM"
        '
        'TxtJumlahFilm
        '
        Me.TxtJumlahFilm.Enabled = False
        Me.TxtJumlahFilm.Location = New System.Drawing.Point(103, 97)
        Me.TxtJumlahFilm.Name = "TxtJumlahFilm"
        Me.TxtJumlahFilm.Size = New System.Drawing.Size(138, 23)
        Me.TxtJumlahFilm.TabIndex = 14
        '
        'ComboKategori
        '
        Me.ComboKategori.Enabled = False
        Me.ComboKategori.FormattingEnabled = True
        Me.ComboKategori.Location = New System.Drawing.Point(103, 126)
        Me.ComboKategori.Name = "ComboKategori"
        Me.ComboKategori.Size = New System.Drawing.Size(138, 23)
        Me.ComboKategori.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(13, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Harga FILM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(13, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Judul FILM"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(13, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Kategori FILM"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(13, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Kode FILM"
        '
        'TabDataKategori
        '
        Me.TabDataKategori.ButtonOrder = 1
        Me.TabDataKategori.Controls.Add(Me.TabelKategori)
        Me.TabDataKategori.Controls.Add(Me.QPanel3)
        Me.TabDataKategori.Location = New System.Drawing.Point(0, 30)
        Me.TabDataKategori.Name = "TabDataKategori"
        Me.TabDataKategori.PersistGuid = New System.Guid("3a2bc903-d454-42f7-8e9e-b07cd8cabfff")
        Me.TabDataKategori.Size = New System.Drawing.Size(800, 415)
        Me.TabDataKategori.Text = "Data Kategori DVD"
        '
        'TabelKategori
        '
        Me.TabelKategori.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderIDKategori, Me.ColumnHeaderNamaKategori})
        Me.TabelKategori.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelKategori.FullRowSelect = True
        Me.TabelKategori.GridLines = True
        Me.TabelKategori.Location = New System.Drawing.Point(0, 129)
        Me.TabelKategori.Name = "TabelKategori"
        Me.TabelKategori.Size = New System.Drawing.Size(800, 286)
        Me.TabelKategori.TabIndex = 4
        Me.TabelKategori.UseCompatibleStateImageBehavior = False
        Me.TabelKategori.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderIDKategori
        '
        Me.ColumnHeaderIDKategori.Text = "ID Kategori"
        Me.ColumnHeaderIDKategori.Width = 105
        '
        'ColumnHeaderNamaKategori
        '
        Me.ColumnHeaderNamaKategori.Text = "Nama Kategori"
        Me.ColumnHeaderNamaKategori.Width = 300
        '
        'QPanel3
        '
        Me.QPanel3.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.TransparentPale
        Me.QPanel3.Controls.Add(Me.GroupBox2)
        Me.QPanel3.Controls.Add(Me.GroupBox3)
        Me.QPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel3.Location = New System.Drawing.Point(0, 0)
        Me.QPanel3.Name = "QPanel3"
        Me.QPanel3.Size = New System.Drawing.Size(800, 129)
        Me.QPanel3.TabIndex = 5
        Me.QPanel3.Text = "QPanel3"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TxtCariKategori)
        Me.GroupBox2.Controls.Add(Me.ComboCariKategori)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(367, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(279, 109)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cari Kategori"
        '
        'TxtCariKategori
        '
        Me.TxtCariKategori.Location = New System.Drawing.Point(115, 56)
        Me.TxtCariKategori.Name = "TxtCariKategori"
        Me.TxtCariKategori.Size = New System.Drawing.Size(150, 23)
        Me.TxtCariKategori.TabIndex = 8
        '
        'ComboCariKategori
        '
        Me.ComboCariKategori.FormattingEnabled = True
        Me.ComboCariKategori.Items.AddRange(New Object() {"ID Kategori", "Nama Kategori"})
        Me.ComboCariKategori.Location = New System.Drawing.Point(115, 30)
        Me.ComboCariKategori.Name = "ComboCariKategori"
        Me.ComboCariKategori.Size = New System.Drawing.Size(150, 23)
        Me.ComboCariKategori.TabIndex = 9
        Me.ComboCariKategori.Text = "Nama Kategori"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(14, 29)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(71, 15)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Berdasarkan"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(14, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 15)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Keyword Cari"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.CmdHapusKategori)
        Me.GroupBox3.Controls.Add(Me.TxtNamaKategori)
        Me.GroupBox3.Controls.Add(Me.TxtKodeKategori)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.CmdSimpanKategori)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.CmdTambahKategori)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(351, 108)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Manage Kategori"
        '
        'CmdHapusKategori
        '
        Me.CmdHapusKategori.Enabled = False
        Me.CmdHapusKategori.Image = Nothing
        Me.CmdHapusKategori.Location = New System.Drawing.Point(260, 76)
        Me.CmdHapusKategori.Name = "CmdHapusKategori"
        Me.CmdHapusKategori.Size = New System.Drawing.Size(75, 23)
        Me.CmdHapusKategori.TabIndex = 5
        Me.CmdHapusKategori.Text = "Hapus"
        '
        'TxtNamaKategori
        '
        Me.TxtNamaKategori.Enabled = False
        Me.TxtNamaKategori.Location = New System.Drawing.Point(105, 48)
        Me.TxtNamaKategori.Name = "TxtNamaKategori"
        Me.TxtNamaKategori.Size = New System.Drawing.Size(230, 23)
        Me.TxtNamaKategori.TabIndex = 3
        '
        'TxtKodeKategori
        '
        Me.TxtKodeKategori.Enabled = False
        Me.TxtKodeKategori.Location = New System.Drawing.Point(105, 20)
        Me.TxtKodeKategori.Name = "TxtKodeKategori"
        Me.TxtKodeKategori.Size = New System.Drawing.Size(230, 23)
        Me.TxtKodeKategori.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(12, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "ID Kategori"
        '
        'CmdSimpanKategori
        '
        Me.CmdSimpanKategori.Enabled = False
        Me.CmdSimpanKategori.Image = Nothing
        Me.CmdSimpanKategori.Location = New System.Drawing.Point(182, 76)
        Me.CmdSimpanKategori.Name = "CmdSimpanKategori"
        Me.CmdSimpanKategori.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpanKategori.TabIndex = 4
        Me.CmdSimpanKategori.Text = "Simpan"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(12, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Nama Kategori"
        '
        'CmdTambahKategori
        '
        Me.CmdTambahKategori.Image = Nothing
        Me.CmdTambahKategori.Location = New System.Drawing.Point(105, 76)
        Me.CmdTambahKategori.Name = "CmdTambahKategori"
        Me.CmdTambahKategori.Size = New System.Drawing.Size(75, 23)
        Me.CmdTambahKategori.TabIndex = 3
        Me.CmdTambahKategori.Text = "Tambah"
        '
        'PictureZoomCover
        '
        Me.PictureZoomCover.Location = New System.Drawing.Point(12, 12)
        Me.PictureZoomCover.Name = "PictureZoomCover"
        Me.PictureZoomCover.Size = New System.Drawing.Size(20, 20)
        Me.PictureZoomCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureZoomCover.TabIndex = 2
        Me.PictureZoomCover.TabStop = False
        '
        'FormKelolaDVD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 444)
        Me.Controls.Add(Me.PictureZoomCover)
        Me.Controls.Add(Me.QTabControl1)
        Me.Name = "FormKelolaDVD"
        Me.Text = "Manage Data DVD"
        CType(Me.QTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTabControl1.ResumeLayout(False)
        Me.TabDataDVD.ResumeLayout(False)
        Me.TabDataDVD.PerformLayout()
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PicturePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuZoom.ResumeLayout(False)
        CType(Me.PictureCover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QPanel2.ResumeLayout(False)
        Me.QPanel2.PerformLayout()
        Me.TabDataKategori.ResumeLayout(False)
        Me.QPanel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureZoomCover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QShapeTab As Qios.DevSuite.Components.QShape
    Friend WithEvents QTabControl1 As Qios.DevSuite.Components.QTabControl
    Friend WithEvents TabDataDVD As Qios.DevSuite.Components.QTabPage
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents TabelDVD As System.Windows.Forms.ListView
    Friend WithEvents ComboKategori As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PicturePreview As System.Windows.Forms.PictureBox
    Friend WithEvents PictureCover As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtHargaFilm As System.Windows.Forms.TextBox
    Friend WithEvents TxtJudulFilm As System.Windows.Forms.TextBox
    Friend WithEvents TxtKodeFilm As System.Windows.Forms.TextBox
    Friend WithEvents QPanel2 As Qios.DevSuite.Components.QPanel
    Friend WithEvents TabDataKategori As Qios.DevSuite.Components.QTabPage
    Friend WithEvents ColumnHeaderKodeFilm As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderJudulFilm As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderKategoriFilm As System.Windows.Forms.ColumnHeader
    Friend WithEvents TabelKategori As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderIDKategori As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderNamaKategori As System.Windows.Forms.ColumnHeader
    Friend WithEvents TxtNamaKategori As System.Windows.Forms.TextBox
    Friend WithEvents TxtKodeKategori As System.Windows.Forms.TextBox
    Friend WithEvents QPanel3 As Qios.DevSuite.Components.QPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboCari As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents CmdHapus As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdSimpan As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdTambah As Qios.DevSuite.Components.QButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCariKategori As System.Windows.Forms.TextBox
    Friend WithEvents ComboCariKategori As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CmdHapusKategori As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdSimpanKategori As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdTambahKategori As Qios.DevSuite.Components.QButton
    Friend WithEvents ColumnHeaderHarga As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderJumlah As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtJumlahFilm As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenuZoom As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CmdFullScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureZoomCover As System.Windows.Forms.PictureBox
End Class
