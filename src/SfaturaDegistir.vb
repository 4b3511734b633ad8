' Loads one sales invoice into an edit form, chosen by the number that BBelgeNo already holds. The
' header row from SFATURAB fills the boxes, its lines from SFATURAH fill the grid, and three
' per-rate tax amounts are summed from those lines. Each database step opens a connection to
' DATA.mdb, runs, and closes it again before the next; most are keyed on the invoice number.
' KAYDET writes the header boxes back and returns to SFaturaListe, İPTALET deletes the invoice and
' its related records after two confirmations, and ÖNİZLEME previews a page drawn by
' FaturaSayfası.Çiz.
Imports System.Data.OleDb
Partial Public Class SfaturaDegistir


    ''' <summary>
    ''' Rebuilds the description as "S.Ft. " plus the invoice number and BÜnvan1, for example number
    ''' 105 and title ABC give "S.Ft. 105 - ABC", replacing whatever BAçıklama held before.
    ''' </summary>
    Private Sub BBelgeNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text

    End Sub


    ''' <summary>
    ''' BBelgeNo must already hold the invoice number when the form loads, since every query in this
    ''' method is parameterised on it.
    ''' </summary>
    Private Sub Sfatura_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Data Source is a relative file name, so DATA.mdb is looked up against the process's
        ' current directory.
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim da As New System.Data.OleDb.OleDbDataAdapter _
            ("select * from SFATURAB where BBelgeNo=? ", conn)
        da.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        conn.Open()
        Dim myTbl As New DataTable
        Dim sayi As Double
        da.Fill(myTbl)
        conn.Close()
        sayi = myTbl.Rows.Count

        ' Rows.Count is never negative, so in practice only the zero case shows the message and
        ' leaves the boxes empty.
        If sayi = 0 Or sayi = -1 Then
            MsgBox(BBelgeNo.Text & " Kodlu cari kart bulunamadı.")
        Else

            ' Columns are read by position, not by name, so these indices depend on the column
            ' order of SFATURAB; only the first matching row is used, and positions 0, 1 and 12
            ' are not shown.
            BAçıklama.Text = myTbl.Rows(0).ItemArray(2).ToString
            BCariKodu.Text = myTbl.Rows(0).ItemArray(3).ToString
            BÜnvan1.Text = myTbl.Rows(0).ItemArray(4).ToString
            BAy.Text = myTbl.Rows(0).ItemArray(5).ToString
            BGün.Text = myTbl.Rows(0).ItemArray(6).ToString
            BToplam.Text = myTbl.Rows(0).ItemArray(7).ToString
            BKDV.Text = myTbl.Rows(0).ItemArray(8).ToString
            BYekün.Text = myTbl.Rows(0).ItemArray(9).ToString
            BAçıklama1.Text = myTbl.Rows(0).ItemArray(10).ToString
            BAçıklama2.Text = myTbl.Rows(0).ItemArray(11).ToString
            Bİskonto.Text = myTbl.Rows(0).ItemArray(13).ToString
            BNetToplam.Text = myTbl.Rows(0).ItemArray(14).ToString
            ' The grid is bound straight to the line table, so its columns are whatever SFATURAH
            ' returns.
            Dim da1 As New System.Data.OleDb.OleDbDataAdapter("select * from SFATURAH where HBelgeNo=?", conn)
            da1.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            conn.Open()
            Dim myTbl1 As DataTable = New DataTable
            da1.Fill(myTbl1)
            dg1.DataSource = myTbl1
            conn.Close()
            ' Year and time are taken from the clock at load, not from the stored row; for example
            ' 9:05 becomes "09:05" through the "00" formats.
            BYıl.Text = Today.Year
            Dim Saatsi As Integer = Now.Hour
            Dim Dakikasi As Integer = Now.Minute
            Dim Saatsidedi As String = Format(Saatsi, "00")
            Dim Dakikasidedi As String = Format(Dakikasi, "00")
            Dim SonSaat As String
            SonSaat = Saatsidedi & ":" & Dakikasidedi
            BSaat.Text = SonSaat


            ' SUM over no matching lines gives a null, which ToString turns into an empty string,
            ' so the tax then stays 0 and is shown as 0.00.
            Dim da5 As New System.Data.OleDb.OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='01' ", conn)
            da5.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            conn.Open()
            Dim myTbl5 As DataTable = New DataTable
            da5.Fill(myTbl5)
            conn.Close()
            Dim BKdv1_ As Double = 0
            If myTbl5.Rows(0).ItemArray(0).ToString = "" Then
            Else
                ' The summed amount, as text, is converted implicitly and multiplied by the rate;
                ' a line total of 500 at rate '01' gives 5.
                BKdv1_ = myTbl5.Rows(0).ItemArray(0).ToString * 0.01
            End If
            BKdv1.Text = BKdv1_
            ' Round-tripping through Double and "N2" shows two decimals with group separators, for
            ' example 1234.5 becomes "1,234.50".
            BKdv1.Text = CDbl(BKdv1.Text).ToString("N2")

            Dim da6 As New System.Data.OleDb.OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='08' ", conn)
            da6.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            conn.Open()
            Dim myTbl6 As DataTable = New DataTable
            da6.Fill(myTbl6)
            conn.Close()
            ' Declared as String, so the numeric 0 and the product are stored as text and parsed
            ' back by CDbl below; with lines summing to 500 at '08', 40 becomes "40.00" under a
            ' culture like the one in the comment above.
            Dim BKdv8_ As String = 0
            If myTbl6.Rows(0).ItemArray(0).ToString = "" Then
            Else
                BKdv8_ = (myTbl6.Rows(0).ItemArray(0).ToString * 0.08)
            End If
            BKdv8.Text = BKdv8_
            BKdv8.Text = CDbl(BKdv8.Text).ToString("N2")

            ' Same steps as the two rates before, for lines marked '18'; a sum of 1000 gives 180
            ' and "180.00".
            Dim da7 As New System.Data.OleDb.OleDbDataAdapter("SELECT SUM (HTutar) FROM SFATURAH where HBelgeNo=? and HKDVOranı='18' ", conn)
            da7.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
            conn.Open()
            Dim myTbl7 As DataTable = New DataTable
            da7.Fill(myTbl7)
            conn.Close()
            Dim BKdv18_ As String = 0
            If myTbl7.Rows(0).ItemArray(0).ToString = "" Then
            Else
                BKdv18_ = (myTbl7.Rows(0).ItemArray(0).ToString * 0.18)
            End If
            BKdv18.Text = BKdv18_
            BKdv18.Text = CDbl(BKdv18.Text).ToString("N2")


        End If
    End Sub

    Private Sub BÜnvan_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text

    End Sub

    Private Sub BGün_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text

    End Sub

    ''' <summary>
    ''' Enter moves focus on to the customer code box.
    ''' </summary>
    Private Sub BAy_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If (e.KeyValue = Keys.Enter) Then
            BCariKodu.Select()
        End If
    End Sub

    Private Sub BAy_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BAçıklama.Text = "S.Ft. " & BBelgeNo.Text & " - " & BÜnvan1.Text

    End Sub

    ''' <summary>
    ''' F1 and Enter are checked separately; F1 only opens FCariWin, and Enter looks the code up in
    ''' CARI.
    ''' </summary>
    Private Sub BCariKodu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If (e.KeyValue = Keys.F1) Then
            FCariWin.Show()
        End If
        If (e.KeyValue = Keys.Enter) Then
            Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim da As New System.Data.OleDb.OleDbDataAdapter("select * from CARI where CariKOdu=? ", conn)
            da.SelectCommand.Parameters.AddWithValue("?", BCariKodu.Text)
            conn.Open()
            Dim myTbl As New DataTable
            Dim sayi As Double
            da.Fill(myTbl)
            conn.Close()
            sayi = myTbl.Rows.Count
            ' On no match every customer box is cleared and focus returns to the code, so no stale
            ' customer data stays next to a code that was not found.
            If sayi = 0 Or sayi = -1 Then
                MsgBox(BCariKodu.Text & " Kodlu cari kart bulunamadı.")
                BCariKodu.Text = ""
                BÜnvan1.Text = ""
                Bünvan2.Text = ""
                BAdres1.Text = ""
                BAdres2.Text = ""
                Bİlçe.Text = ""
                Bİl.Text = ""
                BVergiDairesi.Text = ""
                BVergiNumarası.Text = ""
                BUygulanacakFiyat.Text = ""
                BVadeGün.Text = ""
                BCariKodu.Select()
            Else

                    ' CARI columns are read by position; the code is written back from the row,
                    ' and focus then moves to the stock code box for the next entry.
                    BCariKodu.Text = myTbl.Rows(0).ItemArray(0).ToString
                    BÜnvan1.Text = myTbl.Rows(0).ItemArray(1).ToString
                    Bünvan2.Text = myTbl.Rows(0).ItemArray(2).ToString
                    BAdres1.Text = myTbl.Rows(0).ItemArray(3).ToString
                    BAdres2.Text = myTbl.Rows(0).ItemArray(4).ToString
                    Bİlçe.Text = myTbl.Rows(0).ItemArray(6).ToString
                    Bİl.Text = myTbl.Rows(0).ItemArray(7).ToString
                    BVergiDairesi.Text = myTbl.Rows(0).ItemArray(10).ToString
                    BVergiNumarası.Text = myTbl.Rows(0).ItemArray(11).ToString
                    BUygulanacakFiyat.Text = myTbl.Rows(0).ItemArray(12).ToString
                    BVadeGün.Text = myTbl.Rows(0).ItemArray(16).ToString

                    HStokKodu.Select()

            End If
        End If
    End Sub


    Private Sub Anamenü_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles İPTALET.Click


        ' Two separate Yes answers are needed; any other answer to either box leaves the invoice
        ' untouched.
        If MsgBox("Belge İPTAL edilsin mi?", _
                 MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If MsgBox("Tekrar: Belge İPTAL edilsin mi?", _
    MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim komut As New System.Data.OleDb.OleDbCommand
        conn.Open()
        komut.Connection = conn
        ' The header is deleted first, then the lines and the entries, each as its own command, all
        ' matched on the number in BBelgeNo.
        komut.CommandText = "delete * from SFATURAB where BBelgeNo=?"
        komut.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut.ExecuteNonQuery()
        conn.Close()

        Dim komut1 As New System.Data.OleDb.OleDbCommand
        ' The same connection object is reopened for the second command after being closed above.
        conn.Open()
        komut1.Connection = conn
        komut1.CommandText = "delete * from SFATURAH where HBelgeNo=?"
        komut1.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut1.ExecuteNonQuery()
        ' komut1 keeps its parameter, the same number: the customer's ledger entry and the stock
        ' movements that KAYDET wrote for the invoice go with it.
        komut1.CommandText = "delete * from FIS_CARI where BelgeNo=? and BelgeTürü='SFATURA'"
        komut1.ExecuteNonQuery()
        komut1.CommandText = "delete * from FIS_STOK where BelgeNo=? and BelgeTürü='SFATURA'"
        komut1.ExecuteNonQuery()
        conn.Close()
        ' The list is closed and opened again, so that it loads without the cancelled invoice.
        SFaturaListe.Close()
        SFaturaListe.Show()
        Me.Close()
    End Sub

    Private Sub BTipi_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If (e.KeyValue = Keys.Enter) Then
            BBelgeNo.Select()
        End If
    End Sub
    Private Sub BToplam_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Writing Text here raises TextChanged again, but the formatted value parses back to the
        ' same text, so it stops after one pass. Empty or non-numeric text makes CDbl throw.
        BToplam.Text = CDbl(BToplam.Text).ToString("N2")
    End Sub

    ''' <summary>
    ''' Spells a string of digits as Turkish words. The string is left-padded with zeros to 18
    ''' characters and read as six groups of three, each spelled as hundreds, tens and ones and
    ''' followed by its scale word. Example "1250": groups five and six are "001" and "250"; "001"
    ''' gives "BirBin", shortened to "Bin", and "250" gives "İkiYüzElli", so the result is
    ''' "BinİkiYüzElli". All zeros return "Sıfır"; any non-digit makes CInt throw, and digits past
    ''' the eighteenth are not read.
    ''' </summary>
    Public Function çevir(ByVal sayi As String) As String
        Dim deger As String
        ' Only indices 1 to 3 are used, one per digit of the current group.
        Dim b(3) As Integer
        Dim birler() As Object = {"", "Bir", "İki", "Üç", "Dört", "Beş", "Altı", "Yedi", "Sekiz", "Dokuz"}
        Dim onlar() As Object = {"", "On", "Yirmi", "Otuz", "Kırk", "Elli", "Altmış", "Yetmiş", "Seksen", "Doksan"}
        Dim Megatlar() As Object = {"Katrilyon", "Trilyon", "Milyar", "Milyon", "Bin", ""}
        Dim dizL As Object = 18
        Dim metin As String = ""
        Dim uzunluk As Integer = Len(sayi)
        sayi = sayi.PadLeft(dizL, "0"c)
        ' dizL / 3 is 6, so i runs 0 to 5 and also indexes Megatlar from "Katrilyon" down to the
        ' empty scale of the last group.
        For i As Integer = 0 To (dizL / 3) - 1
            b(1) = CInt(Mid(sayi, (i * 3) + 1, 1)) : b(2) = CInt(Mid(sayi, (i * 3) + 2, 1)) : b(3) = CInt(Mid(sayi, (i * 3) + 3, 1))
            ' A leading 1 gives "Yüz" alone, not "BirYüz"; other leading digits prefix their word,
            ' so 3 gives "ÜçYüz".
            If b(1) = 0 Then deger = "" Else If b(1) = 1 Then deger = "Yüz" Else deger = birler(b(1)) + "Yüz"
            deger = deger + onlar(b(2)) + birler(b(3))
            If Not deger = "" Then deger = deger + Megatlar(i)
            ' Only "BirBin" can match here, so 1000 reads "Bin" rather than "BirBin".
            If i > 1 And deger = "BirBin" Then deger = "Bin"
            If Not deger = "" Then metin &= deger
        Next
        If Trim(metin) = "" Then metin = "Sıfır"
        Return Trim(metin)

    End Function
    ''' <summary>
    ''' Formats the tax box to two decimals, the same single-pass way as BToplam_TextChanged.
    ''' </summary>
    Private Sub BKDV_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BKDV.Text = CDbl(BKDV.Text).ToString("N2")


    End Sub

    ''' <summary>
    ''' The preview dialog renders PrintDocument1, which raises PrintPage for each page it draws.
    ''' </summary>
    Private Sub ÖNİZLEME_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÖNİZLEME.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()


    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' All page drawing is passed on to FaturaSayfası.Çiz, which is given this form and the
        ' page's graphics arguments.
        FaturaSayfası.Çiz(Me, e)
    End Sub

    ''' <summary>
    ''' The form has no border, so KAPAT leads back to the list, which was only hidden.
    ''' </summary>
    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        SFaturaListe.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores the header boxes that Sfatura_Load filled back into the invoice's SFATURAB row, then
    ''' closes as KAPAT does.
    ''' </summary>
    Private Sub KAYDET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAYDET.Click
        Dim conn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim komut As New System.Data.OleDb.OleDbCommand
        conn.Open()
        komut.Connection = conn
        ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue calls below
        ' must follow the SET list order with BBelgeNo last; BÜnvan is filled from BÜnvan1, and
        ' the year and time boxes are not written.
        komut.CommandText = "UPDATE SFATURAB SET [BAçıklama]=?, [BCariKodu]=?, [BÜnvan]=?, [BAy]=?, [BGün]=?, [BToplam]=?, [BKDV]=?, [BYekün]=?, [BAçıklama1]=?, [BAçıklama2]=?, [Bİskonto]=?, [BNetToplam]=? where BBelgeNo=?"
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
        komut.Parameters.AddWithValue("?", Bİskonto.Text)
        komut.Parameters.AddWithValue("?", BNetToplam.Text)
        komut.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut.ExecuteNonQuery()
        conn.Close()
        KAPAT_Click(sender, e)
    End Sub

End Class
