<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMember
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
        Me.PanelContent = New Qios.DevSuite.Components.QPanel()
        Me.TabelMember = New System.Windows.Forms.ListView()
        Me.ColumnKodeMember = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNamaMember = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNoTelp = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnTglDaftar = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnAlamat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.QPanel2 = New Qios.DevSuite.Components.QPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtCari = New System.Windows.Forms.TextBox()
        Me.ComboCari = New System.Windows.Forms.ComboBox()
        Me.CmdHapus = New Qios.DevSuite.Components.QButton()
        Me.CmdSimpan = New Qios.DevSuite.Components.QButton()
        Me.CmdTambah = New Qios.DevSuite.Components.QButton()
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TglDaftar = New System.Windows.Forms.DateTimePicker()
        Me.PictureMember = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtAlamatMember = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtNoTelp = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNamaMember = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtKodeMember = New System.Windows.Forms.TextBox()
        Me.PanelContent.SuspendLayout()
        Me.QPanel2.SuspendLayout()
        Me.QPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureMember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelContent
        '
        Me.PanelContent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PanelContent.Controls.Add(Me.TabelMember)
        Me.PanelContent.Controls.Add(Me.QPanel2)
        Me.PanelContent.Controls.Add(Me.QPanel1)
        Me.PanelContent.Location = New System.Drawing.Point(35, 0)
        Me.PanelContent.Name = "PanelContent"
        Me.PanelContent.Size = New System.Drawing.Size(800, 455)
        Me.PanelContent.TabIndex = 0
        Me.PanelContent.Text = "QPanel1"
        '
        'TabelMember
        '
        Me.TabelMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnKodeMember, Me.ColumnNamaMember, Me.ColumnNoTelp, Me.ColumnTglDaftar, Me.ColumnAlamat})
        Me.TabelMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelMember.FullRowSelect = True
        Me.TabelMember.GridLines = True
        Me.TabelMember.Location = New System.Drawing.Point(0, 289)
        Me.TabelMember.Name = "TabelMember"
        Me.TabelMember.Size = New System.Drawing.Size(798, 164)
        Me.TabelMember.TabIndex = 2
        Me.TabelMember.UseCompatibleStateImageBehavior = False
        Me.TabelMember.View = System.Windows.Forms.View.Details
        '
        'ColumnKodeMember
        '
        Me.ColumnKodeMember.Text = "Kode Member"
        Me.ColumnKodeMember.Width = 99
        '
        'ColumnNamaMember
        '
        Me.ColumnNamaMember.Text = "Nama Member"
        Me.ColumnNamaMember.Width = 106
        '
        'ColumnNoTelp
        '
        Me.ColumnNoTelp.Text = "No Telphon"
        Me.ColumnNoTelp.Width = 108
        '
        'ColumnTglDaftar
        '
        Me.ColumnTglDaftar.Text = "Tanggal Daftar"
        Me.ColumnTglDaftar.Width = 151
        '
        'ColumnAlamat
        '
        Me.ColumnAlamat.Text = "Alamat"
        Me.ColumnAlamat.Width = 300
        '
        'QPanel2
        '
        Me.QPanel2.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.QPanel2.Controls.Add(Me.Label7)
        Me.QPanel2.Controls.Add(Me.TxtCari)
        Me.QPanel2.Controls.Add(Me.ComboCari)
        Me.QPanel2.Controls.Add(Me.CmdHapus)
        Me.QPanel2.Controls.Add(Me.CmdSimpan)
        Me.QPanel2.Controls.Add(Me.CmdTambah)
        Me.QPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel2.Location = New System.Drawing.Point(0, 237)
        Me.QPanel2.Name = "QPanel2"
        Me.QPanel2.Size = New System.Drawing.Size(798, 52)
        Me.QPanel2.TabIndex = 1
        Me.QPanel2.Text = "QPanel2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(367, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 15)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Cari Member berdasarkan "
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(646, 14)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(136, 23)
        Me.TxtCari.TabIndex = 4
        '
        'ComboCari
        '
        Me.ComboCari.FormattingEnabled = True
        Me.ComboCari.Items.AddRange(New Object() {"Kode Member", "Nama Member"})
        Me.ComboCari.Location = New System.Drawing.Point(519, 14)
        Me.ComboCari.Name = "ComboCari"
        Me.ComboCari.Size = New System.Drawing.Size(121, 23)
        Me.ComboCari.TabIndex = 3
        Me.ComboCari.Text = "Nama Member"
        '
        'CmdHapus
        '
        Me.CmdHapus.Enabled = False
        Me.CmdHapus.Image = Nothing
        Me.CmdHapus.Location = New System.Drawing.Point(276, 15)
        Me.CmdHapus.Name = "CmdHapus"
        Me.CmdHapus.Size = New System.Drawing.Size(75, 23)
        Me.CmdHapus.TabIndex = 2
        Me.CmdHapus.Text = "Hapus"
        '
        'CmdSimpan
        '
        Me.CmdSimpan.Enabled = False
        Me.CmdSimpan.Image = Nothing
        Me.CmdSimpan.Location = New System.Drawing.Point(195, 15)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpan.TabIndex = 1
        Me.CmdSimpan.Text = "Simpan"
        '
        'CmdTambah
        '
        Me.CmdTambah.Image = Nothing
        Me.CmdTambah.Location = New System.Drawing.Point(114, 15)
        Me.CmdTambah.Name = "CmdTambah"
        Me.CmdTambah.Size = New System.Drawing.Size(75, 23)
        Me.CmdTambah.TabIndex = 0
        Me.CmdTambah.Text = "Tambah"
        '
        'QPanel1
        '
        Me.QPanel1.Controls.Add(Me.GroupBox1)
        Me.QPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel1.Location = New System.Drawing.Point(0, 0)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(798, 237)
        Me.QPanel1.TabIndex = 0
        Me.QPanel1.Text = "QPanel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TglDaftar)
        Me.GroupBox1.Controls.Add(Me.PictureMember)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TxtAlamatMember)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtNoTelp)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtNamaMember)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtKodeMember)
        Me.GroupBox1.Location = New System.Drawing.Point(119, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(558, 217)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Member"
        '
        'TglDaftar
        '
        Me.TglDaftar.CustomFormat = "dd/MM/yyyy"
        Me.TglDaftar.Enabled = False
        Me.TglDaftar.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TglDaftar.Location = New System.Drawing.Point(157, 101)
        Me.TglDaftar.Name = "TglDaftar"
        Me.TglDaftar.Size = New System.Drawing.Size(194, 23)
        Me.TglDaftar.TabIndex = 12
        '
        'PictureMember
        '
        Me.PictureMember.BackColor = System.Drawing.Color.White
        Me.PictureMember.Enabled = False
        Me.PictureMember.Location = New System.Drawing.Point(366, 46)
        Me.PictureMember.Name = "PictureMember"
        Me.PictureMember.Size = New System.Drawing.Size(152, 157)
        Me.PictureMember.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureMember.TabIndex = 10
        Me.PictureMember.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(363, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Foto Member"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(40, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kode Member"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(40, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "No Telp Member"
        '
        'TxtAlamatMember
        '
        Me.TxtAlamatMember.Enabled = False
        Me.TxtAlamatMember.Location = New System.Drawing.Point(157, 129)
        Me.TxtAlamatMember.Multiline = True
        Me.TxtAlamatMember.Name = "TxtAlamatMember"
        Me.TxtAlamatMember.Size = New System.Drawing.Size(194, 74)
        Me.TxtAlamatMember.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(40, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Alamat Member"
        '
        'TxtNoTelp
        '
        Me.TxtNoTelp.Enabled = False
        Me.TxtNoTelp.Location = New System.Drawing.Point(157, 75)
        Me.TxtNoTelp.Name = "TxtNoTelp"
        Me.TxtNoTelp.Size = New System.Drawing.Size(194, 23)
        Me.TxtNoTelp.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(40, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Nama Member"
        '
        'TxtNamaMember
        '
        Me.TxtNamaMember.Enabled = False
        Me.TxtNamaMember.Location = New System.Drawing.Point(157, 48)
        Me.TxtNamaMember.Name = "TxtNamaMember"
        Me.TxtNamaMember.Size = New System.Drawing.Size(194, 23)
        Me.TxtNamaMember.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(40, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Tanggal Daftar"
        '
        'TxtKodeMember
        '
        Me.TxtKodeMember.Enabled = False
        Me.TxtKodeMember.Location = New System.Drawing.Point(157, 21)
        Me.TxtKodeMember.Name = "TxtKodeMember"
        Me.TxtKodeMember.Size = New System.Drawing.Size(194, 23)
        Me.TxtKodeMember.TabIndex = 5
        '
        'FormMember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(870, 455)
        Me.Controls.Add(Me.PanelContent)
        Me.Name = "FormMember"
        Me.Text = "Manage Member"
        Me.PanelContent.ResumeLayout(False)
        Me.QPanel2.ResumeLayout(False)
        Me.QPanel2.PerformLayout()
        Me.QPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureMember, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelContent As Qios.DevSuite.Components.QPanel
    Friend WithEvents TabelMember As System.Windows.Forms.ListView
    Friend WithEvents QPanel2 As Qios.DevSuite.Components.QPanel
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents ColumnKodeMember As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnNamaMember As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnNoTelp As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnTglDaftar As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnAlamat As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TglDaftar As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureMember As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtAlamatMember As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtNoTelp As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtNamaMember As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtKodeMember As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents ComboCari As System.Windows.Forms.ComboBox
    Friend WithEvents CmdHapus As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdSimpan As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdTambah As Qios.DevSuite.Components.QButton
End Class
