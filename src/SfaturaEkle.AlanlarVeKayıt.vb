Imports System.IO
Imports System.Data.OleDb

Partial Public Class SfaturaEkle

    ''' <summary>
    ''' On Enter, checks that the number is not empty or one to three spaces, then looks for an
    ''' existing header with the same number in SFATURAB. Any match keeps focus here, so an invoice
    ''' number is never reused; a free number moves focus to the day box.
    ''' </summary>
    Private Sub BBelgeNo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles BBelgeNo.KeyDown

        If e.KeyValue = Keys.Enter Then

            Dim bos As Boolean = BBelgeNo.Text = "" Or BBelgeNo.Text = " " Or BBelgeNo.Text = "  " Or BBelgeNo.Text = "   "
            If bos Then
                MsgBox("Belge numarası boş olamaz.")
                BBelgeNo.Select()
                Exit Sub
            End If

            Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim komut As New OleDbDataAdapter("select * from SFATURAB where bbelgeno=?", baglanti)
            komut.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            baglanti.Open()
            Dim tablom As New DataTable
            Try
                komut.Fill(tablom)
            Finally
                baglanti.Close()
            End Try
            ' Any row at all means the number is taken; the row's contents are not read.
            Dim kayıtsayısı As Double = tablom.Rows.Count
            If kayıtsayısı > 0 Then
                MsgBox("Belge numarasını değiştiriniz.")
                BBelgeNo.Select()
                Exit Sub
            End If
            BGün.Select()
        End If
    End Sub

    ''' <summary>
    ''' Only digits and Backspace get through, so the invoice number is numeric text.
    ''' </summary>
    Private Sub BBelgeNo_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles BBelgeNo.KeyPress

        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Number 125 and title ABC give "S.Ft. 125 - ABC". The same text is built in the title, day
    ''' and month handlers, so it is current whichever box changes last.
    ''' </summary>
    Private Sub BBelgeNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BBelgeNo.TextChanged
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text
    End Sub

    ''' <summary>
    ''' Writes SFATURA into the İşlem box of the customer window before showing it modally.
    ''' </summary>
    Private Sub BCariKodu_Bul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCariKodu_Bul.Click
        FCariWin.İşlem.Text = "SFATURA"
        FCariWin.ShowDialog()

    End Sub

    ''' <summary>
    ''' A customer must be chosen before stock is picked. Unlike F1 in the stock code box, this
    ''' opens the stock window modeless with Show.
    ''' </summary>
    Private Sub HStokKodu_Bul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HStokKodu_Bul.Click
        If BCariKodu.Text = "" Then
            MsgBox("Cari kodu seçiniz.")
            BCariKodu.SelectAll()
            Exit Sub
        End If
        FStokWİn.İşlem.Text = "SFATURA"
        FStokWİn.Show()
    End Sub

    ''' <summary>
    ''' Clears the line-entry boxes, sets the date boxes to today and the time box to the current
    ''' hour and minute, then puts focus on the invoice number.
    ''' </summary>
    Private Sub SFATURA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HStokKodu.Text = ""
        HStokAdı.Text = ""
        HKdvOranı.Text = "00"
        HBirim.Text = ""
        HMiktar.Text = "0"
        HFiyat.Text = "0"
        HTutar.Text = "0"
        SatırSayısı.Text = "0"
        HHSatırNo.Text = "0"
        BYeniBelgeNo.Text = ""
        BKDV.Text = ""
        Bİskonto.Text = ""
        ' Day and month are padded to two digits below, so 7 becomes "07"; the year already has
        ' four digits and is left as it is.
        BGün.Text = Today.Day
        BAy.Text = Today.Month
        BYıl.Text = Today.Year

        Dim değiskenBay As Integer
        Dim değiskenGün As Integer
        değiskenGün = BGün.Text
        BGün.Text = Format(değiskenGün, "00")
        değiskenBay = BAy.Text
        BAy.Text = Format(değiskenBay, "00")
        ' Format pads the hour and the minute to two digits; 9:05 gives "09:05".
        Dim Hour As Integer = Now.Hour
        Dim Minute As Integer = Now.Minute
        Dim HourString As String = Format(Hour, "00")
        Dim MinuteString As String = Format(Minute, "00")
        Dim SaatDakika As String = HourString & ":" & MinuteString
        BSaat.Text = SaatDakika
        BBelgeNo.Select()
    End Sub

    Private Sub BÜnvan_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BÜnvan1.TextChanged
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text
    End Sub

    Private Sub HFiyat_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HFiyat.KeyDown
        ' Enter moves on to the amount box, while D runs the VAT conversion described below.
        If e.KeyValue = Keys.Enter Then
            HTutar.Select()
        End If
        Dim fiyat As Double
        Dim kdv As Double
        ' The D key removes VAT from the price: price / (1 + rate/100), e.g.
        ' 118 at rate 18 gives 118 / 1,18 = 100,00. KeyPress rejects the letter itself, so only
        ' the conversion takes effect.
        If e.KeyValue = Keys.D Then

            fiyat = HFiyat.Text
            kdv = HKdvOranı.Text
            kdv = kdv / 100 + 1
            HFiyat.Text = fiyat / kdv
            HFiyat.Text = CDbl(HFiyat.Text).ToString("N2")
            HFiyat.SelectAll()
        End If
    End Sub
    Private Sub HFiyat_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles HFiyat.KeyPress


        ' Digits, Backspace and the comma are allowed; the comma is the decimal separator that the
        ' conversions in this form expect.
        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> ControlChars.Back And e.KeyChar <> ","c Then
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' A price of "0" leaves the amount unchanged. Otherwise price 12,5 and quantity 3 give amount
    ''' 37,5, and the boxes then show "12,5000" and "37,50".
    ''' </summary>
    Private Sub HFiyat_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HFiyat.Leave
        If HFiyat.Text = "0" Then
            Exit Sub
        End If
        HTutar.Text = HFiyat.Text * HMiktar.Text
        HFiyat.Text = CDbl(HFiyat.Text).ToString("N4")
        HTutar.Text = CDbl(HTutar.Text).ToString("N2")
    End Sub

    Private Sub HFiyat_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles HFiyat.MouseClick
        HFiyat.SelectAll()

    End Sub

    Private Sub HFiyat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HFiyat.TextChanged
        ' The empty box becomes "0" and is selected, so the next digit typed replaces it rather
        ' than being appended.
        If HFiyat.Text = "" Or HFiyat.Text = "," Then
            HFiyat.Text = "0"
            HFiyat.SelectAll()
        Else

        End If
    End Sub

    Private Sub HMiktar_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles HMiktar.KeyDown
        If e.KeyValue = Keys.Enter Then
            HFiyat.Select()
        End If
    End Sub

    Private Sub HMiktar_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles HMiktar.KeyPress

        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> ControlChars.Back And e.KeyChar <> ","c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A zero quantity keeps the amount that is already there; both boxes are formatted again
    ''' either way.
    ''' </summary>
    Private Sub HMiktar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HMiktar.Leave
        If HMiktar.Text = 0 Then
        Else
            HTutar.Text = HFiyat.Text * HMiktar.Text
        End If

        HFiyat.Text = CDbl(HFiyat.Text).ToString("N4")
        HTutar.Text = CDbl(HTutar.Text).ToString("N2")
    End Sub

    Private Sub HMiktar_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles HMiktar.MouseClick
        HMiktar.SelectAll()
    End Sub

    Private Sub HMiktar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HMiktar.TextChanged
        ' As in the price box, an empty box or a lone comma is reset to "0".
        If HMiktar.Text = "" Or HMiktar.Text = "," Then
            HMiktar.Text = "0"
            HMiktar.SelectAll()
        Else
            ' Quantities above 999 are not accepted: typing 1000 resets the box to "0".
            If HMiktar.Text > 999 Then
                HMiktar.Text = "0"
                HMiktar.SelectAll()
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to EKLE. D takes VAT out of the amount with the same formula as the price
    ''' box, e.g. 59 at rate 18 gives 50,00.
    ''' </summary>
    Private Sub HTutar_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles HTutar.KeyDown
        If e.KeyValue = Keys.Enter Then
            EKLE.Select()
        End If
        Dim tutar As Double
        Dim kdv As Double
        If e.KeyValue = Keys.D Then
            tutar = HTutar.Text
            kdv = HKdvOranı.Text
            kdv = kdv / 100 + 1
            HTutar.Text = tutar / kdv
            HTutar.Text = CDbl(HTutar.Text).ToString("N2")
            HTutar.SelectAll()
        End If
    End Sub

    Private Sub HTutar_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles HTutar.KeyPress
        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> ControlChars.Back And e.KeyChar <> ","c Then
            e.Handled = True
        End If
    End Sub

    Private Sub HTutar_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTutar.Leave
        ' The amount expected from the current quantity and price is formatted with N2, so it can
        ' be compared as text with the box as the user left it.
        Dim hesaphata As String = HMiktar.Text * HFiyat.Text
        hesaphata = CDbl(hesaphata).ToString("N2")
        ' When the texts match, the amount was not edited and nothing changes.
        If hesaphata = HTutar.Text Then

        Else
            If HMiktar.Text = "0" Then
            Else
                ' An edited amount sets the price: quantity 4 and amount 50 give 12,5, shown as
                ' "12,5000". A quantity of "0" leaves the price as it is.
                HFiyat.Text = HTutar.Text / HMiktar.Text
            End If
            HFiyat.Text = CDbl(HFiyat.Text).ToString("N4")
            HTutar.Text = CDbl(HTutar.Text).ToString("N2")
        End If
    End Sub

    Private Sub HTutar_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles HTutar.MouseClick
        HTutar.SelectAll()
    End Sub

    ''' <summary>
    ''' Unlike price and quantity, a lone comma is not reset here; only an empty box becomes "0".
    ''' </summary>
    Private Sub HTutar_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HTutar.TextChanged
        If HTutar.Text = "" Then
            HTutar.Text = "0"
            HTutar.SelectAll()
        Else

        End If
    End Sub

    Private Sub BGün_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles BGün.KeyDown
        If e.KeyValue = Keys.Enter Then
            ' Only the range 1–31 is checked. The day is not compared with the length of the
            ' month. Val reads an empty box as 0.
            If Val(BGün.Text) >= 32 Or Val(BGün.Text) <= 0 Then
                MsgBox("Gün en fazla 31 olabilir")
                BGün.Select()
                Exit Sub
            End If
            BAy.Select()
        End If
    End Sub

    Private Sub BGün_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles BGün.KeyPress
        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Val reads "7" as 7, shown as "07"; an empty box becomes "00".
    ''' </summary>
    Private Sub BGün_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BGün.Leave
        Dim degiskenGün As Integer
        degiskenGün = Val(BGün.Text)
        BGün.Text = Format(degiskenGün, "00")
    End Sub

    Private Sub BGün_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BGün.TextChanged
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text
    End Sub

    ''' <summary>
    ''' Only 1 to 12 is accepted; a valid month moves focus to the customer code box.
    ''' </summary>
    Private Sub BAy_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles BAy.KeyDown
        If e.KeyValue = Keys.Enter Then
            If Val(BAy.Text) >= 13 Or Val(BAy.Text) <= 0 Then
                MsgBox("Ay en fazla 12 olabilir")
                BAy.Select()
                Exit Sub
            End If
            BCariKodu.Select()
        End If
    End Sub

    Private Sub BAy_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles BAy.KeyPress
        If Char.IsDigit(e.KeyChar) = False And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub BAy_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BAy.Leave
        Dim degiskenBay As Integer
        degiskenBay = Val(BAy.Text)
        BAy.Text = Format(degiskenBay, "00")

        ' Without the license file, the message is shown and the form closes.
        If System.IO.File.Exists("c:\windows\lisanssys.txt") Then
            Dim dosyaoku As String
            dosyaoku = System.IO.File.ReadAllText("C:\windows\lisanssys.Txt")
            ' When the file holds the expected value nothing more is checked. Any other content
            ' forbids months 02, 04, 06, 08 and 10: the form closes and the list form is closed
            ' and shown again.
            If dosyaoku = "157100" Then
            Else
                Dim kontrolledegiskwni As Boolean = BAy.Text = "02" Or BAy.Text = "04" Or BAy.Text = "06" Or BAy.Text = "08" Or BAy.Text = "10"
                If kontrolledegiskwni Then
                    MsgBox("Demoda 2. 4. 6. 8. ve 10. aylara fatura giremezsiniz.")
                    Me.Close()
                    SFaturaListe.Close()
                    SFaturaListe.Show()
                End If
            End If
        Else
            MsgBox("Lisans hatası : Lisans dosyası bulunamadı.")
            Me.Close()
        End If
    End Sub

    Private Sub BAy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BAy.TextChanged
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text
    End Sub

    ''' <summary>
    ''' The customer check runs before any key is examined, so every key pressed here without a
    ''' customer shows the message.
    ''' </summary>
    Private Sub HStokKodu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles HStokKodu.KeyDown

        If BCariKodu.Text = "" Then

            MsgBox("Cari kodu seçiniz.")
            BCariKodu.SelectAll()
            Exit Sub
        End If
        ' F3 opens FStokFisWin modally, and F1 opens the stock window modally after writing
        ' SFATURA into its İşlem box.
        If e.KeyValue = Keys.F3 Then
            FStokFisWin.ShowDialog()
        End If
        If e.KeyValue = Keys.F1 Then
            FStokWİn.İşlem.Text = "SFATURA"
            FStokWİn.ShowDialog()
        End If

        If e.KeyValue = Keys.Enter Then
            If HStokKodu.Text = "" Then
                MsgBox("Barkodu Tekrar Okutunuz.")
                HStokKodu.Text = ""
                HStokKodu.SelectAll()
                Exit Sub
            End If

            Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            ' Both positional parameters take the same text, so the scanned value matches either
            ' the stock code or the barcode.
            Dim komut As New OleDbDataAdapter("select * from STOK where StokKodu=? or BarKodu=?  ", baglanti)
            komut.SelectCommand.Parameters.AddWithValue("?", HStokKodu.Text)
            komut.SelectCommand.Parameters.AddWithValue("?", HStokKodu.Text)
            baglanti.Open()
            Dim tablom As New DataTable
            Try
                komut.Fill(tablom)
            Finally
                baglanti.Close()
            End Try
            Dim kayıtsayısı As Double = tablom.Rows.Count
            ' With no match, the line fields are cleared and focus returns to the code box.
            If kayıtsayısı = 0 Or kayıtsayısı = -1 Then
                MsgBox(HStokKodu.Text & " Kodlu stok kartı bulunamadı.")
                HStokKodu.Text = ""
                HStokAdı.Text = ""
                HKdvOranı.Text = "00"
                HBirim.Text = ""
                HFiyat.Text = "0"
                HStokKodu.Select()
                Exit Sub
            End If

            ' Only the first matching row is used, and its columns are read by position: 0 code, 3
            ' name, 5 VAT rate, 4 unit.
            HStokKodu.Text = tablom.Rows(0).ItemArray(0).ToString
            HStokAdı.Text = tablom.Rows(0).ItemArray(3).ToString
            HKdvOranı.Text = tablom.Rows(0).ItemArray(5).ToString
            HBirim.Text = tablom.Rows(0).ItemArray(4).ToString

            ' BUygulanacakFiyat picks the price column by text "FiyatN" or "N": 1 to 4 read
            ' columns 7 to 10, and 5 reads column 12. Any other text leaves the price box
            ' unchanged.
            If BUygulanacakFiyat.Text = "Fiyat1" Or BUygulanacakFiyat.Text = "1" Then
                HFiyat.Text = tablom.Rows(0).ItemArray(7).ToString
            End If

            If BUygulanacakFiyat.Text = "Fiyat2" Or BUygulanacakFiyat.Text = "2" Then
                HFiyat.Text = tablom.Rows(0).ItemArray(8).ToString
            End If

            If BUygulanacakFiyat.Text = "Fiyat3" Or BUygulanacakFiyat.Text = "3" Then
                HFiyat.Text = tablom.Rows(0).ItemArray(9).ToString
            End If
            If BUygulanacakFiyat.Text = "Fiyat4" Or BUygulanacakFiyat.Text = "4" Then
                HFiyat.Text = tablom.Rows(0).ItemArray(10).ToString

            End If
            If BUygulanacakFiyat.Text = "Fiyat5" Or BUygulanacakFiyat.Text = "5" Then
                HFiyat.Text = tablom.Rows(0).ItemArray(12).ToString

            End If

            ' Quantity starts at "0" for each new stock line, and focus moves there.
            HMiktar.Text = "0"

            HMiktar.Select()
        End If
        If e.KeyValue = Keys.Tab Then
            HStokAdı.Select()
        End If

        ' F2 moves focus to the save button.
        If e.KeyValue = Keys.F2 Then
            KAYDET.Select()
        End If
    End Sub

    ''' <summary>
    ''' Two Yes answers are needed. The header in SFATURAB, its lines in SFATURAH and the customer
    ''' ledger entry of type SFATURA with this number are then deleted, and the form returns to the
    ''' list.
    ''' </summary>
    Private Sub İPTALET_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles İPTALET.Click
        Dim Cevap As MsgBoxResult
        Cevap = MsgBox("Belge İPTAL edilsin mi?", vbYesNo)
        If Cevap = vbNo Then

        Else
            Dim Son_İs2 As MsgBoxResult
            Son_İs2 = MsgBox("Tekrar: Belge İPTAL edilsin mi?", vbYesNo)
            If Son_İs2 = vbNo Then
                Exit Sub
            End If

            Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim komut As New OleDbCommand
            baglanti.Open()
            komut.Connection = baglanti
            komut.CommandText = "delete * from SFATURAB where BBelgeNo=?"
            komut.Parameters.AddWithValue("?", BBelgeNo.Text)
            komut.ExecuteNonQuery()
            baglanti.Close()
            Dim komut2 As New OleDbCommand
            baglanti.Open()
            komut2.Connection = baglanti
            komut2.CommandText = "delete * from SFATURAH where HBelgeNo=?"
            komut2.Parameters.AddWithValue("?", BBelgeNo.Text)
            komut2.ExecuteNonQuery()
            baglanti.Close()
            ' komut2 still holds the number parameter from the SFATURAH delete, so this third
            ' delete uses the same invoice number without adding it again.
            baglanti.Open()
            komut2.Connection = baglanti
            komut2.CommandText = "delete * from FIS_CARI where BelgeNo=? and BelgeTürü='SFATURA'"
            komut2.ExecuteNonQuery()
            baglanti.Close()
            SFaturaListe.Show()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves the invoice: the header into SFATURAB, what the customer owes into FIS_CARI and one stock
    ''' movement for each line into FIS_STOK. It then leaves as KAPAT does for a saved invoice.
    ''' </summary>
    Private Sub KAYDET_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles KAYDET.Click
        ' A customer and at least one grid row are required before anything is written.
        If BCariKodu.Text = "" Then
            MsgBox("Cari Kodu Seçiniz.")
            BCariKodu.Select()
            Exit Sub
        End If
        If dg1.Rows.Count = 0 Then
            MsgBox("satır boş")
            HStokKodu.Select()
            Exit Sub
        End If

        ' Day "07" and month "03" give "07.03." followed by the year; the same text is stored in
        ' all three tables.
        Dim tarih As String = BGün.Text & "." & BAy.Text & "." & BYıl.Text
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim komut As New OleDbCommand
        baglanti.Open()
        komut.Connection = baglanti
        ' OleDb binds "?" parameters by position, so the fourteen AddWithValue calls below must
        ' stay in the column order of this list.
        komut.CommandText = "insert into SFATURAB ([BBelgeNo], [BTarih], [BAçıklama], [BCariKodu], [BÜnvan], [BAy], [BGün], [BToplam], [BKDV], [BYekün], [BAçıklama1], [BAçıklama2], [Bİskonto], [BNetToplam]) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        komut.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut.Parameters.AddWithValue("?", tarih)
        komut.Parameters.AddWithValue("?", BAçıklama.Text)
        komut.Parameters.AddWithValue("?", BCariKodu.Text)
        komut.Parameters.AddWithValue("?", BÜnvan1.Text)
        komut.Parameters.AddWithValue("?", BAy.Text)
        komut.Parameters.AddWithValue("?", BGün.Text)
        komut.Parameters.AddWithValue("?", BToplam.Text)
        komut.Parameters.AddWithValue("?", BKDV.Text)
        komut.Parameters.AddWithValue("?", BYekün.Text)
        komut.Parameters.AddWithValue("?", BAçıklama1.Text)
        komut.Parameters.AddWithValue("?", BAçıklama2.Text)
        ' The discount boxes stay empty until a discount is entered; they are saved as 0.
        komut.Parameters.AddWithValue("?", If(Bİskonto.Text = "", "0", Bİskonto.Text))
        komut.Parameters.AddWithValue("?", If(BNetToplam.Text = "", "0", BNetToplam.Text))
        komut.ExecuteNonQuery()
        ' The one command is reused for three statements. Clearing the parameters stops the header
        ' values from being bound to the next statement.
        komut.Parameters.Clear()

        ' The customer owes the grand total. isim1 is the name that FaturaNoDeg puts back into
        ' the description when the number changes.
        komut.CommandText = "insert into FIS_CARI ([CariKodu], [Tarih], [BelgeNo], [BelgeTürü], [Açıklama], [isim1], [Borç]) VALUES (?,?,?,'SFATURA',?,?,?)"
        komut.Parameters.AddWithValue("?", BCariKodu.Text)
        komut.Parameters.AddWithValue("?", tarih)
        komut.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut.Parameters.AddWithValue("?", "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text)
        komut.Parameters.AddWithValue("?", BÜnvan1.Text)
        komut.Parameters.AddWithValue("?", BYekün.Text)
        komut.ExecuteNonQuery()
        komut.Parameters.Clear()

        ' Each line leaves the stock: its quantity goes out, and its amount is credited.
        komut.CommandText = "insert into FIS_STOK ([StokKodu], [Tarih], [Açıklama], [Çıkan], [Alacak], [BelgeNo], [BelgeTürü], [CariKodu]) select HStokKodu, ?, ?, HMiktar, HTutar, HBelgeNo, 'SFATURA', ? from SFATURAH where HBelgeNo=?"
        komut.Parameters.AddWithValue("?", tarih)
        komut.Parameters.AddWithValue("?", "S.Ft. " & BBelgeNo.Text & " - " & BCariKodu.Text)
        komut.Parameters.AddWithValue("?", BCariKodu.Text)
        komut.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut.ExecuteNonQuery()
        baglanti.Close()

        ' The form closes, and the list form is closed and shown again.
        Me.Close()
        SFaturaListe.Close()
        SFaturaListe.Show()
    End Sub

    Private Sub ÖNİZLEME_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ÖNİZLEME.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each page is drawn by FaturaSayfası.Çiz from this form's contents; the preview button shows
    ''' PrintDocument1 through this handler.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        FaturaSayfası.Çiz(Me, e)
    End Sub

End Class
