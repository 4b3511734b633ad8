' Shows stock records from the Jet database DATA.mdb in the grid dgstok, filters them as the user
' types a code or name prefix, and hands a double-clicked record to another form. On load the grid
' shows each STOK item with its prices and a Kalan balance summed from FIS_STOK. Every change to
' BulText, whether from the keyboard or from the on-screen K buttons, runs a new query that
' replaces the grid's DataSource. On double-click, the chosen code is looked up again in STOK, and
' the value of İşlem.Text decides which form gets the row. İşlem.Text must therefore be set before
' the user picks a row.
Imports System.Data.OleDb
Public Class FStokWİn


    ''' <summary>
    ''' The RIGHT JOIN keeps STOK items that have no FIS_STOK rows, so every stock item gets a grid
    ''' row. Kalan is the sum of Giren minus Çıkan over the item's FIS_STOK rows. For example, rows
    ''' (Giren 10, Çıkan 0) and (Giren 0, Çıkan 4) give Kalan 6. Every non-aggregated STOK column
    ''' must appear in GROUP BY, or Jet rejects the query.
    ''' </summary>
    Private Sub FStokWin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim baglanti As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim adapter As OleDbDataAdapter = _
New OleDbDataAdapter("SELECT STOK.StokKodu, STOK.Stokİsmi, STOK.Birim, STOK.KDVOranı, STOK.Fiyat1, Sum([Giren]-[Çıkan]) AS Kalan " & _
"FROM FIS_STOK RIGHT JOIN STOK ON FIS_STOK.StokKodu = STOK.StokKodu " & _
"GROUP BY STOK.StokKodu, STOK.Stokİsmi, STOK.Birim, STOK.KDVOranı, STOK.Fiyat1;", baglanti)

        baglanti.Open()
        Dim dt As DataTable = New DataTable
        adapter.Fill(dt)
        dgstok.DataSource = dt
        baglanti.Close()
        ' If BulText already held text, clearing it raises TextChanged. That handler replaces this
        ' grid with the four-column search result. If BulText was already empty, the grid keeps
        ' the Kalan view.
        BulText.Text = ""
        BulText.SelectAll()

    End Sub

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub dgstok_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgstok.CellDoubleClick
        ' Double-clicking a column header gives RowIndex -1, which is no data row, so nothing is
        ' looked up.
        If e.RowIndex < 0 Then Exit Sub
        Dim seçilenKod As String

        ' Column 0 is StokKodu in both grid layouts (the load query and the search query), so this
        ' works whichever one is showing.
        seçilenKod = dgstok.Item(0, e.RowIndex).Value
        Dim baglanti As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        ' The full STOK row is reloaded because the search grid holds only four columns. The
        ' ItemArray positions used below follow the table's own column order from select *. The
        ' code assumes the key matches a row: with zero rows, Rows.Item(0) raises an exception.
        Dim adapter As OleDbDataAdapter = New OleDbDataAdapter("select * from Stok where stokkodu=?", baglanti)
        ' OleDb binds parameters by position, so the "?" name is only a placeholder. If() turns a
        ' Nothing code into an empty string.
        adapter.SelectCommand.Parameters.AddWithValue("?", If(seçilenKod, ""))
        baglanti.Open()
        Dim dt As New DataTable
        adapter.Fill(dt)
        baglanti.Close()


        ' For "SFATURA", the code, name, unit and VAT fields of SfaturaEkle are filled from the
        ' STOK row.
        If İşlem.Text = "SFATURA" Then
            SfaturaEkle.HStokKodu.Text = dt.Rows.Item(0).ItemArray(0).ToString
            SfaturaEkle.HStokAdı.Text = dt.Rows.Item(0).ItemArray(3).ToString
            SfaturaEkle.HBirim.Text = dt.Rows.Item(0).ItemArray(4).ToString
            SfaturaEkle.HKdvOranı.Text = dt.Rows.Item(0).ItemArray(5).ToString
            ' BUygulanacakFiyat accepts either "FiyatN" or just "N". The five checks map to row
            ' positions 7, 8, 9, 10 and 12, so "3" copies position 9 into HFiyat. If no value
            ' matches, HFiyat keeps its old text.
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat1" Or SfaturaEkle.BUygulanacakFiyat.Text = "1" Then SfaturaEkle.HFiyat.Text = dt.Rows.Item(0).ItemArray(7).ToString
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat2" Or SfaturaEkle.BUygulanacakFiyat.Text = "2" Then SfaturaEkle.HFiyat.Text = dt.Rows.Item(0).ItemArray(8).ToString
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat3" Or SfaturaEkle.BUygulanacakFiyat.Text = "3" Then SfaturaEkle.HFiyat.Text = dt.Rows.Item(0).ItemArray(9).ToString
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat4" Or SfaturaEkle.BUygulanacakFiyat.Text = "4" Then SfaturaEkle.HFiyat.Text = dt.Rows.Item(0).ItemArray(10).ToString
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat5" Or SfaturaEkle.BUygulanacakFiyat.Text = "5" Then SfaturaEkle.HFiyat.Text = dt.Rows.Item(0).ItemArray(12).ToString
            ' This form closes first, then the focus goes to SfaturaEkle's HMiktar, so the user
            ' can type the quantity next.
            Close()
            SfaturaEkle.HMiktar.Select()

        End If
        If İşlem.Text = "FIYATGOR" Then
            ' FiyatGör gets the whole DataRow instead of single fields, and then its Barkodu box
            ' gets the focus.
            FiyatGör.StokGöster(dt.Rows.Item(0))

            Close()
            FiyatGör.Barkodu.Select()

        End If


        If İşlem.Text = "SFATURA_yanlıs" Then
            SfaturaEkle.HStokKodu.Text = dt.Rows.Item(0).ItemArray(0).ToString
            SfaturaEkle.HStokAdı.Text = dt.Rows.Item(0).ItemArray(3).ToString
            SfaturaEkle.HBirim.Text = dt.Rows.Item(0).ItemArray(4).ToString
            SfaturaEkle.HKdvOranı.Text = dt.Rows.Item(0).ItemArray(5).ToString
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat1" Or "1" Then SfaturaEkle.HFiyat.Text = dt.Rows.Item(0).ItemArray(7).ToString
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat2" Or "2" Then SfaturaEkle.HFiyat.Text = dgstok.Item(8, e.RowIndex).Value
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat3" Or "3" Then SfaturaEkle.HFiyat.Text = dgstok.Item(9, e.RowIndex).Value
            If SfaturaEkle.BUygulanacakFiyat.Text = "Fiyat4" Or "4" Then SfaturaEkle.HFiyat.Text = dgstok.Item(10, e.RowIndex).Value
            Close()
            SfaturaEkle.HMiktar.Select()

        End If

    End Sub

    Private Sub dgstok_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgstok.KeyDown
        ' Enter and Escape both just close the form. Neither passes a row on; only a double-click
        ' does that.
        If e.KeyValue = Keys.Enter Then Close()
        If e.KeyValue = Keys.Escape Then Close()
        ' Pressing B in the grid moves the focus to the search box.
        If e.KeyValue = Keys.B Then BulText.Select()
    End Sub

    Private Sub KAPAT_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Close()
        ' Besides closing, this always puts the focus on FiyatGör.Barkodu, whichever mode
        ' İşlem.Text is in.
        FiyatGör.Barkodu.Select()
    End Sub

    Private Sub BulText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BulText.KeyDown


        ' Enter in the search box closes the form without choosing a row.
        If e.KeyValue = Keys.Enter Then Close()


    End Sub

    ''' <summary>
    ''' KodAra chooses whether the prefix is matched against stokkodu or stokismi. Typing "AB" sends
    ''' "AB%", which matches codes such as AB001. Empty text sends "%", which lists every row with a
    ''' non-null value in that column. The result has only StokKodu, Stokİsmi, Birim and KDVOranı,
    ''' so Kalan and the prices disappear from the grid until the form is loaded again. A new
    ''' connection and query run on every change, including each on-screen key press.
    ''' </summary>
    Private Sub BulText_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BulText.TextChanged
        If KodAra.Checked = True Then
            Dim baglanti As OleDbConnection
            baglanti = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")


            Dim adapter As OleDbDataAdapter = New OleDbDataAdapter("select StokKodu, Stokİsmi, Birim, KDVOranı from STOK WHERE stokkodu like ?", baglanti)
            adapter.SelectCommand.Parameters.AddWithValue("?", BulText.Text & "%")

            baglanti.Open()
            Dim dt As DataTable = New DataTable
            adapter.Fill(dt)
            dgstok.DataSource = dt
            baglanti.Close()
        Else
            Dim baglanti As OleDbConnection
            baglanti = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")


            Dim adapter As OleDbDataAdapter = New OleDbDataAdapter("select StokKodu, Stokİsmi, Birim, KDVOranı from STOK WHERE stokismi like ?", baglanti)
            adapter.SelectCommand.Parameters.AddWithValue("?", BulText.Text & "%")

            baglanti.Open()
            Dim dt As DataTable = New DataTable
            adapter.Fill(dt)
            dgstok.DataSource = dt
            baglanti.Close()
        End If
    End Sub

    Private Sub dgstok_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgstok.CellLeave
        ' When a cell loses focus, its row and cell stay selected, so the highlight stays on the
        ' last row the user was on.
        dgstok.Rows.Item(e.RowIndex).Selected = True
        dgstok.Item(e.ColumnIndex, e.RowIndex).Selected = True
    End Sub

    Private Sub dgstok_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgstok.CellContentClick

    End Sub

    Private Sub Ekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ekle.Click
        Dim baglanti As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim adapter As OleDbDataAdapter = New OleDbDataAdapter("select max (stokkodu) from STOK ", baglanti)
        Dim adapter2 As OleDbDataAdapter = New OleDbDataAdapter("select * from STOK ", baglanti)
        baglanti.Open()
        Dim dt As DataTable = New DataTable
        Dim dt2 As DataTable = New DataTable
        adapter.Fill(dt)
        adapter2.Fill(dt2)
        baglanti.Close()

        Dim rowCount As Double = dt2.Rows.Count



    End Sub

    ''' <summary>
    ''' Each K button adds its current caption to BulText. NUM_Click rewrites the captions of K1 to
    ''' K11, so the same button can add a digit or a letter. Each addition raises TextChanged and
    ''' runs a new search.
    ''' </summary>
    Private Sub K1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click
        BulText.Text = BulText.Text + K1.Text
    End Sub

    Private Sub K2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2.Click
        BulText.Text = BulText.Text + K2.Text
    End Sub

    Private Sub K3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3.Click
        BulText.Text = BulText.Text + K3.Text
    End Sub

    Private Sub K4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K4.Click
        BulText.Text = BulText.Text + K4.Text
    End Sub

    Private Sub K5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K5.Click
        BulText.Text = BulText.Text + K5.Text
    End Sub

    Private Sub K6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K6.Click
        BulText.Text = BulText.Text + K6.Text
    End Sub

    Private Sub K7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K7.Click
        BulText.Text = BulText.Text + K7.Text
    End Sub

    Private Sub K8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K8.Click
        BulText.Text = BulText.Text + K8.Text
    End Sub

    Private Sub K9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K9.Click
        BulText.Text = BulText.Text + K9.Text
    End Sub

    Private Sub K10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K10.Click
        BulText.Text = BulText.Text + K10.Text
    End Sub

    Private Sub K11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K11.Click
        BulText.Text = BulText.Text + K11.Text
    End Sub

    Private Sub K12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K12.Click
        BulText.Text = BulText.Text + K12.Text
    End Sub

    Private Sub K13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K13.Click
        BulText.Text = BulText.Text + K13.Text
    End Sub

    Private Sub K14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K14.Click
        BulText.Text = BulText.Text + K14.Text
    End Sub

    Private Sub K15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K15.Click
        BulText.Text = BulText.Text + K15.Text
    End Sub

    Private Sub K16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K16.Click
        BulText.Text = BulText.Text + K16.Text
    End Sub

    Private Sub K17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K17.Click
        BulText.Text = BulText.Text + K17.Text
    End Sub

    Private Sub K18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K18.Click
        BulText.Text = BulText.Text + K18.Text
    End Sub

    Private Sub K19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K19.Click
        BulText.Text = BulText.Text + K19.Text
    End Sub

    Private Sub K20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K20.Click
        BulText.Text = BulText.Text + K20.Text
    End Sub

    Private Sub K21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K21.Click
        BulText.Text = BulText.Text + K21.Text
    End Sub

    Private Sub K22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K22.Click
        BulText.Text = BulText.Text + K22.Text
    End Sub

    Private Sub K23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K23.Click
        BulText.Text = BulText.Text + K23.Text
    End Sub

    Private Sub K24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K24.Click
        BulText.Text = BulText.Text + K24.Text
    End Sub

    Private Sub K25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K25.Click
        BulText.Text = BulText.Text + K25.Text
    End Sub

    Private Sub K26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K26.Click
        BulText.Text = BulText.Text + K26.Text
    End Sub

    Private Sub K27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K27.Click
        BulText.Text = BulText.Text + K27.Text
    End Sub

    Private Sub K28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K28.Click
        BulText.Text = BulText.Text + K28.Text
    End Sub

    Private Sub K29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K29.Click
        BulText.Text = BulText.Text + K29.Text
    End Sub

    Private Sub K30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K30.Click
        BulText.Text = BulText.Text + K30.Text
    End Sub

    Private Sub K31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K31.Click
        BulText.Text = BulText.Text + K31.Text
    End Sub

    Private Sub K32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K32.Click
        BulText.Text = BulText.Text + K32.Text
    End Sub

    Private Sub DEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEL.Click
        ' Clearing the text raises TextChanged, which reloads the grid with every row that has a
        ' value in the searched column.
        BulText.Text = ""
    End Sub

    Private Sub NUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUM.Click
        ' NUM's caption names the mode it switches to. While it reads "123", a click turns K1 to
        ' K11 into digits and a dash, and the caption becomes "ABC". The next click puts the
        ' letters back. K12 to K32 keep their captions in both modes.
        If NUM.Text = "123" Then


            K1.Text = "1"
            K2.Text = "2"
            K3.Text = "3"

            K4.Text = "4"
            K5.Text = "5"
            K6.Text = "6"

            K7.Text = "7"
            K8.Text = "8"
            K9.Text = "9"

            K10.Text = "0"
            K11.Text = "-"

            NUM.Text = "ABC"

        Else


            K1.Text = "A"
            K2.Text = "B"
            K3.Text = "C"

            K4.Text = "Ç"
            K5.Text = "D"
            K6.Text = "E"

            K7.Text = "F"
            K8.Text = "G"
            K9.Text = "Ğ"

            K10.Text = "H"
            K11.Text = "I"

            NUM.Text = "123"

        End If
    End Sub

    Private Sub SPACE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SPACE.Click
        ' In a name search, a trailing space narrows the prefix to names where the typed word is
        ' followed by a space.
        BulText.Text = BulText.Text + " "
    End Sub

End Class
