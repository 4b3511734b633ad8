<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Firma_Parametreleri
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
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Firma_Parametreleri))
        Me.Adres1 = New System.Windows.Forms.TextBox()
        Me.Ünvan2 = New System.Windows.Forms.TextBox()
        Me.Ünvan1 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Login = New System.Windows.Forms.TextBox()
        Me.a6 = New System.Windows.Forms.TextBox()
        Me.a5 = New System.Windows.Forms.TextBox()
        Me.a4 = New System.Windows.Forms.TextBox()
        Me.a3 = New System.Windows.Forms.TextBox()
        Me.a2 = New System.Windows.Forms.TextBox()
        Me.a1 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KAYDET = New System.Windows.Forms.ToolStripButton()
        Me.Adres2 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Fax = New System.Windows.Forms.TextBox()
        Me.Telefon = New System.Windows.Forms.TextBox()
        Me.VergiNo = New System.Windows.Forms.TextBox()
        Me.VergiDairesi = New System.Windows.Forms.TextBox()
        Me.İl = New System.Windows.Forms.TextBox()
        Me.İlçe = New System.Windows.Forms.TextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.KAPAT = New System.Windows.Forms.ToolStripButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.C51 = New System.Windows.Forms.CheckBox()
        Me.C44 = New System.Windows.Forms.CheckBox()
        Me.C43 = New System.Windows.Forms.CheckBox()
        Me.C42 = New System.Windows.Forms.CheckBox()
        Me.C33 = New System.Windows.Forms.CheckBox()
        Me.C32 = New System.Windows.Forms.CheckBox()
        Me.C24 = New System.Windows.Forms.CheckBox()
        Me.C23 = New System.Windows.Forms.CheckBox()
        Me.C22 = New System.Windows.Forms.CheckBox()
        Me.C13 = New System.Windows.Forms.CheckBox()
        Me.C12 = New System.Windows.Forms.CheckBox()
        Me.C41 = New System.Windows.Forms.CheckBox()
        Me.C21 = New System.Windows.Forms.CheckBox()
        Me.C31 = New System.Windows.Forms.CheckBox()
        Me.C11 = New System.Windows.Forms.CheckBox()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label8.Location = New System.Drawing.Point(20, 178)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(14, 17)
        Label8.TabIndex = 114
        Label8.Text = "İl"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label7.Location = New System.Drawing.Point(20, 207)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(89, 17)
        Label7.TabIndex = 117
        Label7.Text = "Vergi Dairesi"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label9.Location = New System.Drawing.Point(20, 149)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(29, 17)
        Label9.TabIndex = 111
        Label9.Text = "İlçe"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label5.Location = New System.Drawing.Point(20, 91)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(53, 17)
        Label5.TabIndex = 105
        Label5.Text = "Adres1"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label6.Location = New System.Drawing.Point(20, 62)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(57, 17)
        Label6.TabIndex = 102
        Label6.Text = "Ünvan2"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label2.Location = New System.Drawing.Point(20, 33)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(57, 17)
        Label2.TabIndex = 99
        Label2.Text = "Ünvan1"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label10.Location = New System.Drawing.Point(20, 120)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(53, 17)
        Label10.TabIndex = 108
        Label10.Text = "Adres2"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label12.Location = New System.Drawing.Point(20, 236)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(63, 17)
        Label12.TabIndex = 120
        Label12.Text = "Vergi No"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label3.Location = New System.Drawing.Point(20, 265)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(56, 17)
        Label3.TabIndex = 123
        Label3.Text = "Telefon"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label4.Location = New System.Drawing.Point(20, 291)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(30, 17)
        Label4.TabIndex = 125
        Label4.Text = "Fax"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label14.Location = New System.Drawing.Point(20, 63)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(251, 17)
        Label14.TabIndex = 107
        Label14.Text = "Datasoft'un Bulunduğu Disk Sürücüsü "
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label16.Location = New System.Drawing.Point(20, 34)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(79, 17)
        Label16.TabIndex = 105
        Label16.Text = "Çalışma Yılı"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label17.Location = New System.Drawing.Point(20, 92)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(171, 17)
        Label17.TabIndex = 109
        Label17.Text = "Datasoft Program Klasörü"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label20.Location = New System.Drawing.Point(20, 121)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(173, 17)
        Label20.TabIndex = 111
        Label20.Text = "Datasoft Program Dosyası"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label21.Location = New System.Drawing.Point(20, 150)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(142, 17)
        Label21.TabIndex = 113
        Label21.Text = "Datasoft Veri Klasörü"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label24.Location = New System.Drawing.Point(20, 179)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(97, 17)
        Label24.TabIndex = 115
        Label24.Text = "Firma No (scf)"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Label11.Location = New System.Drawing.Point(20, 208)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(43, 17)
        Label11.TabIndex = 117
        Label11.Text = "Login"
        '
        'Adres1
        '
        Me.Adres1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Adres1.Location = New System.Drawing.Point(128, 88)
        Me.Adres1.MaxLength = 40
        Me.Adres1.Name = "Adres1"
        Me.Adres1.Size = New System.Drawing.Size(233, 23)
        Me.Adres1.TabIndex = 107
        '
        'Ünvan2
        '
        Me.Ünvan2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ünvan2.Location = New System.Drawing.Point(128, 59)
        Me.Ünvan2.MaxLength = 40
        Me.Ünvan2.Name = "Ünvan2"
        Me.Ünvan2.Size = New System.Drawing.Size(233, 23)
        Me.Ünvan2.TabIndex = 104
        '
        'Ünvan1
        '
        Me.Ünvan1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Ünvan1.Location = New System.Drawing.Point(128, 30)
        Me.Ünvan1.MaxLength = 40
        Me.Ünvan1.Name = "Ünvan1"
        Me.Ünvan1.Size = New System.Drawing.Size(233, 23)
        Me.Ünvan1.TabIndex = 101
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Login)
        Me.Panel3.Controls.Add(Label11)
        Me.Panel3.Controls.Add(Me.a6)
        Me.Panel3.Controls.Add(Label24)
        Me.Panel3.Controls.Add(Me.a5)
        Me.Panel3.Controls.Add(Label21)
        Me.Panel3.Controls.Add(Me.a4)
        Me.Panel3.Controls.Add(Label20)
        Me.Panel3.Controls.Add(Me.a3)
        Me.Panel3.Controls.Add(Label17)
        Me.Panel3.Controls.Add(Me.a2)
        Me.Panel3.Controls.Add(Label14)
        Me.Panel3.Controls.Add(Me.a1)
        Me.Panel3.Controls.Add(Label16)
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Location = New System.Drawing.Point(12, 412)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(378, 286)
        Me.Panel3.TabIndex = 127
        '
        'Login
        '
        Me.Login.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Login.Location = New System.Drawing.Point(227, 205)
        Me.Login.MaxLength = 16
        Me.Login.Name = "Login"
        Me.Login.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Login.Size = New System.Drawing.Size(134, 23)
        Me.Login.TabIndex = 118
        '
        'a6
        '
        Me.a6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.a6.Location = New System.Drawing.Point(227, 176)
        Me.a6.MaxLength = 16
        Me.a6.Name = "a6"
        Me.a6.Size = New System.Drawing.Size(134, 23)
        Me.a6.TabIndex = 116
        Me.a6.Text = "100"
        '
        'a5
        '
        Me.a5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.a5.Location = New System.Drawing.Point(227, 147)
        Me.a5.MaxLength = 255
        Me.a5.Name = "a5"
        Me.a5.Size = New System.Drawing.Size(134, 23)
        Me.a5.TabIndex = 114
        Me.a5.Text = "d:\dsoft60\datats12"
        '
        'a4
        '
        Me.a4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.a4.Location = New System.Drawing.Point(227, 118)
        Me.a4.MaxLength = 255
        Me.a4.Name = "a4"
        Me.a4.Size = New System.Drawing.Size(134, 23)
        Me.a4.TabIndex = 112
        Me.a4.Text = "d:\dsoft60\dsoftw.exe"
        '
        'a3
        '
        Me.a3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.a3.Location = New System.Drawing.Point(227, 89)
        Me.a3.MaxLength = 16
        Me.a3.Name = "a3"
        Me.a3.Size = New System.Drawing.Size(134, 23)
        Me.a3.TabIndex = 110
        Me.a3.Text = "d:\dsoft60"
        '
        'a2
        '
        Me.a2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.a2.Location = New System.Drawing.Point(269, 60)
        Me.a2.MaxLength = 16
        Me.a2.Name = "a2"
        Me.a2.Size = New System.Drawing.Size(92, 23)
        Me.a2.TabIndex = 108
        Me.a2.Text = "d:"
        '
        'a1
        '
        Me.a1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.a1.Location = New System.Drawing.Point(269, 31)
        Me.a1.MaxLength = 16
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(92, 23)
        Me.a1.TabIndex = 106
        Me.a1.Text = "2012"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label32.Location = New System.Drawing.Point(19, 4)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(173, 24)
        Me.Label32.TabIndex = 94
        Me.Label32.Text = "3-) Datasoft Bağlantı"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(252, 31)
        Me.Label31.TabIndex = 93
        Me.Label31.Text = "Firma Parametreleri"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Location = New System.Drawing.Point(12, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(992, 40)
        Me.Panel4.TabIndex = 125
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 24)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "1-)  Firma Bilgileri"
        '
        'KAYDET
        '
        Me.KAYDET.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.KAYDET.Image = CType(resources.GetObject("KAYDET.Image"), System.Drawing.Image)
        Me.KAYDET.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KAYDET.Name = "KAYDET"
        Me.KAYDET.Size = New System.Drawing.Size(76, 22)
        Me.KAYDET.Text = "Kaydet"
        '
        'Adres2
        '
        Me.Adres2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Adres2.Location = New System.Drawing.Point(128, 117)
        Me.Adres2.MaxLength = 40
        Me.Adres2.Name = "Adres2"
        Me.Adres2.Size = New System.Drawing.Size(233, 23)
        Me.Adres2.TabIndex = 110
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Fax)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.Telefon)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.VergiNo)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Me.VergiDairesi)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.İl)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.İlçe)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.Adres2)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Me.Adres1)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.Ünvan2)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.Ünvan1)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(12, 74)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(378, 332)
        Me.Panel1.TabIndex = 126
        '
        'Fax
        '
        Me.Fax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Fax.Location = New System.Drawing.Point(128, 288)
        Me.Fax.MaxLength = 25
        Me.Fax.Name = "Fax"
        Me.Fax.Size = New System.Drawing.Size(233, 23)
        Me.Fax.TabIndex = 126
        '
        'Telefon
        '
        Me.Telefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Telefon.Location = New System.Drawing.Point(128, 262)
        Me.Telefon.MaxLength = 25
        Me.Telefon.Name = "Telefon"
        Me.Telefon.Size = New System.Drawing.Size(233, 23)
        Me.Telefon.TabIndex = 124
        '
        'VergiNo
        '
        Me.VergiNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VergiNo.Location = New System.Drawing.Point(128, 233)
        Me.VergiNo.MaxLength = 25
        Me.VergiNo.Name = "VergiNo"
        Me.VergiNo.Size = New System.Drawing.Size(233, 23)
        Me.VergiNo.TabIndex = 122
        '
        'VergiDairesi
        '
        Me.VergiDairesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.VergiDairesi.Location = New System.Drawing.Point(128, 204)
        Me.VergiDairesi.MaxLength = 25
        Me.VergiDairesi.Name = "VergiDairesi"
        Me.VergiDairesi.Size = New System.Drawing.Size(233, 23)
        Me.VergiDairesi.TabIndex = 119
        '
        'İl
        '
        Me.İl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.İl.Location = New System.Drawing.Point(128, 175)
        Me.İl.MaxLength = 25
        Me.İl.Name = "İl"
        Me.İl.Size = New System.Drawing.Size(233, 23)
        Me.İl.TabIndex = 116
        '
        'İlçe
        '
        Me.İlçe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.İlçe.Location = New System.Drawing.Point(128, 146)
        Me.İlçe.MaxLength = 25
        Me.İlçe.Name = "İlçe"
        Me.İlçe.Size = New System.Drawing.Size(233, 23)
        Me.İlçe.TabIndex = 113
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KAYDET, Me.ToolStripSeparator3, Me.KAPAT})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1016, 25)
        Me.ToolStrip1.TabIndex = 124
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'KAPAT
        '
        Me.KAPAT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.KAPAT.Image = CType(resources.GetObject("KAPAT.Image"), System.Drawing.Image)
        Me.KAPAT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KAPAT.Name = "KAPAT"
        Me.KAPAT.Size = New System.Drawing.Size(68, 22)
        Me.KAPAT.Text = "Kapat"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label22.Location = New System.Drawing.Point(21, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(153, 24)
        Me.Label22.TabIndex = 94
        Me.Label22.Text = "2-) Menü Ayarları"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.CheckBox1)
        Me.Panel2.Controls.Add(Me.CheckBox2)
        Me.Panel2.Controls.Add(Me.CheckBox3)
        Me.Panel2.Controls.Add(Me.C51)
        Me.Panel2.Controls.Add(Me.C44)
        Me.Panel2.Controls.Add(Me.C43)
        Me.Panel2.Controls.Add(Me.C42)
        Me.Panel2.Controls.Add(Me.C33)
        Me.Panel2.Controls.Add(Me.C32)
        Me.Panel2.Controls.Add(Me.C24)
        Me.Panel2.Controls.Add(Me.C23)
        Me.Panel2.Controls.Add(Me.C22)
        Me.Panel2.Controls.Add(Me.C13)
        Me.Panel2.Controls.Add(Me.C12)
        Me.Panel2.Controls.Add(Me.C41)
        Me.Panel2.Controls.Add(Me.C21)
        Me.Panel2.Controls.Add(Me.C31)
        Me.Panel2.Controls.Add(Me.C11)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Location = New System.Drawing.Point(420, 74)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(378, 624)
        Me.Panel2.TabIndex = 128
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(55, 400)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(130, 24)
        Me.CheckBox1.TabIndex = 126
        Me.CheckBox1.Text = "Stok Kartı Oku"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(55, 379)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(150, 24)
        Me.CheckBox2.TabIndex = 125
        Me.CheckBox2.Text = "Cari Hareket Oku"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox3.Location = New System.Drawing.Point(55, 357)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(125, 24)
        Me.CheckBox3.TabIndex = 124
        Me.CheckBox3.Text = "Cari Kartı Oku"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'C51
        '
        Me.C51.AutoSize = True
        Me.C51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C51.Location = New System.Drawing.Point(25, 335)
        Me.C51.Name = "C51"
        Me.C51.Size = New System.Drawing.Size(131, 24)
        Me.C51.TabIndex = 123
        Me.C51.Text = "Parametreler"
        Me.C51.UseVisualStyleBackColor = True
        '
        'C44
        '
        Me.C44.AutoSize = True
        Me.C44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C44.Location = New System.Drawing.Point(55, 314)
        Me.C44.Name = "C44"
        Me.C44.Size = New System.Drawing.Size(131, 24)
        Me.C44.TabIndex = 122
        Me.C44.Text = "Stopaj Raporu"
        Me.C44.UseVisualStyleBackColor = True
        '
        'C43
        '
        Me.C43.AutoSize = True
        Me.C43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C43.Location = New System.Drawing.Point(55, 293)
        Me.C43.Name = "C43"
        Me.C43.Size = New System.Drawing.Size(174, 24)
        Me.C43.TabIndex = 121
        Me.C43.Text = "Cari Hareket Raporu"
        Me.C43.UseVisualStyleBackColor = True
        '
        'C42
        '
        Me.C42.AutoSize = True
        Me.C42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C42.Location = New System.Drawing.Point(55, 272)
        Me.C42.Name = "C42"
        Me.C42.Size = New System.Drawing.Size(164, 24)
        Me.C42.TabIndex = 120
        Me.C42.Text = "Cari Bakiye Raporu"
        Me.C42.UseVisualStyleBackColor = True
        '
        'C33
        '
        Me.C33.AutoSize = True
        Me.C33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C33.Location = New System.Drawing.Point(55, 227)
        Me.C33.Name = "C33"
        Me.C33.Size = New System.Drawing.Size(103, 24)
        Me.C33.TabIndex = 119
        Me.C33.Text = "Stok Fişler"
        Me.C33.UseVisualStyleBackColor = True
        '
        'C32
        '
        Me.C32.AutoSize = True
        Me.C32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C32.Location = New System.Drawing.Point(55, 206)
        Me.C32.Name = "C32"
        Me.C32.Size = New System.Drawing.Size(98, 24)
        Me.C32.TabIndex = 118
        Me.C32.Text = "Cari Fişler"
        Me.C32.UseVisualStyleBackColor = True
        '
        'C24
        '
        Me.C24.AutoSize = True
        Me.C24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C24.Location = New System.Drawing.Point(55, 161)
        Me.C24.Name = "C24"
        Me.C24.Size = New System.Drawing.Size(162, 24)
        Me.C24.TabIndex = 117
        Me.C24.Text = "S.Meslek Makbuzu"
        Me.C24.UseVisualStyleBackColor = True
        '
        'C23
        '
        Me.C23.AutoSize = True
        Me.C23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C23.Location = New System.Drawing.Point(55, 140)
        Me.C23.Name = "C23"
        Me.C23.Size = New System.Drawing.Size(127, 24)
        Me.C23.TabIndex = 116
        Me.C23.Text = "Sevk İrsaliyesi"
        Me.C23.UseVisualStyleBackColor = True
        '
        'C22
        '
        Me.C22.AutoSize = True
        Me.C22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C22.Location = New System.Drawing.Point(55, 119)
        Me.C22.Name = "C22"
        Me.C22.Size = New System.Drawing.Size(126, 24)
        Me.C22.TabIndex = 115
        Me.C22.Text = "Satış Faturası"
        Me.C22.UseVisualStyleBackColor = True
        '
        'C13
        '
        Me.C13.AutoSize = True
        Me.C13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C13.Location = New System.Drawing.Point(55, 77)
        Me.C13.Name = "C13"
        Me.C13.Size = New System.Drawing.Size(94, 24)
        Me.C13.TabIndex = 114
        Me.C13.Text = "Stok Kart"
        Me.C13.UseVisualStyleBackColor = True
        '
        'C12
        '
        Me.C12.AutoSize = True
        Me.C12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C12.Location = New System.Drawing.Point(55, 56)
        Me.C12.Name = "C12"
        Me.C12.Size = New System.Drawing.Size(89, 24)
        Me.C12.TabIndex = 113
        Me.C12.Text = "Cari Kart"
        Me.C12.UseVisualStyleBackColor = True
        '
        'C41
        '
        Me.C41.AutoSize = True
        Me.C41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C41.Location = New System.Drawing.Point(25, 247)
        Me.C41.Name = "C41"
        Me.C41.Size = New System.Drawing.Size(97, 24)
        Me.C41.TabIndex = 112
        Me.C41.Text = "Raporlar"
        Me.C41.UseVisualStyleBackColor = True
        '
        'C21
        '
        Me.C21.AutoSize = True
        Me.C21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C21.Location = New System.Drawing.Point(25, 97)
        Me.C21.Name = "C21"
        Me.C21.Size = New System.Drawing.Size(141, 24)
        Me.C21.TabIndex = 111
        Me.C21.Text = "Satış İşlemleri"
        Me.C21.UseVisualStyleBackColor = True
        '
        'C31
        '
        Me.C31.AutoSize = True
        Me.C31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C31.Location = New System.Drawing.Point(25, 183)
        Me.C31.Name = "C31"
        Me.C31.Size = New System.Drawing.Size(124, 24)
        Me.C31.TabIndex = 110
        Me.C31.Text = "Fiş İşlemleri"
        Me.C31.UseVisualStyleBackColor = True
        '
        'C11
        '
        Me.C11.AutoSize = True
        Me.C11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.C11.Location = New System.Drawing.Point(25, 33)
        Me.C11.Name = "C11"
        Me.C11.Size = New System.Drawing.Size(133, 24)
        Me.C11.TabIndex = 109
        Me.C11.Text = "Kart İşlemleri"
        Me.C11.UseVisualStyleBackColor = True
        '
        'Firma_Parametreleri
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Firma_Parametreleri"
        Me.Text = "MibeLio.net  "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Adres1 As System.Windows.Forms.TextBox
    Friend WithEvents Ünvan2 As System.Windows.Forms.TextBox
    Friend WithEvents Ünvan1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents KAYDET As System.Windows.Forms.ToolStripButton
    Friend WithEvents Adres2 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents VergiNo As System.Windows.Forms.TextBox
    Friend WithEvents VergiDairesi As System.Windows.Forms.TextBox
    Friend WithEvents İl As System.Windows.Forms.TextBox
    Friend WithEvents İlçe As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents KAPAT As System.Windows.Forms.ToolStripButton
    Friend WithEvents Fax As System.Windows.Forms.TextBox
    Friend WithEvents Telefon As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents a2 As System.Windows.Forms.TextBox
    Friend WithEvents a1 As System.Windows.Forms.TextBox
    Friend WithEvents a3 As System.Windows.Forms.TextBox
    Friend WithEvents a6 As System.Windows.Forms.TextBox
    Friend WithEvents a5 As System.Windows.Forms.TextBox
    Friend WithEvents a4 As System.Windows.Forms.TextBox
    Friend WithEvents C31 As System.Windows.Forms.CheckBox
    Friend WithEvents C11 As System.Windows.Forms.CheckBox
    Friend WithEvents C21 As System.Windows.Forms.CheckBox
    Friend WithEvents C41 As System.Windows.Forms.CheckBox
    Friend WithEvents C24 As System.Windows.Forms.CheckBox
    Friend WithEvents C23 As System.Windows.Forms.CheckBox
    Friend WithEvents C22 As System.Windows.Forms.CheckBox
    Friend WithEvents C13 As System.Windows.Forms.CheckBox
    Friend WithEvents C12 As System.Windows.Forms.CheckBox
    Friend WithEvents C44 As System.Windows.Forms.CheckBox
    Friend WithEvents C43 As System.Windows.Forms.CheckBox
    Friend WithEvents C42 As System.Windows.Forms.CheckBox
    Friend WithEvents C33 As System.Windows.Forms.CheckBox
    Friend WithEvents C32 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents C51 As System.Windows.Forms.CheckBox
    Friend WithEvents Login As System.Windows.Forms.TextBox
End Class
