<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCariFilm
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
        Me.TabelFilm = New System.Windows.Forms.ListView()
        Me.ColumnKodeFilm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNamaFilm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnKategori = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.QPanel1 = New Qios.DevSuite.Components.QPanel()
        Me.ComboCari = New System.Windows.Forms.ComboBox()
        Me.TxtCari = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.QPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabelFilm
        '
        Me.TabelFilm.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnKodeFilm, Me.ColumnNamaFilm, Me.ColumnKategori})
        Me.TabelFilm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabelFilm.FullRowSelect = True
        Me.TabelFilm.GridLines = True
        Me.TabelFilm.Location = New System.Drawing.Point(0, 52)
        Me.TabelFilm.Name = "TabelFilm"
        Me.TabelFilm.Size = New System.Drawing.Size(504, 140)
        Me.TabelFilm.TabIndex = 3
        Me.TabelFilm.UseCompatibleStateImageBehavior = False
        Me.TabelFilm.View = System.Windows.Forms.View.Details
        '
        'ColumnKodeFilm
        '
        Me.ColumnKodeFilm.Text = "Kode Film"
        Me.ColumnKodeFilm.Width = 100
        '
        'ColumnNamaFilm
        '
        Me.ColumnNamaFilm.Text = "Judul Film"
        Me.ColumnNamaFilm.Width = 180
        '
        'ColumnKategori
        '
        Me.ColumnKategori.Text = "Kategori Film"
        Me.ColumnKategori.Width = 160
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.QPanel1.Controls.Add(Me.ComboCari)
        Me.QPanel1.Controls.Add(Me.TxtCari)
        Me.QPanel1.Controls.Add(Me.Label1)
        Me.QPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.QPanel1.Location = New System.Drawing.Point(0, 0)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(504, 52)
        Me.QPanel1.TabIndex = 2
        Me.QPanel1.Text = "QPanel1"
        '
        'ComboCari
        '
        Me.ComboCari.FormattingEnabled = True
        Me.ComboCari.Items.AddRange(New Object() {"Kode Film", "Judul Film"})
        Me.ComboCari.Location = New System.Drawing.Point(140, 14)
        Me.ComboCari.Name = "ComboCari"
        Me.ComboCari.Size = New System.Drawing.Size(121, 23)
        Me.ComboCari.TabIndex = 2
        Me.ComboCari.Text = "Kode Film"
        '
        'TxtCari
        '
        Me.TxtCari.Location = New System.Drawing.Point(267, 14)
        Me.TxtCari.Name = "TxtCari"
        Me.TxtCari.Size = New System.Drawing.Size(212, 23)
        Me.TxtCari.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Cari Film Berdasarkan"
        '
        'FormCariFilm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 192)
        Me.Controls.Add(Me.TabelFilm)
        Me.Controls.Add(Me.QPanel1)
        Me.Name = "FormCariFilm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabelFilm As System.Windows.Forms.ListView
    Friend WithEvents ColumnKodeFilm As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnNamaFilm As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnKategori As System.Windows.Forms.ColumnHeader
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents ComboCari As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCari As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
