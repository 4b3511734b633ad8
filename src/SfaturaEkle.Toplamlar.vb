' Keeps the form's totals in step with the saved lines of the current document in SFATURAH. The
' discount handler and the line-delete handler both read sums of HTutar and HKdvliTutar back from
' the database by document number. They write those sums into BToplam, BYekün and BKDV, and
' per-rate VAT into BKdv1, BKdv8 and BKdv18. The TextChanged handlers on these boxes reformat each
' value to two decimals, and any change to BYekün also spells the amount in Turkish words into
' yyekün through çevir. Clicking a grid row loads that line into the H editing fields for change
' or delete, and IT_Leave copies its value into Bİskonto, which starts the recalculation.
Imports System.Data.OleDb
Partial Public Class SfaturaEkle

    ''' <summary>
    ''' Enter moves focus on to BBelgeNo.
    ''' </summary>
    Private Sub BTipi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyValue = Keys.Enter Then
            BBelgeNo.Select()
        End If
    End Sub

    ''' <summary>
    ''' Reformats the subtotal as a two-decimal number on every change, so plain numbers the code
    ''' writes here appear as N2 text. Assigning Text raises TextChanged once more, and that pass
    ''' reformats already formatted text to the same value. Empty or non-numeric text makes CDbl
    ''' throw.
    ''' </summary>
    Private Sub BToplam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BToplam.TextChanged
        BToplam.Text = Format(CDbl(BToplam.Text), "N2")
    End Sub

    ''' <summary>
    ''' Formats the grand total to N2, then spells it in words into yyekün. It splits the text into
    ''' a lira part and a kuruş part and passes each one to çevir.
    ''' </summary>
    Private Sub BYekün_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BYekün.TextChanged
        BYekün.Text = Format(CDbl(BYekün.Text), "N2")

        ' The character positions used below assume N2 text with a one-character group separator
        ' before the last three lira digits and a one-character decimal separator before the two
        ' kuruş digits.
        Dim tutar As String = BYekün.Text
        Dim kurus As String
        Dim con As String = "0"

        ' tutar is text; these numeric comparisons convert it to a number each time. Each range
        ' starts at its power of ten, so 9,50 is read as one digit and 99,50 as two.
        If tutar = 0 Then
            con = "0"
        End If
        If tutar < 10 And tutar > 0 Then
            con = Mid(tutar, 1, 1)
        End If

        If tutar < 100 And tutar >= 10 Then
            con = Mid(tutar, 1, 2)
        End If

        If tutar < 1000 And tutar >= 100 Then
            con = Mid(tutar, 1, 3)
        End If

        If tutar < 10000 And tutar >= 1000 Then
            ' For the text 1.234,50, the first digit and the three characters after the group
            ' separator give con = 1234.
            con = Mid(tutar, 1, 1) & Mid(tutar, 3, 3)
        End If

        If tutar < 100000 And tutar >= 10000 Then
            ' For 12.345,67, the first two digits and characters 4 to 6 give con = 12345.
            con = Mid(tutar, 1, 2) & Mid(tutar, 4, 3)
        End If

        ' The kuruş default to 0, which çevir spells as sıfır, so a zero total gives
        ' sıfırTLsıfırKr.
        kurus = "0"

        If tutar = 0 Then
            kurus = "0"
        End If
        If tutar < 10 And tutar > 0 Then
            ' The kuruş sit after the decimal separator: in 9,50 that is characters 3 and 4,
            ' giving 50. Each larger range starts one place later for each extra character.
            kurus = Mid(tutar, 3, 2)
        End If

        If tutar < 100 And tutar >= 10 Then
            kurus = Mid(tutar, 4, 2)
        End If

        If tutar < 1000 And tutar >= 100 Then
            kurus = Mid(tutar, 5, 2)
        End If

        If tutar < 10000 And tutar >= 1000 Then
            ' In 1.234,50, characters 7 and 8 are 50.
            kurus = Mid(tutar, 7, 2)
        End If

        If tutar < 100000 And tutar >= 10000 Then
            kurus = Mid(tutar, 8, 2)
        End If

        ' From 100000 up, the lira are the whole part and the kuruş its last two digits.
        If tutar >= 100000 Then
            ' Fix drops the fraction, so 123.456,78 gives con 123456 and kurus 78.
            con = Fix(tutar)
            kurus = Mid(tutar, Len(tutar) - 1, 2)
        End If
        ' The lira words, TL, the kuruş words and Kr are joined without spaces, so 1.234,50
        ' becomes BinİkiYüzOtuzDörtTLElliKr.
        yyekün.Text = çevir(con) + "TL" + çevir(kurus) + "Kr"

    End Sub
    ''' <summary>
    ''' Spells a digit string in Turkish words. It pads the string to 18 characters and reads six
    ''' three-digit groups from the left, naming each group with the matching Megatlar entry. Input
    ''' whose digits are all zero returns sıfır.
    ''' </summary>
    Function çevir(ByVal sayi As String) As String
        'Buradaki temelde yöntem şu.
        '1-Sayının uzunluğuna bakılıp 3'e tam bölünebilmesi için 0(sıfır) larla doldurulur.
        'Rakamlar üçlü Megat olarak işlem görür,Örneğin:
        '125 =125
        '4525 = 004+525
        '34646 = 034+646
        '456763 = 456+763
        'Şeklinde işlem yapılır,her megat kendi içinde 123 olarak işlem görür.
        'Bu yüzden her Megatın da kendine has birler basamağı,onlar basamağı ve
        '           (yüzler basamağı) vardır.
        'Buradaki Megatlar şunlardır;0=Katrilyon,1=Trilyon,2=Milyar,3=Milyon,4=bin,5=Birler
        '                            şeklindedir.
        Dim yaz As String, mg As String, plc() As Integer
        Dim dizL As Object
        Dim i, uz As Integer

        '0 dan 9'a kadar olan rakamlar yazıya dönüştürülür.
        '"dizL" sabit bir değerdir ve her zaman 18 dir.Sayıyı 3 erli
        '   gruplar halinde çözümlememizi sağlıyor.
        dizL = 18
        Dim Birler() As Object = {"", "Bir", "İki", "Üç", "Dört", "Beş", "Altı", "Yedi", "Sekiz", "Dokuz"} 'Tek rakamların yazılışı
        Dim Onlar() As Object = {"", "On", "Yirmi", "Otuz", "Kırk", "Elli", "Altmış", "Yetmiş", "Seksen", "Doksan"} 'Onlar rakamların yazılışı
        Dim Megatlar() As Object = {"Katrilyon", "Trilyon", "Milyar", "Milyon", "Bin", ""} 'Megatların yazılışı
        ReDim plc(3) 'Her bir Megat aynı zamanda üç basamaktır.Yüzler,onlar,birler basamakları
        'dizide temsil edilmiştir.


        yaz = ""

        uz = Len(sayi) 'Sayının uzunluğunu alınıyor.

        sayi = sayi.PadLeft(dizL, "0") 'Rakamın uzunluğunu 3'e tamam bölünebilmesi için sıfır ile doldurulur.

        ' dizL / 3 is 6, so i runs from 0 to 5 and indexes Megatlar in order. For 1234 the padded
        ' text is 000000000000001234, and only group 4 (001) and group 5 (234) are non-zero.
        For i = 0 To (dizL / 3) - 1
            'Her megatın kendine has 3 basamağı vardır,bunlar yüz,on,birler basamaklarıdır.Bu dizide
            'belirtilmiştir.Örneğin 1 ise yüzler,2 ise onlar , 3 ise birler basamağıdır.

            plc(1) = Mid(sayi, (i * 3) + 1, 1) 'Megatın yüzler basamağı
            plc(2) = Mid(sayi, (i * 3) + 2, 1) 'Megatın onlar basamağı
            plc(3) = Mid(sayi, (i * 3) + 3, 1) 'Megatın birler basamağı

            'Örneğin 156 olsun bunun yazılışı "YüzElliAltı" şeklindedir.

            If plc(1) = 0 Then
                mg = ""
            Else
                'Megatın yüzler basamağı 1 ise "BirYüz" değil "Yüz" şeklinde yazılır.
                If plc(1) = 1 Then
                    mg = "Yüz"
                Else
                    mg = Birler(plc(1)) + "Yüz"
                End If
            End If

            'Megatın diğer basamaklarıda düz yazı olarak eklenir.
            mg = mg + Onlar(plc(2)) + Birler(plc(3))

            'Burada da çevirme işlemi yapılarak"YüzElliAltı" var olan Megatın ismi alınır.
            'çünkü hiç bir şeyi olmayanlarda"Bin","Milyon" vs gibi isimler almaz.
            If mg <> "" Then
                ' Only a group with at least one non-zero digit gets its scale word, so 1000000
                ' reads BirMilyon with no empty Bin after it.
                mg = mg + Megatlar(i)
            End If

            ' Only i = 4 carries Bin, so this turns a single thousand into Bin: 1234 gives
            ' BinİkiYüzOtuzDört, not BirBinİkiYüzOtuzDört. BirMilyon and BirMilyar keep their Bir.
            If i > 1 And mg = "BirBin" Then mg = "Bin"

            If mg <> "" Then yaz = yaz + mg
        Next

        ' Input such as 0 or 00 leaves yaz empty, so the result is sıfır.
        If Trim(yaz) = "" Then yaz = "sıfır"
        Return Trim(yaz)

    End Function

    ''' <summary>
    ''' Reformats the VAT total to N2, like BToplam and BYekün.
    ''' </summary>
    Private Sub BKDV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BKDV.TextChanged
        BKDV.Text = Format(CDbl(BKDV.Text), "N2")
    End Sub


    Private Sub BCariKodu_Bul_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BCariKodu_Bul.KeyDown
        ' F3 opens the FStokFisWin form.
        If e.KeyValue = Keys.F3 Then
            FStokFisWin.Show()
        End If
    End Sub

    ''' <summary>
    ''' Loads the clicked grid line into the H editing fields and switches the form into edit mode.
    ''' SİL_Click later deletes by HHSatırNo and restores add mode.
    ''' </summary>
    Private Sub dg1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellContentClick
        ' Row index -1 is the column header, which holds no line.
        If e.RowIndex < 0 Then Exit Sub
        ' Column positions follow the designer's column order: Column6 (HMiktar) stands at 4 and
        ' Column5 (HBirim) at 5. Column 9 holds the line number that SİL_Click uses to delete.
        HStokKodu.Text = dg1.Item(1, e.RowIndex).Value
        HStokAdı.Text = dg1.Item(2, e.RowIndex).Value
        HKdvOranı.Text = dg1.Item(3, e.RowIndex).Value
        HBirim.Text = dg1.Item(5, e.RowIndex).Value
        HMiktar.Text = dg1.Item(4, e.RowIndex).Value
        HFiyat.Text = dg1.Item(6, e.RowIndex).Value
        HTutar.Text = dg1.Item(7, e.RowIndex).Value
        HHSatırNo.Text = dg1.Item(9, e.RowIndex).Value
        ' The EKLE caption and the visibility of SİL mark edit mode; SİL_Click sets them back to +
        ' EKLE and hidden.
        EKLE.Text = "= DEĞİŞTİR"
        SİL.Visible = True
    End Sub

    Private Sub TVar_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The subtotal must be present and at least 1000 before anything else is checked. The
        ' comparison below reads the formatted subtotal as a number.
        If BToplam.Text = "" Then
            MsgBox("Aratoplam 1.000 TL veya üzeri olmalıdır.")
            Exit Sub
        End If
        If BToplam.Text < 1000 Then
            MsgBox("Aratoplam 1.000 TL veya üzeri olmalıdır.")
            Exit Sub
        End If
        If BKDV.Text = "" Then Exit Sub


    End Sub

    ''' <summary>
    ''' Recomputes totals from the saved lines of the document in BBelgeNo whenever the discount
    ''' changes. A zero discount refreshes BToplam, BYekün and BKDV and clears the net total. A
    ''' positive discount also fills the net total and the per-rate VAT boxes.
    ''' </summary>
    Private Sub Bİskonto_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bİskonto.TextChanged


        If Bİskonto.Text = 0 Then

            BNetToplam.Text = 0
            Dim BağlantıCm As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            ' Each query sums the lines whose HBelgeNo matches. OleDb binds ? placeholders by
            ' position, so the AddWithValue calls must follow the order of the ? marks.
            Dim Adaptercm As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=?  ", BağlantıCm)
            Adaptercm.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            BağlantıCm.Open()

            Dim TabloCM As DataTable = New DataTable()

            Adaptercm.Fill(TabloCM)
            BağlantıCm.Close()
            Dim tum As Double = 0
            ' The sum comes back as text and becomes a number through this assignment. With no
            ' saved lines it is NULL, read as empty text, and the total stays 0.
            If TabloCM.Rows(0).ItemArray(0).ToString <> "" Then tum = TabloCM.Rows(0).ItemArray(0).ToString
            ' Writing BToplam raises its TextChanged, which reformats the value to N2. Writing
            ' BYekün below also refreshes the amount in words.
            BToplam.Text = tum

            Dim Adaptercma As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HKdvliTutar) FROM SFATURAH where HBelgeNo=?  ", BağlantıCm)
            Adaptercma.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            BağlantıCm.Open()

            Dim TabloCMa As DataTable = New DataTable()

            Adaptercma.Fill(TabloCMa)
            BağlantıCm.Close()
            Dim tuma As Double = 0
            If TabloCMa.Rows(0).ItemArray(0).ToString <> "" Then tuma = TabloCMa.Rows(0).ItemArray(0).ToString
            BYekün.Text = tuma

            ' Both boxes hold N2 text at this point, and the subtraction reads them back as
            ' numbers. A grand total of 1180 and a subtotal of 1000 put 180 into BKDV.
            BKDV.Text = BYekün.Text - BToplam.Text
        End If
        ' A value above zero is taken off the subtotal as an amount.
        If Bİskonto.Text > 0 Then

            Dim BağlantıCm As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim Adaptercm As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=?  ", BağlantıCm)
            Adaptercm.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            BağlantıCm.Open()

            Dim TabloCM As DataTable = New DataTable()

            Adaptercm.Fill(TabloCM)
            BağlantıCm.Close()
            Dim tum As Double = 0
            If TabloCM.Rows(0).ItemArray(0).ToString <> "" Then tum = TabloCM.Rows(0).ItemArray(0).ToString
            BToplam.Text = tum

            ' The net total is subtotal minus discount: 1000 with a discount of 50 gives 950,00.
            BNetToplam.Text = BToplam.Text - Bİskonto.Text
            BNetToplam.Text = Format(CDbl(BNetToplam.Text), "N2")

            Dim Adaptercma As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HKdvliTutar) FROM SFATURAH where HBelgeNo=?  ", BağlantıCm)
            Adaptercma.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            BağlantıCm.Open()

            Dim TabloCMa As DataTable = New DataTable()

            Adaptercma.Fill(TabloCMa)
            BağlantıCm.Close()
            Dim tuma As Double = 0
            If TabloCMa.Rows(0).ItemArray(0).ToString <> "" Then tuma = TabloCMa.Rows(0).ItemArray(0).ToString
            BYekün.Text = tuma

            ' Per-rate VAT comes from the untaxed line amounts of each rate code, stored as the
            ' text 01, 08 or 18 as HKdvOranı_Leave enforces. Lines at 00 feed no box. For 500 at
            ' rate 18, BKdv18 gets 90,00.
            Dim Adaptercm1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='01' ", BağlantıCm)
            Adaptercm1.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            BağlantıCm.Open()

            Dim TabloCM1 As DataTable = New DataTable()

            Adaptercm1.Fill(TabloCM1)
            BağlantıCm.Close()
            Dim tum1 As Double = 0
            If TabloCM1.Rows(0).ItemArray(0).ToString = "" Then
            Else
                ' An empty result means no line has that rate, and the value stays 0.
                tum1 = TabloCM1.Rows(0).ItemArray(0).ToString * 0.01
            End If
            BKdv1.Text = tum1
            BKdv1.Text = Format(CDbl(BKdv1.Text), "N2")

            Dim Adaptercm8 As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='08' ", BağlantıCm)
            Adaptercm8.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            BağlantıCm.Open()

            Dim TabloCM8 As DataTable = New DataTable()

            Adaptercm8.Fill(TabloCM8)
            BağlantıCm.Close()
            ' tum8 and tum18 are strings, so the product is stored as text and read back by CDbl
            ' when it is formatted.
            Dim tum8 As String = 0
            If TabloCM8.Rows(0).ItemArray(0).ToString = "" Then
            Else
                tum8 = TabloCM8.Rows(0).ItemArray(0).ToString * 0.08
            End If
            BKdv8.Text = tum8
            BKdv8.Text = Format(CDbl(BKdv8.Text), "N2")

            Dim Adaptercm18 As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='18' ", BağlantıCm)
            Adaptercm18.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            BağlantıCm.Open()

            Dim TabloCM18 As DataTable = New DataTable()

            Adaptercm18.Fill(TabloCM18)
            BağlantıCm.Close()
            Dim tum18 As String = 0
            If TabloCM18.Rows(0).ItemArray(0).ToString = "" Then
            Else
                tum18 = TabloCM18.Rows(0).ItemArray(0).ToString * 0.18
            End If
            BKdv18.Text = tum18
            BKdv18.Text = Format(CDbl(BKdv18.Text), "N2")

            ' BKDV is taken before the discount is applied, so it is the VAT of the undiscounted
            ' lines. The grand total is then cut by the discount: 1180 with a discount of 50
            ' becomes 1130 while BKDV stays 180.
            BKDV.Text = BYekün.Text - BToplam.Text
            BYekün.Text = tuma - Bİskonto.Text

        Else
            ' This Else pairs with the > 0 test, so it runs for zero as well as for negative
            ' values. Writing 0 back raises TextChanged again when the text differs, and that pass
            ' takes the zero branch.
            Bİskonto.Text = 0
        End If

    End Sub

    Private Sub BNetToplam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BNetToplam.TextChanged

    End Sub

    Private Sub BCariKodu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles BCariKodu.KeyPress

    End Sub

    Private Sub BCariKodu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCariKodu.TextChanged

    End Sub


    Private Sub HKdvOranı_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles HKdvOranı.KeyPress
        ' Only digits and Backspace get through, so the rate is typed as plain digits such as 08.
        If (Not Char.IsDigit(e.KeyChar)) And e.KeyChar <> Chr(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub HKdvOranı_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HKdvOranı.Leave
        ' Only the four two-digit codes that the per-rate VAT queries compare against are
        ' accepted. An entry such as 8 is rejected, reset to 00, and focus returns to the box.
        If HKdvOranı.Text = "00" Or HKdvOranı.Text = "01" Or HKdvOranı.Text = "08" Or HKdvOranı.Text = "18" Then
        Else
            MsgBox("Yanlış Kdv Oranı yazdınız. (Örn. 00 veya 01 veya 08 veya 18 olmalıdır.)")
            HKdvOranı.Text = "00"
            HKdvOranı.Select()
        End If
    End Sub
    Private Sub IT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyValue = Keys.Enter Then
            BAçıklama1.Select()
        End If
    End Sub

    Private Sub IT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Digits, Backspace and the comma are let through, the comma serving as the decimal mark.
        If (Not Char.IsDigit(e.KeyChar)) And e.KeyChar <> Chr(Keys.Back) And e.KeyChar <> "," Then
            e.Handled = True
        End If
    End Sub

    Private Sub IT_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With no subtotal there is nothing to discount, so IT is zeroed and Bİskonto is left
        ' unchanged.
        If BToplam.Text = "" Then
            IT.Text = 0
            Exit Sub
        End If
        If IT.Text = "" Then IT.Text = 0
        IT.Text = Format(CDbl(IT.Text), "N2")
        ' Copying the formatted amount into Bİskonto raises its TextChanged, which recomputes the
        ' totals from the database.
        Bİskonto.Text = IT.Text
    End Sub

    Private Sub IT_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        IT.SelectAll()
    End Sub

    Private Sub I_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyValue = Keys.Enter Then
            ' Enter moves focus to IT.
            IT.Select()
        End If
    End Sub


    Private Sub I_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        I.SelectAll()
    End Sub

    Private Sub BAçıklama1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BAçıklama1.KeyDown
        If e.KeyValue = Keys.Enter Then
            BAçıklama2.Select()
        End If
    End Sub

    Private Sub IT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub HStokKodu_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles HStokKodu.MouseClick
        HStokKodu.SelectAll()
    End Sub

    Private Sub HStokKodu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HStokKodu.TextChanged

    End Sub

    Private Sub SİL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SİL.Click
        ' The deletion runs only after a Yes answer.
        Dim satır As MsgBoxResult = MsgBox("Satır SİLME işlemi yapılsınmı?", MsgBoxStyle.YesNo)
        If satır = MsgBoxResult.No Then Exit Sub
        Dim Baglantım As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        Dim komut As OleDbCommand = New OleDbCommand
        Baglantım.Open()
        komut.Connection = Baglantım
        ' HHSatırNo was filled by dg1_CellContentClick, so this removes the line last clicked in
        ' the grid. The two ? are bound in order: document number, then line number.
        komut.CommandText = "DELETE FROM SFATURAH WHERE HBelgeNo= ? and HSatırNo= ?"
        komut.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut.Parameters.AddWithValue("?", HHSatırNo.Text)

        komut.ExecuteNonQuery()
        Baglantım.Close()

        Dim Bağlantı As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        ' The grid is reloaded with the lines of this document whose HUser matches
        ' Giriş.user.Text.
        Dim Adapter As OleDbDataAdapter = New OleDbDataAdapter("select * from SFATURAH where HBelgeNo=? and HUser=? ", Bağlantı)
        Adapter.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        Adapter.SelectCommand.Parameters.AddWithValue("?", Giriş.user.Text)
        Bağlantı.Open()
        Dim Tablo As DataTable = New DataTable
        Adapter.Fill(Tablo)
        dg1.DataSource = Tablo
        Bağlantı.Close()

        ' Clearing the editing fields, restoring the + EKLE caption and hiding SİL return the form
        ' to add mode.
        HStokKodu.Text = ""
        HStokAdı.Text = ""
        HKdvOranı.Text = "00"
        HBirim.Text = ""
        HMiktar.Text = "0"
        HFiyat.Text = "0"
        HTutar.Text = "0"
        EKLE.Text = "+ EKLE"
        SİL.Visible = False

        ' When no lines are left, the totals go back to zero and the method stops here.
        Dim bosmu As Double = dg1.Rows.Count
        If bosmu = 0 Or bosmu = -1 Then
            BToplam.Text = 0
            BYekün.Text = 0
            BKDV.Text = 0
            BKdv1.Text = 0
            BKdv8.Text = 0
            BKdv18.Text = 0
            MsgBox("satır boş")
            Exit Sub
        End If

        ' Unlike the discount handler, these sums also filter on HUser, matching the rows now
        ' shown in the grid.
        Dim Adaptercm As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=?  and HUser=?  ", Bağlantı)
        Adaptercm.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        Adaptercm.SelectCommand.Parameters.AddWithValue("?", Giriş.user.Text)
        Bağlantı.Open()
        Dim TabloCM As DataTable = New DataTable()
        Adaptercm.Fill(TabloCM)

        Bağlantı.Close()

        Dim tum As Double = 0
        ' The grid held rows for this document and user, so this sum comes from matched lines.
        tum = TabloCM.Rows(0).ItemArray(0).ToString


        BToplam.Text = tum

        Dim Adaptercma As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HKdvliTutar) FROM SFATURAH where HBelgeNo=?  and HUser=?  ", Bağlantı)
        Adaptercma.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        Adaptercma.SelectCommand.Parameters.AddWithValue("?", Giriş.user.Text)
        Bağlantı.Open()
        Dim TabloCMa As DataTable = New DataTable()
        Adaptercma.Fill(TabloCMa)

        Bağlantı.Close()

        Dim tuma As Double = 0
        tuma = TabloCMa.Rows(0).ItemArray(0).ToString


        BYekün.Text = tuma

        ' Per-rate VAT follows the same rule as in the discount handler: each rate's line amounts
        ' times 0.01, 0.08 or 0.18.
        Dim Adaptercm1 As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='01' and HUser=? ", Bağlantı)
        Adaptercm1.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        Adaptercm1.SelectCommand.Parameters.AddWithValue("?", Giriş.user.Text)
        Bağlantı.Open()

        Dim TabloCM1 As DataTable = New DataTable()

        Adaptercm1.Fill(TabloCM1)
        Bağlantı.Close()
        Dim tum1 As Double = 0

        If TabloCM1.Rows(0).ItemArray(0).ToString = "" Then
        Else
            tum1 = TabloCM1.Rows(0).ItemArray(0).ToString * 0.01
        End If
        BKdv1.Text = tum1
        BKdv1.Text = Format(CDbl(BKdv1.Text), "N2")

        Dim Adaptercm8 As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='08' and HUser=? ", Bağlantı)
        Adaptercm8.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        Adaptercm8.SelectCommand.Parameters.AddWithValue("?", Giriş.user.Text)
        Bağlantı.Open()

        Dim TabloCM8 As DataTable = New DataTable()

        Adaptercm8.Fill(TabloCM8)
        Bağlantı.Close()
        Dim tum8 As String = 0

        If TabloCM8.Rows(0).ItemArray(0).ToString = "" Then
        Else
            tum8 = TabloCM8.Rows(0).ItemArray(0).ToString * 0.08
        End If
        BKdv8.Text = tum8
        BKdv8.Text = Format(CDbl(BKdv8.Text), "N2")

        Dim Adaptercm18 As OleDbDataAdapter = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='18' and HUser=? ", Bağlantı)
        Adaptercm18.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        Adaptercm18.SelectCommand.Parameters.AddWithValue("?", Giriş.user.Text)
        Bağlantı.Open()

        Dim TabloCM18 As DataTable = New DataTable()

        Adaptercm18.Fill(TabloCM18)
        Bağlantı.Close()
        Dim tum18 As String = 0

        If TabloCM18.Rows(0).ItemArray(0).ToString = "" Then
        Else
            tum18 = TabloCM18.Rows(0).ItemArray(0).ToString * 0.18
        End If
        BKdv18.Text = tum18
        BKdv18.Text = Format(CDbl(BKdv18.Text), "N2")



        ' As in the discount handler, VAT is the difference of the two formatted totals; no
        ' discount is taken off BYekün here.
        BKDV.Text = BYekün.Text - BToplam.Text

        ' Focus returns to the stock code, ready for the next line.
        HStokKodu.Select()

    End Sub

    Private Sub Stok_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Stok.TextChanged
        ' Reformats the stock amount to N2 on each change.
        Stok.Text = Format(CDbl(Stok.Text), "N2")
    End Sub

End Class
