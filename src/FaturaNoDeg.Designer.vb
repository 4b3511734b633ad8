<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FaturaNoDeg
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
        Me.KAPAT = New System.Windows.Forms.Button
        Me.Yeni = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Eski = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.İşlemTipi = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.DEĞİŞTİR = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'KAPAT
        '
        Me.KAPAT.Location = New System.Drawing.Point(211, 171)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(101, 23)
        Me.KAPAT.TabIndex = 11
        Me.KAPAT.Text = "KAPAT"
        Me.KAPAT.UseVisualStyleBackColor = True
        '
        'Yeni
        '
        Me.Yeni.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yeni.Location = New System.Drawing.Point(177, 92)
        Me.Yeni.Name = "Yeni"
        Me.Yeni.Size = New System.Drawing.Size(120, 23)
        Me.Yeni.TabIndex = 129
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(23, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 17)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "Yeni Fatura No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 17)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "Eski Fatura No"
        '
        'Eski
        '
        Me.Eski.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Eski.Location = New System.Drawing.Point(177, 63)
        Me.Eski.Name = "Eski"
        Me.Eski.Size = New System.Drawing.Size(120, 23)
        Me.Eski.TabIndex = 126
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(85, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 20)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "Fatura No Düzeltme"
        '
        'İşlemTipi
        '
        Me.İşlemTipi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.İşlemTipi.Location = New System.Drawing.Point(177, 121)
        Me.İşlemTipi.Name = "İşlemTipi"
        Me.İşlemTipi.ReadOnly = True
        Me.İşlemTipi.Size = New System.Drawing.Size(120, 23)
        Me.İşlemTipi.TabIndex = 134
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 17)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "İşlemTipi"
        '
        'DEĞİŞTİR
        '
        Me.DEĞİŞTİR.Location = New System.Drawing.Point(104, 171)
        Me.DEĞİŞTİR.Name = "DEĞİŞTİR"
        Me.DEĞİŞTİR.Size = New System.Drawing.Size(101, 23)
        Me.DEĞİŞTİR.TabIndex = 135
        Me.DEĞİŞTİR.Text = "DEĞİŞTİR"
        Me.DEĞİŞTİR.UseVisualStyleBackColor = True
        '
        'FaturaNoDeg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 205)
        Me.ControlBox = False
        Me.Controls.Add(Me.DEĞİŞTİR)
        Me.Controls.Add(Me.İşlemTipi)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Yeni)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Eski)
        Me.Controls.Add(Me.KAPAT)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Name = "FaturaNoDeg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MibeLio.net  "
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KAPAT As System.Windows.Forms.Button
    Friend WithEvents Yeni As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Eski As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents İşlemTipi As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DEĞİŞTİR As System.Windows.Forms.Button
End Class
