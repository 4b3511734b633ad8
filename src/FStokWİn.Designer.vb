<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FStokWİn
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgstok = New System.Windows.Forms.DataGridView
        Me.StokKodu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Stokİsmi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Kalan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fiyat1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Birim = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KDVOranı = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BulText = New System.Windows.Forms.TextBox
        Me.KAPAT = New System.Windows.Forms.Button
        Me.İşlem = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Ekle = New System.Windows.Forms.Button
        Me.klavye = New System.Windows.Forms.Panel
        Me.K32 = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.DEL = New System.Windows.Forms.Button
        Me.SPACE = New System.Windows.Forms.Button
        Me.NUM = New System.Windows.Forms.Button
        Me.K31 = New System.Windows.Forms.Button
        Me.K30 = New System.Windows.Forms.Button
        Me.K29 = New System.Windows.Forms.Button
        Me.K28 = New System.Windows.Forms.Button
        Me.K27 = New System.Windows.Forms.Button
        Me.K26 = New System.Windows.Forms.Button
        Me.K25 = New System.Windows.Forms.Button
        Me.K24 = New System.Windows.Forms.Button
        Me.K23 = New System.Windows.Forms.Button
        Me.K22 = New System.Windows.Forms.Button
        Me.K21 = New System.Windows.Forms.Button
        Me.K20 = New System.Windows.Forms.Button
        Me.K19 = New System.Windows.Forms.Button
        Me.K18 = New System.Windows.Forms.Button
        Me.K17 = New System.Windows.Forms.Button
        Me.K16 = New System.Windows.Forms.Button
        Me.K15 = New System.Windows.Forms.Button
        Me.K14 = New System.Windows.Forms.Button
        Me.K13 = New System.Windows.Forms.Button
        Me.K12 = New System.Windows.Forms.Button
        Me.K11 = New System.Windows.Forms.Button
        Me.K10 = New System.Windows.Forms.Button
        Me.K9 = New System.Windows.Forms.Button
        Me.K8 = New System.Windows.Forms.Button
        Me.K7 = New System.Windows.Forms.Button
        Me.K6 = New System.Windows.Forms.Button
        Me.K5 = New System.Windows.Forms.Button
        Me.K4 = New System.Windows.Forms.Button
        Me.K3 = New System.Windows.Forms.Button
        Me.K2 = New System.Windows.Forms.Button
        Me.K1 = New System.Windows.Forms.Button
        Me.KodAra = New System.Windows.Forms.CheckBox
        CType(Me.dgstok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.klavye.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgstok
        '
        Me.dgstok.AllowUserToAddRows = False
        Me.dgstok.AllowUserToDeleteRows = False
        Me.dgstok.AllowUserToResizeRows = False
        Me.dgstok.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgstok.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgstok.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StokKodu, Me.Stokİsmi, Me.Kalan, Me.Fiyat1, Me.Birim, Me.KDVOranı})
        Me.dgstok.Location = New System.Drawing.Point(2, 10)
        Me.dgstok.Name = "dgstok"
        Me.dgstok.ReadOnly = True
        Me.dgstok.RowHeadersVisible = False
        Me.dgstok.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgstok.Size = New System.Drawing.Size(237, 134)
        Me.dgstok.TabIndex = 4
        '
        'StokKodu
        '
        Me.StokKodu.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.StokKodu.DataPropertyName = "StokKodu"
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.StokKodu.DefaultCellStyle = DataGridViewCellStyle1
        Me.StokKodu.FillWeight = 60.0!
        Me.StokKodu.HeaderText = "Kodu"
        Me.StokKodu.Name = "StokKodu"
        Me.StokKodu.ReadOnly = True
        Me.StokKodu.Width = 60
        '
        'Stokİsmi
        '
        Me.Stokİsmi.DataPropertyName = "Stokİsmi"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Stokİsmi.DefaultCellStyle = DataGridViewCellStyle2
        Me.Stokİsmi.HeaderText = "İsmi"
        Me.Stokİsmi.Name = "Stokİsmi"
        Me.Stokİsmi.ReadOnly = True
        '
        'Kalan
        '
        Me.Kalan.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Kalan.DataPropertyName = "Kalan"
        Me.Kalan.FillWeight = 60.0!
        Me.Kalan.HeaderText = "Kalan"
        Me.Kalan.Name = "Kalan"
        Me.Kalan.ReadOnly = True
        Me.Kalan.Visible = False
        Me.Kalan.Width = 60
        '
        'Fiyat1
        '
        Me.Fiyat1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Fiyat1.DataPropertyName = "Fiyat1"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Fiyat1.DefaultCellStyle = DataGridViewCellStyle3
        Me.Fiyat1.FillWeight = 60.0!
        Me.Fiyat1.HeaderText = "Fiyat"
        Me.Fiyat1.Name = "Fiyat1"
        Me.Fiyat1.ReadOnly = True
        Me.Fiyat1.Visible = False
        Me.Fiyat1.Width = 60
        '
        'Birim
        '
        Me.Birim.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Birim.DataPropertyName = "Birim"
        Me.Birim.FillWeight = 60.0!
        Me.Birim.HeaderText = "Brm"
        Me.Birim.Name = "Birim"
        Me.Birim.ReadOnly = True
        Me.Birim.Visible = False
        Me.Birim.Width = 60
        '
        'KDVOranı
        '
        Me.KDVOranı.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.KDVOranı.DataPropertyName = "KDVOranı"
        Me.KDVOranı.FillWeight = 60.0!
        Me.KDVOranı.HeaderText = "KDV"
        Me.KDVOranı.Name = "KDVOranı"
        Me.KDVOranı.ReadOnly = True
        Me.KDVOranı.Visible = False
        Me.KDVOranı.Width = 60
        '
        'BulText
        '
        Me.BulText.BackColor = System.Drawing.Color.Yellow
        Me.BulText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BulText.Location = New System.Drawing.Point(20, 147)
        Me.BulText.Name = "BulText"
        Me.BulText.Size = New System.Drawing.Size(140, 23)
        Me.BulText.TabIndex = 11
        '
        'KAPAT
        '
        Me.KAPAT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KAPAT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KAPAT.Location = New System.Drawing.Point(116, 267)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(104, 22)
        Me.KAPAT.TabIndex = 8
        Me.KAPAT.Text = " Kapat"
        Me.KAPAT.UseVisualStyleBackColor = False
        '
        'İşlem
        '
        Me.İşlem.Location = New System.Drawing.Point(178, 298)
        Me.İşlem.Name = "İşlem"
        Me.İşlem.Size = New System.Drawing.Size(56, 20)
        Me.İşlem.TabIndex = 13
        Me.İşlem.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(132, 301)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "İşlem:"
        Me.Label3.Visible = False
        '
        'Ekle
        '
        Me.Ekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Ekle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ekle.Location = New System.Drawing.Point(16, 292)
        Me.Ekle.Name = "Ekle"
        Me.Ekle.Size = New System.Drawing.Size(104, 22)
        Me.Ekle.TabIndex = 15
        Me.Ekle.Text = "Ekle"
        Me.Ekle.UseVisualStyleBackColor = False
        Me.Ekle.Visible = False
        '
        'klavye
        '
        Me.klavye.Controls.Add(Me.K32)
        Me.klavye.Controls.Add(Me.OK)
        Me.klavye.Controls.Add(Me.DEL)
        Me.klavye.Controls.Add(Me.SPACE)
        Me.klavye.Controls.Add(Me.NUM)
        Me.klavye.Controls.Add(Me.K31)
        Me.klavye.Controls.Add(Me.K30)
        Me.klavye.Controls.Add(Me.K29)
        Me.klavye.Controls.Add(Me.K28)
        Me.klavye.Controls.Add(Me.K27)
        Me.klavye.Controls.Add(Me.K26)
        Me.klavye.Controls.Add(Me.K25)
        Me.klavye.Controls.Add(Me.K24)
        Me.klavye.Controls.Add(Me.K23)
        Me.klavye.Controls.Add(Me.K22)
        Me.klavye.Controls.Add(Me.K21)
        Me.klavye.Controls.Add(Me.K20)
        Me.klavye.Controls.Add(Me.K19)
        Me.klavye.Controls.Add(Me.K18)
        Me.klavye.Controls.Add(Me.K17)
        Me.klavye.Controls.Add(Me.K16)
        Me.klavye.Controls.Add(Me.K15)
        Me.klavye.Controls.Add(Me.K14)
        Me.klavye.Controls.Add(Me.K13)
        Me.klavye.Controls.Add(Me.K12)
        Me.klavye.Controls.Add(Me.K11)
        Me.klavye.Controls.Add(Me.K10)
        Me.klavye.Controls.Add(Me.K9)
        Me.klavye.Controls.Add(Me.K8)
        Me.klavye.Controls.Add(Me.K7)
        Me.klavye.Controls.Add(Me.K6)
        Me.klavye.Controls.Add(Me.K5)
        Me.klavye.Controls.Add(Me.K4)
        Me.klavye.Controls.Add(Me.K3)
        Me.klavye.Controls.Add(Me.K2)
        Me.klavye.Controls.Add(Me.K1)
        Me.klavye.Location = New System.Drawing.Point(16, 173)
        Me.klavye.Name = "klavye"
        Me.klavye.Size = New System.Drawing.Size(210, 88)
        Me.klavye.TabIndex = 85
        '
        'K32
        '
        Me.K32.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K32.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K32.Location = New System.Drawing.Point(24, 63)
        Me.K32.Name = "K32"
        Me.K32.Size = New System.Drawing.Size(20, 20)
        Me.K32.TabIndex = 47
        Me.K32.Text = "."
        Me.K32.UseVisualStyleBackColor = False
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.OK.Location = New System.Drawing.Point(164, 63)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(40, 20)
        Me.OK.TabIndex = 46
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = False
        '
        'DEL
        '
        Me.DEL.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DEL.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DEL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.DEL.Location = New System.Drawing.Point(124, 63)
        Me.DEL.Name = "DEL"
        Me.DEL.Size = New System.Drawing.Size(40, 20)
        Me.DEL.TabIndex = 44
        Me.DEL.Text = "DEL"
        Me.DEL.UseVisualStyleBackColor = False
        '
        'SPACE
        '
        Me.SPACE.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SPACE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SPACE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.SPACE.Location = New System.Drawing.Point(84, 63)
        Me.SPACE.Name = "SPACE"
        Me.SPACE.Size = New System.Drawing.Size(40, 20)
        Me.SPACE.TabIndex = 42
        Me.SPACE.Text = "SPC"
        Me.SPACE.UseVisualStyleBackColor = False
        '
        'NUM
        '
        Me.NUM.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NUM.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NUM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.NUM.Location = New System.Drawing.Point(44, 63)
        Me.NUM.Name = "NUM"
        Me.NUM.Size = New System.Drawing.Size(40, 20)
        Me.NUM.TabIndex = 40
        Me.NUM.Text = "123"
        Me.NUM.UseVisualStyleBackColor = False
        '
        'K31
        '
        Me.K31.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K31.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K31.Location = New System.Drawing.Point(4, 63)
        Me.K31.Name = "K31"
        Me.K31.Size = New System.Drawing.Size(20, 20)
        Me.K31.TabIndex = 37
        Me.K31.Text = "W"
        Me.K31.UseVisualStyleBackColor = False
        '
        'K30
        '
        Me.K30.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K30.Location = New System.Drawing.Point(184, 43)
        Me.K30.Name = "K30"
        Me.K30.Size = New System.Drawing.Size(20, 20)
        Me.K30.TabIndex = 36
        Me.K30.Text = "X"
        Me.K30.UseVisualStyleBackColor = False
        '
        'K29
        '
        Me.K29.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K29.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K29.Location = New System.Drawing.Point(164, 43)
        Me.K29.Name = "K29"
        Me.K29.Size = New System.Drawing.Size(20, 20)
        Me.K29.TabIndex = 35
        Me.K29.Text = "Z"
        Me.K29.UseVisualStyleBackColor = False
        '
        'K28
        '
        Me.K28.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K28.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K28.Location = New System.Drawing.Point(144, 43)
        Me.K28.Name = "K28"
        Me.K28.Size = New System.Drawing.Size(20, 20)
        Me.K28.TabIndex = 34
        Me.K28.Text = "Y"
        Me.K28.UseVisualStyleBackColor = False
        '
        'K27
        '
        Me.K27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K27.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K27.Location = New System.Drawing.Point(124, 43)
        Me.K27.Name = "K27"
        Me.K27.Size = New System.Drawing.Size(20, 20)
        Me.K27.TabIndex = 33
        Me.K27.Text = "V"
        Me.K27.UseVisualStyleBackColor = False
        '
        'K26
        '
        Me.K26.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K26.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K26.Location = New System.Drawing.Point(104, 43)
        Me.K26.Name = "K26"
        Me.K26.Size = New System.Drawing.Size(20, 20)
        Me.K26.TabIndex = 32
        Me.K26.Text = "Ü"
        Me.K26.UseVisualStyleBackColor = False
        '
        'K25
        '
        Me.K25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K25.Location = New System.Drawing.Point(84, 43)
        Me.K25.Name = "K25"
        Me.K25.Size = New System.Drawing.Size(20, 20)
        Me.K25.TabIndex = 31
        Me.K25.Text = "U"
        Me.K25.UseVisualStyleBackColor = False
        '
        'K24
        '
        Me.K24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K24.Location = New System.Drawing.Point(64, 43)
        Me.K24.Name = "K24"
        Me.K24.Size = New System.Drawing.Size(20, 20)
        Me.K24.TabIndex = 30
        Me.K24.Text = "T"
        Me.K24.UseVisualStyleBackColor = False
        '
        'K23
        '
        Me.K23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K23.Location = New System.Drawing.Point(44, 43)
        Me.K23.Name = "K23"
        Me.K23.Size = New System.Drawing.Size(20, 20)
        Me.K23.TabIndex = 29
        Me.K23.Text = "Ş"
        Me.K23.UseVisualStyleBackColor = False
        '
        'K22
        '
        Me.K22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K22.Location = New System.Drawing.Point(24, 43)
        Me.K22.Name = "K22"
        Me.K22.Size = New System.Drawing.Size(20, 20)
        Me.K22.TabIndex = 28
        Me.K22.Text = "S"
        Me.K22.UseVisualStyleBackColor = False
        '
        'K21
        '
        Me.K21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K21.Location = New System.Drawing.Point(4, 43)
        Me.K21.Name = "K21"
        Me.K21.Size = New System.Drawing.Size(20, 20)
        Me.K21.TabIndex = 27
        Me.K21.Text = "R"
        Me.K21.UseVisualStyleBackColor = False
        '
        'K20
        '
        Me.K20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K20.Location = New System.Drawing.Point(184, 23)
        Me.K20.Name = "K20"
        Me.K20.Size = New System.Drawing.Size(20, 20)
        Me.K20.TabIndex = 26
        Me.K20.Text = "P"
        Me.K20.UseVisualStyleBackColor = False
        '
        'K19
        '
        Me.K19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K19.Location = New System.Drawing.Point(164, 23)
        Me.K19.Name = "K19"
        Me.K19.Size = New System.Drawing.Size(20, 20)
        Me.K19.TabIndex = 25
        Me.K19.Text = "Ö"
        Me.K19.UseVisualStyleBackColor = False
        '
        'K18
        '
        Me.K18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K18.Location = New System.Drawing.Point(144, 23)
        Me.K18.Name = "K18"
        Me.K18.Size = New System.Drawing.Size(20, 20)
        Me.K18.TabIndex = 24
        Me.K18.Text = "O"
        Me.K18.UseVisualStyleBackColor = False
        '
        'K17
        '
        Me.K17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K17.Location = New System.Drawing.Point(124, 23)
        Me.K17.Name = "K17"
        Me.K17.Size = New System.Drawing.Size(20, 20)
        Me.K17.TabIndex = 23
        Me.K17.Text = "N"
        Me.K17.UseVisualStyleBackColor = False
        '
        'K16
        '
        Me.K16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K16.Location = New System.Drawing.Point(104, 23)
        Me.K16.Name = "K16"
        Me.K16.Size = New System.Drawing.Size(20, 20)
        Me.K16.TabIndex = 22
        Me.K16.Text = "M"
        Me.K16.UseVisualStyleBackColor = False
        '
        'K15
        '
        Me.K15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K15.Location = New System.Drawing.Point(84, 23)
        Me.K15.Name = "K15"
        Me.K15.Size = New System.Drawing.Size(20, 20)
        Me.K15.TabIndex = 21
        Me.K15.Text = "L"
        Me.K15.UseVisualStyleBackColor = False
        '
        'K14
        '
        Me.K14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K14.Location = New System.Drawing.Point(64, 23)
        Me.K14.Name = "K14"
        Me.K14.Size = New System.Drawing.Size(20, 20)
        Me.K14.TabIndex = 20
        Me.K14.Text = "K"
        Me.K14.UseVisualStyleBackColor = False
        '
        'K13
        '
        Me.K13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K13.Location = New System.Drawing.Point(44, 23)
        Me.K13.Name = "K13"
        Me.K13.Size = New System.Drawing.Size(20, 20)
        Me.K13.TabIndex = 19
        Me.K13.Text = "J"
        Me.K13.UseVisualStyleBackColor = False
        '
        'K12
        '
        Me.K12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K12.Location = New System.Drawing.Point(24, 23)
        Me.K12.Name = "K12"
        Me.K12.Size = New System.Drawing.Size(20, 20)
        Me.K12.TabIndex = 18
        Me.K12.Text = "İ"
        Me.K12.UseVisualStyleBackColor = False
        '
        'K11
        '
        Me.K11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K11.Location = New System.Drawing.Point(4, 23)
        Me.K11.Name = "K11"
        Me.K11.Size = New System.Drawing.Size(20, 20)
        Me.K11.TabIndex = 17
        Me.K11.Text = "I"
        Me.K11.UseVisualStyleBackColor = False
        '
        'K10
        '
        Me.K10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K10.Location = New System.Drawing.Point(184, 3)
        Me.K10.Name = "K10"
        Me.K10.Size = New System.Drawing.Size(20, 20)
        Me.K10.TabIndex = 16
        Me.K10.Text = "H"
        Me.K10.UseVisualStyleBackColor = False
        '
        'K9
        '
        Me.K9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K9.Location = New System.Drawing.Point(164, 3)
        Me.K9.Name = "K9"
        Me.K9.Size = New System.Drawing.Size(20, 20)
        Me.K9.TabIndex = 15
        Me.K9.Text = "Ğ"
        Me.K9.UseVisualStyleBackColor = False
        '
        'K8
        '
        Me.K8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K8.Location = New System.Drawing.Point(144, 3)
        Me.K8.Name = "K8"
        Me.K8.Size = New System.Drawing.Size(20, 20)
        Me.K8.TabIndex = 14
        Me.K8.Text = "G"
        Me.K8.UseVisualStyleBackColor = False
        '
        'K7
        '
        Me.K7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K7.Location = New System.Drawing.Point(124, 3)
        Me.K7.Name = "K7"
        Me.K7.Size = New System.Drawing.Size(20, 20)
        Me.K7.TabIndex = 13
        Me.K7.Text = "F"
        Me.K7.UseVisualStyleBackColor = False
        '
        'K6
        '
        Me.K6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K6.Location = New System.Drawing.Point(104, 3)
        Me.K6.Name = "K6"
        Me.K6.Size = New System.Drawing.Size(20, 20)
        Me.K6.TabIndex = 12
        Me.K6.Text = "E"
        Me.K6.UseVisualStyleBackColor = False
        '
        'K5
        '
        Me.K5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K5.Location = New System.Drawing.Point(84, 3)
        Me.K5.Name = "K5"
        Me.K5.Size = New System.Drawing.Size(20, 20)
        Me.K5.TabIndex = 11
        Me.K5.Text = "D"
        Me.K5.UseVisualStyleBackColor = False
        '
        'K4
        '
        Me.K4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K4.Location = New System.Drawing.Point(64, 3)
        Me.K4.Name = "K4"
        Me.K4.Size = New System.Drawing.Size(20, 20)
        Me.K4.TabIndex = 10
        Me.K4.Text = "Ç"
        Me.K4.UseVisualStyleBackColor = False
        '
        'K3
        '
        Me.K3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K3.Location = New System.Drawing.Point(44, 3)
        Me.K3.Name = "K3"
        Me.K3.Size = New System.Drawing.Size(20, 20)
        Me.K3.TabIndex = 9
        Me.K3.Text = "C"
        Me.K3.UseVisualStyleBackColor = False
        '
        'K2
        '
        Me.K2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K2.Location = New System.Drawing.Point(24, 3)
        Me.K2.Name = "K2"
        Me.K2.Size = New System.Drawing.Size(20, 20)
        Me.K2.TabIndex = 8
        Me.K2.Text = "B"
        Me.K2.UseVisualStyleBackColor = False
        '
        'K1
        '
        Me.K1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.K1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.K1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.K1.Location = New System.Drawing.Point(4, 3)
        Me.K1.Name = "K1"
        Me.K1.Size = New System.Drawing.Size(20, 20)
        Me.K1.TabIndex = 7
        Me.K1.Text = "A"
        Me.K1.UseVisualStyleBackColor = False
        '
        'KodAra
        '
        Me.KodAra.AutoSize = True
        Me.KodAra.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.KodAra.Location = New System.Drawing.Point(172, 151)
        Me.KodAra.Name = "KodAra"
        Me.KodAra.Size = New System.Drawing.Size(48, 17)
        Me.KodAra.TabIndex = 121
        Me.KodAra.Text = "Kod"
        Me.KodAra.UseVisualStyleBackColor = True
        '
        'FStokWİn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 315)
        Me.ControlBox = False
        Me.Controls.Add(Me.KodAra)
        Me.Controls.Add(Me.klavye)
        Me.Controls.Add(Me.Ekle)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.İşlem)
        Me.Controls.Add(Me.BulText)
        Me.Controls.Add(Me.KAPAT)
        Me.Controls.Add(Me.dgstok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(1, 1)
        Me.Name = "FStokWİn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Stok Kart "
        CType(Me.dgstok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.klavye.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgstok As System.Windows.Forms.DataGridView
    Friend WithEvents BulText As System.Windows.Forms.TextBox
    Friend WithEvents KAPAT As System.Windows.Forms.Button
    Friend WithEvents İşlem As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Ekle As System.Windows.Forms.Button
    Friend WithEvents klavye As System.Windows.Forms.Panel
    Friend WithEvents K32 As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents DEL As System.Windows.Forms.Button
    Friend WithEvents SPACE As System.Windows.Forms.Button
    Friend WithEvents NUM As System.Windows.Forms.Button
    Friend WithEvents K31 As System.Windows.Forms.Button
    Friend WithEvents K30 As System.Windows.Forms.Button
    Friend WithEvents K29 As System.Windows.Forms.Button
    Friend WithEvents K28 As System.Windows.Forms.Button
    Friend WithEvents K27 As System.Windows.Forms.Button
    Friend WithEvents K26 As System.Windows.Forms.Button
    Friend WithEvents K25 As System.Windows.Forms.Button
    Friend WithEvents K24 As System.Windows.Forms.Button
    Friend WithEvents K23 As System.Windows.Forms.Button
    Friend WithEvents K22 As System.Windows.Forms.Button
    Friend WithEvents K21 As System.Windows.Forms.Button
    Friend WithEvents K20 As System.Windows.Forms.Button
    Friend WithEvents K19 As System.Windows.Forms.Button
    Friend WithEvents K18 As System.Windows.Forms.Button
    Friend WithEvents K17 As System.Windows.Forms.Button
    Friend WithEvents K16 As System.Windows.Forms.Button
    Friend WithEvents K15 As System.Windows.Forms.Button
    Friend WithEvents K14 As System.Windows.Forms.Button
    Friend WithEvents K13 As System.Windows.Forms.Button
    Friend WithEvents K12 As System.Windows.Forms.Button
    Friend WithEvents K11 As System.Windows.Forms.Button
    Friend WithEvents K10 As System.Windows.Forms.Button
    Friend WithEvents K9 As System.Windows.Forms.Button
    Friend WithEvents K8 As System.Windows.Forms.Button
    Friend WithEvents K7 As System.Windows.Forms.Button
    Friend WithEvents K6 As System.Windows.Forms.Button
    Friend WithEvents K5 As System.Windows.Forms.Button
    Friend WithEvents K4 As System.Windows.Forms.Button
    Friend WithEvents K3 As System.Windows.Forms.Button
    Friend WithEvents K2 As System.Windows.Forms.Button
    Friend WithEvents K1 As System.Windows.Forms.Button
    Friend WithEvents KodAra As System.Windows.Forms.CheckBox
    Friend WithEvents StokKodu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Stokİsmi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kalan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fiyat1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Birim As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KDVOranı As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
