Imports System.Data.OleDb
''' <summary>
''' The printed sales invoice, one page for SfaturaEkle and SfaturaDegistir: the company title from
''' PARAMETRELER, then the number, date, customer, lines and totals as the form's boxes and grid
''' hold them. Both forms name these controls alike.
''' </summary>
Module FaturaSayfası

    ''' <summary>
    ''' Everything is drawn on this one page at fixed coordinates, and each text line moves y down
    ''' by 20.
    ''' </summary>
    Sub Çiz(ByVal fatura As Form, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Finds the control by name anywhere in the form's nested controls and takes the first
        ' match's text; a name that is not found throws.
        Dim kutu = Function(ad As String) fatura.Controls.Find(ad, True)(0).Text
        ' Amounts are drawn with two decimals; an empty box stays empty.
        Dim tutar = Function(değer As Object) If(değer.ToString = "", "", CDbl(değer).ToString("N2"))
        Dim kl As String = "Tahoma"
        Dim yazı As New Font(kl, 10, FontStyle.Regular)
        Dim siyah As New SolidBrush(Color.Black)
        Dim x As New StringFormat
        ' Far alignment makes the x of an amount its right edge, so the amounts line up on their
        ' last digit.
        x.Alignment = StringAlignment.Far

        ' The company title is read fresh for each printed page from the first PARAMETRELER row,
        ' by column position 1 and 2.
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim sorgu As New OleDbDataAdapter("select * from PARAMETRELER", baglanti)
        Dim firma As New DataTable
        baglanti.Open()
        sorgu.Fill(firma)
        baglanti.Close()
        ' With an empty PARAMETRELER table the title lines are skipped and the rest still prints.
        If firma.Rows.Count > 0 Then
            e.Graphics.DrawString(firma.Rows(0).ItemArray(1).ToString, New Font(kl, 14, FontStyle.Bold), siyah, 50, 50)
            e.Graphics.DrawString(firma.Rows(0).ItemArray(2).ToString, yazı, siyah, 50, 75)
        End If

        ' With x at 780 and Far alignment, the heading, number and date all end on the Tutar
        ' column's right edge.
        e.Graphics.DrawString("SATIŞ FATURASI", New Font(kl, 14, FontStyle.Bold), siyah, 780, 50, x)
        e.Graphics.DrawString("No: " & kutu("BBelgeNo"), yazı, siyah, 780, 75, x)
        e.Graphics.DrawString("Tarih: " & kutu("BGün") & "." & kutu("BAy") & "." & kutu("BYıl"), yazı, siyah, 780, 95, x)

        Dim y As Integer = 130
        ' Seven customer lines start at y 130 and leave y at 270, so the column header lands at
        ' 290.
        For Each satır As String In {kutu("BCariKodu"), kutu("BÜnvan1"), kutu("Bünvan2"), kutu("BAdres1"), kutu("BAdres2"), kutu("Bİlçe") & " " & kutu("Bİl"), kutu("BVergiDairesi") & " " & kutu("BVergiNumarası")}
            e.Graphics.DrawString(satır, yazı, siyah, 50, y)
            y = y + 20
        Next

        y = y + 20
        e.Graphics.DrawString("Stok Adı", yazı, siyah, 50, y)
        e.Graphics.DrawString("Miktar", yazı, siyah, 480, y, x)
        e.Graphics.DrawString("Birim", yazı, siyah, 490, y)
        e.Graphics.DrawString("Fiyat", yazı, siyah, 660, y, x)
        e.Graphics.DrawString("Tutar", yazı, siyah, 780, y, x)
        e.Graphics.DrawString(New String("-"c, 150), yazı, siyah, 50, y + 15)
        ' Row drawing starts 35 below the header, clearing the dash line drawn at y plus 15.
        y = y + 35
        ' The grid's DataSource must be a DataTable or Nothing; with Nothing, no rows print.
        Dim satırlar As DataTable = CType(fatura.Controls.Find("dg1", True)(0), DataGridView).DataSource
        If satırlar IsNot Nothing Then
            For Each satır As DataRow In satırlar.Rows
                e.Graphics.DrawString(satır("HStokAdı").ToString, yazı, siyah, 50, y)
                ' A DBNull cell gives an empty string from ToString, so tutar prints it blank
                ' instead of converting it.
                e.Graphics.DrawString(tutar(satır("HMiktar")), yazı, siyah, 480, y, x)
                e.Graphics.DrawString(satır("HBirim").ToString, yazı, siyah, 490, y)
                e.Graphics.DrawString(tutar(satır("HFiyat")), yazı, siyah, 660, y, x)
                e.Graphics.DrawString(tutar(satır("HTutar")), yazı, siyah, 780, y, x)
                y = y + 20
            Next
        End If

        e.Graphics.DrawString(New String("-"c, 50), yazı, siyah, 780, y, x)
        y = y + 20
        ' Each pair holds a label and a box name: the label is drawn at 560 and the box's amount
        ' is right-aligned at 780.
        For Each toplam As String() In {({"Toplam", "BToplam"}), ({"KDV %1", "BKdv1"}), ({"KDV %8", "BKdv8"}), ({"KDV %18", "BKdv18"}), ({"İskonto", "Bİskonto"}), ({"Yekün", "BYekün"})}
            e.Graphics.DrawString(toplam(0), yazı, siyah, 560, y)
            e.Graphics.DrawString(tutar(kutu(toplam(1))), yazı, siyah, 780, y, x)
            y = y + 20
        Next
        ' Drawn at the left margin, 10 below the last total.
        e.Graphics.DrawString(kutu("yyekün"), yazı, siyah, 50, y + 10)
    End Sub

End Module
