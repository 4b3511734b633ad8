' Handles the add/change button on the sales invoice form. It checks the line entered in the H*
' fields and the document header, then inserts a new row into SFATURAH or updates an existing one,
' depending on the button's caption. After writing, it reloads the grid with the current user's
' rows for this document number and clears the line fields. It then recomputes the document totals
' and per-rate tax amounts from database sums. The button caption is shared state: when it reads
' "= DEĞİŞTİR" the next click updates a row, and after a successful write this handler sets it
' back to "+ EKLE".
Imports System.Data.OleDb
Partial Public Class SfaturaEkle

    ''' <summary>
    ''' Checks run in a fixed order, and each failure shows a message, moves focus and exits before
    ''' any database write. The plain field checks come first, then the two database lookups.
    ''' </summary>
    Private Sub EKLE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EKLE.Click
        If BCariKodu.Text = "" Then
            MsgBox("Cari Kodu Seçiniz.")
            BCariKodu.Select()
            Exit Sub
        End If

        If HStokKodu.Text = "" Then
            MsgBox("Ürün Seçiniz.")
            HStokKodu.Select()
            Exit Sub

        End If
        ' Only the exact text "0" is rejected here, so an empty quantity or "0,00" passes this
        ' check.
        If HMiktar.Text = "0" Then
            MsgBox("Miktar Yazınız.")
            HMiktar.Select()
            Exit Sub

        End If

        ' The price is compared as text against the zero forms the form produces, using a comma as
        ' the decimal separator.
        If HFiyat.Text = "" Or HFiyat.Text = "0" Or HFiyat.Text = "0,00" Or HFiyat.Text = "0,0000" Then
            MsgBox("Fiyat Sıfır Olamaz.")
            HStokKodu.Select()
            Exit Sub

        End If



        'Kontroller
        Dim cubullist1 As OleDbDataAdapter
        Dim knt_adet As Double
        Dim knt_adet2 As Double
        Dim cn7 As OleDbConnection
        cn7 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        ' Refuses the document number if it already exists in SFATURAB, so a line cannot be added
        ' under a number already recorded there.
        cubullist1 = New OleDbDataAdapter("select * from SFATURAB where bbelgeno=?", cn7)
        cubullist1.SelectCommand.Parameters.AddWithValue("@bbelgeno", BBelgeNo.Text)
        cn7.Open()
        Dim dtf As New DataTable
        cubullist1.Fill(dtf)
        cn7.Close()
        knt_adet = dtf.Rows.Count
        If knt_adet > 0 Then
            MsgBox("Belge numarasını değiştiriniz.")
            BBelgeNo.Select()
            Exit Sub

        End If
        Dim cubullist10 As OleDbDataAdapter


        ' Finds line rows for this document number entered by any other user. If any exist, the
        ' number is treated as in use by someone else.
        cubullist10 = New OleDbDataAdapter("SELECT SFATURAH.*, SFATURAH.HBelgeNo, SFATURAH.HUser FROM(SFATURAH) WHERE (((SFATURAH.HBelgeNo)=?) AND (Not (SFATURAH.HUser)=?));", cn7)
        cubullist10.SelectCommand.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
        cubullist10.SelectCommand.Parameters.AddWithValue("@HUser", Giriş.user.Text)

        cn7.Open()
        Dim cubullist8 As New DataTable
        cubullist10.Fill(cubullist8)
        cn7.Close()
        knt_adet2 = cubullist8.Rows.Count
        If knt_adet2 > 0 Then
            MsgBox("Belgede başkası çalışıyor numarasını değiştiriniz.")
            BBelgeNo.Select()
            Exit Sub

        End If


        If HTutar.Text = "0" Then
            MsgBox("Dikkat.Hareket Satırındaki TUTAR sıfır olamaz.")
            HStokKodu.Select()
            Exit Sub

        End If


        If BBelgeNo.Text = "0" Or BBelgeNo.Text = "" Then
            MsgBox("Dikkat.Belge numarasını kontrol ediniz.")
            HStokKodu.Select()
            Exit Sub

        End If
        Dim kdvli As String
        ' Value with tax, computed through VB's implicit string-to-number conversion in the
        ' current culture: HTutar "100" with HKdvOranı "18" gives 100 * 0.18 + 100 = 118.
        kdvli = (HTutar.Text * (HKdvOranı.Text / 100)) + HTutar.Text

        ' The row counter goes up only in insert mode, so a new line gets the next row number. An
        ' update keeps the row number held in HHSatırNo.
        If EKLE.Text = "+ EKLE" Then
            SatırSayısı.Text = SatırSayısı.Text + 1
        End If
        Dim cn As OleDbConnection
        Dim cmd As OleDbCommand

        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        cmd = New OleDbCommand

        cn.Open()

        cmd.Connection = cn
        If EKLE.Text = "+ EKLE" Then
            ' Jet through OleDb binds parameters by position, not by name, so the AddWithValue
            ' calls must stay in the same order as the question marks.
            cmd.CommandText = "insert into SFATURAH ( [HBelgeNo], [HStokKodu], [HStokAdı], [HKdvOranı], [HBirim], [HMiktar], [HFiyat], [HTutar],[HkdvliTutar],[HSatırNo],[HUser]) VALUES (?,?,?,?,?,?,?,?,?,?,?)"
            cmd.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
            cmd.Parameters.AddWithValue("@HStokKodu", HStokKodu.Text)
            cmd.Parameters.AddWithValue("@HStokAdi", HStokAdı.Text)
            cmd.Parameters.AddWithValue("@HKdvOrani", HKdvOranı.Text)
            cmd.Parameters.AddWithValue("@HBirim", HBirim.Text)
            cmd.Parameters.AddWithValue("@HMiktar", HMiktar.Text)
            cmd.Parameters.AddWithValue("@HFiyat", HFiyat.Text)
            cmd.Parameters.AddWithValue("@HTutar", HTutar.Text)
            cmd.Parameters.AddWithValue("@HkdvliTutar", kdvli)
            cmd.Parameters.AddWithValue("@HSatirNo", SatırSayısı.Text)
            cmd.Parameters.AddWithValue("@HUser", Giriş.user.Text)
        End If

        If EKLE.Text = "= DEĞİŞTİR" Then
            ' The update finds the row by row number and document number, and the last two
            ' parameters are added in that same order.
            cmd.CommandText = "UPDATE SFATURAH SET [HStokKodu]=?, [HStokAdı]=?, [HKdvOranı]=?, [HBirim]=?, [HMiktar]=?, [HFiyat]=?, [HTutar]=?,[HkdvliTutar]=? where HSatırno= ? and HBelgeNo= ?"
            cmd.Parameters.AddWithValue("@HStokKodu", HStokKodu.Text)
            cmd.Parameters.AddWithValue("@HStokAdi", HStokAdı.Text)
            cmd.Parameters.AddWithValue("@HKdvOrani", HKdvOranı.Text)
            cmd.Parameters.AddWithValue("@HBirim", HBirim.Text)
            cmd.Parameters.AddWithValue("@HMiktar", HMiktar.Text)
            cmd.Parameters.AddWithValue("@HFiyat", HFiyat.Text)
            cmd.Parameters.AddWithValue("@HTutar", HTutar.Text)
            cmd.Parameters.AddWithValue("@HkdvliTutar", kdvli)
            cmd.Parameters.AddWithValue("@HSatirno", HHSatırNo.Text)
            cmd.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
        End If
        Try
            cmd.ExecuteNonQuery()
        Finally
            cn.Close()
        End Try


        'Gridi doldurmak
        Dim cn1 As OleDbConnection
        Dim da1 As OleDbDataAdapter
        cn1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        ' The grid shows only the rows this user has entered for this document.
        da1 = New OleDbDataAdapter("select * from SFATURAH where HBelgeNo=? and HUser=? ", cn1)
        da1.SelectCommand.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
        da1.SelectCommand.Parameters.AddWithValue("@HUser", Giriş.user.Text)
        cn1.Open()
        Dim dt1 As New DataTable
        da1.Fill(dt1)
        dg1.DataSource = dt1
        cn1.Close()

        HStokKodu.Text = ""
        HStokAdı.Text = ""
        ' The rate is reset to "00", which matches none of the rate codes summed below.
        HKdvOranı.Text = "00"
        HBirim.Text = ""
        HMiktar.Text = "0"
        HFiyat.Text = "0"
        HTutar.Text = "0"
        ' Puts the button back into insert mode after either an insert or an update.
        EKLE.Text = "+ EKLE"

        Dim GR2 As Double = dg1.Rows.Count

        ' With no rows nothing is totalled and the header fields stay editable.
        If GR2 = 0 Or GR2 = -1 Then
            MsgBox("satır boş")
        Else

            'TOPLAM SATIR
            Dim da2 As OleDbDataAdapter
            da2 = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HUser=?   ", cn1)
            da2.SelectCommand.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
            da2.SelectCommand.Parameters.AddWithValue("@HUser", Giriş.user.Text)
            cn1.Open()
            Dim dt2 As New DataTable
            da2.Fill(dt2)
            cn1.Close()
            Dim top As Double = 0
            ' The SUM comes back as an object, which is turned into text and then into a Double by
            ' implicit conversion.
            top = dt2.Rows(0).ItemArray(0).ToString
            BToplam.Text = top

            'YEKÜN SATIR
            Dim da3 As OleDbDataAdapter
            da3 = New OleDbDataAdapter("SELECT SUM (HKdvliTutar) FROM SFATURAH where HBelgeNo=? and HUser=?   ", cn1)
            da3.SelectCommand.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
            da3.SelectCommand.Parameters.AddWithValue("@HUser", Giriş.user.Text)
            cn1.Open()
            Dim dt3 As New DataTable
            da3.Fill(dt3)
            cn1.Close()
            Dim top2 As Double = 0
            top2 = dt3.Rows(0).ItemArray(0).ToString
            BYekün.Text = top2

            'kdv hesapla
            Dim da4 As OleDbDataAdapter
            ' The tax rate is stored as a two-digit text code, so each query sums net amounts for
            ' one code and multiplies by that rate. SUM gives null when no row has that code;
            ' ToString turns that into "" and the value stays 0. Example: two 18% lines of 100 and
            ' 150 give 250 * 0.18 = 45.00.
            da4 = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=?" & " and HKDVOranı='01'" & " and HUser=? ", cn1)
            da4.SelectCommand.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
            da4.SelectCommand.Parameters.AddWithValue("@HUser", Giriş.user.Text)
            cn1.Open()
            Dim dt4 As New DataTable
            da4.Fill(dt4)
            cn1.Close()
            Dim top4 As Double = 0
            If dt4.Rows(0).ItemArray(0).ToString = "" Then
            Else
                top4 = dt4.Rows(0).ItemArray(0).ToString * 0.01
            End If
            BKdv1.Text = top4

            ' Reformatted to two decimals with group separators in the current culture.
            BKdv1.Text = CType(BKdv1.Text, Double).ToString("N2")

            Dim da5 As OleDbDataAdapter
            da5 = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=?" & " and HKDVOranı='08'" & " and HUser=?  ", cn1)
            da5.SelectCommand.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
            da5.SelectCommand.Parameters.AddWithValue("@HUser", Giriş.user.Text)
            cn1.Open()
            Dim dt5 As New DataTable
            da5.Fill(dt5)
            cn1.Close()
            Dim top5 As String = 0
            If dt5.Rows(0).ItemArray(0).ToString = "" Then
            Else
                top5 = dt5.Rows(0).ItemArray(0).ToString * 0.08
            End If
            BKdv8.Text = top5
            BKdv8.Text = CType(BKdv8.Text, Double).ToString("N2")

            Dim da6 As OleDbDataAdapter
            da6 = New OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=?" & " and HKDVOranı='18'" & " and HUser=? ", cn1)
            da6.SelectCommand.Parameters.AddWithValue("@HBelgeNo", BBelgeNo.Text)
            da6.SelectCommand.Parameters.AddWithValue("@HUser", Giriş.user.Text)
            cn1.Open()
            Dim dt6 As New DataTable
            da6.Fill(dt6)
            cn1.Close()
            Dim top6 As String = 0
            If dt6.Rows(0).ItemArray(0).ToString = "" Then
            Else
                top6 = dt6.Rows(0).ItemArray(0).ToString * 0.18

            End If
            BKdv18.Text = top6
            BKdv18.Text = CType(BKdv18.Text, Double).ToString("N2")

            ' Total tax is the with-tax grand total minus the net total, for example 118 - 100 =
            ' 18.
            BKDV.Text = BYekün.Text - BToplam.Text
            ' Once the document has lines, the header fields are locked so later lines keep the
            ' same number, date and account. The account lookup button is hidden as well.
            BBelgeNo.ReadOnly = True
            BGün.ReadOnly = True
            BAy.ReadOnly = True

            BCariKodu.ReadOnly = True
            BCariKodu_Bul.Visible = False


            ' Focus goes back to the stock code, ready for the next line.
            HStokKodu.Select()
        End If

    End Sub

    Private Sub BBelgeNo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BBelgeNo.Enter

    End Sub

End Class
