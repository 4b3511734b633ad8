<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FStokFisWin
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.KAPAT = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.dgstokfis = New System.Windows.Forms.DataGridView
        Me.Label2 = New System.Windows.Forms.Label
        Me.StokKodu = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.İşlem = New System.Windows.Forms.TextBox
        Me.Tarih = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Açıklama = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Giren = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Çıkan = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Borç = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Alacak = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Tutar = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgstokfis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KAPAT
        '
        Me.KAPAT.Location = New System.Drawing.Point(659, 289)
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(101, 23)
        Me.KAPAT.TabIndex = 11
        Me.KAPAT.Text = "KAPAT"
        Me.KAPAT.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Stok Hareket Listesi"
        '
        'dgstokfis
        '
        Me.dgstokfis.AllowUserToAddRows = False
        Me.dgstokfis.AllowUserToDeleteRows = False
        Me.dgstokfis.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgstokfis.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgstokfis.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Tarih, Me.Açıklama, Me.Giren, Me.Çıkan, Me.Borç, Me.Alacak, Me.Tutar})
        Me.dgstokfis.Location = New System.Drawing.Point(14, 23)
        Me.dgstokfis.Name = "dgstokfis"
        Me.dgstokfis.ReadOnly = True
        Me.dgstokfis.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgstokfis.Size = New System.Drawing.Size(746, 260)
        Me.dgstokfis.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 294)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Stok Kodu :"
        '
        'StokKodu
        '
        Me.StokKodu.Location = New System.Drawing.Point(89, 289)
        Me.StokKodu.Name = "StokKodu"
        Me.StokKodu.ReadOnly = True
        Me.StokKodu.Size = New System.Drawing.Size(200, 20)
        Me.StokKodu.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(513, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "İşlem :"
        '
        'İşlem
        '
        Me.İşlem.Location = New System.Drawing.Point(560, 0)
        Me.İşlem.Name = "İşlem"
        Me.İşlem.Size = New System.Drawing.Size(200, 20)
        Me.İşlem.TabIndex = 14
        '
        'Tarih
        '
        Me.Tarih.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Tarih.DataPropertyName = "Tarih"
        Me.Tarih.Frozen = True
        Me.Tarih.HeaderText = "Tarih"
        Me.Tarih.Name = "Tarih"
        Me.Tarih.ReadOnly = True
        Me.Tarih.Width = 70
        '
        'Açıklama
        '
        Me.Açıklama.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Açıklama.DataPropertyName = "Açıklama"
        Me.Açıklama.Frozen = True
        Me.Açıklama.HeaderText = "Açıklama"
        Me.Açıklama.Name = "Açıklama"
        Me.Açıklama.ReadOnly = True
        Me.Açıklama.Width = 200
        '
        'Giren
        '
        Me.Giren.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Giren.DataPropertyName = "Giren"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Giren.DefaultCellStyle = DataGridViewCellStyle1
        Me.Giren.Frozen = True
        Me.Giren.HeaderText = "Giren"
        Me.Giren.Name = "Giren"
        Me.Giren.ReadOnly = True
        Me.Giren.Width = 80
        '
        'Çıkan
        '
        Me.Çıkan.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Çıkan.DataPropertyName = "Çıkan"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Çıkan.DefaultCellStyle = DataGridViewCellStyle2
        Me.Çıkan.Frozen = True
        Me.Çıkan.HeaderText = "Çıkan"
        Me.Çıkan.Name = "Çıkan"
        Me.Çıkan.ReadOnly = True
        Me.Çıkan.Width = 80
        '
        'Borç
        '
        Me.Borç.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Borç.DataPropertyName = "Borç"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Borç.DefaultCellStyle = DataGridViewCellStyle3
        Me.Borç.Frozen = True
        Me.Borç.HeaderText = "Borç"
        Me.Borç.Name = "Borç"
        Me.Borç.ReadOnly = True
        Me.Borç.Width = 90
        '
        'Alacak
        '
        Me.Alacak.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Alacak.DataPropertyName = "Alacak"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Alacak.DefaultCellStyle = DataGridViewCellStyle4
        Me.Alacak.Frozen = True
        Me.Alacak.HeaderText = "Alacak"
        Me.Alacak.Name = "Alacak"
        Me.Alacak.ReadOnly = True
        Me.Alacak.Width = 90
        '
        'Tutar
        '
        Me.Tutar.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Tutar.DefaultCellStyle = DataGridViewCellStyle5
        Me.Tutar.Frozen = True
        Me.Tutar.HeaderText = "Tutar"
        Me.Tutar.Name = "Tutar"
        Me.Tutar.ReadOnly = True
        Me.Tutar.Width = 90
        '
        'FStokFisWin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 318)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.İşlem)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StokKodu)
        Me.Controls.Add(Me.KAPAT)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dgstokfis)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Name = "FStokFisWin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "MibeLio.net  "
        CType(Me.dgstokfis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KAPAT As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgstokfis As System.Windows.Forms.DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents StokKodu As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents İşlem As System.Windows.Forms.TextBox
    Friend WithEvents Tarih As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Açıklama As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Giren As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Çıkan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Borç As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Alacak As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tutar As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
