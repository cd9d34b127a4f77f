<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTransaksi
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
        Me.TabelPinjam = New System.Windows.Forms.ListView()
        Me.ColumnKodePinjam = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnKodeMember = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNamaMember = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnTglPinjam = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnKodeFilm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnJudulFilm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnLamaPinjam = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnJumlahPinjam = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHargaPinjam = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnTglKembali = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnDenda = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuDelete = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditDVDToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.CmdHapusPeminjaman = New Qios.DevSuite.Components.QButton()
        Me.CmdBaru = New Qios.DevSuite.Components.QButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtJumlahPinjam = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtLamaPinjam = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CmdCariFilm = New Qios.DevSuite.Components.QButton()
        Me.PictureCover = New System.Windows.Forms.PictureBox()
        Me.CmdPinjam = New Qios.DevSuite.Components.QButton()
        Me.TxtHarga = New System.Windows.Forms.TextBox()
        Me.TxtJudulFilm = New System.Windows.Forms.TextBox()
        Me.TxtKodeFilm = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TxtTotalBayar = New System.Windows.Forms.TextBox()
        Me.TxtKembalian = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtUangBayar = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmdCariPeminjaman = New Qios.DevSuite.Components.QButton()
        Me.CmdCariMember = New Qios.DevSuite.Components.QButton()
        Me.TxtNamaMember = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DatePinjam = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtKodeMember = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtKodePinjam = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.QShapeTab = New Qios.DevSuite.Components.QShape()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CmdKembali = New Qios.DevSuite.Components.QButton()
        Me.TxtDenda = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DateDikembalikan = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DateKembali = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.QPanel2 = New Qios.DevSuite.Components.QPanel()
        Me.ContextMenuDelete.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureCover, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.QPanel1.SuspendLayout()
        Me.QPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabelPinjam
        '
        Me.TabelPinjam.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnKodePinjam, Me.ColumnKodeMember, Me.ColumnNamaMember, Me.ColumnTglPinjam, Me.ColumnKodeFilm, Me.ColumnJudulFilm, Me.ColumnLamaPinjam, Me.ColumnJumlahPinjam, Me.ColumnHargaPinjam, Me.ColumnTglKembali, Me.ColumnDenda})
        Me.TabelPinjam.ContextMenuStrip = Me.ContextMenuDelete
        Me.TabelPinjam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelPinjam.FullRowSelect = True
        Me.TabelPinjam.GridLines = True
        Me.TabelPinjam.Location = New System.Drawing.Point(0, 345)
        Me.TabelPinjam.Name = "TabelPinjam"
        Me.TabelPinjam.Size = New System.Drawing.Size(798, 183)
        Me.TabelPinjam.TabIndex = 2
        Me.TabelPinjam.UseCompatibleStateImageBehavior = False
        Me.TabelPinjam.View = System.Windows.Forms.View.Details
        '
        'ColumnKodePinjam
        '
        Me.ColumnKodePinjam.Text = "Kode Pinjam"
        Me.ColumnKodePinjam.Width = 80
        '
        'ColumnKodeMember
        '
        Me.ColumnKodeMember.Text = "Kode Member"
        Me.ColumnKodeMember.Width = 90
        '
        'ColumnNamaMember
        '
        Me.ColumnNamaMember.Text = "Nama Member"
        Me.ColumnNamaMember.Width = 150
        '
        'ColumnTglPinjam
        '
        Me.ColumnTglPinjam.Text = "Tanggal Pinjam"
        Me.ColumnTglPinjam.Width = 100
        '
        'ColumnKodeFilm
        '
        Me.ColumnKodeFilm.Text = "Kode Film"
        Me.ColumnKodeFilm.Width = 80
        '
        'ColumnJudulFilm
        '
        Me.ColumnJudulFilm.Text = "Judul Film"
        Me.ColumnJudulFilm.Width = 160
        '
        'ColumnLamaPinjam
        '
        Me.ColumnLamaPinjam.Text = "Lama Pinjam"
        Me.ColumnLamaPinjam.Width = 90
        '
        'ColumnJumlahPinjam
        '
        Me.ColumnJumlahPinjam.Text = "Jumlah Pinjam"
        Me.ColumnJumlahPinjam.Width = 100
        '
        'ColumnHargaPinjam
        '
        Me.ColumnHargaPinjam.Text = "Harga Pinjam"
        Me.ColumnHargaPinjam.Width = 100
        '
        'ColumnTglKembali
        '
        Me.ColumnTglKembali.Text = "Tanggal Kembali"
        Me.ColumnTglKembali.Width = 100
        '
        'ColumnDenda
        '
        Me.ColumnDenda.Text = "Denda"
        '
        'ContextMenuDelete
        '
        Me.ContextMenuDelete.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditDVDToolStrip, Me.DeleteToolStrip})
        Me.ContextMenuDelete.Name = "ContextMenuDelete"
        Me.ContextMenuDelete.Size = New System.Drawing.Size(135, 48)
        '
        'EditDVDToolStrip
        '
        Me.EditDVDToolStrip.Name = "EditDVDToolStrip"
        Me.EditDVDToolStrip.Size = New System.Drawing.Size(134, 22)
        Me.EditDVDToolStrip.Text = "Edit DVD"
        '
        'DeleteToolStrip
        '
        Me.DeleteToolStrip.Name = "DeleteToolStrip"
        Me.DeleteToolStrip.Size = New System.Drawing.Size(134, 22)
        Me.DeleteToolStrip.Text = "Hapus DVD"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.CmdHapusPeminjaman)
        Me.GroupBox4.Controls.Add(Me.CmdBaru)
        Me.GroupBox4.Location = New System.Drawing.Point(594, 165)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(192, 85)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        '
        'CmdHapusPeminjaman
        '
        Me.CmdHapusPeminjaman.Image = Nothing
        Me.CmdHapusPeminjaman.Location = New System.Drawing.Point(36, 50)
        Me.CmdHapusPeminjaman.Name = "CmdHapusPeminjaman"
        Me.CmdHapusPeminjaman.Size = New System.Drawing.Size(120, 23)
        Me.CmdHapusPeminjaman.TabIndex = 1
        Me.CmdHapusPeminjaman.Text = "Hapus Peminjaman"
        '
        'CmdBaru
        '
        Me.CmdBaru.Image = Nothing
        Me.CmdBaru.Location = New System.Drawing.Point(36, 23)
        Me.CmdBaru.Name = "CmdBaru"
        Me.CmdBaru.Size = New System.Drawing.Size(120, 23)
        Me.CmdBaru.TabIndex = 0
        Me.CmdBaru.Text = "Peminjaman Baru"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TxtJumlahPinjam)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TxtLamaPinjam)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.CmdCariFilm)
        Me.GroupBox2.Controls.Add(Me.PictureCover)
        Me.GroupBox2.Controls.Add(Me.CmdPinjam)
        Me.GroupBox2.Controls.Add(Me.TxtHarga)
        Me.GroupBox2.Controls.Add(Me.TxtJudulFilm)
        Me.GroupBox2.Controls.Add(Me.TxtKodeFilm)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(400, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(386, 150)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Data FILM"
        '
        'TxtJumlahPinjam
        '
        Me.TxtJumlahPinjam.Location = New System.Drawing.Point(239, 113)
        Me.TxtJumlahPinjam.Name = "TxtJumlahPinjam"
        Me.TxtJumlahPinjam.Size = New System.Drawing.Size(45, 23)
        Me.TxtJumlahPinjam.TabIndex = 14
        Me.TxtJumlahPinjam.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(142, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 15)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Hari,  Sejumlah :"
        '
        'TxtLamaPinjam
        '
        Me.TxtLamaPinjam.Location = New System.Drawing.Point(91, 115)
        Me.TxtLamaPinjam.Name = "TxtLamaPinjam"
        Me.TxtLamaPinjam.Size = New System.Drawing.Size(45, 23)
        Me.TxtLamaPinjam.TabIndex = 12
        Me.TxtLamaPinjam.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 116)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 15)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Lama Pinjam"
        '
        'CmdCariFilm
        '
        Me.CmdCariFilm.Image = Nothing
        Me.CmdCariFilm.Location = New System.Drawing.Point(249, 28)
        Me.CmdCariFilm.Name = "CmdCariFilm"
        Me.CmdCariFilm.Size = New System.Drawing.Size(35, 23)
        Me.CmdCariFilm.TabIndex = 10
        Me.CmdCariFilm.Text = "...."
        '
        'PictureCover
        '
        Me.PictureCover.BackColor = System.Drawing.Color.White
        Me.PictureCover.Location = New System.Drawing.Point(290, 28)
        Me.PictureCover.Name = "PictureCover"
        Me.PictureCover.Size = New System.Drawing.Size(80, 81)
        Me.PictureCover.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureCover.TabIndex = 8
        Me.PictureCover.TabStop = False
        '
        'CmdPinjam
        '
        Me.CmdPinjam.Image = Nothing
        Me.CmdPinjam.Location = New System.Drawing.Point(290, 115)
        Me.CmdPinjam.Name = "CmdPinjam"
        Me.CmdPinjam.Size = New System.Drawing.Size(80, 23)
        Me.CmdPinjam.TabIndex = 7
        Me.CmdPinjam.Text = "Pinjam"
        '
        'TxtHarga
        '
        Me.TxtHarga.Location = New System.Drawing.Point(91, 86)
        Me.TxtHarga.Name = "TxtHarga"
        Me.TxtHarga.Size = New System.Drawing.Size(193, 23)
        Me.TxtHarga.TabIndex = 6
        '
        'TxtJudulFilm
        '
        Me.TxtJudulFilm.Location = New System.Drawing.Point(91, 57)
        Me.TxtJudulFilm.Name = "TxtJudulFilm"
        Me.TxtJudulFilm.Size = New System.Drawing.Size(193, 23)
        Me.TxtJudulFilm.TabIndex = 5
        '
        'TxtKodeFilm
        '
        Me.TxtKodeFilm.Enabled = False
        Me.TxtKodeFilm.Location = New System.Drawing.Point(91, 28)
        Me.TxtKodeFilm.Name = "TxtKodeFilm"
        Me.TxtKodeFilm.Size = New System.Drawing.Size(152, 23)
        Me.TxtKodeFilm.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(9, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Harga FILM"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 15)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Judul FILM"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Kode FILM"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.TxtTotalBayar)
        Me.GroupBox3.Controls.Add(Me.TxtKembalian)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TxtUangBayar)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 165)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(576, 85)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Pembayaran"
        '
        'TxtTotalBayar
        '
        Me.TxtTotalBayar.Enabled = False
        Me.TxtTotalBayar.Location = New System.Drawing.Point(162, 22)
        Me.TxtTotalBayar.Name = "TxtTotalBayar"
        Me.TxtTotalBayar.Size = New System.Drawing.Size(180, 23)
        Me.TxtTotalBayar.TabIndex = 1
        Me.TxtTotalBayar.Text = "0"
        '
        'TxtKembalian
        '
        Me.TxtKembalian.Enabled = False
        Me.TxtKembalian.Location = New System.Drawing.Point(358, 49)
        Me.TxtKembalian.Name = "TxtKembalian"
        Me.TxtKembalian.Size = New System.Drawing.Size(193, 23)
        Me.TxtKembalian.TabIndex = 5
        Me.TxtKembalian.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(9, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(134, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Total Biaya Pinjam FILM"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(355, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(124, 15)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Total Uang Kembalian"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(9, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(129, 15)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Uang Yang di Bayarkan"
        '
        'TxtUangBayar
        '
        Me.TxtUangBayar.Location = New System.Drawing.Point(162, 49)
        Me.TxtUangBayar.Name = "TxtUangBayar"
        Me.TxtUangBayar.Size = New System.Drawing.Size(180, 23)
        Me.TxtUangBayar.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CmdCariPeminjaman)
        Me.GroupBox1.Controls.Add(Me.CmdCariMember)
        Me.GroupBox1.Controls.Add(Me.TxtNamaMember)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DatePinjam)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TxtKodeMember)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtKodePinjam)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(384, 150)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Peminjaman"
        '
        'CmdCariPeminjaman
        '
        Me.CmdCariPeminjaman.Image = Nothing
        Me.CmdCariPeminjaman.Location = New System.Drawing.Point(336, 29)
        Me.CmdCariPeminjaman.Name = "CmdCariPeminjaman"
        Me.CmdCariPeminjaman.Size = New System.Drawing.Size(35, 23)
        Me.CmdCariPeminjaman.TabIndex = 10
        Me.CmdCariPeminjaman.Text = "...."
        '
        'CmdCariMember
        '
        Me.CmdCariMember.Image = Nothing
        Me.CmdCariMember.Location = New System.Drawing.Point(336, 57)
        Me.CmdCariMember.Name = "CmdCariMember"
        Me.CmdCariMember.Size = New System.Drawing.Size(35, 23)
        Me.CmdCariMember.TabIndex = 9
        Me.CmdCariMember.Text = "...."
        '
        'TxtNamaMember
        '
        Me.TxtNamaMember.Location = New System.Drawing.Point(137, 86)
        Me.TxtNamaMember.Name = "TxtNamaMember"
        Me.TxtNamaMember.Size = New System.Drawing.Size(234, 23)
        Me.TxtNamaMember.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 15)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Nama Member"
        '
        'DatePinjam
        '
        Me.DatePinjam.CustomFormat = "dd/MM/yyyy"
        Me.DatePinjam.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePinjam.Location = New System.Drawing.Point(137, 115)
        Me.DatePinjam.Name = "DatePinjam"
        Me.DatePinjam.Size = New System.Drawing.Size(235, 23)
        Me.DatePinjam.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kode Pinjam FILM"
        '
        'TxtKodeMember
        '
        Me.TxtKodeMember.Enabled = False
        Me.TxtKodeMember.Location = New System.Drawing.Point(137, 57)
        Me.TxtKodeMember.Name = "TxtKodeMember"
        Me.TxtKodeMember.Size = New System.Drawing.Size(193, 23)
        Me.TxtKodeMember.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Kode Member"
        '
        'TxtKodePinjam
        '
        Me.TxtKodePinjam.Enabled = False
        Me.TxtKodePinjam.Location = New System.Drawing.Point(137, 28)
        Me.TxtKodePinjam.Name = "TxtKodePinjam"
        Me.TxtKodePinjam.Size = New System.Drawing.Size(193, 23)
        Me.TxtKodePinjam.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Tanggal Peminjaman"
        '
        'QShapeTab
        '
        Me.QShapeTab.ClonedBaseShapeType = Qios.DevSuite.Components.QBaseShapeType.SquareCorners
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.CmdKembali)
        Me.GroupBox5.Controls.Add(Me.TxtDenda)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.DateDikembalikan)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.DateKembali)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 256)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(774, 78)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Data Pengembalian"
        '
        'CmdKembali
        '
        Me.CmdKembali.Enabled = False
        Me.CmdKembali.Image = Nothing
        Me.CmdKembali.Location = New System.Drawing.Point(680, 47)
        Me.CmdKembali.Name = "CmdKembali"
        Me.CmdKembali.Size = New System.Drawing.Size(80, 23)
        Me.CmdKembali.TabIndex = 14
        Me.CmdKembali.Text = "Kembalikan"
        '
        'TxtDenda
        '
        Me.TxtDenda.Enabled = False
        Me.TxtDenda.Location = New System.Drawing.Point(610, 18)
        Me.TxtDenda.Name = "TxtDenda"
        Me.TxtDenda.Size = New System.Drawing.Size(150, 23)
        Me.TxtDenda.TabIndex = 14
        Me.TxtDenda.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(479, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(124, 15)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Denda Keterlambatan "
        '
        'DateDikembalikan
        '
        Me.DateDikembalikan.CustomFormat = "dd/MM/yyyy"
        Me.DateDikembalikan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateDikembalikan.Location = New System.Drawing.Point(365, 18)
        Me.DateDikembalikan.Name = "DateDikembalikan"
        Me.DateDikembalikan.Size = New System.Drawing.Size(107, 23)
        Me.DateDikembalikan.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(230, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 15)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Tanggal di Kembalikan"
        '
        'DateKembali
        '
        Me.DateKembali.CustomFormat = "dd/MM/yyyy"
        Me.DateKembali.Enabled = False
        Me.DateKembali.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateKembali.Location = New System.Drawing.Point(118, 18)
        Me.DateKembali.Name = "DateKembali"
        Me.DateKembali.Size = New System.Drawing.Size(105, 23)
        Me.DateKembali.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 24)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 15)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Tanggal Kembali"
        '
        'QPanel1
        '
        Me.QPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.QPanel1.Controls.Add(Me.TabelPinjam)
        Me.QPanel1.Controls.Add(Me.QPanel2)
        Me.QPanel1.Location = New System.Drawing.Point(41, 0)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(800, 530)
        Me.QPanel1.TabIndex = 10
        Me.QPanel1.Text = "QPanel1"
        '
        'QPanel2
        '
        Me.QPanel2.Controls.Add(Me.GroupBox1)
        Me.QPanel2.Controls.Add(Me.GroupBox2)
        Me.QPanel2.Controls.Add(Me.GroupBox5)
        Me.QPanel2.Controls.Add(Me.GroupBox4)
        Me.QPanel2.Controls.Add(Me.GroupBox3)
        Me.QPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel2.Location = New System.Drawing.Point(0, 0)
        Me.QPanel2.Name = "QPanel2"
        Me.QPanel2.Size = New System.Drawing.Size(798, 345)
        Me.QPanel2.TabIndex = 10
        Me.QPanel2.Text = "QPanel2"
        '
        'FormTransaksi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(882, 531)
        Me.Controls.Add(Me.QPanel1)
        Me.Name = "FormTransaksi"
        Me.Text = "Transaksi"
        Me.ContextMenuDelete.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureCover, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QShapeTab As Qios.DevSuite.Components.QShape
    Friend WithEvents TabelPinjam As System.Windows.Forms.ListView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureCover As System.Windows.Forms.PictureBox
    Friend WithEvents CmdPinjam As Qios.DevSuite.Components.QButton
    Friend WithEvents TxtHarga As System.Windows.Forms.TextBox
    Friend WithEvents TxtJudulFilm As System.Windows.Forms.TextBox
    Friend WithEvents TxtKodeFilm As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DatePinjam As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtKodeMember As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtKodePinjam As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtNamaMember As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ColumnKodePinjam As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnKodeMember As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnNamaMember As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnTglPinjam As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnKodeFilm As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnJudulFilm As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHargaPinjam As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtTotalBayar As System.Windows.Forms.TextBox
    Friend WithEvents TxtKembalian As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtUangBayar As System.Windows.Forms.TextBox
    Friend WithEvents CmdCariFilm As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdCariMember As Qios.DevSuite.Components.QButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CmdHapusPeminjaman As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdBaru As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdCariPeminjaman As Qios.DevSuite.Components.QButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtLamaPinjam As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ColumnLamaPinjam As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuDelete As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditDVDToolStrip As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CmdKembali As Qios.DevSuite.Components.QButton
    Friend WithEvents TxtDenda As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DateDikembalikan As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DateKembali As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents QPanel2 As Qios.DevSuite.Components.QPanel
    Friend WithEvents ColumnTglKembali As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnDenda As System.Windows.Forms.ColumnHeader
    Friend WithEvents TxtJumlahPinjam As System.Windows.Forms.TextBox
    Friend WithEvents ColumnJumlahPinjam As System.Windows.Forms.ColumnHeader
End Class
