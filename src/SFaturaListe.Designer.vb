<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SFaturaListe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SFaturaListe))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgsfaturalist = New System.Windows.Forms.DataGridView()
        Me.EKLE = New System.Windows.Forms.Button()
        Me.KAPAT = New System.Windows.Forms.Button()
        Me.Cariİsmi = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FaturaNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Tarih = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Tümü = New System.Windows.Forms.Button()
        Me.YAZDIR = New System.Windows.Forms.Button()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgsfaturalist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgsfaturalist
        '
        Me.dgsfaturalist.AllowUserToAddRows = False
        Me.dgsfaturalist.AllowUserToDeleteRows = False
        Me.dgsfaturalist.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgsfaturalist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgsfaturalist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column7})
        Me.dgsfaturalist.Location = New System.Drawing.Point(4, 23)
        Me.dgsfaturalist.Name = "dgsfaturalist"
        Me.dgsfaturalist.ReadOnly = True
        Me.dgsfaturalist.RowHeadersVisible = False
        Me.dgsfaturalist.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgsfaturalist.Size = New System.Drawing.Size(232, 212)
        Me.dgsfaturalist.TabIndex = 89
        '
        'EKLE
        '
        Me.EKLE.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EKLE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EKLE.Location = New System.Drawing.Point(120, 239)
        Me.EKLE.Name = "EKLE"
        Me.EKLE.Size = New System.Drawing.Size(55, 44)
        Me.EKLE.TabIndex = 93
        Me.EKLE.Text = "EKLE"
        Me.EKLE.UseVisualStyleBackColor = False
        '
        'KAPAT
        '
        Me.KAPAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAPAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KAPAT.Location = New System.Drawing.Point(181, 239)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(55, 44)
        Me.KAPAT.TabIndex = 91
        Me.KAPAT.Text = "KAPAT"
        Me.KAPAT.UseVisualStyleBackColor = False
        '
        'Cariİsmi
        '
        Me.Cariİsmi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Cariİsmi.Location = New System.Drawing.Point(15, 20)
        Me.Cariİsmi.Name = "Cariİsmi"
        Me.Cariİsmi.Size = New System.Drawing.Size(177, 23)
        Me.Cariİsmi.TabIndex = 105
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 17)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "Ünvan:"
        '
        'FaturaNo
        '
        Me.FaturaNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.FaturaNo.Location = New System.Drawing.Point(15, 66)
        Me.FaturaNo.Name = "FaturaNo"
        Me.FaturaNo.Size = New System.Drawing.Size(74, 23)
        Me.FaturaNo.TabIndex = 101
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 17)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "No:"
        '
        'Tarih
        '
        Me.Tarih.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Tarih.Location = New System.Drawing.Point(104, 66)
        Me.Tarih.Name = "Tarih"
        Me.Tarih.Size = New System.Drawing.Size(87, 23)
        Me.Tarih.TabIndex = 99
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(101, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 17)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Tarih:"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Tarih)
        Me.Panel1.Controls.Add(Me.FaturaNo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Cariİsmi)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 66)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(212, 150)
        Me.Panel1.TabIndex = 107
        Me.Panel1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(14, 107)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(177, 25)
        Me.Button1.TabIndex = 107
        Me.Button1.Text = "Bul"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(4, 239)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(41, 44)
        Me.Button2.TabIndex = 108
        Me.Button2.Text = "Bul"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Tümü
        '
        Me.Tümü.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tümü.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tümü.Location = New System.Drawing.Point(51, 239)
        Me.Tümü.Name = "Tümü"
        Me.Tümü.Size = New System.Drawing.Size(50, 44)
        Me.Tümü.TabIndex = 109
        Me.Tümü.Text = "TÜMÜ"
        Me.Tümü.UseVisualStyleBackColor = False
        '
        'YAZDIR
        '
        Me.YAZDIR.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.YAZDIR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YAZDIR.Location = New System.Drawing.Point(181, 0)
        Me.YAZDIR.Name = "YAZDIR"
        Me.YAZDIR.Size = New System.Drawing.Size(55, 21)
        Me.YAZDIR.TabIndex = 110
        Me.YAZDIR.Text = "YAZ"
        Me.YAZDIR.UseVisualStyleBackColor = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DataPropertyName = "BBelgeno"
        Me.Column1.FillWeight = 70.0!
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "No"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 70
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.DataPropertyName = "BTarih"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column2.FillWeight = 70.0!
        Me.Column2.Frozen = True
        Me.Column2.HeaderText = "Tarih"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 70
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column4.DataPropertyName = "Bünvan"
        Me.Column4.FillWeight = 110.0!
        Me.Column4.Frozen = True
        Me.Column4.HeaderText = "Ünvan"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 110
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column7.DataPropertyName = "BYekün"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column7.FillWeight = 70.0!
        Me.Column7.HeaderText = "Yekün"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 70
        '
        'SFaturaListe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 315)
        Me.ControlBox = False
        Me.Controls.Add(Me.YAZDIR)
        Me.Controls.Add(Me.Tümü)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.EKLE)
        Me.Controls.Add(Me.KAPAT)
        Me.Controls.Add(Me.dgsfaturalist)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SFaturaListe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MibeLio.net  "
        CType(Me.dgsfaturalist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgsfaturalist As System.Windows.Forms.DataGridView
    Friend WithEvents EKLE As System.Windows.Forms.Button
    Friend WithEvents KAPAT As System.Windows.Forms.Button
    Friend WithEvents Tarih As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FaturaNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cariİsmi As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Tümü As System.Windows.Forms.Button
    Friend WithEvents YAZDIR As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
