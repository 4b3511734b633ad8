<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Guncelle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Stokgun = New System.Windows.Forms.Button
        Me.KAPAT = New System.Windows.Forms.Button
        Me.CariGun = New System.Windows.Forms.Button
        Me.BelgenoGun = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Stokgun
        '
        Me.Stokgun.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Stokgun.Location = New System.Drawing.Point(12, 64)
        Me.Stokgun.Name = "Stokgun"
        Me.Stokgun.Size = New System.Drawing.Size(216, 30)
        Me.Stokgun.TabIndex = 35
        Me.Stokgun.Text = "Stok Güncelleme"
        Me.Stokgun.UseVisualStyleBackColor = True
        '
        'KAPAT
        '
        Me.KAPAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAPAT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KAPAT.Location = New System.Drawing.Point(170, 229)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(53, 40)
        Me.KAPAT.TabIndex = 92
        Me.KAPAT.Text = " KAPAT"
        Me.KAPAT.UseVisualStyleBackColor = False
        '
        'CariGun
        '
        Me.CariGun.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CariGun.Location = New System.Drawing.Point(12, 100)
        Me.CariGun.Name = "CariGun"
        Me.CariGun.Size = New System.Drawing.Size(216, 30)
        Me.CariGun.TabIndex = 93
        Me.CariGun.Text = "Cari Güncelleme"
        Me.CariGun.UseVisualStyleBackColor = True
        '
        'BelgenoGun
        '
        Me.BelgenoGun.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BelgenoGun.Location = New System.Drawing.Point(12, 136)
        Me.BelgenoGun.Name = "BelgenoGun"
        Me.BelgenoGun.Size = New System.Drawing.Size(216, 30)
        Me.BelgenoGun.TabIndex = 94
        Me.BelgenoGun.Text = "Belge No Güncelleme"
        Me.BelgenoGun.UseVisualStyleBackColor = True
        '
        'Guncelle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(235, 281)
        Me.ControlBox = False
        Me.Controls.Add(Me.BelgenoGun)
        Me.Controls.Add(Me.CariGun)
        Me.Controls.Add(Me.KAPAT)
        Me.Controls.Add(Me.Stokgun)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Guncelle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Guncelle"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Stokgun As System.Windows.Forms.Button
    Friend WithEvents KAPAT As System.Windows.Forms.Button
    Friend WithEvents CariGun As System.Windows.Forms.Button
    Friend WithEvents BelgenoGun As System.Windows.Forms.Button
End Class
