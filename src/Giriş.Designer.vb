<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Giriş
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.user = New System.Windows.Forms.TextBox
        Me.FaturaListesi = New System.Windows.Forms.Button
        Me.Guncelleme = New System.Windows.Forms.Button
        Me.FaturaNoDuzeltme = New System.Windows.Forms.Button
        Me.Parametreler = New System.Windows.Forms.Button
        Me.FiyatSorgu = New System.Windows.Forms.Button
        Me.CIKIS = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kullanıcı:"
        '
        'user
        '
        Me.user.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.user.Location = New System.Drawing.Point(12, 32)
        Me.user.Name = "user"
        Me.user.Size = New System.Drawing.Size(216, 23)
        Me.user.TabIndex = 1
        '
        'FaturaListesi
        '
        Me.FaturaListesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FaturaListesi.Location = New System.Drawing.Point(12, 64)
        Me.FaturaListesi.Name = "FaturaListesi"
        Me.FaturaListesi.Size = New System.Drawing.Size(216, 30)
        Me.FaturaListesi.TabIndex = 2
        Me.FaturaListesi.Text = "Satış Faturaları"
        Me.FaturaListesi.UseVisualStyleBackColor = True
        '
        'Guncelleme
        '
        Me.Guncelleme.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Guncelleme.Location = New System.Drawing.Point(12, 100)
        Me.Guncelleme.Name = "Guncelleme"
        Me.Guncelleme.Size = New System.Drawing.Size(216, 30)
        Me.Guncelleme.TabIndex = 3
        Me.Guncelleme.Text = "Güncelleme"
        Me.Guncelleme.UseVisualStyleBackColor = True
        '
        'FaturaNoDuzeltme
        '
        Me.FaturaNoDuzeltme.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FaturaNoDuzeltme.Location = New System.Drawing.Point(12, 136)
        Me.FaturaNoDuzeltme.Name = "FaturaNoDuzeltme"
        Me.FaturaNoDuzeltme.Size = New System.Drawing.Size(216, 30)
        Me.FaturaNoDuzeltme.TabIndex = 4
        Me.FaturaNoDuzeltme.Text = "Fatura No Düzeltme"
        Me.FaturaNoDuzeltme.UseVisualStyleBackColor = True
        '
        'Parametreler
        '
        Me.Parametreler.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Parametreler.Location = New System.Drawing.Point(12, 172)
        Me.Parametreler.Name = "Parametreler"
        Me.Parametreler.Size = New System.Drawing.Size(216, 30)
        Me.Parametreler.TabIndex = 5
        Me.Parametreler.Text = "Firma Parametreleri"
        Me.Parametreler.UseVisualStyleBackColor = True
        '
        'FiyatSorgu
        '
        Me.FiyatSorgu.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FiyatSorgu.Location = New System.Drawing.Point(12, 208)
        Me.FiyatSorgu.Name = "FiyatSorgu"
        Me.FiyatSorgu.Size = New System.Drawing.Size(216, 30)
        Me.FiyatSorgu.TabIndex = 6
        Me.FiyatSorgu.Text = "Fiyat Gör"
        Me.FiyatSorgu.UseVisualStyleBackColor = True
        '
        'CIKIS
        '
        Me.CIKIS.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CIKIS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CIKIS.Location = New System.Drawing.Point(170, 262)
        Me.CIKIS.Name = "CIKIS"
        Me.CIKIS.Size = New System.Drawing.Size(58, 40)
        Me.CIKIS.TabIndex = 7
        Me.CIKIS.Text = "ÇIKIŞ"
        Me.CIKIS.UseVisualStyleBackColor = True
        '
        'Giriş
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 315)
        Me.ControlBox = False
        Me.Controls.Add(Me.CIKIS)
        Me.Controls.Add(Me.FiyatSorgu)
        Me.Controls.Add(Me.Parametreler)
        Me.Controls.Add(Me.FaturaNoDuzeltme)
        Me.Controls.Add(Me.Guncelleme)
        Me.Controls.Add(Me.FaturaListesi)
        Me.Controls.Add(Me.user)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Name = "Giriş"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MOBIL"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents user As System.Windows.Forms.TextBox
    Friend WithEvents FaturaListesi As System.Windows.Forms.Button
    Friend WithEvents Guncelleme As System.Windows.Forms.Button
    Friend WithEvents FaturaNoDuzeltme As System.Windows.Forms.Button
    Friend WithEvents Parametreler As System.Windows.Forms.Button
    Friend WithEvents FiyatSorgu As System.Windows.Forms.Button
    Friend WithEvents CIKIS As System.Windows.Forms.Button
End Class
