''' <summary>
''' A Windows Forms picker for customer (CARI) records from the Access file DATA.mdb. The grid
''' starts with every customer's code and first name, and each change to BulText re-runs the query
''' with a LIKE filter on the name. The search text can come from the keyboard or from the on-screen
''' K-numbered, SPACE, DEL and NUM buttons. RowEnter keeps SeçilenEnter in step with the current
''' row. A double-click or TAMAM loads the full CARI row by code and, when İşlem reads SFATURA,
''' copies its fields into SfaturaEkle before closing; Enter and Escape close without copying.
''' </summary>
Public Class FCariWin
    Private Sub FCariWin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Lists all customers ordered by code, with CariKodu as column 0, because RowEnter and
        ' CellDoubleClick both read the code from column index 0.
        Dim oledbConnection1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        'DataAdapter1
        Dim dataAdapter1 As New System.Data.OleDb.OleDbDataAdapter("select CariKodu,İsim1 from CARI ORDER BY CariKodu", oledbConnection1)
        oledbConnection1.Open()

        Dim dataTable1 As New System.Data.DataTable
        ' Fill returns every row at once into a new table, and the grid is bound to that table, so
        ' the grid shows a snapshot that is not refreshed until the next query.
        dataAdapter1.Fill(dataTable1)

        dgcari.DataSource = dataTable1
        oledbConnection1.Close()
        ' Gives the grid focus so the Escape, Enter and B shortcuts in dgcari_KeyDown work as soon
        ' as the form opens.
        dgcari.Select()

        ' If the box already held text, clearing it raises TextChanged, which re-queries with the
        ' pattern %% and so lists only names that are not null.
        BulText.Text = ""
        BulText.SelectAll()
    End Sub

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Me.Close()
    End Sub

    Private Sub dgcari_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgcari.CellDoubleClick
        ' A negative row index means the column header was double-clicked, and then nothing
        ' happens.
        If e.RowIndex < 0 Then
        Else
            Dim CARİNODEGER As String
            ' Column 0 holds CariKodu in both grid queries, so this is the code of the clicked
            ' customer.
            CARİNODEGER = dgcari.Item(0, e.RowIndex).Value
            Dim baglanti As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

            'DataAdapter1
            Dim adaptor As New System.Data.OleDb.OleDbDataAdapter("select * from CARI where CariKodu=?", baglanti)
            ' OLE DB binds ? placeholders by position, so the name @CariKodu is only a label; If
            ' turns a Nothing code into an empty string so a value is always bound.
            adaptor.SelectCommand.Parameters.AddWithValue("@CariKodu", If(CARİNODEGER, ""))
            baglanti.Open()

            Dim tablo As New System.Data.DataTable
            adaptor.Fill(tablo)

            baglanti.Close()
            ' Fields are copied only for the SFATURA mode, and for any other İşlem text the form
            ' just closes. The indexes are positions in the CARI column order returned by select
            ' *, so inserting or reordering CARI columns shifts every field copied below.
            ' Positions 5, 8, 9 and 13 to 15 are not copied.
            If İşlem.Text = "SFATURA" Then
                SfaturaEkle.BCariKodu.Text = tablo.Rows(0).ItemArray(0).ToString
                SfaturaEkle.BÜnvan1.Text = tablo.Rows(0).ItemArray(1).ToString
                SfaturaEkle.Bünvan2.Text = tablo.Rows(0).ItemArray(2).ToString
                SfaturaEkle.BAdres1.Text = tablo.Rows(0).ItemArray(3).ToString
                SfaturaEkle.BAdres2.Text = tablo.Rows(0).ItemArray(4).ToString
                SfaturaEkle.Bİlçe.Text = tablo.Rows(0).ItemArray(6).ToString
                SfaturaEkle.Bİl.Text = tablo.Rows(0).ItemArray(7).ToString
                SfaturaEkle.BVergiDairesi.Text = tablo.Rows(0).ItemArray(10).ToString
                SfaturaEkle.BVergiNumarası.Text = tablo.Rows(0).ItemArray(11).ToString
                SfaturaEkle.BUygulanacakFiyat.Text = tablo.Rows(0).ItemArray(12).ToString
                SfaturaEkle.BVadeGün.Text = tablo.Rows(0).ItemArray(16).ToString
                ' Moves focus to the invoice form's stock code box with its text selected, so the
                ' next keystrokes replace it.
                SfaturaEkle.HStokKodu.Select()
                SfaturaEkle.HStokKodu.SelectAll()
            End If

            ' Closes whether or not any fields were copied.
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Escape and Enter both only close the form, and B moves focus to the search box so typing
    ''' continues there.
    ''' </summary>
    Private Sub dgcari_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgcari.KeyDown

        'KAPAL ISLEMI
        If e.KeyValue = Keys.Escape Then
            Me.Close()
        End If

        If e.KeyValue = Keys.Enter Then
            Me.Close()
        End If
        'Ara islemine gönder göster
        If e.KeyValue = Keys.B Then
            'DİREKT ÜSTÜNE YAZ
            BulText.Select()
        End If

    End Sub

    ''' <summary>
    ''' Enter in the search box only closes the form; a customer is copied only through TAMAM or a
    ''' grid double-click.
    ''' </summary>
    Private Sub BulText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BulText.KeyDown
        If e.KeyValue = Keys.Enter Then

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Runs a fresh query on every text change, so each keystroke or on-screen key press is one
    ''' database round trip. For example, typing "ak" gives the pattern %ak%, which matches names
    ''' containing ak anywhere.
    ''' </summary>
    Private Sub BulText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BulText.TextChanged

        Dim oledbConnection1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        'DataAdapter1
        Dim dataAdapter1 As New System.Data.OleDb.OleDbDataAdapter("select CariKodu,İsim1 from CARI WHERE isim1 like ?", oledbConnection1)
        ' The % wildcards are joined to the typed text inside the parameter value, so the SQL text
        ' stays fixed and the user's text is sent only as data.
        dataAdapter1.SelectCommand.Parameters.AddWithValue("@isim1", "%" & BulText.Text & "%")
        oledbConnection1.Open()

        Dim dataTable1 As New System.Data.DataTable
        dataAdapter1.Fill(dataTable1)

        ' Rebinding replaces the grid's rows, which moves the current row. RowEnter then refreshes
        ' SeçilenEnter to the first match; with no match it is emptied, so Tamam picks no one.
        dgcari.DataSource = dataTable1
        If dataTable1.Rows.Count = 0 Then SeçilenEnter.Text = ""
        oledbConnection1.Close()

    End Sub

    Private Sub dgcari_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgcari.CellLeave
        ' Marks the row and cell being left as selected, so they stay highlighted when focus moves
        ' to the search box or the on-screen keys.
        dgcari.Rows(e.RowIndex).Selected = True
        dgcari(e.ColumnIndex, e.RowIndex).Selected = True
    End Sub

    ''' <summary>
    ''' Appends this key's caption to the search text; the change raises BulText_TextChanged, which
    ''' filters the grid again. All the K-numbered handlers below work the same way.
    ''' </summary>
    Private Sub K1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K1.Click
        BulText.Text = BulText.Text & K1.Text
    End Sub

    Private Sub K2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K2.Click
        BulText.Text = BulText.Text & K2.Text
    End Sub

    Private Sub K3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K3.Click
        BulText.Text = BulText.Text & K3.Text
    End Sub

    Private Sub K4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K4.Click
        BulText.Text = BulText.Text & K4.Text
    End Sub

    Private Sub K5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K5.Click
        BulText.Text = BulText.Text & K5.Text
    End Sub

    Private Sub K6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K6.Click
        BulText.Text = BulText.Text & K6.Text
    End Sub

    Private Sub K7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K7.Click
        BulText.Text = BulText.Text & K7.Text
    End Sub

    Private Sub K8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K8.Click
        BulText.Text = BulText.Text & K8.Text
    End Sub

    Private Sub K9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K9.Click
        BulText.Text = BulText.Text & K9.Text
    End Sub

    Private Sub K10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K10.Click
        BulText.Text = BulText.Text & K10.Text
    End Sub

    Private Sub K11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K11.Click
        BulText.Text = BulText.Text & K11.Text
    End Sub

    Private Sub K12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K12.Click
        BulText.Text = BulText.Text & K12.Text
    End Sub

    Private Sub K13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K13.Click
        BulText.Text = BulText.Text & K13.Text
    End Sub

    Private Sub K14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K14.Click
        BulText.Text = BulText.Text & K14.Text
    End Sub

    Private Sub K15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K15.Click
        BulText.Text = BulText.Text & K15.Text
    End Sub

    Private Sub K16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K16.Click
        BulText.Text = BulText.Text & K16.Text
    End Sub

    Private Sub K17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K17.Click
        BulText.Text = BulText.Text & K17.Text
    End Sub

    Private Sub K18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K18.Click
        BulText.Text = BulText.Text & K18.Text
    End Sub

    Private Sub K19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K19.Click
        BulText.Text = BulText.Text & K19.Text
    End Sub

    Private Sub K20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K20.Click
        BulText.Text = BulText.Text & K20.Text
    End Sub

    Private Sub K21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K21.Click
        BulText.Text = BulText.Text & K21.Text
    End Sub

    Private Sub K22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K22.Click
        BulText.Text = BulText.Text & K22.Text
    End Sub

    Private Sub K23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K23.Click
        BulText.Text = BulText.Text & K23.Text
    End Sub

    Private Sub K24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K24.Click
        BulText.Text = BulText.Text & K24.Text
    End Sub

    Private Sub K25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K25.Click
        BulText.Text = BulText.Text & K25.Text
    End Sub

    Private Sub K26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K26.Click
        BulText.Text = BulText.Text & K26.Text
    End Sub

    Private Sub K27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K27.Click
        BulText.Text = BulText.Text & K27.Text
    End Sub

    Private Sub K28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K28.Click
        BulText.Text = BulText.Text & K28.Text
    End Sub

    Private Sub K29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K29.Click
        BulText.Text = BulText.Text & K29.Text
    End Sub

    Private Sub K30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K30.Click
        BulText.Text = BulText.Text & K30.Text
    End Sub

    Private Sub K31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K31.Click
        BulText.Text = BulText.Text & K31.Text
    End Sub

    Private Sub K32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles K32.Click
        BulText.Text = BulText.Text & K32.Text
    End Sub

    ''' <summary>
    ''' Clears the whole search text in one step, and the resulting TextChanged reloads the grid
    ''' with the %% pattern.
    ''' </summary>
    Private Sub DEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEL.Click
        BulText.Text = ""
    End Sub

    Private Sub NUM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUM.Click
        ' The NUM caption shows the mode the next press switches to. With "123" showing, K1 to K10
        ' become 1 to 9 and 0 and the caption becomes "ABC"; the next press restores A to H with Ç
        ' and Ğ. K11 to K32 keep their captions in both modes.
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

            NUM.Text = "123"
        End If
    End Sub

    Private Sub dgcari_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgcari.CellContentClick

    End Sub

    Private Sub SPACE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SPACE.Click
        ' Appends a space, which filters the grid again just like the K-numbered keys.
        BulText.Text = BulText.Text & " "
    End Sub

    Private Sub TAMAM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAMAM.Click
        Dim CARİNODEGER As String
        ' SeçilenEnter holds the code of the last row entered in the grid. It is empty if the grid
        ' never had a current row, and then no customer is found and none is copied.
        CARİNODEGER = SeçilenEnter.Text
        Dim baglanti As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        'DataAdapter1
        Dim adaptor As New System.Data.OleDb.OleDbDataAdapter("select * from CARI where CariKodu=?", baglanti)
        ' TextBox.Text is never Nothing, so no null check is needed before binding the parameter.
        adaptor.SelectCommand.Parameters.AddWithValue("@CariKodu", CARİNODEGER)
        baglanti.Open()

        Dim tablo As New System.Data.DataTable
        adaptor.Fill(tablo)

        baglanti.Close()
        ' Copying needs both the SFATURA mode and at least one matching row, and the first row is
        ' used. Otherwise nothing is copied and the form still closes below. The column positions
        ' are the same as in the double-click path.
        If İşlem.Text = "SFATURA" And tablo.Rows.Count > 0 Then
            SfaturaEkle.BCariKodu.Text = tablo.Rows(0).ItemArray(0).ToString
            SfaturaEkle.BÜnvan1.Text = tablo.Rows(0).ItemArray(1).ToString
            SfaturaEkle.Bünvan2.Text = tablo.Rows(0).ItemArray(2).ToString
            SfaturaEkle.BAdres1.Text = tablo.Rows(0).ItemArray(3).ToString
            SfaturaEkle.BAdres2.Text = tablo.Rows(0).ItemArray(4).ToString
            SfaturaEkle.Bİlçe.Text = tablo.Rows(0).ItemArray(6).ToString
            SfaturaEkle.Bİl.Text = tablo.Rows(0).ItemArray(7).ToString
            SfaturaEkle.BVergiDairesi.Text = tablo.Rows(0).ItemArray(10).ToString
            SfaturaEkle.BVergiNumarası.Text = tablo.Rows(0).ItemArray(11).ToString
            SfaturaEkle.BUygulanacakFiyat.Text = tablo.Rows(0).ItemArray(12).ToString
            SfaturaEkle.BVadeGün.Text = tablo.Rows(0).ItemArray(16).ToString
            SfaturaEkle.HStokKodu.Select()
            SfaturaEkle.HStokKodu.SelectAll()
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' RowEnter fires each time the current row changes, including after a rebind. This keeps
    ''' SeçilenEnter equal to the code of the highlighted customer, which is what TAMAM looks up.
    ''' </summary>
    Private Sub dgcari_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgcari.RowEnter
        If e.RowIndex < 0 Then
        Else
            SeçilenEnter.Text = dgcari.Item(0, e.RowIndex).Value

        End If
    End Sub
End Class
