Partial Class SfaturaEkle

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SfaturaEkle))
        Me.dg1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EKLE = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.HStokKodu = New System.Windows.Forms.TextBox
        Me.HStokAdı = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.HKdvOranı = New System.Windows.Forms.TextBox
        Me.HBirim = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.HMiktar = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.HFiyat = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.HTutar = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BBelgeNo = New System.Windows.Forms.TextBox
        Me.BAçıklama = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.BGün = New System.Windows.Forms.TextBox
        Me.BAy = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.BToplam = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.BKDV = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.BYekün = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.BAçıklama1 = New System.Windows.Forms.TextBox
        Me.BAçıklama2 = New System.Windows.Forms.TextBox
        Me.HStokKodu_Bul = New System.Windows.Forms.Button
        Me.AnamenüToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BVergiNumarası = New System.Windows.Forms.TextBox
        Me.BVergiDairesi = New System.Windows.Forms.TextBox
        Me.Bİl = New System.Windows.Forms.TextBox
        Me.Bİlçe = New System.Windows.Forms.TextBox
        Me.KAYDET = New System.Windows.Forms.Button
        Me.İPTALET = New System.Windows.Forms.Button
        Me.KAPAT = New System.Windows.Forms.Button
        Me.SİL = New System.Windows.Forms.Button
        Me.BVadeGün = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BSaat = New System.Windows.Forms.TextBox
        Me.BYıl = New System.Windows.Forms.TextBox
        Me.ÖNİZLEME = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.yyekün = New System.Windows.Forms.TextBox
        Me.SatırSayısı = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.BNetToplam = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Bİskonto = New System.Windows.Forms.TextBox
        Me.BKdv1 = New System.Windows.Forms.TextBox
        Me.BKdv8 = New System.Windows.Forms.TextBox
        Me.BKdv18 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.BYeniBelgeNo = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TXT_YAP = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.BCariKodu = New System.Windows.Forms.TextBox
        Me.BCariKodu_Bul = New System.Windows.Forms.Button
        Me.BÜnvan1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Bünvan2 = New System.Windows.Forms.TextBox
        Me.BAdres1 = New System.Windows.Forms.TextBox
        Me.BAdres2 = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.MiktarDeg = New System.Windows.Forms.CheckBox
        Me.klavye_stok = New System.Windows.Forms.Panel
        Me.Klavye_Stok_Not1 = New System.Windows.Forms.Label
        Me.K13 = New System.Windows.Forms.Button
        Me.Klavye_Veri1 = New System.Windows.Forms.TextBox
        Me.K10 = New System.Windows.Forms.Button
        Me.K11 = New System.Windows.Forms.Button
        Me.K12 = New System.Windows.Forms.Button
        Me.K9 = New System.Windows.Forms.Button
        Me.K8 = New System.Windows.Forms.Button
        Me.K7 = New System.Windows.Forms.Button
        Me.K6 = New System.Windows.Forms.Button
        Me.K5 = New System.Windows.Forms.Button
        Me.K4 = New System.Windows.Forms.Button
        Me.K3 = New System.Windows.Forms.Button
        Me.K2 = New System.Windows.Forms.Button
        Me.K1 = New System.Windows.Forms.Button
        Me.FiyatDeg = New System.Windows.Forms.CheckBox
        Me.TEMIZLESATIR = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Stok = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.BUygulanacakFiyat = New System.Windows.Forms.TextBox
        Me.HHSatırNo = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.İskontoDeg = New System.Windows.Forms.CheckBox
        Me.klavye_isk = New System.Windows.Forms.Panel
        Me.Klavye_isk_Not1 = New System.Windows.Forms.Label
        Me.KK10 = New System.Windows.Forms.Button
        Me.klavye_isk_veri1 = New System.Windows.Forms.TextBox
        Me.KK11 = New System.Windows.Forms.Button
        Me.KKOK = New System.Windows.Forms.Button
        Me.KKDEL = New System.Windows.Forms.Button
        Me.KK9 = New System.Windows.Forms.Button
        Me.KK8 = New System.Windows.Forms.Button
        Me.KK7 = New System.Windows.Forms.Button
        Me.KK6 = New System.Windows.Forms.Button
        Me.KK5 = New System.Windows.Forms.Button
        Me.KK4 = New System.Windows.Forms.Button
        Me.KK3 = New System.Windows.Forms.Button
        Me.KK2 = New System.Windows.Forms.Button
        Me.KK1 = New System.Windows.Forms.Button
        Me.I = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.IT = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.klavye_stok.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.klavye_isk.SuspendLayout()
        Me.SuspendLayout()
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        Me.dg1.BackgroundColor = System.Drawing.Color.White
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column6, Me.Column5, Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.dg1.Location = New System.Drawing.Point(3, 6)
        Me.dg1.Name = "dg1"
        Me.dg1.ReadOnly = True
        Me.dg1.RowHeadersVisible = False
        Me.dg1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dg1.Size = New System.Drawing.Size(218, 207)
        Me.dg1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.DataPropertyName = "HBelgeNo"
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
        Me.Column2.HeaderText = "Stok Kodu"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Visible = False
        '
        'Column3
        '
        Me.Column3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column3.DataPropertyName = "HStokadı"
        Me.Column3.HeaderText = "Stok Adı"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column4.DataPropertyName = "HKDVOranı"
        DataGridViewCellStyle25.Format = "N1"
        DataGridViewCellStyle25.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle25
        Me.Column4.HeaderText = "Kdv"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Visible = False
        Me.Column4.Width = 30
        '
        'Column6
        '
        Me.Column6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column6.DataPropertyName = "HMiktar"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle26
        Me.Column6.FillWeight = 60.0!
        Me.Column6.HeaderText = "Miktar"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'Column5
        '
        Me.Column5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column5.DataPropertyName = "HBirim"
        Me.Column5.HeaderText = "Birim"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Visible = False
        Me.Column5.Width = 40
        '
        'Column7
        '
        Me.Column7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column7.DataPropertyName = "HFiyat"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle27.Format = "N4"
        DataGridViewCellStyle27.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle27
        Me.Column7.FillWeight = 60.0!
        Me.Column7.HeaderText = "Fiyat"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 60
        '
        'Column8
        '
        Me.Column8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column8.DataPropertyName = "HTutar"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle28
        Me.Column8.HeaderText = "Tutar"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'Column9
        '
        Me.Column9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column9.DataPropertyName = "HKdvliTutar"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle29
        Me.Column9.HeaderText = "Kdvli Tutar"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.Visible = False
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "HSatırNo"
        Me.Column10.HeaderText = "Satır"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.Visible = False
        Me.Column10.Width = 30
        '
        'EKLE
        '
        Me.EKLE.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.EKLE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.EKLE.Location = New System.Drawing.Point(19, 190)
        Me.EKLE.Name = "EKLE"
        Me.EKLE.Size = New System.Drawing.Size(60, 45)
        Me.EKLE.TabIndex = 23
        Me.EKLE.Text = "+ EKLE"
        Me.EKLE.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Bul"
        '
        'HStokKodu
        '
        Me.HStokKodu.BackColor = System.Drawing.Color.Yellow
        Me.HStokKodu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HStokKodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HStokKodu.Location = New System.Drawing.Point(44, 6)
        Me.HStokKodu.MaxLength = 16
        Me.HStokKodu.Name = "HStokKodu"
        Me.HStokKodu.Size = New System.Drawing.Size(131, 26)
        Me.HStokKodu.TabIndex = 15
        '
        'HStokAdı
        '
        Me.HStokAdı.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HStokAdı.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HStokAdı.Location = New System.Drawing.Point(8, 40)
        Me.HStokAdı.Name = "HStokAdı"
        Me.HStokAdı.Size = New System.Drawing.Size(208, 26)
        Me.HStokAdı.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Kdv"
        '
        'HKdvOranı
        '
        Me.HKdvOranı.AllowDrop = True
        Me.HKdvOranı.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HKdvOranı.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HKdvOranı.Location = New System.Drawing.Point(33, 164)
        Me.HKdvOranı.MaxLength = 2
        Me.HKdvOranı.Name = "HKdvOranı"
        Me.HKdvOranı.Size = New System.Drawing.Size(20, 20)
        Me.HKdvOranı.TabIndex = 18
        Me.HKdvOranı.Text = "00"
        Me.HKdvOranı.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HBirim
        '
        Me.HBirim.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HBirim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HBirim.Location = New System.Drawing.Point(190, 73)
        Me.HBirim.MaxLength = 10
        Me.HBirim.Name = "HBirim"
        Me.HBirim.ReadOnly = True
        Me.HBirim.Size = New System.Drawing.Size(26, 20)
        Me.HBirim.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 17)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Miktar :"
        '
        'HMiktar
        '
        Me.HMiktar.BackColor = System.Drawing.Color.Yellow
        Me.HMiktar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HMiktar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HMiktar.Location = New System.Drawing.Point(84, 69)
        Me.HMiktar.MaxLength = 7
        Me.HMiktar.Name = "HMiktar"
        Me.HMiktar.Size = New System.Drawing.Size(77, 26)
        Me.HMiktar.TabIndex = 20
        Me.HMiktar.Tag = ""
        Me.HMiktar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(12, 108)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 17)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Fiyat :"
        '
        'HFiyat
        '
        Me.HFiyat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HFiyat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HFiyat.Location = New System.Drawing.Point(84, 101)
        Me.HFiyat.MaxLength = 15
        Me.HFiyat.Name = "HFiyat"
        Me.HFiyat.ReadOnly = True
        Me.HFiyat.Size = New System.Drawing.Size(100, 26)
        Me.HFiyat.TabIndex = 21
        Me.HFiyat.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(12, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 17)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Tutar :"
        '
        'HTutar
        '
        Me.HTutar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HTutar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HTutar.Location = New System.Drawing.Point(84, 133)
        Me.HTutar.MaxLength = 15
        Me.HTutar.Name = "HTutar"
        Me.HTutar.ReadOnly = True
        Me.HTutar.Size = New System.Drawing.Size(100, 26)
        Me.HTutar.TabIndex = 22
        Me.HTutar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 17)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "BelgeNo :"
        '
        'BBelgeNo
        '
        Me.BBelgeNo.BackColor = System.Drawing.Color.Yellow
        Me.BBelgeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BBelgeNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BBelgeNo.Location = New System.Drawing.Point(95, 6)
        Me.BBelgeNo.MaxLength = 10
        Me.BBelgeNo.Name = "BBelgeNo"
        Me.BBelgeNo.Size = New System.Drawing.Size(111, 26)
        Me.BBelgeNo.TabIndex = 2
        '
        'BAçıklama
        '
        Me.BAçıklama.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BAçıklama.Location = New System.Drawing.Point(15, 252)
        Me.BAçıklama.Name = "BAçıklama"
        Me.BAçıklama.ReadOnly = True
        Me.BAçıklama.Size = New System.Drawing.Size(21, 20)
        Me.BAçıklama.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(33, 43)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 17)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Tarih :"
        '
        'BGün
        '
        Me.BGün.BackColor = System.Drawing.Color.Yellow
        Me.BGün.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BGün.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BGün.Location = New System.Drawing.Point(95, 38)
        Me.BGün.MaxLength = 2
        Me.BGün.Name = "BGün"
        Me.BGün.Size = New System.Drawing.Size(24, 26)
        Me.BGün.TabIndex = 3
        '
        'BAy
        '
        Me.BAy.BackColor = System.Drawing.Color.Yellow
        Me.BAy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BAy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BAy.Location = New System.Drawing.Point(127, 38)
        Me.BAy.MaxLength = 2
        Me.BAy.Name = "BAy"
        Me.BAy.Size = New System.Drawing.Size(24, 26)
        Me.BAy.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 11)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "Toplam :"
        '
        'BToplam
        '
        Me.BToplam.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BToplam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BToplam.Location = New System.Drawing.Point(95, 3)
        Me.BToplam.MaxLength = 15
        Me.BToplam.Name = "BToplam"
        Me.BToplam.ReadOnly = True
        Me.BToplam.Size = New System.Drawing.Size(123, 26)
        Me.BToplam.TabIndex = 24
        Me.BToplam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "KDV  :"
        '
        'BKDV
        '
        Me.BKDV.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKDV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BKDV.Location = New System.Drawing.Point(95, 87)
        Me.BKDV.MaxLength = 15
        Me.BKDV.Name = "BKDV"
        Me.BKDV.ReadOnly = True
        Me.BKDV.Size = New System.Drawing.Size(123, 26)
        Me.BKDV.TabIndex = 25
        Me.BKDV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(15, 123)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 13)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "Yekün :"
        '
        'BYekün
        '
        Me.BYekün.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BYekün.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BYekün.Location = New System.Drawing.Point(95, 115)
        Me.BYekün.MaxLength = 15
        Me.BYekün.Name = "BYekün"
        Me.BYekün.ReadOnly = True
        Me.BYekün.Size = New System.Drawing.Size(123, 26)
        Me.BYekün.TabIndex = 26
        Me.BYekün.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.Location = New System.Drawing.Point(25, 99)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(91, 17)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Açıklama1 :"
        '
        'BAçıklama1
        '
        Me.BAçıklama1.BackColor = System.Drawing.Color.Yellow
        Me.BAçıklama1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BAçıklama1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BAçıklama1.Location = New System.Drawing.Point(28, 119)
        Me.BAçıklama1.Name = "BAçıklama1"
        Me.BAçıklama1.Size = New System.Drawing.Size(178, 26)
        Me.BAçıklama1.TabIndex = 28
        '
        'BAçıklama2
        '
        Me.BAçıklama2.BackColor = System.Drawing.Color.Yellow
        Me.BAçıklama2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BAçıklama2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BAçıklama2.Location = New System.Drawing.Point(28, 151)
        Me.BAçıklama2.Name = "BAçıklama2"
        Me.BAçıklama2.Size = New System.Drawing.Size(178, 26)
        Me.BAçıklama2.TabIndex = 29
        '
        'HStokKodu_Bul
        '
        Me.HStokKodu_Bul.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.HStokKodu_Bul.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.HStokKodu_Bul.Location = New System.Drawing.Point(180, 6)
        Me.HStokKodu_Bul.Name = "HStokKodu_Bul"
        Me.HStokKodu_Bul.Size = New System.Drawing.Size(41, 27)
        Me.HStokKodu_Bul.TabIndex = 16
        Me.HStokKodu_Bul.Text = "Seç"
        Me.HStokKodu_Bul.UseVisualStyleBackColor = False
        '
        'AnamenüToolStripMenuItem
        '
        Me.AnamenüToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AnamenüToolStripMenuItem.Name = "AnamenüToolStripMenuItem"
        Me.AnamenüToolStripMenuItem.Size = New System.Drawing.Size(86, 21)
        Me.AnamenüToolStripMenuItem.Text = "Anamenü"
        '
        'BVergiNumarası
        '
        Me.BVergiNumarası.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BVergiNumarası.Location = New System.Drawing.Point(125, 168)
        Me.BVergiNumarası.MaxLength = 15
        Me.BVergiNumarası.Name = "BVergiNumarası"
        Me.BVergiNumarası.ReadOnly = True
        Me.BVergiNumarası.Size = New System.Drawing.Size(90, 20)
        Me.BVergiNumarası.TabIndex = 14
        '
        'BVergiDairesi
        '
        Me.BVergiDairesi.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BVergiDairesi.Location = New System.Drawing.Point(14, 168)
        Me.BVergiDairesi.MaxLength = 15
        Me.BVergiDairesi.Name = "BVergiDairesi"
        Me.BVergiDairesi.ReadOnly = True
        Me.BVergiDairesi.Size = New System.Drawing.Size(105, 20)
        Me.BVergiDairesi.TabIndex = 13
        '
        'Bİl
        '
        Me.Bİl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bİl.Location = New System.Drawing.Point(125, 145)
        Me.Bİl.MaxLength = 15
        Me.Bİl.Name = "Bİl"
        Me.Bİl.ReadOnly = True
        Me.Bİl.Size = New System.Drawing.Size(90, 20)
        Me.Bİl.TabIndex = 12
        '
        'Bİlçe
        '
        Me.Bİlçe.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bİlçe.Location = New System.Drawing.Point(14, 145)
        Me.Bİlçe.MaxLength = 15
        Me.Bİlçe.Name = "Bİlçe"
        Me.Bİlçe.ReadOnly = True
        Me.Bİlçe.Size = New System.Drawing.Size(105, 20)
        Me.Bİlçe.TabIndex = 11
        '
        'KAYDET
        '
        Me.KAYDET.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAYDET.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KAYDET.Location = New System.Drawing.Point(113, 192)
        Me.KAYDET.Name = "KAYDET"
        Me.KAYDET.Size = New System.Drawing.Size(53, 40)
        Me.KAYDET.TabIndex = 73
        Me.KAYDET.Text = "KAYIT"
        Me.KAYDET.UseVisualStyleBackColor = False
        '
        'İPTALET
        '
        Me.İPTALET.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.İPTALET.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.İPTALET.Location = New System.Drawing.Point(5, 192)
        Me.İPTALET.Name = "İPTALET"
        Me.İPTALET.Size = New System.Drawing.Size(53, 40)
        Me.İPTALET.TabIndex = 74
        Me.İPTALET.Text = " İPTAL"
        Me.İPTALET.UseVisualStyleBackColor = False
        '
        'KAPAT
        '
        Me.KAPAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAPAT.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KAPAT.Location = New System.Drawing.Point(167, 192)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(53, 40)
        Me.KAPAT.TabIndex = 91
        Me.KAPAT.Text = " KAPAT"
        Me.KAPAT.UseVisualStyleBackColor = False
        '
        'SİL
        '
        Me.SİL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SİL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SİL.Location = New System.Drawing.Point(156, 189)
        Me.SİL.Name = "SİL"
        Me.SİL.Size = New System.Drawing.Size(60, 45)
        Me.SİL.TabIndex = 27
        Me.SİL.Text = "SİL"
        Me.SİL.UseVisualStyleBackColor = False
        Me.SİL.Visible = False
        '
        'BVadeGün
        '
        Me.BVadeGün.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BVadeGün.Location = New System.Drawing.Point(14, 194)
        Me.BVadeGün.Name = "BVadeGün"
        Me.BVadeGün.ReadOnly = True
        Me.BVadeGün.Size = New System.Drawing.Size(105, 20)
        Me.BVadeGün.TabIndex = 82
        Me.BVadeGün.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 75)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "Saat :"
        '
        'BSaat
        '
        Me.BSaat.BackColor = System.Drawing.SystemColors.Control
        Me.BSaat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BSaat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BSaat.Location = New System.Drawing.Point(95, 70)
        Me.BSaat.MaxLength = 10
        Me.BSaat.Name = "BSaat"
        Me.BSaat.Size = New System.Drawing.Size(111, 26)
        Me.BSaat.TabIndex = 79
        '
        'BYıl
        '
        Me.BYıl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BYıl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BYıl.Location = New System.Drawing.Point(157, 38)
        Me.BYıl.MaxLength = 2
        Me.BYıl.Name = "BYıl"
        Me.BYıl.ReadOnly = True
        Me.BYıl.Size = New System.Drawing.Size(49, 26)
        Me.BYıl.TabIndex = 78
        '
        'ÖNİZLEME
        '
        Me.ÖNİZLEME.BackColor = System.Drawing.Color.Lime
        Me.ÖNİZLEME.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ÖNİZLEME.Location = New System.Drawing.Point(59, 192)
        Me.ÖNİZLEME.Name = "ÖNİZLEME"
        Me.ÖNİZLEME.Size = New System.Drawing.Size(53, 40)
        Me.ÖNİZLEME.TabIndex = 111
        Me.ÖNİZLEME.Text = "YAZ KAYIT"
        Me.ÖNİZLEME.UseVisualStyleBackColor = False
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
        'yyekün
        '
        Me.yyekün.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.yyekün.Location = New System.Drawing.Point(42, 252)
        Me.yyekün.Name = "yyekün"
        Me.yyekün.ReadOnly = True
        Me.yyekün.Size = New System.Drawing.Size(21, 20)
        Me.yyekün.TabIndex = 138
        '
        'SatırSayısı
        '
        Me.SatırSayısı.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SatırSayısı.Location = New System.Drawing.Point(132, 219)
        Me.SatırSayısı.MaxLength = 15
        Me.SatırSayısı.Name = "SatırSayısı"
        Me.SatırSayısı.ReadOnly = True
        Me.SatırSayısı.Size = New System.Drawing.Size(81, 20)
        Me.SatırSayısı.TabIndex = 139
        Me.SatırSayısı.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(62, 222)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 13)
        Me.Label15.TabIndex = 140
        Me.Label15.Text = "Satır Sayısı :"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(15, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(68, 13)
        Me.Label29.TabIndex = 144
        Me.Label29.Text = "Net Toplam :"
        '
        'BNetToplam
        '
        Me.BNetToplam.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BNetToplam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BNetToplam.Location = New System.Drawing.Point(95, 59)
        Me.BNetToplam.MaxLength = 15
        Me.BNetToplam.Name = "BNetToplam"
        Me.BNetToplam.ReadOnly = True
        Me.BNetToplam.Size = New System.Drawing.Size(123, 26)
        Me.BNetToplam.TabIndex = 143
        Me.BNetToplam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 146
        Me.Label10.Text = "İskonto :"
        '
        'Bİskonto
        '
        Me.Bİskonto.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bİskonto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bİskonto.Location = New System.Drawing.Point(95, 31)
        Me.Bİskonto.MaxLength = 15
        Me.Bİskonto.Name = "Bİskonto"
        Me.Bİskonto.ReadOnly = True
        Me.Bİskonto.Size = New System.Drawing.Size(123, 26)
        Me.Bİskonto.TabIndex = 145
        Me.Bİskonto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BKdv1
        '
        Me.BKdv1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKdv1.Location = New System.Drawing.Point(95, 252)
        Me.BKdv1.MaxLength = 15
        Me.BKdv1.Name = "BKdv1"
        Me.BKdv1.ReadOnly = True
        Me.BKdv1.Size = New System.Drawing.Size(37, 20)
        Me.BKdv1.TabIndex = 155
        Me.BKdv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BKdv8
        '
        Me.BKdv8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKdv8.Location = New System.Drawing.Point(138, 252)
        Me.BKdv8.MaxLength = 15
        Me.BKdv8.Name = "BKdv8"
        Me.BKdv8.ReadOnly = True
        Me.BKdv8.Size = New System.Drawing.Size(37, 20)
        Me.BKdv8.TabIndex = 156
        Me.BKdv8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BKdv18
        '
        Me.BKdv18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BKdv18.Location = New System.Drawing.Point(181, 252)
        Me.BKdv18.MaxLength = 15
        Me.BKdv18.Name = "BKdv18"
        Me.BKdv18.ReadOnly = True
        Me.BKdv18.Size = New System.Drawing.Size(37, 20)
        Me.BKdv18.TabIndex = 157
        Me.BKdv18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(95, 235)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 13)
        Me.Label32.TabIndex = 158
        Me.Label32.Text = "KDV Ayrıntı :"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(3, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(235, 304)
        Me.TabControl1.TabIndex = 162
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.BYeniBelgeNo)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.TXT_YAP)
        Me.TabPage1.Controls.Add(Me.BBelgeNo)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.BYıl)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.BAy)
        Me.TabPage1.Controls.Add(Me.BSaat)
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
        'BYeniBelgeNo
        '
        Me.BYeniBelgeNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BYeniBelgeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BYeniBelgeNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BYeniBelgeNo.Location = New System.Drawing.Point(132, 183)
        Me.BYeniBelgeNo.Name = "BYeniBelgeNo"
        Me.BYeniBelgeNo.ReadOnly = True
        Me.BYeniBelgeNo.Size = New System.Drawing.Size(74, 26)
        Me.BYeniBelgeNo.TabIndex = 84
        Me.BYeniBelgeNo.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(25, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 17)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Yeni Verilen:"
        Me.Label6.Visible = False
        '
        'TXT_YAP
        '
        Me.TXT_YAP.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TXT_YAP.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TXT_YAP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TXT_YAP.Location = New System.Drawing.Point(13, 240)
        Me.TXT_YAP.Name = "TXT_YAP"
        Me.TXT_YAP.Size = New System.Drawing.Size(74, 32)
        Me.TXT_YAP.TabIndex = 82
        Me.TXT_YAP.Text = "txt test"
        Me.TXT_YAP.UseVisualStyleBackColor = False
        Me.TXT_YAP.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BCariKodu)
        Me.TabPage2.Controls.Add(Me.BVadeGün)
        Me.TabPage2.Controls.Add(Me.BCariKodu_Bul)
        Me.TabPage2.Controls.Add(Me.BÜnvan1)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Bünvan2)
        Me.TabPage2.Controls.Add(Me.BVergiDairesi)
        Me.TabPage2.Controls.Add(Me.BAdres1)
        Me.TabPage2.Controls.Add(Me.BAdres2)
        Me.TabPage2.Controls.Add(Me.Bİlçe)
        Me.TabPage2.Controls.Add(Me.BVergiNumarası)
        Me.TabPage2.Controls.Add(Me.Bİl)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(227, 278)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "CARİ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BCariKodu
        '
        Me.BCariKodu.BackColor = System.Drawing.Color.Yellow
        Me.BCariKodu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BCariKodu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BCariKodu.Location = New System.Drawing.Point(38, 6)
        Me.BCariKodu.MaxLength = 16
        Me.BCariKodu.Name = "BCariKodu"
        Me.BCariKodu.Size = New System.Drawing.Size(129, 26)
        Me.BCariKodu.TabIndex = 5
        '
        'BCariKodu_Bul
        '
        Me.BCariKodu_Bul.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BCariKodu_Bul.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BCariKodu_Bul.Location = New System.Drawing.Point(173, 6)
        Me.BCariKodu_Bul.Name = "BCariKodu_Bul"
        Me.BCariKodu_Bul.Size = New System.Drawing.Size(48, 26)
        Me.BCariKodu_Bul.TabIndex = 6
        Me.BCariKodu_Bul.Text = "Seç"
        Me.BCariKodu_Bul.UseVisualStyleBackColor = False
        '
        'BÜnvan1
        '
        Me.BÜnvan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BÜnvan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BÜnvan1.Location = New System.Drawing.Point(14, 41)
        Me.BÜnvan1.MaxLength = 30
        Me.BÜnvan1.Name = "BÜnvan1"
        Me.BÜnvan1.ReadOnly = True
        Me.BÜnvan1.Size = New System.Drawing.Size(201, 26)
        Me.BÜnvan1.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 20)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Bul"
        '
        'Bünvan2
        '
        Me.Bünvan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Bünvan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bünvan2.Location = New System.Drawing.Point(14, 70)
        Me.Bünvan2.MaxLength = 30
        Me.Bünvan2.Name = "Bünvan2"
        Me.Bünvan2.ReadOnly = True
        Me.Bünvan2.Size = New System.Drawing.Size(201, 26)
        Me.Bünvan2.TabIndex = 8
        '
        'BAdres1
        '
        Me.BAdres1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BAdres1.Location = New System.Drawing.Point(14, 99)
        Me.BAdres1.MaxLength = 30
        Me.BAdres1.Name = "BAdres1"
        Me.BAdres1.ReadOnly = True
        Me.BAdres1.Size = New System.Drawing.Size(201, 20)
        Me.BAdres1.TabIndex = 9
        '
        'BAdres2
        '
        Me.BAdres2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BAdres2.Location = New System.Drawing.Point(14, 122)
        Me.BAdres2.MaxLength = 30
        Me.BAdres2.Name = "BAdres2"
        Me.BAdres2.ReadOnly = True
        Me.BAdres2.Size = New System.Drawing.Size(201, 20)
        Me.BAdres2.TabIndex = 10
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.MiktarDeg)
        Me.TabPage3.Controls.Add(Me.klavye_stok)
        Me.TabPage3.Controls.Add(Me.FiyatDeg)
        Me.TabPage3.Controls.Add(Me.TEMIZLESATIR)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Stok)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.BUygulanacakFiyat)
        Me.TabPage3.Controls.Add(Me.HHSatırNo)
        Me.TabPage3.Controls.Add(Me.SİL)
        Me.TabPage3.Controls.Add(Me.HStokKodu)
        Me.TabPage3.Controls.Add(Me.EKLE)
        Me.TabPage3.Controls.Add(Me.HBirim)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.HTutar)
        Me.TabPage3.Controls.Add(Me.HKdvOranı)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.HFiyat)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.HStokKodu_Bul)
        Me.TabPage3.Controls.Add(Me.HMiktar)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.HStokAdı)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(227, 278)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "STOK"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'MiktarDeg
        '
        Me.MiktarDeg.AutoSize = True
        Me.MiktarDeg.Location = New System.Drawing.Point(167, 76)
        Me.MiktarDeg.Name = "MiktarDeg"
        Me.MiktarDeg.Size = New System.Drawing.Size(15, 14)
        Me.MiktarDeg.TabIndex = 87
        Me.MiktarDeg.UseVisualStyleBackColor = True
        '
        'klavye_stok
        '
        Me.klavye_stok.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.klavye_stok.Controls.Add(Me.Klavye_Stok_Not1)
        Me.klavye_stok.Controls.Add(Me.K13)
        Me.klavye_stok.Controls.Add(Me.Klavye_Veri1)
        Me.klavye_stok.Controls.Add(Me.K10)
        Me.klavye_stok.Controls.Add(Me.K11)
        Me.klavye_stok.Controls.Add(Me.K12)
        Me.klavye_stok.Controls.Add(Me.K9)
        Me.klavye_stok.Controls.Add(Me.K8)
        Me.klavye_stok.Controls.Add(Me.K7)
        Me.klavye_stok.Controls.Add(Me.K6)
        Me.klavye_stok.Controls.Add(Me.K5)
        Me.klavye_stok.Controls.Add(Me.K4)
        Me.klavye_stok.Controls.Add(Me.K3)
        Me.klavye_stok.Controls.Add(Me.K2)
        Me.klavye_stok.Controls.Add(Me.K1)
        Me.klavye_stok.Location = New System.Drawing.Point(15, 6)
        Me.klavye_stok.Name = "klavye_stok"
        Me.klavye_stok.Size = New System.Drawing.Size(201, 215)
        Me.klavye_stok.TabIndex = 86
        Me.klavye_stok.Visible = False
        '
        'Klavye_Stok_Not1
        '
        Me.Klavye_Stok_Not1.AutoSize = True
        Me.Klavye_Stok_Not1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Klavye_Stok_Not1.Location = New System.Drawing.Point(21, 6)
        Me.Klavye_Stok_Not1.Name = "Klavye_Stok_Not1"
        Me.Klavye_Stok_Not1.Size = New System.Drawing.Size(98, 20)
        Me.Klavye_Stok_Not1.TabIndex = 50
        Me.Klavye_Stok_Not1.Text = "KlavyeNot1"
        '
        'K13
        '
        Me.K13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K13.Location = New System.Drawing.Point(141, 95)
        Me.K13.Name = "K13"
        Me.K13.Size = New System.Drawing.Size(35, 35)
        Me.K13.TabIndex = 49
        Me.K13.Text = "0"
        Me.K13.UseVisualStyleBackColor = False
        '
        'Klavye_Veri1
        '
        Me.Klavye_Veri1.BackColor = System.Drawing.Color.Yellow
        Me.Klavye_Veri1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Klavye_Veri1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Klavye_Veri1.Location = New System.Drawing.Point(25, 30)
        Me.Klavye_Veri1.MaxLength = 15
        Me.Klavye_Veri1.Name = "Klavye_Veri1"
        Me.Klavye_Veri1.Size = New System.Drawing.Size(107, 26)
        Me.Klavye_Veri1.TabIndex = 48
        Me.Klavye_Veri1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'K10
        '
        Me.K10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K10.Location = New System.Drawing.Point(141, 131)
        Me.K10.Name = "K10"
        Me.K10.Size = New System.Drawing.Size(35, 35)
        Me.K10.TabIndex = 47
        Me.K10.Text = ","
        Me.K10.UseVisualStyleBackColor = False
        '
        'K11
        '
        Me.K11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K11.Location = New System.Drawing.Point(102, 172)
        Me.K11.Name = "K11"
        Me.K11.Size = New System.Drawing.Size(86, 30)
        Me.K11.TabIndex = 46
        Me.K11.Text = "OK"
        Me.K11.UseVisualStyleBackColor = False
        '
        'K12
        '
        Me.K12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K12.Location = New System.Drawing.Point(25, 172)
        Me.K12.Name = "K12"
        Me.K12.Size = New System.Drawing.Size(71, 30)
        Me.K12.TabIndex = 44
        Me.K12.Text = "DEL"
        Me.K12.UseVisualStyleBackColor = False
        '
        'K9
        '
        Me.K9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K9.Location = New System.Drawing.Point(97, 131)
        Me.K9.Name = "K9"
        Me.K9.Size = New System.Drawing.Size(35, 35)
        Me.K9.TabIndex = 29
        Me.K9.Text = "9"
        Me.K9.UseVisualStyleBackColor = False
        '
        'K8
        '
        Me.K8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K8.Location = New System.Drawing.Point(61, 131)
        Me.K8.Name = "K8"
        Me.K8.Size = New System.Drawing.Size(35, 35)
        Me.K8.TabIndex = 28
        Me.K8.Text = "8"
        Me.K8.UseVisualStyleBackColor = False
        '
        'K7
        '
        Me.K7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K7.Location = New System.Drawing.Point(25, 131)
        Me.K7.Name = "K7"
        Me.K7.Size = New System.Drawing.Size(35, 35)
        Me.K7.TabIndex = 27
        Me.K7.Text = "7"
        Me.K7.UseVisualStyleBackColor = False
        '
        'K6
        '
        Me.K6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K6.Location = New System.Drawing.Point(97, 95)
        Me.K6.Name = "K6"
        Me.K6.Size = New System.Drawing.Size(35, 35)
        Me.K6.TabIndex = 19
        Me.K6.Text = "6"
        Me.K6.UseVisualStyleBackColor = False
        '
        'K5
        '
        Me.K5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K5.Location = New System.Drawing.Point(61, 95)
        Me.K5.Name = "K5"
        Me.K5.Size = New System.Drawing.Size(35, 35)
        Me.K5.TabIndex = 18
        Me.K5.Text = "5"
        Me.K5.UseVisualStyleBackColor = False
        '
        'K4
        '
        Me.K4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K4.Location = New System.Drawing.Point(25, 95)
        Me.K4.Name = "K4"
        Me.K4.Size = New System.Drawing.Size(35, 35)
        Me.K4.TabIndex = 17
        Me.K4.Text = "4"
        Me.K4.UseVisualStyleBackColor = False
        '
        'K3
        '
        Me.K3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K3.Location = New System.Drawing.Point(97, 59)
        Me.K3.Name = "K3"
        Me.K3.Size = New System.Drawing.Size(35, 35)
        Me.K3.TabIndex = 9
        Me.K3.Text = "3"
        Me.K3.UseVisualStyleBackColor = False
        '
        'K2
        '
        Me.K2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K2.Location = New System.Drawing.Point(61, 59)
        Me.K2.Name = "K2"
        Me.K2.Size = New System.Drawing.Size(35, 35)
        Me.K2.TabIndex = 8
        Me.K2.Text = "2"
        Me.K2.UseVisualStyleBackColor = False
        '
        'K1
        '
        Me.K1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K1.Location = New System.Drawing.Point(25, 59)
        Me.K1.Name = "K1"
        Me.K1.Size = New System.Drawing.Size(35, 35)
        Me.K1.TabIndex = 7
        Me.K1.Text = "1"
        Me.K1.UseVisualStyleBackColor = False
        '
        'FiyatDeg
        '
        Me.FiyatDeg.AutoSize = True
        Me.FiyatDeg.Location = New System.Drawing.Point(190, 108)
        Me.FiyatDeg.Name = "FiyatDeg"
        Me.FiyatDeg.Size = New System.Drawing.Size(15, 14)
        Me.FiyatDeg.TabIndex = 83
        Me.FiyatDeg.UseVisualStyleBackColor = True
        '
        'TEMIZLESATIR
        '
        Me.TEMIZLESATIR.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TEMIZLESATIR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TEMIZLESATIR.Location = New System.Drawing.Point(84, 190)
        Me.TEMIZLESATIR.Name = "TEMIZLESATIR"
        Me.TEMIZLESATIR.Size = New System.Drawing.Size(66, 45)
        Me.TEMIZLESATIR.TabIndex = 82
        Me.TEMIZLESATIR.Text = "TEMIZLE"
        Me.TEMIZLESATIR.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(140, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Stok"
        '
        'Stok
        '
        Me.Stok.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Stok.Location = New System.Drawing.Point(172, 163)
        Me.Stok.Name = "Stok"
        Me.Stok.ReadOnly = True
        Me.Stok.Size = New System.Drawing.Size(44, 20)
        Me.Stok.TabIndex = 80
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(62, 167)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "Fiyat"
        '
        'BUygulanacakFiyat
        '
        Me.BUygulanacakFiyat.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BUygulanacakFiyat.Location = New System.Drawing.Point(94, 164)
        Me.BUygulanacakFiyat.Name = "BUygulanacakFiyat"
        Me.BUygulanacakFiyat.ReadOnly = True
        Me.BUygulanacakFiyat.Size = New System.Drawing.Size(41, 20)
        Me.BUygulanacakFiyat.TabIndex = 78
        '
        'HHSatırNo
        '
        Me.HHSatırNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HHSatırNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.HHSatırNo.Location = New System.Drawing.Point(190, 137)
        Me.HHSatırNo.MaxLength = 16
        Me.HHSatırNo.Name = "HHSatırNo"
        Me.HHSatırNo.ReadOnly = True
        Me.HHSatırNo.Size = New System.Drawing.Size(26, 20)
        Me.HHSatırNo.TabIndex = 28
        Me.HHSatırNo.Visible = False
        '
        'TabPage4
        '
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
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.İskontoDeg)
        Me.TabPage5.Controls.Add(Me.klavye_isk)
        Me.TabPage5.Controls.Add(Me.I)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.IT)
        Me.TabPage5.Controls.Add(Me.BToplam)
        Me.TabPage5.Controls.Add(Me.BKdv18)
        Me.TabPage5.Controls.Add(Me.BKdv1)
        Me.TabPage5.Controls.Add(Me.ÖNİZLEME)
        Me.TabPage5.Controls.Add(Me.BKdv8)
        Me.TabPage5.Controls.Add(Me.KAPAT)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.KAYDET)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.İPTALET)
        Me.TabPage5.Controls.Add(Me.BKDV)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.BYekün)
        Me.TabPage5.Controls.Add(Me.BNetToplam)
        Me.TabPage5.Controls.Add(Me.Label29)
        Me.TabPage5.Controls.Add(Me.Bİskonto)
        Me.TabPage5.Controls.Add(Me.Label10)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.BAçıklama)
        Me.TabPage5.Controls.Add(Me.yyekün)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(227, 278)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TOPLAM"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'İskontoDeg
        '
        Me.İskontoDeg.AutoSize = True
        Me.İskontoDeg.Location = New System.Drawing.Point(196, 154)
        Me.İskontoDeg.Name = "İskontoDeg"
        Me.İskontoDeg.Size = New System.Drawing.Size(15, 14)
        Me.İskontoDeg.TabIndex = 169
        Me.İskontoDeg.UseVisualStyleBackColor = True
        '
        'klavye_isk
        '
        Me.klavye_isk.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.klavye_isk.Controls.Add(Me.Klavye_isk_Not1)
        Me.klavye_isk.Controls.Add(Me.KK10)
        Me.klavye_isk.Controls.Add(Me.klavye_isk_veri1)
        Me.klavye_isk.Controls.Add(Me.KK11)
        Me.klavye_isk.Controls.Add(Me.KKOK)
        Me.klavye_isk.Controls.Add(Me.KKDEL)
        Me.klavye_isk.Controls.Add(Me.KK9)
        Me.klavye_isk.Controls.Add(Me.KK8)
        Me.klavye_isk.Controls.Add(Me.KK7)
        Me.klavye_isk.Controls.Add(Me.KK6)
        Me.klavye_isk.Controls.Add(Me.KK5)
        Me.klavye_isk.Controls.Add(Me.KK4)
        Me.klavye_isk.Controls.Add(Me.KK3)
        Me.klavye_isk.Controls.Add(Me.KK2)
        Me.klavye_isk.Controls.Add(Me.KK1)
        Me.klavye_isk.Location = New System.Drawing.Point(18, 3)
        Me.klavye_isk.Name = "klavye_isk"
        Me.klavye_isk.Size = New System.Drawing.Size(187, 215)
        Me.klavye_isk.TabIndex = 168
        Me.klavye_isk.Visible = False
        '
        'Klavye_isk_Not1
        '
        Me.Klavye_isk_Not1.AutoSize = True
        Me.Klavye_isk_Not1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Klavye_isk_Not1.Location = New System.Drawing.Point(21, 6)
        Me.Klavye_isk_Not1.Name = "Klavye_isk_Not1"
        Me.Klavye_isk_Not1.Size = New System.Drawing.Size(98, 20)
        Me.Klavye_isk_Not1.TabIndex = 50
        Me.Klavye_isk_Not1.Text = "KlavyeNot1"
        '
        'KK10
        '
        Me.KK10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK10.Location = New System.Drawing.Point(141, 95)
        Me.KK10.Name = "KK10"
        Me.KK10.Size = New System.Drawing.Size(35, 35)
        Me.KK10.TabIndex = 49
        Me.KK10.Text = "0"
        Me.KK10.UseVisualStyleBackColor = False
        '
        'klavye_isk_veri1
        '
        Me.klavye_isk_veri1.BackColor = System.Drawing.Color.Yellow
        Me.klavye_isk_veri1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.klavye_isk_veri1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.klavye_isk_veri1.Location = New System.Drawing.Point(25, 30)
        Me.klavye_isk_veri1.MaxLength = 15
        Me.klavye_isk_veri1.Name = "klavye_isk_veri1"
        Me.klavye_isk_veri1.Size = New System.Drawing.Size(107, 26)
        Me.klavye_isk_veri1.TabIndex = 48
        Me.klavye_isk_veri1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'KK11
        '
        Me.KK11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK11.Location = New System.Drawing.Point(141, 131)
        Me.KK11.Name = "KK11"
        Me.KK11.Size = New System.Drawing.Size(35, 35)
        Me.KK11.TabIndex = 47
        Me.KK11.Text = ","
        Me.KK11.UseVisualStyleBackColor = False
        '
        'KKOK
        '
        Me.KKOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KKOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KKOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KKOK.Location = New System.Drawing.Point(90, 172)
        Me.KKOK.Name = "KKOK"
        Me.KKOK.Size = New System.Drawing.Size(86, 30)
        Me.KKOK.TabIndex = 46
        Me.KKOK.Text = "OK"
        Me.KKOK.UseVisualStyleBackColor = False
        '
        'KKDEL
        '
        Me.KKDEL.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KKDEL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KKDEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KKDEL.Location = New System.Drawing.Point(9, 172)
        Me.KKDEL.Name = "KKDEL"
        Me.KKDEL.Size = New System.Drawing.Size(71, 30)
        Me.KKDEL.TabIndex = 44
        Me.KKDEL.Text = "DEL"
        Me.KKDEL.UseVisualStyleBackColor = False
        '
        'KK9
        '
        Me.KK9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK9.Location = New System.Drawing.Point(97, 131)
        Me.KK9.Name = "KK9"
        Me.KK9.Size = New System.Drawing.Size(35, 35)
        Me.KK9.TabIndex = 29
        Me.KK9.Text = "9"
        Me.KK9.UseVisualStyleBackColor = False
        '
        'KK8
        '
        Me.KK8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK8.Location = New System.Drawing.Point(61, 131)
        Me.KK8.Name = "KK8"
        Me.KK8.Size = New System.Drawing.Size(35, 35)
        Me.KK8.TabIndex = 28
        Me.KK8.Text = "8"
        Me.KK8.UseVisualStyleBackColor = False
        '
        'KK7
        '
        Me.KK7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK7.Location = New System.Drawing.Point(25, 131)
        Me.KK7.Name = "KK7"
        Me.KK7.Size = New System.Drawing.Size(35, 35)
        Me.KK7.TabIndex = 27
        Me.KK7.Text = "7"
        Me.KK7.UseVisualStyleBackColor = False
        '
        'KK6
        '
        Me.KK6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK6.Location = New System.Drawing.Point(97, 95)
        Me.KK6.Name = "KK6"
        Me.KK6.Size = New System.Drawing.Size(35, 35)
        Me.KK6.TabIndex = 19
        Me.KK6.Text = "6"
        Me.KK6.UseVisualStyleBackColor = False
        '
        'KK5
        '
        Me.KK5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK5.Location = New System.Drawing.Point(61, 95)
        Me.KK5.Name = "KK5"
        Me.KK5.Size = New System.Drawing.Size(35, 35)
        Me.KK5.TabIndex = 18
        Me.KK5.Text = "5"
        Me.KK5.UseVisualStyleBackColor = False
        '
        'KK4
        '
        Me.KK4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK4.Location = New System.Drawing.Point(25, 95)
        Me.KK4.Name = "KK4"
        Me.KK4.Size = New System.Drawing.Size(35, 35)
        Me.KK4.TabIndex = 17
        Me.KK4.Text = "4"
        Me.KK4.UseVisualStyleBackColor = False
        '
        'KK3
        '
        Me.KK3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK3.Location = New System.Drawing.Point(97, 59)
        Me.KK3.Name = "KK3"
        Me.KK3.Size = New System.Drawing.Size(35, 35)
        Me.KK3.TabIndex = 9
        Me.KK3.Text = "3"
        Me.KK3.UseVisualStyleBackColor = False
        '
        'KK2
        '
        Me.KK2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK2.Location = New System.Drawing.Point(61, 59)
        Me.KK2.Name = "KK2"
        Me.KK2.Size = New System.Drawing.Size(35, 35)
        Me.KK2.TabIndex = 8
        Me.KK2.Text = "2"
        Me.KK2.UseVisualStyleBackColor = False
        '
        'KK1
        '
        Me.KK1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.KK1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KK1.Location = New System.Drawing.Point(25, 59)
        Me.KK1.Name = "KK1"
        Me.KK1.Size = New System.Drawing.Size(35, 35)
        Me.KK1.TabIndex = 7
        Me.KK1.Text = "1"
        Me.KK1.UseVisualStyleBackColor = False
        '
        'I
        '
        Me.I.BackColor = System.Drawing.Color.Yellow
        Me.I.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.I.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.I.Location = New System.Drawing.Point(95, 147)
        Me.I.MaxLength = 3
        Me.I.Name = "I"
        Me.I.Size = New System.Drawing.Size(29, 26)
        Me.I.TabIndex = 167
        Me.I.Text = "0"
        Me.I.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label34.Location = New System.Drawing.Point(14, 150)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 20)
        Me.Label34.TabIndex = 166
        Me.Label34.Text = "İskonto :"
        '
        'IT
        '
        Me.IT.BackColor = System.Drawing.Color.Yellow
        Me.IT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.IT.Location = New System.Drawing.Point(130, 147)
        Me.IT.MaxLength = 15
        Me.IT.Name = "IT"
        Me.IT.Size = New System.Drawing.Size(60, 26)
        Me.IT.TabIndex = 165
        Me.IT.Text = "0"
        Me.IT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(101, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "0"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(29, 9)
        Me.TextBox1.MaxLength = 15
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 26)
        Me.TextBox1.TabIndex = 48
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Location = New System.Drawing.Point(101, 88)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 47
        Me.Button2.Text = ","
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Location = New System.Drawing.Point(36, 109)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 20)
        Me.Button3.TabIndex = 46
        Me.Button3.Text = "OK"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Location = New System.Drawing.Point(82, 109)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 20)
        Me.Button4.TabIndex = 44
        Me.Button4.Text = "DEL"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Location = New System.Drawing.Point(75, 87)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(20, 20)
        Me.Button5.TabIndex = 29
        Me.Button5.Text = "9"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Location = New System.Drawing.Point(55, 87)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(20, 20)
        Me.Button6.TabIndex = 28
        Me.Button6.Text = "8"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button7.Location = New System.Drawing.Point(35, 87)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(20, 20)
        Me.Button7.TabIndex = 27
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.Location = New System.Drawing.Point(75, 67)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(20, 20)
        Me.Button8.TabIndex = 19
        Me.Button8.Text = "6"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button9.Location = New System.Drawing.Point(55, 67)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(20, 20)
        Me.Button9.TabIndex = 18
        Me.Button9.Text = "5"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button10.Location = New System.Drawing.Point(35, 67)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(20, 20)
        Me.Button10.TabIndex = 17
        Me.Button10.Text = "4"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button11.Location = New System.Drawing.Point(75, 47)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(20, 20)
        Me.Button11.TabIndex = 9
        Me.Button11.Text = "3"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button12.Location = New System.Drawing.Point(55, 47)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(20, 20)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "2"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button13.Location = New System.Drawing.Point(35, 47)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(20, 20)
        Me.Button13.TabIndex = 7
        Me.Button13.Text = "1"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'SfaturaEkle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Name = "SfaturaEkle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Satış Faturası Girişi "
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.klavye_stok.ResumeLayout(False)
        Me.klavye_stok.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.klavye_isk.ResumeLayout(False)
        Me.klavye_isk.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
