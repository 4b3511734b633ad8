Partial Class SfaturaDegistir

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SfaturaDegistir))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.BBelgeNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BYıl = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BAy = New System.Windows.Forms.TextBox
        Me.BSaat = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.BAçıklama2 = New System.Windows.Forms.TextBox
        Me.BGün = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.BAçıklama1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label33 = New System.Windows.Forms.Label
        Me.BCariKodu = New System.Windows.Forms.TextBox
        Me.BVadeGün = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.BÜnvan1 = New System.Windows.Forms.TextBox
        Me.BUygulanacakFiyat = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Bünvan2 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.BVergiDairesi = New System.Windows.Forms.TextBox
        Me.BAdres1 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.BAdres2 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Bİlçe = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.BVergiNumarası = New System.Windows.Forms.TextBox
        Me.Bİl = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.BCariKodu_Bul = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.HHSatırNo = New System.Windows.Forms.TextBox
        Me.SİL = New System.Windows.Forms.Button
        Me.HStokKodu = New System.Windows.Forms.TextBox
        Me.EKLE = New System.Windows.Forms.Button
        Me.HTutar = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.HFiyat = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.HStokKodu_Bul = New System.Windows.Forms.Button
        Me.HMiktar = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.HKdvOranı = New System.Windows.Forms.TextBox
        Me.HStokAdı = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.HBirim = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.I = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.IT = New System.Windows.Forms.TextBox
        Me.dg1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label15 = New System.Windows.Forms.Label
        Me.SatırSayısı = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.BToplam = New System.Windows.Forms.TextBox
        Me.KAPAT = New System.Windows.Forms.Button
        Me.ÖNİZLEME = New System.Windows.Forms.Button
        Me.KAYDET = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.İPTALET = New System.Windows.Forms.Button
        Me.BKDV = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.BKdv18 = New System.Windows.Forms.TextBox
        Me.BYekün = New System.Windows.Forms.TextBox
        Me.BKdv8 = New System.Windows.Forms.TextBox
        Me.BKdv1 = New System.Windows.Forms.TextBox
        Me.BNetToplam = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Bİskonto = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.BAçıklama = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.yyekün = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(235, 304)
        Me.TabControl1.TabIndex = 163
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.BBelgeNo)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.BYıl)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.BAy)
        Me.TabPage1.Controls.Add(Me.BSaat)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.BAçıklama2)
        Me.TabPage1.Controls.Add(Me.BGün)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.BAçıklama1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(227, 278)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "BELGE"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'BBelgeNo
        '
        Me.BBelgeNo.BackColor = System.Drawing.SystemColors.Window
        Me.BBelgeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBelgeNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BBelgeNo.Location = New System.Drawing.Point(96, 24)
        Me.BBelgeNo.MaxLength = 10
        Me.BBelgeNo.Name = "BBelgeNo"
        Me.BBelgeNo.Size = New System.Drawing.Size(111, 26)
        Me.BBelgeNo.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 17)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "BelgeNo :"
        '
        'BYıl
        '
        Me.BYıl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BYıl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BYıl.Location = New System.Drawing.Point(158, 56)
        Me.BYıl.MaxLength = 2
        Me.BYıl.Name = "BYıl"
        Me.BYıl.ReadOnly = True
        Me.BYıl.Size = New System.Drawing.Size(49, 26)
        Me.BYıl.TabIndex = 78
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "Saat :"
        '
        'BAy
        '
        Me.BAy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BAy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BAy.Location = New System.Drawing.Point(128, 56)
        Me.BAy.MaxLength = 2
        Me.BAy.Name = "BAy"
        Me.BAy.Size = New System.Drawing.Size(24, 26)
        Me.BAy.TabIndex = 4
        '
        'BSaat
        '
        Me.BSaat.BackColor = System.Drawing.SystemColors.Control
        Me.BSaat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSaat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BSaat.Location = New System.Drawing.Point(96, 88)
        Me.BSaat.MaxLength = 10
        Me.BSaat.Name = "BSaat"
        Me.BSaat.Size = New System.Drawing.Size(75, 26)
        Me.BSaat.TabIndex = 79
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.Location = New System.Drawing.Point(11, 180)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 17)
        Me.Label20.TabIndex = 50
        Me.Label20.Text = "Açıklama2 :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 17)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Tarih :"
        '
        'BAçıklama2
        '
        Me.BAçıklama2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BAçıklama2.Location = New System.Drawing.Point(14, 200)
        Me.BAçıklama2.Name = "BAçıklama2"
        Me.BAçıklama2.Size = New System.Drawing.Size(193, 20)
        Me.BAçıklama2.TabIndex = 29
        '
        'BGün
        '
        Me.BGün.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BGün.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BGün.Location = New System.Drawing.Point(96, 56)
        Me.BGün.MaxLength = 2
        Me.BGün.Name = "BGün"
        Me.BGün.Size = New System.Drawing.Size(24, 26)
        Me.BGün.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(11, 127)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 17)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Açıklama1 :"
        '
        'BAçıklama1
        '
        Me.BAçıklama1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BAçıklama1.Location = New System.Drawing.Point(14, 147)
        Me.BAçıklama1.Name = "BAçıklama1"
        Me.BAçıklama1.Size = New System.Drawing.Size(193, 20)
        Me.BAçıklama1.TabIndex = 28
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.BCariKodu)
        Me.TabPage2.Controls.Add(Me.BVadeGün)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.BÜnvan1)
        Me.TabPage2.Controls.Add(Me.BUygulanacakFiyat)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Bünvan2)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.BVergiDairesi)
        Me.TabPage2.Controls.Add(Me.BAdres1)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.BAdres2)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Bİlçe)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.BVergiNumarası)
        Me.TabPage2.Controls.Add(Me.Bİl)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.BCariKodu_Bul)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(227, 278)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "CARİ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 223)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 13)
        Me.Label33.TabIndex = 83
        Me.Label33.Text = "Vade  :"
        '
        'BCariKodu
        '
        Me.BCariKodu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BCariKodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BCariKodu.Location = New System.Drawing.Point(73, 20)
        Me.BCariKodu.MaxLength = 16
        Me.BCariKodu.Name = "BCariKodu"
        Me.BCariKodu.Size = New System.Drawing.Size(95, 26)
        Me.BCariKodu.TabIndex = 5
        '
        'BVadeGün
        '
        Me.BVadeGün.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BVadeGün.Location = New System.Drawing.Point(44, 220)
        Me.BVadeGün.Name = "BVadeGün"
        Me.BVadeGün.ReadOnly = True
        Me.BVadeGün.Size = New System.Drawing.Size(65, 20)
        Me.BVadeGün.TabIndex = 82
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(113, 225)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 13)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "Fiyat  :"
        '
        'BÜnvan1
        '
        Me.BÜnvan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BÜnvan1.Location = New System.Drawing.Point(58, 64)
        Me.BÜnvan1.MaxLength = 30
        Me.BÜnvan1.Name = "BÜnvan1"
        Me.BÜnvan1.ReadOnly = True
        Me.BÜnvan1.Size = New System.Drawing.Size(164, 20)
        Me.BÜnvan1.TabIndex = 7
        '
        'BUygulanacakFiyat
        '
        Me.BUygulanacakFiyat.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BUygulanacakFiyat.Location = New System.Drawing.Point(151, 222)
        Me.BUygulanacakFiyat.Name = "BUygulanacakFiyat"
        Me.BUygulanacakFiyat.ReadOnly = True
        Me.BUygulanacakFiyat.Size = New System.Drawing.Size(71, 20)
        Me.BUygulanacakFiyat.TabIndex = 76
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 27)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 13)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Cari Kodu :"
        '
        'Bünvan2
        '
        Me.Bünvan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bünvan2.Location = New System.Drawing.Point(58, 90)
        Me.Bünvan2.MaxLength = 30
        Me.Bünvan2.Name = "Bünvan2"
        Me.Bünvan2.ReadOnly = True
        Me.Bünvan2.Size = New System.Drawing.Size(164, 20)
        Me.Bünvan2.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 67)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Ünvan :"
        '
        'BVergiDairesi
        '
        Me.BVergiDairesi.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BVergiDairesi.Location = New System.Drawing.Point(44, 194)
        Me.BVergiDairesi.MaxLength = 15
        Me.BVergiDairesi.Name = "BVergiDairesi"
        Me.BVergiDairesi.ReadOnly = True
        Me.BVergiDairesi.Size = New System.Drawing.Size(65, 20)
        Me.BVergiDairesi.TabIndex = 13
        '
        'BAdres1
        '
        Me.BAdres1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BAdres1.Location = New System.Drawing.Point(58, 116)
        Me.BAdres1.MaxLength = 30
        Me.BAdres1.Name = "BAdres1"
        Me.BAdres1.ReadOnly = True
        Me.BAdres1.Size = New System.Drawing.Size(164, 20)
        Me.BAdres1.TabIndex = 9
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 119)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 13)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = "Adres :"
        '
        'BAdres2
        '
        Me.BAdres2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BAdres2.Location = New System.Drawing.Point(58, 142)
        Me.BAdres2.MaxLength = 30
        Me.BAdres2.Name = "BAdres2"
        Me.BAdres2.ReadOnly = True
        Me.BAdres2.Size = New System.Drawing.Size(164, 20)
        Me.BAdres2.TabIndex = 10
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(111, 199)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 13)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "V.No  :"
        '
        'Bİlçe
        '
        Me.Bİlçe.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bİlçe.Location = New System.Drawing.Point(44, 168)
        Me.Bİlçe.MaxLength = 15
        Me.Bİlçe.Name = "Bİlçe"
        Me.Bİlçe.ReadOnly = True
        Me.Bİlçe.Size = New System.Drawing.Size(65, 20)
        Me.Bİlçe.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 173)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "İlçe  :"
        '
        'BVergiNumarası
        '
        Me.BVergiNumarası.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BVergiNumarası.Location = New System.Drawing.Point(151, 196)
        Me.BVergiNumarası.MaxLength = 15
        Me.BVergiNumarası.Name = "BVergiNumarası"
        Me.BVergiNumarası.ReadOnly = True
        Me.BVergiNumarası.Size = New System.Drawing.Size(71, 20)
        Me.BVergiNumarası.TabIndex = 14
        '
        'Bİl
        '
        Me.Bİl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bİl.Location = New System.Drawing.Point(151, 170)
        Me.Bİl.MaxLength = 15
        Me.Bİl.Name = "Bİl"
        Me.Bİl.ReadOnly = True
        Me.Bİl.Size = New System.Drawing.Size(71, 20)
        Me.Bİl.TabIndex = 12
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(130, 173)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 13)
        Me.Label23.TabIndex = 71
        Me.Label23.Text = "İl  :"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 197)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 66
        Me.Label24.Text = "V.D.  :"
        '
        'BCariKodu_Bul
        '
        Me.BCariKodu_Bul.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BCariKodu_Bul.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BCariKodu_Bul.Location = New System.Drawing.Point(174, 20)
        Me.BCariKodu_Bul.Name = "BCariKodu_Bul"
        Me.BCariKodu_Bul.Size = New System.Drawing.Size(48, 26)
        Me.BCariKodu_Bul.TabIndex = 6
        Me.BCariKodu_Bul.Text = "Seç"
        Me.BCariKodu_Bul.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.HHSatırNo)
        Me.TabPage3.Controls.Add(Me.SİL)
        Me.TabPage3.Controls.Add(Me.HStokKodu)
        Me.TabPage3.Controls.Add(Me.EKLE)
        Me.TabPage3.Controls.Add(Me.HTutar)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.HFiyat)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.HStokKodu_Bul)
        Me.TabPage3.Controls.Add(Me.HMiktar)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.HKdvOranı)
        Me.TabPage3.Controls.Add(Me.HStokAdı)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.HBirim)
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(227, 278)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "STOK"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'HHSatırNo
        '
        Me.HHSatırNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HHSatırNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HHSatırNo.Location = New System.Drawing.Point(184, 193)
        Me.HHSatırNo.MaxLength = 16
        Me.HHSatırNo.Name = "HHSatırNo"
        Me.HHSatırNo.ReadOnly = True
        Me.HHSatırNo.Size = New System.Drawing.Size(28, 26)
        Me.HHSatırNo.TabIndex = 28
        '
        'SİL
        '
        Me.SİL.Location = New System.Drawing.Point(121, 225)
        Me.SİL.Name = "SİL"
        Me.SİL.Size = New System.Drawing.Size(77, 46)
        Me.SİL.TabIndex = 27
        Me.SİL.Text = "SİL"
        Me.SİL.UseVisualStyleBackColor = True
        Me.SİL.Visible = False
        '
        'HStokKodu
        '
        Me.HStokKodu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HStokKodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HStokKodu.Location = New System.Drawing.Point(75, 10)
        Me.HStokKodu.MaxLength = 16
        Me.HStokKodu.Name = "HStokKodu"
        Me.HStokKodu.Size = New System.Drawing.Size(89, 26)
        Me.HStokKodu.TabIndex = 15
        '
        'EKLE
        '
        Me.EKLE.Location = New System.Drawing.Point(21, 225)
        Me.EKLE.Name = "EKLE"
        Me.EKLE.Size = New System.Drawing.Size(83, 46)
        Me.EKLE.TabIndex = 23
        Me.EKLE.Text = "+ EKLE"
        Me.EKLE.UseVisualStyleBackColor = True
        '
        'HTutar
        '
        Me.HTutar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HTutar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HTutar.Location = New System.Drawing.Point(66, 161)
        Me.HTutar.MaxLength = 15
        Me.HTutar.Name = "HTutar"
        Me.HTutar.Size = New System.Drawing.Size(146, 26)
        Me.HTutar.TabIndex = 22
        Me.HTutar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 168)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Tutar :"
        '
        'HFiyat
        '
        Me.HFiyat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HFiyat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HFiyat.Location = New System.Drawing.Point(66, 129)
        Me.HFiyat.MaxLength = 15
        Me.HFiyat.Name = "HFiyat"
        Me.HFiyat.Size = New System.Drawing.Size(146, 26)
        Me.HFiyat.TabIndex = 21
        Me.HFiyat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Fiyat :"
        '
        'HStokKodu_Bul
        '
        Me.HStokKodu_Bul.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HStokKodu_Bul.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HStokKodu_Bul.Location = New System.Drawing.Point(170, 10)
        Me.HStokKodu_Bul.Name = "HStokKodu_Bul"
        Me.HStokKodu_Bul.Size = New System.Drawing.Size(41, 27)
        Me.HStokKodu_Bul.TabIndex = 16
        Me.HStokKodu_Bul.Text = "Seç"
        Me.HStokKodu_Bul.UseVisualStyleBackColor = False
        '
        'HMiktar
        '
        Me.HMiktar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HMiktar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HMiktar.Location = New System.Drawing.Point(66, 97)
        Me.HMiktar.MaxLength = 7
        Me.HMiktar.Name = "HMiktar"
        Me.HMiktar.Size = New System.Drawing.Size(146, 26)
        Me.HMiktar.TabIndex = 20
        Me.HMiktar.Tag = ""
        Me.HMiktar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 13)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Miktar :"
        '
        'HKdvOranı
        '
        Me.HKdvOranı.AllowDrop = True
        Me.HKdvOranı.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HKdvOranı.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HKdvOranı.Location = New System.Drawing.Point(58, 193)
        Me.HKdvOranı.MaxLength = 2
        Me.HKdvOranı.Name = "HKdvOranı"
        Me.HKdvOranı.Size = New System.Drawing.Size(39, 26)
        Me.HKdvOranı.TabIndex = 18
        Me.HKdvOranı.Text = "00"
        Me.HKdvOranı.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HStokAdı
        '
        Me.HStokAdı.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HStokAdı.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HStokAdı.Location = New System.Drawing.Point(19, 65)
        Me.HStokAdı.Name = "HStokAdı"
        Me.HStokAdı.Size = New System.Drawing.Size(193, 26)
        Me.HStokAdı.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 201)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Kdv :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Stok Adı :"
        '
        'HBirim
        '
        Me.HBirim.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HBirim.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HBirim.Location = New System.Drawing.Point(144, 193)
        Me.HBirim.MaxLength = 10
        Me.HBirim.Name = "HBirim"
        Me.HBirim.ReadOnly = True
        Me.HBirim.Size = New System.Drawing.Size(34, 26)
        Me.HBirim.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(103, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Birim :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Stok Kodu :"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.I)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.IT)
        Me.TabPage4.Controls.Add(Me.dg1)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.SatırSayısı)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(227, 278)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "LİSTE"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'I
        '
        Me.I.BackColor = System.Drawing.SystemColors.Window
        Me.I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.I.Location = New System.Drawing.Point(87, 228)
        Me.I.MaxLength = 3
        Me.I.Name = "I"
        Me.I.Size = New System.Drawing.Size(23, 20)
        Me.I.TabIndex = 164
        Me.I.Text = "0"
        Me.I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 231)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 13)
        Me.Label34.TabIndex = 163
        Me.Label34.Text = "İskonto :"
        '
        'IT
        '
        Me.IT.BackColor = System.Drawing.Color.White
        Me.IT.Location = New System.Drawing.Point(116, 228)
        Me.IT.MaxLength = 15
        Me.IT.Name = "IT"
        Me.IT.Size = New System.Drawing.Size(106, 20)
        Me.IT.TabIndex = 162
        Me.IT.Text = "0"
        Me.IT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.dg1.Location = New System.Drawing.Point(3, 6)
        Me.dg1.Name = "dg1"
        Me.dg1.ReadOnly = True
        Me.dg1.RowHeadersVisible = False
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(223, 216)
        Me.dg1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DataPropertyName = "HBelgeNo"
        Me.Column1.Frozen = True
        Me.Column1.HeaderText = "Belge No"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        Me.Column1.Width = 75
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column2.DataPropertyName = "HStokKodu"
        Me.Column2.Frozen = True
        Me.Column2.HeaderText = "Stok Kodu"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Visible = False
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column3.DataPropertyName = "HStokadı"
        Me.Column3.Frozen = True
        Me.Column3.HeaderText = "Stok Adı"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column4.DataPropertyName = "HKDVOranı"
        Me.Column4.Frozen = True
        Me.Column4.HeaderText = "Kdv"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Visible = False
        Me.Column4.Width = 30
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column5.DataPropertyName = "HBirim"
        Me.Column5.Frozen = True
        Me.Column5.HeaderText = "Birim"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        Me.Column5.Width = 40
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column6.DataPropertyName = "HMiktar"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column6.FillWeight = 60.0!
        Me.Column6.Frozen = True
        Me.Column6.HeaderText = "Miktar"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column7.DataPropertyName = "HFiyat"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N4"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column7.FillWeight = 60.0!
        Me.Column7.Frozen = True
        Me.Column7.HeaderText = "Fiyat"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 60
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column8.DataPropertyName = "HTutar"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column8.Frozen = True
        Me.Column8.HeaderText = "Tutar"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Visible = False
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column9.DataPropertyName = "HKdvliTutar"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column9.Frozen = True
        Me.Column9.HeaderText = "Kdvli Tutar"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "HSatırNo"
        Me.Column10.Frozen = True
        Me.Column10.HeaderText = "Satır"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Visible = False
        Me.Column10.Width = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 254)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 13)
        Me.Label15.TabIndex = 140
        Me.Label15.Text = "Satır Sayısı :"
        '
        'SatırSayısı
        '
        Me.SatırSayısı.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SatırSayısı.Location = New System.Drawing.Point(116, 254)
        Me.SatırSayısı.MaxLength = 15
        Me.SatırSayısı.Name = "SatırSayısı"
        Me.SatırSayısı.ReadOnly = True
        Me.SatırSayısı.Size = New System.Drawing.Size(106, 20)
        Me.SatırSayısı.TabIndex = 139
        Me.SatırSayısı.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.BToplam)
        Me.TabPage5.Controls.Add(Me.KAPAT)
        Me.TabPage5.Controls.Add(Me.ÖNİZLEME)
        Me.TabPage5.Controls.Add(Me.KAYDET)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.İPTALET)
        Me.TabPage5.Controls.Add(Me.BKDV)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.BKdv18)
        Me.TabPage5.Controls.Add(Me.BYekün)
        Me.TabPage5.Controls.Add(Me.BKdv8)
        Me.TabPage5.Controls.Add(Me.BKdv1)
        Me.TabPage5.Controls.Add(Me.BNetToplam)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Bİskonto)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.BAçıklama)
        Me.TabPage5.Controls.Add(Me.Label11)
        Me.TabPage5.Controls.Add(Me.yyekün)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(227, 278)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TOPLAM"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'BToplam
        '
        Me.BToplam.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BToplam.Location = New System.Drawing.Point(98, 6)
        Me.BToplam.MaxLength = 15
        Me.BToplam.Name = "BToplam"
        Me.BToplam.ReadOnly = True
        Me.BToplam.Size = New System.Drawing.Size(123, 20)
        Me.BToplam.TabIndex = 24
        Me.BToplam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KAPAT
        '
        Me.KAPAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAPAT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KAPAT.Location = New System.Drawing.Point(170, 224)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(53, 40)
        Me.KAPAT.TabIndex = 91
        Me.KAPAT.Text = " KAPAT"
        Me.KAPAT.UseVisualStyleBackColor = False
        '
        'ÖNİZLEME
        '
        Me.ÖNİZLEME.BackColor = System.Drawing.Color.Lime
        Me.ÖNİZLEME.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ÖNİZLEME.Location = New System.Drawing.Point(61, 224)
        Me.ÖNİZLEME.Name = "ÖNİZLEME"
        Me.ÖNİZLEME.Size = New System.Drawing.Size(53, 40)
        Me.ÖNİZLEME.TabIndex = 111
        Me.ÖNİZLEME.Text = "YAZ"
        Me.ÖNİZLEME.UseVisualStyleBackColor = False
        '
        'KAYDET
        '
        Me.KAYDET.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAYDET.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KAYDET.Location = New System.Drawing.Point(115, 224)
        Me.KAYDET.Name = "KAYDET"
        Me.KAYDET.Size = New System.Drawing.Size(53, 40)
        Me.KAYDET.TabIndex = 73
        Me.KAYDET.Text = "KAYIT"
        Me.KAYDET.UseVisualStyleBackColor = False
        Me.KAYDET.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(10, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Toplam :"
        '
        'İPTALET
        '
        Me.İPTALET.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.İPTALET.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.İPTALET.Location = New System.Drawing.Point(6, 224)
        Me.İPTALET.Name = "İPTALET"
        Me.İPTALET.Size = New System.Drawing.Size(53, 40)
        Me.İPTALET.TabIndex = 74
        Me.İPTALET.Text = " İPTAL"
        Me.İPTALET.UseVisualStyleBackColor = False
        '
        'BKDV
        '
        Me.BKDV.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKDV.Location = New System.Drawing.Point(98, 75)
        Me.BKDV.MaxLength = 15
        Me.BKDV.Name = "BKDV"
        Me.BKDV.ReadOnly = True
        Me.BKDV.Size = New System.Drawing.Size(123, 20)
        Me.BKDV.TabIndex = 25
        Me.BKDV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 78)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "KDV  :"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 104)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 13)
        Me.Label32.TabIndex = 158
        Me.Label32.Text = "KDV Ayrıntı :"
        '
        'BKdv18
        '
        Me.BKdv18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKdv18.Location = New System.Drawing.Point(184, 101)
        Me.BKdv18.MaxLength = 15
        Me.BKdv18.Name = "BKdv18"
        Me.BKdv18.ReadOnly = True
        Me.BKdv18.Size = New System.Drawing.Size(37, 20)
        Me.BKdv18.TabIndex = 157
        Me.BKdv18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BYekün
        '
        Me.BYekün.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BYekün.Location = New System.Drawing.Point(98, 127)
        Me.BYekün.MaxLength = 15
        Me.BYekün.Name = "BYekün"
        Me.BYekün.ReadOnly = True
        Me.BYekün.Size = New System.Drawing.Size(123, 20)
        Me.BYekün.TabIndex = 26
        Me.BYekün.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BKdv8
        '
        Me.BKdv8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKdv8.Location = New System.Drawing.Point(141, 101)
        Me.BKdv8.MaxLength = 15
        Me.BKdv8.Name = "BKdv8"
        Me.BKdv8.ReadOnly = True
        Me.BKdv8.Size = New System.Drawing.Size(37, 20)
        Me.BKdv8.TabIndex = 156
        Me.BKdv8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BKdv1
        '
        Me.BKdv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKdv1.Location = New System.Drawing.Point(98, 101)
        Me.BKdv1.MaxLength = 15
        Me.BKdv1.Name = "BKdv1"
        Me.BKdv1.ReadOnly = True
        Me.BKdv1.Size = New System.Drawing.Size(37, 20)
        Me.BKdv1.TabIndex = 155
        Me.BKdv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BNetToplam
        '
        Me.BNetToplam.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BNetToplam.Location = New System.Drawing.Point(98, 52)
        Me.BNetToplam.MaxLength = 15
        Me.BNetToplam.Name = "BNetToplam"
        Me.BNetToplam.ReadOnly = True
        Me.BNetToplam.Size = New System.Drawing.Size(123, 20)
        Me.BNetToplam.TabIndex = 143
        Me.BNetToplam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 55)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 13)
        Me.Label29.TabIndex = 144
        Me.Label29.Text = "Net Toplam :"
        '
        'Bİskonto
        '
        Me.Bİskonto.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bİskonto.Location = New System.Drawing.Point(98, 29)
        Me.Bİskonto.MaxLength = 15
        Me.Bİskonto.Name = "Bİskonto"
        Me.Bİskonto.ReadOnly = True
        Me.Bİskonto.Size = New System.Drawing.Size(123, 20)
        Me.Bİskonto.TabIndex = 145
        Me.Bİskonto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 146
        Me.Label10.Text = "İskonto :"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 130)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "Yekün :"
        '
        'BAçıklama
        '
        Me.BAçıklama.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BAçıklama.Location = New System.Drawing.Point(6, 172)
        Me.BAçıklama.Name = "BAçıklama"
        Me.BAçıklama.ReadOnly = True
        Me.BAçıklama.Size = New System.Drawing.Size(215, 20)
        Me.BAçıklama.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(11, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 32
        Me.Label11.Text = "Not / Yekün :"
        '
        'yyekün
        '
        Me.yyekün.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.yyekün.Location = New System.Drawing.Point(7, 198)
        Me.yyekün.Name = "yyekün"
        Me.yyekün.ReadOnly = True
        Me.yyekün.Size = New System.Drawing.Size(214, 20)
        Me.yyekün.TabIndex = 138
        '
        'SfaturaDegistir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Name = "SfaturaDegistir"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Satış Faturası Değiştirme"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
