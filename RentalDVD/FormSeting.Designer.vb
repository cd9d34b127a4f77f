<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSeting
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtLokasiDatabase = New System.Windows.Forms.TextBox()
        Me.CmdPilihDatabase = New Qios.DevSuite.Components.QButton()
        Me.CmdDefaultDatabase = New Qios.DevSuite.Components.QButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtDenda = New System.Windows.Forms.TextBox()
        Me.CmdSimpan = New Qios.DevSuite.Components.QButton()
        Me.QPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'QPanel1
        '
        Me.QPanel1.Appearance.BackgroundStyle = Qios.DevSuite.Components.QColorStyle.Solid
        Me.QPanel1.Controls.Add(Me.Label1)
        Me.QPanel1.Controls.Add(Me.TxtLokasiDatabase)
        Me.QPanel1.Controls.Add(Me.CmdPilihDatabase)
        Me.QPanel1.Controls.Add(Me.CmdDefaultDatabase)
        Me.QPanel1.Controls.Add(Me.Label2)
        Me.QPanel1.Controls.Add(Me.TxtDenda)
        Me.QPanel1.Controls.Add(Me.CmdSimpan)
        Me.QPanel1.Location = New System.Drawing.Point(12, 12)
        Me.QPanel1.Name = "QPanel1"
        Me.QPanel1.Size = New System.Drawing.Size(560, 130)
        Me.QPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Lokasi Database"
        '
        'TxtLokasiDatabase
        '
        Me.TxtLokasiDatabase.Location = New System.Drawing.Point(130, 15)
        Me.TxtLokasiDatabase.Name = "TxtLokasiDatabase"
        Me.TxtLokasiDatabase.ReadOnly = True
        Me.TxtLokasiDatabase.Size = New System.Drawing.Size(240, 23)
        Me.TxtLokasiDatabase.TabIndex = 1
        '
        'CmdPilihDatabase
        '
        Me.CmdPilihDatabase.Location = New System.Drawing.Point(376, 14)
        Me.CmdPilihDatabase.Name = "CmdPilihDatabase"
        Me.CmdPilihDatabase.Size = New System.Drawing.Size(50, 25)
        Me.CmdPilihDatabase.TabIndex = 2
        Me.CmdPilihDatabase.Text = "..."
        '
        'CmdDefaultDatabase
        '
        Me.CmdDefaultDatabase.Location = New System.Drawing.Point(432, 14)
        Me.CmdDefaultDatabase.Name = "CmdDefaultDatabase"
        Me.CmdDefaultDatabase.Size = New System.Drawing.Size(115, 25)
        Me.CmdDefaultDatabase.TabIndex = 3
        Me.CmdDefaultDatabase.Text = "Default Database"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(12, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Denda / Hari"
        '
        'TxtDenda
        '
        Me.TxtDenda.Location = New System.Drawing.Point(130, 50)
        Me.TxtDenda.Name = "TxtDenda"
        Me.TxtDenda.Size = New System.Drawing.Size(120, 23)
        Me.TxtDenda.TabIndex = 4
        '
        'CmdSimpan
        '
        Me.CmdSimpan.Location = New System.Drawing.Point(130, 88)
        Me.CmdSimpan.Name = "CmdSimpan"
        Me.CmdSimpan.Size = New System.Drawing.Size(75, 25)
        Me.CmdSimpan.TabIndex = 5
        Me.CmdSimpan.Text = "Simpan"
        '
        'FormSeting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 155)
        Me.Controls.Add(Me.QPanel1)
        Me.Name = "FormSeting"
        Me.ShowIcon = False
        Me.Text = "Pengaturan"
        Me.QPanel1.ResumeLayout(False)
        Me.QPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents QPanel1 As Qios.DevSuite.Components.QPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtLokasiDatabase As System.Windows.Forms.TextBox
    Friend WithEvents CmdPilihDatabase As Qios.DevSuite.Components.QButton
    Friend WithEvents CmdDefaultDatabase As Qios.DevSuite.Components.QButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtDenda As System.Windows.Forms.TextBox
    Friend WithEvents CmdSimpan As Qios.DevSuite.Components.QButton
End Class
