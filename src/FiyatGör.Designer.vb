<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FiyatGör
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
        Me.Barkodu = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.bstokkodu = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.bstokadı = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.bbirim = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.BFiyat1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.BFiyat2 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.BFiyat3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.BFiyat4 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.BFiyat5 = New System.Windows.Forms.TextBox
        Me.KAPAT = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Barkod / Kod:"
        '
        'Barkodu
        '
        Me.Barkodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Barkodu.Location = New System.Drawing.Point(12, 32)
        Me.Barkodu.Name = "Barkodu"
        Me.Barkodu.Size = New System.Drawing.Size(216, 23)
        Me.Barkodu.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Kodu:"
        '
        'bstokkodu
        '
        Me.bstokkodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.bstokkodu.ReadOnly = True
        Me.bstokkodu.Location = New System.Drawing.Point(80, 64)
        Me.bstokkodu.Name = "bstokkodu"
        Me.bstokkodu.Size = New System.Drawing.Size(148, 23)
        Me.bstokkodu.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Adı:"
        '
        'bstokadı
        '
        Me.bstokadı.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.bstokadı.ReadOnly = True
        Me.bstokadı.Location = New System.Drawing.Point(80, 90)
        Me.bstokadı.Name = "bstokadı"
        Me.bstokadı.Size = New System.Drawing.Size(148, 23)
        Me.bstokadı.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Birim:"
        '
        'bbirim
        '
        Me.bbirim.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.bbirim.ReadOnly = True
        Me.bbirim.Location = New System.Drawing.Point(80, 116)
        Me.bbirim.Name = "bbirim"
        Me.bbirim.Size = New System.Drawing.Size(148, 23)
        Me.bbirim.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 17)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Fiyat 1:"
        '
        'BFiyat1
        '
        Me.BFiyat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BFiyat1.ReadOnly = True
        Me.BFiyat1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BFiyat1.Location = New System.Drawing.Point(80, 142)
        Me.BFiyat1.Name = "BFiyat1"
        Me.BFiyat1.Size = New System.Drawing.Size(148, 23)
        Me.BFiyat1.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 171)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Fiyat 2:"
        '
        'BFiyat2
        '
        Me.BFiyat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BFiyat2.ReadOnly = True
        Me.BFiyat2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BFiyat2.Location = New System.Drawing.Point(80, 168)
        Me.BFiyat2.Name = "BFiyat2"
        Me.BFiyat2.Size = New System.Drawing.Size(148, 23)
        Me.BFiyat2.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 197)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 17)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Fiyat 3:"
        '
        'BFiyat3
        '
        Me.BFiyat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BFiyat3.ReadOnly = True
        Me.BFiyat3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BFiyat3.Location = New System.Drawing.Point(80, 194)
        Me.BFiyat3.Name = "BFiyat3"
        Me.BFiyat3.Size = New System.Drawing.Size(148, 23)
        Me.BFiyat3.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 223)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 17)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Fiyat 4:"
        '
        'BFiyat4
        '
        Me.BFiyat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BFiyat4.ReadOnly = True
        Me.BFiyat4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BFiyat4.Location = New System.Drawing.Point(80, 220)
        Me.BFiyat4.Name = "BFiyat4"
        Me.BFiyat4.Size = New System.Drawing.Size(148, 23)
        Me.BFiyat4.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 249)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 17)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Fiyat 5:"
        '
        'BFiyat5
        '
        Me.BFiyat5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BFiyat5.ReadOnly = True
        Me.BFiyat5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.BFiyat5.Location = New System.Drawing.Point(80, 246)
        Me.BFiyat5.Name = "BFiyat5"
        Me.BFiyat5.Size = New System.Drawing.Size(148, 23)
        Me.BFiyat5.TabIndex = 25
        '
        'KAPAT
        '
        Me.KAPAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAPAT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KAPAT.Location = New System.Drawing.Point(170, 272)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(58, 40)
        Me.KAPAT.TabIndex = 30
        Me.KAPAT.Text = "KAPAT"
        Me.KAPAT.UseVisualStyleBackColor = True
        '
        'FiyatGör
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 315)
        Me.ControlBox = False
        Me.Controls.Add(Me.KAPAT)
        Me.Controls.Add(Me.BFiyat5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.BFiyat4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.BFiyat3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BFiyat2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BFiyat1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.bbirim)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.bstokadı)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.bstokkodu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Barkodu)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Name = "FiyatGör"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Fiyat Gör"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Barkodu As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bstokkodu As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bstokadı As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bbirim As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BFiyat1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BFiyat2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BFiyat3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BFiyat4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents BFiyat5 As System.Windows.Forms.TextBox
    Friend WithEvents KAPAT As System.Windows.Forms.Button
End Class
