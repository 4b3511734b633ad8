Imports System.Data.OleDb
Public Class SFaturaListe

    ''' <summary>
    ''' Runs when the form opens; the search boxes and Tümü later replace the grid's data source
    ''' with their own result sets.
    ''' </summary>
    Private Sub SFaturaList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        ' Keeps today's rows, with the highest document numbers first. BTarih holds the day, month
        ' and year as SfaturaEkle writes them, e.g. "07.03.2026".
        Dim veriadaptoru As New OleDbDataAdapter("select BBelgeNo,BTarih,BÜnvan,BYekün from SFATURAB where BTarih = ? ORDER BY BBelgeNo DESC ", baglanti)
        ' OLE DB with Jet takes positional "?" parameters, so the name given here is ignored and
        ' only the order of AddWithValue calls matters. Today's date is sent as text, so rows
        ' match only while BTarih holds the same dd.MM.yyyy text.
        veriadaptoru.SelectCommand.Parameters.AddWithValue("?", Format(Today, "dd.MM.yyyy"))
        baglanti.Open()

        Dim datatablosu As New DataTable
        veriadaptoru.Fill(datatablosu)
        ' Binding a new DataTable replaces whatever the grid showed. The columns are generated
        ' from this query, so grid column 0 is BBelgeNo, which the double-click handler reads.
        dgsfaturalist.DataSource = datatablosu
        baglanti.Close()

        ' Reuses the now closed connection to total BYekün over every row in the table, not only
        ' today's.
        Dim veriadaptorus As New OleDbDataAdapter("SELECT Sum(BYekün) AS ToplamYekün FROM SFATURAB", baglanti)

        baglanti.Open()

        Dim datatablosus As New DataTable
        veriadaptorus.Fill(datatablosus)

        baglanti.Close()
        Dim i As Double
        i = datatablosus.Rows.Count
        If i = 0 Or i = -1 Then
            MsgBox(" Kodlu cari kart bulunamadı.")
        Else

        End If

    End Sub

    ''' <summary>
    ''' Starts a new sales invoice: it derives a document number from the clock, hands it to
    ''' SfaturaEkle and hides this list.
    ''' </summary>
    Private Sub EKLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EKLE.Click
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        Dim veriadaptoru As New OleDbDataAdapter("select max (BBelgeNo) from SFATURAB ", baglanti)
        Dim veriadaptorus As New OleDbDataAdapter("select * from SFATURAB ", baglanti)

        baglanti.Open()

        Dim datatablosu As New DataTable
        Dim datatablosus As New DataTable
        veriadaptoru.Fill(datatablosu)
        veriadaptorus.Fill(datatablosus)
        baglanti.Close()
        Dim i As Double
        i = datatablosus.Rows.Count

        ' Both branches build the number the same way, so the row count does not change what
        ' happens.
        If i = 0 Or i <= 0 Then

            Dim Ay As String
            Dim Gün As String
            Dim Saat As String
            Dim Dakika As String
            Dim Saniye As String
            Dim belgeno As String

            Ay = Format(Now.Month, "00")
            Gün = Format(Now.Day, "00")
            Saat = Format(Now.Hour, "00")
            Dakika = Format(Now.Minute, "00")
            Saniye = Format(Now.Second, "00")
            ' Month, day, hour, minute and second are each padded to two digits and joined into
            ' ten characters: month 3, day 7 at 14:05:09 gives "0307140509".
            belgeno = Ay & Gün & Saat & Dakika & Saniye
            ' Writes into the other form's default instance before Show, so the number is already
            ' in place when that form appears.
            SfaturaEkle.BBelgeNo.Text = belgeno
            SfaturaEkle.Show()
            Me.Hide()

        Else

            Dim Ay As String
            Dim Gün As String
            Dim Saat As String
            Dim Dakika As String
            Dim Saniye As String
            Dim belgeno As String

            Ay = Format(Now.Month, "00")
            Gün = Format(Now.Day, "00")
            Saat = Format(Now.Hour, "00")
            Dakika = Format(Now.Minute, "00")
            Saniye = Format(Now.Second, "00")
            belgeno = Ay & Gün & Saat & Dakika & Saniye
            SfaturaEkle.BBelgeNo.Text = belgeno
            SfaturaEkle.Show()
            Me.Hide()
        End If

    End Sub

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        ' Shows the Giriş form again before this one closes.
        Giriş.Show()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Opens the double-clicked invoice in SfaturaDegistir by its document number.
    ''' </summary>
    Private Sub dgsfaturalist_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgsfaturalist.CellDoubleClick
        ' Double-clicking a column header gives no row to open.
        If e.RowIndex < 0 Then Exit Sub

        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        Dim veriadaptoru As New OleDbDataAdapter("select * from SFATURAB where BBelgeNo=? ", baglanti)
        ' Takes grid column 0, which is BBelgeNo, as text, and re-reads the record so the handler
        ' can check that it still exists before switching forms.
        veriadaptoru.SelectCommand.Parameters.AddWithValue("?", Convert.ToString(dgsfaturalist.Item(0, e.RowIndex).Value))
        baglanti.Open()

        Dim datatablosu As New DataTable
        veriadaptoru.Fill(datatablosu)

        baglanti.Close()
        Dim i As Double
        i = datatablosu.Rows.Count
        If i = 0 Or i = -1 Then
            MsgBox(" Kodlu cari kart bulunamadı.")
            Exit Sub
        Else
            ' Passes the first column of the fetched record to SfaturaDegistir, shows that form
            ' and hides this list.
            SfaturaDegistir.BBelgeNo.Text = datatablosu.Rows.Item(0).ItemArray(0).ToString
            SfaturaDegistir.Show()

            Me.Hide()
        End If
    End Sub


    Private Sub dgsfaturalist_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgsfaturalist.CellMouseClick
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            Exit Sub
        Else
            ' An index of -1 means a header was clicked.
            If e.ColumnIndex = -1 Or e.RowIndex = -1 Then
                Exit Sub
            End If
            ' Selects the whole row and then the clicked cell, so a left click anywhere in a row
            ' highlights that invoice.
            dgsfaturalist.Rows(e.RowIndex).Selected = True
            dgsfaturalist(e.ColumnIndex, e.RowIndex).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Re-queries on every keystroke, so the grid shows only rows whose document number starts with
    ''' the typed text. Clearing the box makes the pattern "%", which lists every row that has a
    ''' number.
    ''' </summary>
    Private Sub FaturaNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaturaNo.TextChanged
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim veriadaptoru As New OleDbDataAdapter("select BBelgeNo,BTarih,BÜnvan,BYekün from SFATURAB WHERE BBelgeNo like ?", baglanti)
        veriadaptoru.SelectCommand.Parameters.AddWithValue("?", FaturaNo.Text & "%")
        baglanti.Open()

        Dim datatablosu As New DataTable
        veriadaptoru.Fill(datatablosu)
        dgsfaturalist.DataSource = datatablosu
        baglanti.Close()

    End Sub

    ''' <summary>
    ''' Runs the same prefix search on BÜnvan: typing "Ak" lists every title that starts with "Ak".
    ''' It then totals BYekün over those rows.
    ''' </summary>
    Private Sub Cariİsmi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cariİsmi.TextChanged
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim veriadaptoru As New OleDbDataAdapter("select BBelgeNo,BTarih,BÜnvan,BYekün from SFATURAB WHERE BÜnvan like ?", baglanti)
        veriadaptoru.SelectCommand.Parameters.AddWithValue("?", Cariİsmi.Text & "%")
        baglanti.Open()

        Dim datatablosu As New DataTable
        veriadaptoru.Fill(datatablosu)
        dgsfaturalist.DataSource = datatablosu
        baglanti.Close()

        ' The sum uses the same pattern as the grid query, so it covers exactly the rows listed.
        Dim veriadaptorus As New OleDbDataAdapter("SELECT Sum(BYekün) AS ToplamYekün FROM SFATURAB WHERE ((BÜnvan) like ?)", baglanti)
        veriadaptorus.SelectCommand.Parameters.AddWithValue("?", Cariİsmi.Text & "%")

        baglanti.Open()

        Dim datatablosus As New DataTable
        veriadaptorus.Fill(datatablosus)

        baglanti.Close()
        Dim i As Double
        i = datatablosus.Rows.Count
        If i = 0 Or i = -1 Then
            MsgBox(" Kodlu cari kart bulunamadı.")
        Else

        End If

    End Sub

    ''' <summary>
    ''' Searches BTarih by prefix as text. With dd.MM.yyyy values, typing "07" matches day 07 of
    ''' every month and year, and "07.03" narrows the match to that day and month in any year.
    ''' </summary>
    Private Sub Tarih_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tarih.TextChanged
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim veriadaptoru As New OleDbDataAdapter("select BBelgeNo,BTarih,BÜnvan,BYekün from SFATURAB WHERE BTarih like ?", baglanti)
        veriadaptoru.SelectCommand.Parameters.AddWithValue("?", Tarih.Text & "%")
        baglanti.Open()

        Dim datatablosu As New DataTable
        veriadaptoru.Fill(datatablosu)
        dgsfaturalist.DataSource = datatablosu
        baglanti.Close()


        Dim veriadaptorus As New OleDbDataAdapter("SELECT Sum(BYekün) AS ToplamYekün FROM SFATURAB WHERE ((BTarih) like ?)", baglanti)
        veriadaptorus.SelectCommand.Parameters.AddWithValue("?", Tarih.Text & "%")

        baglanti.Open()

        Dim datatablosus As New DataTable
        veriadaptorus.Fill(datatablosus)

        baglanti.Close()
        Dim i As Double
        i = datatablosus.Rows.Count
        If i = 0 Or i = -1 Then
            MsgBox(" Kodlu cari kart bulunamadı.")
            Exit Sub
        Else

        End If

    End Sub


    Private Sub YAZDIR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YAZDIR.Click
        ' The preview dialog calls PrintDocument1_PrintPage once per page, until HasMorePages is
        ' left False.
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub


    ' The report's row that the next page starts after; 0 while a report starts.
    Private raporSatırı As Integer

    ''' <summary>
    ''' Draws the sales invoice report page by page, using the same filter boxes as the grid,
    ''' with net, tax and gross totals under the rows.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The title and current time are drawn before the query on every page, so even a run with
        ' no rows shows them.
        e.Graphics.DrawString("SATIŞ FATURALARI RAPORU ", New Font("Tahoma", 18, FontStyle.Regular), New SolidBrush(Color.Red), 50, 50)
        e.Graphics.DrawString(Now, New Font("Tahoma", 12, FontStyle.Regular), New SolidBrush(Color.Red), 640, 60)


        Dim kl As String = "Tahoma"
        Dim ks As Integer = 10
        Dim s As Integer
        Dim v As Integer

        Dim h As Integer
        Dim sayac As Integer
        ' Static, so d, c and cc outlive each call. c sums BToplam, d sums BKdv and cc sums
        ' BYekün.
        Static d As Double


        Static c As Double
        Static cc As Double
        ' The totals run over all the report's pages.
        If raporSatırı = 0 Then
            c = 0
            d = 0
            cc = 0
        End If

        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim sf As New OleDbDataAdapter("SELECT BBelgeNo,BTarih,BCariKodu,BÜnvan,BToplam,BKdv,BYekün FROM SFATURAB  ORDER BY BBelgeNo ", baglanti)
        Dim x As New StringFormat
        ' Far alignment makes the given x the right edge of the text, so the amount columns line
        ' up on their last digit.
        x.Alignment = StringAlignment.Far
        ' SATIŞ FATURALARI


        If Tarih.Text = "" Then
        Else
            sf = New OleDbDataAdapter("select BBelgeNo,BTarih,BCariKodu,BÜnvan,BToplam,BKDV,BYekün from SFATURAB WHERE BTarih like ?  ORDER BY BBelgeNo", baglanti)
            sf.SelectCommand.Parameters.AddWithValue("?", Tarih.Text & "%")

        End If

        If FaturaNo.Text = "" Then
        Else
            sf = New OleDbDataAdapter("select BBelgeNo,BTarih,BCariKodu,BÜnvan,BToplam,BKDV,BYekün from SFATURAB WHERE BBelgeNo like ?  ORDER BY BBelgeNo ", baglanti)
            sf.SelectCommand.Parameters.AddWithValue("?", FaturaNo.Text & "%")
        End If


        ' Each filled box replaces the adapter built before it, so only the last filled of Tarih,
        ' FaturaNo and Cariİsmi applies. With both a date and a title typed, the report filters by
        ' title alone.
        If Cariİsmi.Text = "" Then
        Else
            sf = New OleDbDataAdapter("select BBelgeNo,BTarih,BCariKodu,BÜnvan,BToplam,BKDV,BYekün from SFATURAB WHERE BÜnvan like ?  ORDER BY BBelgeNo ", baglanti)
            sf.SelectCommand.Parameters.AddWithValue("?", Cariİsmi.Text & "%")

        End If
        baglanti.Open()
        Dim sh As New DataTable
        ' The query runs again on every page. The rows and their order must stay the same between
        ' pages for raporSatırı to point at the right row.
        sf.Fill(sh)

        baglanti.Close()
        v = sh.Rows.Count
        ' With no rows the page keeps only its title and time, and HasMorePages stays False, so
        ' printing stops.
        If v = 0 Or v = -1 Then
            MsgBox("Hareket bulunamadı.")
            Exit Sub
        End If

        e.Graphics.DrawString("No", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 10, 100)
        e.Graphics.DrawString("Tarih", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 80, 100)
        e.Graphics.DrawString("Cari Kodu", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 160, 100)
        e.Graphics.DrawString("Ünvan", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 250, 100)

        e.Graphics.DrawString("Toplam", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 580, 100, x)
        e.Graphics.DrawString("KDV", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 680, 100, x)
        e.Graphics.DrawString("Yekün", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 780, 100, x)


        e.Graphics.DrawString("------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 10, 120)
        e.Graphics.DrawString("------------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 80, 120)
        e.Graphics.DrawString("------------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 160, 120)
        e.Graphics.DrawString("------------------------------------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 250, 120)
        e.Graphics.DrawString("----------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 580, 120, x)
        e.Graphics.DrawString("----------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 680, 120, x)
        e.Graphics.DrawString("----------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 780, 120, x)
        ' h counts rows from 1, so row h sits at index h - 1. A continued page resumes at the row
        ' after raporSatırı.
        For h = raporSatırı + 1 To v

            ' Each value goes through its text and then VB's implicit conversion, which reads
            ' dates and numbers in the current culture.
            Dim u As Date = sh.Rows.Item(h - 1).ItemArray(1).ToString
            Dim r As Double = sh.Rows.Item(h - 1).ItemArray(4).ToString
            ' N2 gives two decimals with the current culture's group separators: 1234.5 becomes
            ' "1,234.50" under en-US.
            Dim t As String = r.ToString("N2")
            Dim o As Double = sh.Rows.Item(h - 1).ItemArray(5).ToString
            Dim p As String = o.ToString("N2")
            Dim q As Double = sh.Rows.Item(h - 1).ItemArray(6).ToString
            Dim s1 As String = q.ToString("N2")


            ' s starts at 0 on each page, so the first row sits at y 150 and each later row 20
            ' lower.
            e.Graphics.DrawString(sh.Rows.Item(h - 1).ItemArray(0).ToString, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 10, 150 + s)
            e.Graphics.DrawString(u, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 80, 150 + s)
            e.Graphics.DrawString(sh.Rows.Item(h - 1).ItemArray(2).ToString, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 160, 150 + s)
            e.Graphics.DrawString(sh.Rows.Item(h - 1).ItemArray(3).ToString, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 250, 150 + s)
            e.Graphics.DrawString(t, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 580, 150 + s, x)
            e.Graphics.DrawString(p, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 680, 150 + s, x)
            e.Graphics.DrawString(s1, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 780, 150 + s, x)

            ' Totals are summed as Double and shown with N2 below.
            c = c + r
            d = d + o
            cc = cc + q
            s = s + 20
            sayac = sayac + h
            ' A row that would start below the bottom margin goes on the next page, under the
            ' headings again.
            If 150 + s > e.MarginBounds.Bottom And h < v Then
                ' With a margin bottom of 1000, the check after row k is 150 + 20k > 1000. It is
                ' first true at k 43, so a page holds 43 rows (the 43rd at y 990) and the next
                ' page begins with row 44.
                raporSatırı = h
                ' Another page is asked for only while rows remain. Once h reaches v, the loop
                ' ends and the totals are drawn on this page, even below the margin.
                e.HasMorePages = True
                Exit Sub
            End If
        Next
        ' Clearing the row marker lets the next print start at the first row and, through the
        ' check at the top, reset the totals.
        raporSatırı = 0
        ' Draws a rule at the next row position, then the three totals 20 below it, right-aligned
        ' under their columns.
        e.Graphics.DrawString("-----------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 580, 150 + s, x)
        e.Graphics.DrawString("-----------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 680, 150 + s, x)
        e.Graphics.DrawString("-----------", New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 780, 150 + s, x)

        Dim z As String = c.ToString("N2")
        e.Graphics.DrawString(z, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 580, 170 + s, x)
        Dim z1 As String = d.ToString("N2")
        e.Graphics.DrawString(z1, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 680, 170 + s, x)
        Dim z2 As String = cc.ToString("N2")
        e.Graphics.DrawString(z2, New Font(kl, ks, FontStyle.Regular), New SolidBrush(Color.Black), 780, 170 + s, x)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hides Panel1. Button2 shows it again.
        Panel1.Visible = False
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel1.Visible = True
    End Sub

    ''' <summary>
    ''' Lists every invoice, newest BTarih first and then highest document number, and totals BYekün
    ''' over all rows.
    ''' </summary>
    Private Sub Tümü_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tümü.Click
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        Dim veriadaptoru As New OleDbDataAdapter("select BBelgeNo,BTarih,BÜnvan,BYekün from SFATURAB ORDER BY BTarih DESC,BBelgeNo DESC ", baglanti)
        baglanti.Open()

        Dim datatablosu As New DataTable
        veriadaptoru.Fill(datatablosu)
        dgsfaturalist.DataSource = datatablosu
        baglanti.Close()

        Dim veriadaptorus As New OleDbDataAdapter("SELECT Sum(BYekün) AS ToplamYekün FROM SFATURAB", baglanti)

        baglanti.Open()

        Dim datatablosus As New DataTable
        veriadaptorus.Fill(datatablosus)

        baglanti.Close()
        Dim i As Double
        i = datatablosus.Rows.Count
        If i = 0 Or i = -1 Then
            MsgBox(" Kodlu cari kart bulunamadı.")
            Exit Sub
        Else

        End If
    End Sub
End Class
