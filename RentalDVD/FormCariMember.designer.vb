<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCariMember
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
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.ComboCari = New System.Windows.Forms.ComboBox()
        Me.TxtCari = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabelMember = New System.Windows.Forms.ListView()
        Me.ColumnKodeMember = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNamaMember = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnAlamat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.QPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.VerticalGradient
        Me.QPanel1.Controls.Add(Me.ComboCari)
        Me.QPanel1.Controls.Add(Me.TxtCari)
        Me.QPanel1.Controls.Add(Me.Label1)
        Me.QPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel1.Location = New System.Drawing.Point(0, 0)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(504, 52)
        Me.QPanel1.TabIndex = 0
        Me.QPanel1.Text = "QPanel1"
        '
        'ComboCari
        '
        Me.ComboCari.FormattingEnabled = True
        Me.ComboCari.Items.AddRange(New Object() {"Kode Member", "Nama Member"})
        Me.ComboCari.Location = New System.Drawing.Point(172, 14)
        Me.ComboCari.Name = "ComboCari"
        Me.ComboCari.Size = New System.Drawing.Size(121, 23)
        Me.ComboCari.TabIndex = 2
        Me.ComboCari.Text = "Kode Member"
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(299, 14)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(184, 23)
        Me.TxtCari.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cari Member Berdasarkan"
        '
        'TabelMember
        '
        Me.TabelMember.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnKodeMember, Me.ColumnNamaMember, Me.ColumnAlamat})
        Me.TabelMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelMember.FullRowSelect = True
        Me.TabelMember.GridLines = True
        Me.TabelMember.Location = New System.Drawing.Point(0, 52)
        Me.TabelMember.Name = "TabelMember"
        Me.TabelMember.Size = New System.Drawing.Size(504, 140)
        Me.TabelMember.TabIndex = 1
        Me.TabelMember.UseCompatibleStateImageBehavior = False
        Me.TabelMember.View = System.Windows.Forms.View.Details
        '
        'ColumnKodeMember
        '
        Me.ColumnKodeMember.Text = "Kode Member"
        Me.ColumnKodeMember.Width = 100
        '
        'ColumnNamaMember
        '
        Me.ColumnNamaMember.Text = "Nama Member"
        Me.ColumnNamaMember.Width = 180
        '
        'ColumnAlamat
        '
        Me.ColumnAlamat.Text = "Alamat"
        Me.ColumnAlamat.Width = 200
        '
        'FormCariMember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 192)
        Me.Controls.Add(Me.TabelMember)
        Me.Controls.Add(Me.QPanel1)
        Me.Name = "FormCariMember"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents ComboCari As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabelMember As System.Windows.Forms.ListView
    Friend WithEvents ColumnKodeMember As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnNamaMember As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnAlamat As System.Windows.Forms.ColumnHeader
End Class
