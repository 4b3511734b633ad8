Imports System.Data.OleDb
''' <summary>
''' Price check: shows a stock's name, unit and five prices, found by code or barcode, or picked in
''' FStokWİn.
''' </summary>
Public Class FiyatGör

    Private Sub Barkodu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Barkodu.KeyDown
        If e.KeyValue = Keys.F1 Then
            FStokWİn.İşlem.Text = "FIYATGOR"
            FStokWİn.ShowDialog()
        End If

        If e.KeyValue = Keys.Enter Then
            ' The same lookup as SfaturaEkle's stock code: one value matches the code or the
            ' barcode, and the columns are read by position.
            Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim komut As New OleDbDataAdapter("select * from STOK where StokKodu=? or BarKodu=?  ", baglanti)
            komut.SelectCommand.Parameters.AddWithValue("?", Barkodu.Text)
            komut.SelectCommand.Parameters.AddWithValue("?", Barkodu.Text)
            baglanti.Open()
            Dim tablom As New DataTable
            komut.Fill(tablom)
            baglanti.Close()
            If tablom.Rows.Count = 0 Then
                MsgBox(Barkodu.Text & " Kodlu stok kartı bulunamadı.")
                bstokkodu.Text = ""
                bstokadı.Text = ""
                bbirim.Text = ""
                BFiyat1.Text = ""
                BFiyat2.Text = ""
                BFiyat3.Text = ""
                BFiyat4.Text = ""
                BFiyat5.Text = ""
                Barkodu.SelectAll()
                Exit Sub
            End If

            StokGöster(tablom.Rows(0))
            Barkodu.SelectAll()
        End If
    End Sub

    ' Shows a STOK row (select *) read by position; FStokWİn hands its pick on here too.
    Friend Sub StokGöster(ByVal stok As DataRow)
        bstokkodu.Text = stok.ItemArray(0).ToString
        bstokadı.Text = stok.ItemArray(3).ToString
        bbirim.Text = stok.ItemArray(4).ToString
        BFiyat1.Text = stok.ItemArray(7).ToString
        BFiyat2.Text = stok.ItemArray(8).ToString
        BFiyat3.Text = stok.ItemArray(9).ToString
        BFiyat4.Text = stok.ItemArray(10).ToString
        BFiyat5.Text = stok.ItemArray(12).ToString
    End Sub

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Me.Close()
    End Sub

End Class
