' Turns the invoice header on the form into one fixed-width text record, hands it to an external
' import program, and runs the on-screen number pads used to type quantity, price and discount.
' The export happens in one handler: it sets defaults, overwrites them with form values, pads each
' field, writes the file, moves it into the program's data folder, runs the program and waits,
' then deletes the file. The quantity and price pads share one panel and one entry box. The
' caption of Klavye_Stok_Not1, set by whichever check box was ticked last, tells the OK key which
' box gets the typed value. The discount pad fills IT, whose Leave handler formats the value and
' copies it into Bİskonto, and the export reads Bİskonto as field 35.
Partial Public Class SfaturaEkle

    ''' <summary>
    ''' Builds the record from 75 fields, each with a fixed width, and concatenates them in number
    ''' order, so each field's position depends on every width before it. The widths add up to 990,
    ''' so a record that keeps every field at its width is 990 characters long.
    ''' </summary>
    Private Sub TXT_YAP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_YAP.Click
        'Txt dosyası Oluşturdum
        Dim Alan1 As String
        Dim Alan2 As String
        Dim Alan3 As String
        Dim Alan4 As String
        Dim Alan5 As String
        Dim Alan6 As String
        Dim Alan7 As String
        Dim Alan8 As String
        Dim Alan9 As String
        Dim Alan10 As String
        Dim Alan11 As String
        Dim Alan12 As String
        Dim Alan13 As String
        Dim Alan14 As String
        Dim Alan15 As String
        Dim Alan16 As String
        Dim Alan17 As String
        Dim Alan18 As String
        Dim Alan19 As String
        Dim Alan20 As String
        Dim Alan21 As String
        Dim Alan22 As String
        Dim Alan23 As String
        Dim Alan24 As String
        Dim Alan25 As String
        Dim Alan26 As String
        Dim Alan27 As String
        Dim Alan28 As String
        Dim Alan29 As String
        Dim Alan30 As String
        Dim Alan31 As String
        Dim Alan32 As String
        Dim Alan33 As String
        Dim Alan34 As String
        Dim Alan35 As String
        Dim Alan36 As String
        Dim Alan37 As String
        Dim Alan38 As String
        Dim Alan39 As String
        Dim Alan40 As String
        Dim Alan41 As String
        Dim Alan42 As String
        Dim Alan43 As String
        Dim Alan44 As String
        Dim Alan45 As String
        Dim Alan46 As String
        Dim Alan47 As String
        Dim Alan48 As String
        Dim Alan49 As String
        Dim Alan50 As String
        Dim Alan51 As String
        Dim Alan52 As String
        Dim Alan53 As String
        Dim Alan54 As String
        Dim Alan55 As String
        Dim Alan56 As String
        Dim Alan57 As String
        Dim Alan58 As String
        Dim Alan59 As String
        Dim Alan60 As String
        Dim Alan61 As String
        Dim Alan62 As String
        Dim Alan63 As String
        Dim Alan64 As String
        Dim Alan65 As String
        Dim Alan66 As String
        Dim Alan67 As String
        Dim Alan68 As String
        Dim Alan69 As String
        Dim Alan70 As String
        Dim Alan71 As String
        Dim Alan72 As String
        Dim Alan73 As String
        Dim Alan74 As String
        Dim Alan75 As String
        ' The widths are declared as String but are given whole numbers. The padding subtractions
        ' turn them back into numbers through Visual Basic's implicit conversion.
        Dim Uzunluk1 As String
        Dim Uzunluk2 As String
        Dim Uzunluk3 As String
        Dim Uzunluk4 As String
        Dim Uzunluk5 As String
        Dim Uzunluk6 As String
        Dim Uzunluk7 As String
        Dim Uzunluk8 As String
        Dim Uzunluk9 As String
        Dim Uzunluk10 As String
        Dim Uzunluk11 As String
        Dim Uzunluk12 As String
        Dim Uzunluk13 As String
        Dim Uzunluk14 As String
        Dim Uzunluk15 As String
        Dim Uzunluk16 As String
        Dim Uzunluk17 As String
        Dim Uzunluk18 As String
        Dim Uzunluk19 As String
        Dim Uzunluk20 As String
        Dim Uzunluk21 As String
        Dim Uzunluk22 As String
        Dim Uzunluk23 As String
        Dim Uzunluk24 As String
        Dim Uzunluk25 As String
        Dim Uzunluk26 As String
        Dim Uzunluk27 As String
        Dim Uzunluk28 As String
        Dim Uzunluk29 As String
        Dim Uzunluk30 As String
        Dim Uzunluk31 As String
        Dim Uzunluk32 As String
        Dim Uzunluk33 As String
        Dim Uzunluk34 As String
        Dim Uzunluk35 As String
        Dim Uzunluk36 As String
        Dim Uzunluk37 As String
        Dim Uzunluk38 As String
        Dim Uzunluk39 As String
        Dim Uzunluk40 As String
        Dim Uzunluk41 As String
        Dim Uzunluk42 As String
        Dim Uzunluk43 As String
        Dim Uzunluk44 As String
        Dim Uzunluk45 As String
        Dim Uzunluk46 As String
        Dim Uzunluk47 As String
        Dim Uzunluk48 As String
        Dim Uzunluk49 As String
        Dim Uzunluk50 As String
        Dim Uzunluk51 As String
        Dim Uzunluk52 As String
        Dim Uzunluk53 As String
        Dim Uzunluk54 As String
        Dim Uzunluk55 As String
        Dim Uzunluk56 As String
        Dim Uzunluk57 As String
        Dim Uzunluk58 As String
        Dim Uzunluk59 As String
        Dim Uzunluk60 As String
        Dim Uzunluk61 As String
        Dim Uzunluk62 As String
        Dim Uzunluk63 As String
        Dim Uzunluk64 As String
        Dim Uzunluk65 As String
        Dim Uzunluk66 As String
        Dim Uzunluk67 As String
        Dim Uzunluk68 As String
        Dim Uzunluk69 As String
        Dim Uzunluk70 As String
        Dim Uzunluk71 As String
        Dim Uzunluk72 As String
        Dim Uzunluk73 As String
        Dim Uzunluk74 As String
        Dim Uzunluk75 As String
        ' These hold the target folder, a two-character year code, a three-character sequence and
        ' the data folder passed to the import program. The moved file's name and the command line
        ' are both built from them.
        Dim DSOFTUN_FATURA_DRM_DOSYASINI_GİRDİĞİ_DİZİN As String
        Dim FATURA_YILI As String
        Dim FATURA_GONDERILDIGI_SIRA As String
        Dim FATURA_ONLİNE_AKTARMADA_BUNU_KULLAN As String
        Dim Komut As String

        ' The second argument False overwrites a FATURA.TXT left from an earlier run, so only this
        ' record is imported. windows-1254 is the single-byte Turkish
        ' code page, so for characters it contains, one character is one byte and widths hold in
        ' bytes too.
        Dim Dosya As System.IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(".\FATURA.TXT", False, System.Text.Encoding.GetEncoding("windows-1254"))

        'ALAN UZUNLUKLARI
        Uzunluk1 = 1
        Uzunluk2 = 1
        Uzunluk3 = 16
        Uzunluk4 = 1
        Uzunluk5 = 50
        Uzunluk6 = 15
        Uzunluk7 = 30
        Uzunluk8 = 30
        Uzunluk9 = 30
        Uzunluk10 = 30
        Uzunluk11 = 1
        Uzunluk12 = 15
        Uzunluk13 = 15
        Uzunluk14 = 11
        Uzunluk15 = 1
        Uzunluk16 = 2
        Uzunluk17 = 2
        Uzunluk18 = 4
        Uzunluk19 = 2
        Uzunluk20 = 2
        Uzunluk21 = 19
        Uzunluk22 = 1
        Uzunluk23 = 19
        Uzunluk24 = 1
        Uzunluk25 = 3
        Uzunluk26 = 3
        Uzunluk27 = 19
        Uzunluk28 = 6
        Uzunluk29 = 19
        Uzunluk30 = 19
        Uzunluk31 = 19
        Uzunluk32 = 1
        Uzunluk33 = 9
        Uzunluk34 = 19
        Uzunluk35 = 19
        Uzunluk36 = 1
        Uzunluk37 = 6
        Uzunluk38 = 19
        Uzunluk39 = 1
        Uzunluk40 = 6
        Uzunluk41 = 19
        Uzunluk42 = 1
        Uzunluk43 = 6
        Uzunluk44 = 19
        Uzunluk45 = 1
        Uzunluk46 = 6
        Uzunluk47 = 6
        Uzunluk48 = 19
        Uzunluk49 = 4
        Uzunluk50 = 6
        Uzunluk51 = 19
        Uzunluk52 = 4
        Uzunluk53 = 6
        Uzunluk54 = 19
        Uzunluk55 = 6
        Uzunluk56 = 19
        Uzunluk57 = 60
        Uzunluk58 = 60
        Uzunluk59 = 4
        Uzunluk60 = 15
        Uzunluk61 = 1
        Uzunluk62 = 1
        Uzunluk63 = 4
        Uzunluk64 = 8
        Uzunluk65 = 1
        Uzunluk66 = 19
        Uzunluk67 = 19
        Uzunluk68 = 4
        Uzunluk69 = 19
        Uzunluk70 = 1
        Uzunluk71 = 8
        Uzunluk72 = 1
        Uzunluk73 = 1
        Uzunluk74 = 36
        Uzunluk75 = 100

        'VARSAYILAN DEGERLER
        Alan1 = "B"
        Alan2 = "S" 'satis olacak
        Alan3 = ""
        Alan4 = "A"
        Alan5 = ""
        Alan6 = ""
        Alan7 = ""
        Alan8 = ""
        Alan9 = ""
        Alan10 = ""
        Alan11 = ""
        Alan12 = ""
        Alan13 = ""
        Alan14 = ""
        Alan15 = "O"
        Alan16 = "00"
        Alan17 = "00"
        Alan18 = "0000"
        Alan19 = "00"
        Alan20 = "00"
        Alan21 = "0"
        Alan22 = "M"
        Alan23 = ""
        Alan24 = "S"
        Alan25 = "  0"
        Alan26 = "  0"
        Alan27 = "               0.00"
        Alan28 = "  0.00"
        Alan29 = "               0.00"
        Alan30 = "               0.00"
        Alan31 = "               0.00"
        Alan32 = "0"
        Alan33 = "        0"
        Alan34 = "               0.00"
        Alan35 = "               0.00"
        Alan36 = "0"
        Alan37 = "  0.00"
        Alan38 = "               0.00"
        Alan39 = "0"
        Alan40 = "  0.00"
        Alan41 = "               0.00"
        Alan42 = "0"
        Alan43 = "  0.00"
        Alan44 = "               0.00"
        Alan45 = "0"
        Alan46 = "  0.00"
        Alan47 = "  0.00"
        Alan48 = "               0.00"
        Alan49 = " 0.0"
        Alan50 = "  0.00"
        Alan51 = "               0.00"
        Alan52 = " 0.0"
        Alan53 = "  0.00"
        Alan54 = "               0.00"
        Alan55 = "  0.00"
        Alan56 = "               0.00"
        Alan57 = ""
        Alan58 = ""
        Alan59 = " 0.0"
        Alan60 = ""
        Alan61 = "E"
        Alan62 = ""
        Alan63 = ""
        Alan64 = "99999999"
        Alan65 = ""
        Alan66 = "               0.00"
        Alan67 = "               0.00"
        Alan68 = ""
        Alan69 = "        0.000000000"
        Alan70 = ""
        Alan71 = ""
        Alan72 = "H"
        Alan73 = ""
        Alan74 = ""
        Alan75 = ""

        '*FATURA BILGILERI
        Alan3 = BBelgeNo.Text 'belge no
        Alan6 = BCariKodu.Text 'cari kod
        Alan7 = BÜnvan1.Text 'cari unvan
        Alan8 = Bünvan2.Text 'cari unvan
        Alan12 = BVergiDairesi.Text
        Alan13 = BVergiNumarası.Text
        Alan14 = BVergiNumarası.Text
        Alan15 = "O"
        Alan16 = BAy.Text 'ay
        Alan17 = BGün.Text 'gün
        ' Fields 18, 19 and 20 take form text but are not padded. The record stays aligned only
        ' when BYıl has 4 characters and BAy and BGün have 2 each.
        Alan18 = BYıl.Text 'yıl
        Alan19 = BAy.Text
        Alan20 = BGün.Text
        Alan21 = BToplam.Text 'toplam
        Alan23 = BKDV.Text 'KDV
        Alan30 = BYekün.Text 'toplam + KDV
        Alan35 = Bİskonto.Text 'iskonto
        Alan57 = "ELTERMINALI FATURASI"
        ' The year, month and day are joined into field 64. Four digits plus two plus two fill its
        ' 8 places exactly, and a shorter month or day gets trailing spaces from the padding
        ' below.
        Alan64 = BYıl.Text & BAy.Text & BGün.Text

        'ALANLARI UZUNLUKLARINA GÖRE BOŞLUKLA DOLDUR
        Alan3 &= Space(Uzunluk3 - Alan3.Length)
        Alan5 &= Space(Uzunluk5 - Alan5.Length)
        Alan6 &= Space(Uzunluk6 - Alan6.Length)
        Alan7 &= Space(Uzunluk7 - Alan7.Length)
        Alan8 &= Space(Uzunluk8 - Alan8.Length)
        Alan9 &= Space(Uzunluk9 - Alan9.Length)
        Alan10 &= Space(Uzunluk10 - Alan10.Length)
        Alan11 &= Space(Uzunluk11 - Alan11.Length)
        Alan12 &= Space(Uzunluk12 - Alan12.Length)
        Alan13 &= Space(Uzunluk13 - Alan13.Length)
        Alan14 &= Space(Uzunluk14 - Alan14.Length)
        Alan16 &= Space(Uzunluk16 - Alan16.Length)
        Alan17 &= Space(Uzunluk17 - Alan17.Length)
        ' Field 21 is the only one padded on the left, so its value is right-aligned. For example,
        ' "150,00" (6 characters) gets 13 leading spaces to reach 19.
        Alan21 = Space(Uzunluk21 - Alan21.Length) & Alan21
        Alan23 &= Space(Uzunluk23 - Alan23.Length)
        Alan30 &= Space(Uzunluk30 - Alan30.Length)
        Alan35 &= Space(Uzunluk35 - Alan35.Length)
        Alan57 &= Space(Uzunluk57 - Alan57.Length)
        Alan64 &= Space(Uzunluk64 - Alan64.Length)
        Alan58 &= Space(Uzunluk58 - Alan58.Length)
        Alan60 &= Space(Uzunluk60 - Alan60.Length)
        Alan62 &= Space(Uzunluk62 - Alan62.Length)
        Alan63 &= Space(Uzunluk63 - Alan63.Length)
        Alan65 &= Space(Uzunluk65 - Alan65.Length)
        Alan68 &= Space(Uzunluk68 - Alan68.Length)
        Alan70 &= Space(Uzunluk70 - Alan70.Length)
        Alan71 &= Space(Uzunluk71 - Alan71.Length)
        Alan73 &= Space(Uzunluk73 - Alan73.Length)
        Alan74 &= Space(Uzunluk74 - Alan74.Length)
        Alan75 &= Space(Uzunluk75 - Alan75.Length)

        ' The file's first line is this fixed text, and the record follows as the second line.
        Dosya.WriteLine("DENEME TEXT DOSYAMIZ")
        With Dosya
            ' The & concatenation order is the field order of the record.
            .WriteLine(Alan1 & Alan2 & Alan3 & Alan4 & Alan5 & Alan6 & Alan7 & Alan8 & Alan9 & Alan10 & _
                       Alan11 & Alan12 & Alan13 & Alan14 & Alan15 & Alan16 & Alan17 & Alan18 & Alan19 & Alan20 & _
                       Alan21 & Alan22 & Alan23 & Alan24 & Alan25 & Alan26 & Alan27 & Alan28 & Alan29 & Alan30 & _
                       Alan31 & Alan32 & Alan33 & Alan34 & Alan35 & Alan36 & Alan37 & Alan38 & Alan39 & Alan40 & _
                       Alan41 & Alan42 & Alan43 & Alan44 & Alan45 & Alan46 & Alan47 & Alan48 & Alan49 & Alan50 & _
                       Alan51 & Alan52 & Alan53 & Alan54 & Alan55 & Alan56 & Alan57 & Alan58 & Alan59 & Alan60 & _
                       Alan61 & Alan62 & Alan63 & Alan64 & Alan65 & Alan66 & Alan67 & Alan68 & Alan69 & Alan70 & _
                       Alan71 & Alan72 & Alan73 & Alan74 & Alan75)
        End With
        ' Closing the writer flushes it and frees the file so the move below can act on it.
        Dosya.Close()

        'C:\DSOFT70 DATASOFTUN KURULU OLDUGU DİZİN
        DSOFTUN_FATURA_DRM_DOSYASINI_GİRDİĞİ_DİZİN = "C:\DSOFT70"
        FATURA_YILI = "17"
        FATURA_GONDERILDIGI_SIRA = "001"
        FATURA_ONLİNE_AKTARMADA_BUNU_KULLAN = "C:\DSOFT70\DATATS17"

        ' MoveFile is called without overwrite, so it throws if a file of that name is still in
        ' the data folder from an earlier run. In that case the import program is not started.
        My.Computer.FileSystem.MoveFile(".\FATURA.TXT", DSOFTUN_FATURA_DRM_DOSYASINI_GİRDİĞİ_DİZİN & "\DATATS" & FATURA_YILI & "\FTR" & FATURA_YILI & FATURA_GONDERILDIGI_SIRA & ".TXT")

        ' Shell receives one command string, and the first token is the program path. The folder
        ' values must therefore contain no spaces, or the program path and arguments are split in
        ' the wrong places. The year and sequence appear twice and must match the moved file's
        ' name.
        Komut = DSOFTUN_FATURA_DRM_DOSYASINI_GİRDİĞİ_DİZİN & "\Dsoftw " & DSOFTUN_FATURA_DRM_DOSYASINI_GİRDİĞİ_DİZİN & "\onln16ft 16" & FATURA_YILI & FATURA_GONDERILDIGI_SIRA & "FE000099990000000099999999SFTR" & FATURA_YILI & FATURA_GONDERILDIGI_SIRA & ".txt 0000000000000000 ZZZZZZZZZZZZZZZZ " & FATURA_ONLİNE_AKTARMADA_BUNU_KULLAN
        ' Wait is True, so Shell returns once the import has ended, and only then is the file
        ' removed. If the program is not found, Shell throws and the moved file stays in the data
        ' folder.
        Shell(Komut, AppWinStyle.NormalFocus, True, -1)

        ' The path is rebuilt from the same three values as the move above. These lines must
        ' change together, or the delete misses the moved file.
        If My.Computer.FileSystem.FileExists(DSOFTUN_FATURA_DRM_DOSYASINI_GİRDİĞİ_DİZİN & "\DATATS" & FATURA_YILI & "\FTR" & FATURA_YILI & FATURA_GONDERILDIGI_SIRA & ".TXT") Then
            My.Computer.FileSystem.DeleteFile(DSOFTUN_FATURA_DRM_DOSYASINI_GİRDİĞİ_DİZİN & "\DATATS" & FATURA_YILI & "\FTR" & FATURA_YILI & FATURA_GONDERILDIGI_SIRA & ".TXT")
        End If
        ' The move normally leaves no local FATURA.TXT, so this only removes one that is still
        ' there.
        If My.Computer.FileSystem.FileExists(".\FATURA.TXT") Then My.Computer.FileSystem.DeleteFile(".\FATURA.TXT")

        ' Reached once the import process has ended; nothing here checks its outcome.
        MsgBox(" Aktarım Tamamlandı.", MsgBoxStyle.Information, "Datasoft'a Aktar")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Ticking shows the shared pad, clears its entry box and sets the caption that K11 reads to
    ''' send the value to HFiyat. Unticking hides the pad, even if MiktarDeg is still ticked and
    ''' using it.
    ''' </summary>
    Private Sub FiyatDeg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiyatDeg.CheckedChanged
        'SECILDIYSE VEYA DEĞİLSE
        If FiyatDeg.Checked = True Then
            HFiyat.ReadOnly = False
            klavye_stok.Visible = True
            Klavye_Veri1.Text = ""
            Klavye_Stok_Not1.Text = "Klavye Fiyat"
        Else
            HFiyat.ReadOnly = True 'Fiyati kutusu degistirilemez halde
            klavye_stok.Visible = False 'MİKTARKLAVYE PANELİ GÖRÜNMEZ YAPILDI.
        End If
    End Sub

    ''' <summary>
    ''' Resets the line-entry boxes to their starting values and puts focus back on the stock code
    ''' for the next line.
    ''' </summary>
    Private Sub TEMIZLESATIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEMIZLESATIR.Click
        HStokKodu.Text = ""
        HStokAdı.Text = ""
        HKdvOranı.Text = "00"
        HBirim.Text = ""
        HMiktar.Text = "0"
        HFiyat.Text = "0"
        HTutar.Text = "0"
        EKLE.Text = "+ EKLE"
        HStokKodu.Select()
    End Sub

    ''' <summary>
    ''' Each digit key appends its own caption, so the caption set on the button decides the
    ''' character added. K2 to K10 and K13 work the same way.
    ''' </summary>
    Private Sub K1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click
        'klavye_stok sütununda ki sayı tuşlarına bastırıldığında klavye_veri sütununa yazmasınısağlamak içindir
        Klavye_Veri1.Text = Klavye_Veri1.Text + K1.Text
    End Sub

    Private Sub K2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K2.Text
    End Sub

    Private Sub K3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K3.Text
    End Sub

    Private Sub K4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K4.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K4.Text
    End Sub

    Private Sub K5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K5.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K5.Text
    End Sub

    Private Sub K6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K6.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K6.Text
    End Sub

    Private Sub K7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K7.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K7.Text
    End Sub

    Private Sub K8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K8.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K8.Text
    End Sub

    Private Sub K9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K9.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K9.Text
    End Sub

    ''' <summary>
    ''' Clears the shared entry box so the value can be typed again.
    ''' </summary>
    Private Sub K12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K12.Click
        Klavye_Veri1.Text = ""
    End Sub

    Private Sub K10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K10.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K10.Text

    End Sub

    ''' <summary>
    ''' Confirms the shared pad. The caption decides whether the entry goes to HMiktar or HFiyat. If
    ''' neither caption matches, both boxes stay unchanged and only the line total is worked out
    ''' again.
    ''' </summary>
    Private Sub K11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K11.Click
        Dim Tutar As Double
        If Klavye_Stok_Not1.Text = "Klavye Miktar" Then
            HMiktar.Text = Klavye_Veri1.Text
        End If
        If Klavye_Stok_Not1.Text = "Klavye Fiyat" Then
            HFiyat.Text = Klavye_Veri1.Text
        End If

        ' Setting a box that is ticked to False raises its CheckedChanged handler, which runs its
        ' Else branch and hides the pad again.
        MiktarDeg.Checked = False
        FiyatDeg.Checked = False

        HFiyat.ReadOnly = True   'FİYATI KUTUSU DEĞİŞMESİN.
        klavye_stok.Visible = False
        'BU MİKTARKLAVYE PANELİ GÖRÜNMEZ YAPIYOR.

        If HFiyat.Text = "0" Then
        Else
            ' The two strings are multiplied as numbers through implicit conversion under the
            ' current culture. For example, price "12,5" and quantity "4" give 50, stored as "50".
            ' If either box holds text that does not convert to a number, this line throws.
            HTutar.Text = HFiyat.Text * HMiktar.Text

            Tutar = HFiyat.Text
            ' The price is shown with four decimals and the amount with two, both with group
            ' separators. For example, 1234.5 becomes "1.234,5000" under a Turkish culture.
            HFiyat.Text = Tutar.ToString("N4")
            ' The total just written is read back as a number and shown with two decimals. With
            ' the example above, "50" becomes "50,00".
            Tutar = HTutar.Text
            HTutar.Text = Tutar.ToString("N2")

        End If

        ' Focus goes to the total so the result is visible.
        HTutar.Select()
    End Sub

    Private Sub K13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K13.Click
        Klavye_Veri1.Text = Klavye_Veri1.Text + K13.Text
    End Sub

    ''' <summary>
    ''' Enter moves focus to the discount box, where IT's Leave handler later formats the value.
    ''' </summary>
    Private Sub I_KeyDown1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles I.KeyDown

        'ENTER TUŞUNA BASINCA KONUMLANMASI İÇİN
        If e.KeyValue = Keys.Enter Then
            IT.Select()
        End If
    End Sub

    ''' <summary>
    ''' Only digits, backspace (ChrW(Keys.Back), character 8) and a comma are let through. The comma
    ''' is the only separator accepted.
    ''' </summary>
    Private Sub I_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles I.KeyPress

        'SAYI, SİLME VE VİRGÜL HARİCİ GİRİŞE İZİN VERMEME KODU 
        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> ","c Then
            e.Handled = True 'sayi degilse girişi engelle
        End If
    End Sub

    Private Sub I_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I.Leave

    End Sub

    ''' <summary>
    ''' Selecting all on click lets the next keystroke replace the whole value.
    ''' </summary>
    Private Sub I_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles I.MouseClick
        'Stok-MİKT Textboxına tıklamayla seçme kodu
        I.SelectAll()
    End Sub

    ''' <summary>
    ''' An empty box is set to "0" and selected, so the next key replaces the zero. Setting Text
    ''' inside this handler raises it again, but "0" is not empty, so it does not loop.
    ''' </summary>
    Private Sub I_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles I.TextChanged
        'EĞER AYNEN RAKAMIN İLK BASAMAĞINI SİLERSE OTOMATİK OLARAK 0 DEĞERİ KONACAK KI OPERASYON YAPSIN
        If I.Text = "" Then
            I.Text = "0"
            I.SelectAll()
        Else

        End If
    End Sub

    ''' <summary>
    ''' Uses the same panel and entry box as the price option and sets the caption to "Klavye
    ''' Miktar" so K11 fills HMiktar. The mode that counts is the one of whichever box was ticked
    ''' last.
    ''' </summary>
    Private Sub MiktarDeg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiktarDeg.CheckedChanged
        If MiktarDeg.Checked = True Then
            HFiyat.ReadOnly = False
            klavye_stok.Visible = True
            Klavye_Veri1.Text = ""
            Klavye_Stok_Not1.Text = "Klavye Miktar"
        Else
            HFiyat.ReadOnly = True 'Fiyati kutusu degistirilemez halde
            klavye_stok.Visible = False 'MİKTARKLAVYE PANELİ GÖRÜNMEZ YAPILDI.
        End If
    End Sub

    Private Sub Klavye_Stok_Not1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klavye_Stok_Not1.Click

    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click

    End Sub

    ''' <summary>
    ''' The discount uses its own panel and entry box, klavye_isk and klavye_isk_veri1. Its caption
    ''' "Klavye İskonto" is what KKOK checks before copying.
    ''' </summary>
    Private Sub İskontoDeg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İskontoDeg.CheckedChanged
        'SECILDIYSE VEYA DEĞİLSE
        If İskontoDeg.Checked = True Then
            HFiyat.ReadOnly = False
            klavye_isk.Visible = True
            klavye_isk_veri1.Text = ""
            Klavye_isk_Not1.Text = "Klavye İskonto"
        Else
            HFiyat.ReadOnly = True 'Fiyati kutusu degistirilemez halde
            klavye_isk.Visible = False 'iskonto klavye paneli görünmez yapıldı.
        End If
    End Sub

    ''' <summary>
    ''' Copies the typed discount into IT only when the caption matches, so that box's TextChanged
    ''' handler turns an empty entry into "0". Focus then moves to IT, and IT's Leave handler
    ''' formats the value and passes it on to Bİskonto.
    ''' </summary>
    Private Sub KKOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KKOK.Click
        If Klavye_isk_Not1.Text = "Klavye İskonto" Then
            IT.Text = klavye_isk_veri1.Text
        End If

        ' Unticking raises İskontoDeg_CheckedChanged, which also hides the panel, so the next line
        ' repeats that step.
        İskontoDeg.Checked = False  'İskonto değiştir kısmını pasif hale getirmek için

        klavye_isk.Visible = False 'iskonto klavye paneli görünmez yapıldı.

        IT.Select()

    End Sub

    ''' <summary>
    ''' Each discount key appends its own caption to the entry. KK2 to KK11 work the same way.
    ''' </summary>
    Private Sub KK1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK1.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK1.Text
    End Sub

    Private Sub KK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK2.Click

        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK2.Text
    End Sub

    Private Sub KK3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK3.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK3.Text
    End Sub

    Private Sub KK4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK4.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK4.Text
    End Sub

    Private Sub KK5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK5.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK5.Text
    End Sub

    Private Sub KK6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK6.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK6.Text
    End Sub

    Private Sub KK7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK7.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK7.Text
    End Sub

    Private Sub KK8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK8.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK8.Text
    End Sub

    Private Sub KK9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK9.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK9.Text
    End Sub

    Private Sub KK10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK10.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK10.Text
    End Sub

    Private Sub KK11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KK11.Click
        klavye_isk_veri1.Text = klavye_isk_veri1.Text + KK11.Text
    End Sub

    ''' <summary>
    ''' Clears the discount entry box.
    ''' </summary>
    Private Sub KKDEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KKDEL.Click
        klavye_isk_veri1.Text = ""
    End Sub

    ''' <summary>
    ''' IT.Text = 0 compares a string with a number, so the text is converted first; "0" and "0,00"
    ''' both count as zero. Both branches format to two decimals and copy into Bİskonto, which the
    ''' export places in the 19-wide field 35. For example, "15" becomes "15,00" under a Turkish
    ''' culture. Text that does not convert throws here.
    ''' </summary>
    Private Sub IT_Leave1(ByVal sender As Object, ByVal e As System.EventArgs) Handles IT.Leave
        If IT.Text = 0 Then
            IT.Text = 0
            IT.Text = CDbl(IT.Text).ToString("N2")

            Bİskonto.Text = IT.Text   'fatura formundaki dataya ekliyoruz.
        Else
            IT.Text = CDbl(IT.Text).ToString("N2")
            Bİskonto.Text = IT.Text   'fatura formundaki dataya ekliyoruz.
        End If
    End Sub

    ''' <summary>
    ''' Works like the quantity box: an empty discount becomes "0", is selected so typing replaces
    ''' it, and the conversion on Leave always gets a number.
    ''' </summary>
    Private Sub IT_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IT.TextChanged
        If IT.Text = "" Then
            IT.Text = "0"
            IT.SelectAll()
        Else

        End If
    End Sub
End Class
