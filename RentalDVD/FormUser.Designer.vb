<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUser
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabelUser = New System.Windows.Forms.ListView()
        Me.ColumnKode = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNamaUser = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnPassword = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHakAkses = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.QPanel2 = New Qios.DevSuite.Components.QPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboCari = New System.Windows.Forms.ComboBox()
        Me.TxtCari = New System.Windows.Forms.TextBox()
        Me.CmdHapus = New Qios.DevSuite.Components.QButton()
        Me.CmdSimpan = New Qios.DevSuite.Components.QButton()
        Me.CmdTambah = New Qios.DevSuite.Components.QButton()
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelHakAkses = New Qios.DevSuite.Components.QPanel()
        Me.OptUser = New System.Windows.Forms.RadioButton()
        Me.OptAdmin = New System.Windows.Forms.RadioButton()
        Me.PictureUser = New System.Windows.Forms.PictureBox()
        Me.TxtPassword = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtKodeUser = New System.Windows.Forms.TextBox()
        Me.TxtNamaUser = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.QPanel2.SuspendLayout()
        Me.QPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelHakAkses.SuspendLayout()
        CType(Me.PictureUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.TabelUser)
        Me.Panel1.Controls.Add(Me.QPanel2)
        Me.Panel1.Controls.Add(Me.QPanel1)
        Me.Panel1.Location = New System.Drawing.Point(60, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(800, 448)
        Me.Panel1.TabIndex = 0
        '
        'TabelUser
        '
        Me.TabelUser.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnKode, Me.ColumnNamaUser, Me.ColumnPassword, Me.ColumnHakAkses})
        Me.TabelUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelUser.FullRowSelect = True
        Me.TabelUser.GridLines = True
        Me.TabelUser.Location = New System.Drawing.Point(0, 216)
        Me.TabelUser.Name = "TabelUser"
        Me.TabelUser.Size = New System.Drawing.Size(800, 232)
        Me.TabelUser.TabIndex = 2
        Me.TabelUser.UseCompatibleStateImageBehavior = False
        Me.TabelUser.View = System.Windows.Forms.View.Details
        '
        'ColumnKode
        '
        Me.ColumnKode.Text = "Kode User"
        Me.ColumnKode.Width = 100
        '
        'ColumnNamaUser
        '
        Me.ColumnNamaUser.Text = "NamaUser"
        Me.ColumnNamaUser.Width = 160
        '
        'ColumnPassword
        '
        Me.ColumnPassword.Text = "Password"
        Me.ColumnPassword.Width = 100
        '
        'ColumnHakAkses
        '
        Me.ColumnHakAkses.Text = "HakAkses"
        Me.ColumnHakAkses.Width = 160
        '
        'QPanel2
        '
        Me.QPanel2.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.QPanel2.Controls.Add(Me.Label4)
        Me.QPanel2.Controls.Add(Me.ComboCari)
        Me.QPanel2.Controls.Add(Me.TxtCari)
        Me.QPanel2.Controls.Add(Me.CmdHapus)
        Me.QPanel2.Controls.Add(Me.CmdSimpan)
        Me.QPanel2.Controls.Add(Me.CmdTambah)
        Me.QPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel2.Location = New System.Drawing.Point(0, 164)
        Me.QPanel2.Name = "QPanel2"
        Me.QPanel2.Size = New System.Drawing.Size(800, 52)
        Me.QPanel2.TabIndex = 1
        Me.QPanel2.Text = "QPanel2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(362, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Cari Member"
        '
        'ComboCari
        '
        Me.ComboCari.FormattingEnabled = True
        Me.ComboCari.Items.AddRange(New Object() {"Kode User", "Nama User"})
        Me.ComboCari.Location = New System.Drawing.Point(444, 15)
        Me.ComboCari.Name = "ComboCari"
        Me.ComboCari.Size = New System.Drawing.Size(121, 23)
        Me.ComboCari.TabIndex = 4
        Me.ComboCari.Text = "Nama User"
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(571, 15)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(137, 23)
        Me.TxtCari.TabIndex = 3
        '
        'CmdHapus
        '
        Me.CmdHapus.Enabled = False
        Me.CmdHapus.Image = Nothing
        Me.CmdHapus.Location = New System.Drawing.Point(252, 15)
        Me.CmdHapus.Name = "CmdHapus"
        Me.CmdHapus.Size = New System.Drawing.Size(75, 23)
        Me.CmdHapus.TabIndex = 2
        Me.CmdHapus.Text = "Hapus"
        '
        'CmdSimpan
        '
        Me.CmdSimpan.Enabled = False
        Me.CmdSimpan.Image = Nothing
        Me.CmdSimpan.Location = New System.Drawing.Point(171, 15)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(75, 23)
        Me.CmdSimpan.TabIndex = 1
        Me.CmdSimpan.Text = "Simpan"
        '
        'CmdTambah
        '
        Me.CmdTambah.Image = Nothing
        Me.CmdTambah.Location = New System.Drawing.Point(90, 15)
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
        Me.QPanel1.Size = New System.Drawing.Size(800, 164)
        Me.QPanel1.TabIndex = 0
        Me.QPanel1.Text = "QPanel1"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.PanelHakAkses)
        Me.GroupBox1.Controls.Add(Me.PictureUser)
        Me.GroupBox1.Controls.Add(Me.TxtPassword)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtKodeUser)
        Me.GroupBox1.Controls.Add(Me.TxtNamaUser)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(90, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(618, 126)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data User"
        '
        'PanelHakAkses
        '
        Me.PanelHakAkses.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.PanelHakAkses.Controls.Add(Me.OptUser)
        Me.PanelHakAkses.Controls.Add(Me.OptAdmin)
        Me.PanelHakAkses.Location = New System.Drawing.Point(321, 28)
        Me.PanelHakAkses.Name = "PanelHakAkses"
        Me.PanelHakAkses.Size = New System.Drawing.Size(154, 81)
        Me.PanelHakAkses.TabIndex = 7
        Me.PanelHakAkses.Text = "QPanel3"
        '
        'OptUser
        '
        Me.OptUser.AutoSize = True
        Me.OptUser.BackColor = System.Drawing.Color.Transparent
        Me.OptUser.Location = New System.Drawing.Point(15, 48)
        Me.OptUser.Name = "OptUser"
        Me.OptUser.Size = New System.Drawing.Size(76, 19)
        Me.OptUser.TabIndex = 1
        Me.OptUser.TabStop = True
        Me.OptUser.Text = "User Only"
        Me.OptUser.UseVisualStyleBackColor = False
        '
        'OptAdmin
        '
        Me.OptAdmin.AutoSize = True
        Me.OptAdmin.BackColor = System.Drawing.Color.Transparent
        Me.OptAdmin.Location = New System.Drawing.Point(15, 11)
        Me.OptAdmin.Name = "OptAdmin"
        Me.OptAdmin.Size = New System.Drawing.Size(98, 19)
        Me.OptAdmin.TabIndex = 0
        Me.OptAdmin.TabStop = True
        Me.OptAdmin.Text = "Administrator"
        Me.OptAdmin.UseVisualStyleBackColor = False
        '
        'PictureUser
        '
        Me.PictureUser.BackColor = System.Drawing.Color.White
        Me.PictureUser.Location = New System.Drawing.Point(481, 28)
        Me.PictureUser.Name = "PictureUser"
        Me.PictureUser.Size = New System.Drawing.Size(100, 81)
        Me.PictureUser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureUser.TabIndex = 6
        Me.PictureUser.TabStop = False
        '
        'TxtPassword
        '
        Me.TxtPassword.Location = New System.Drawing.Point(128, 86)
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TxtPassword.Size = New System.Drawing.Size(186, 23)
        Me.TxtPassword.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kode User"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Password User"
        '
        'TxtKodeUser
        '
        Me.TxtKodeUser.Enabled = False
        Me.TxtKodeUser.Location = New System.Drawing.Point(128, 28)
        Me.TxtKodeUser.Name = "TxtKodeUser"
        Me.TxtKodeUser.Size = New System.Drawing.Size(186, 23)
        Me.TxtKodeUser.TabIndex = 1
        '
        'TxtNamaUser
        '
        Me.TxtNamaUser.Location = New System.Drawing.Point(128, 57)
        Me.TxtNamaUser.Name = "TxtNamaUser"
        Me.TxtNamaUser.Size = New System.Drawing.Size(186, 23)
        Me.TxtNamaUser.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Nama User"
        '
        'FormUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(921, 449)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FormUser"
        Me.Text = "Manage User"
        Me.Panel1.ResumeLayout(False)
        Me.QPanel2.ResumeLayout(False)
        Me.QPanel2.PerformLayout()
        Me.QPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelHakAkses.ResumeLayout(False)
        Me.PanelHakAkses.PerformLayout()
        CType(Me.PictureUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabelUser As System.Windows.Forms.ListView
    Friend WithEvents ColumnKode As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnNamaUser As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnPassword As System.Windows.Forms.ColumnHeader
    Friend WithEvents QPanel2 As Qios.DevSuite.Components.QPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboCari As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents CmdHapus As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdSimpan As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdTambah As Qios.DevSuite.Components.QButton
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PanelHakAkses As Qios.DevSuite.Components.QPanel
    Friend WithEvents OptUser As System.Windows.Forms.RadioButton
    Friend WithEvents OptAdmin As System.Windows.Forms.RadioButton
    Friend WithEvents PictureUser As System.Windows.Forms.PictureBox
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtKodeUser As System.Windows.Forms.TextBox
    Friend WithEvents TxtNamaUser As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHakAkses As System.Windows.Forms.ColumnHeader
End Class
