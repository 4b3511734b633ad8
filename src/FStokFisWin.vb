' Fills a grid with the FIS_Stok movement rows whose stock code matches the one in SfaturaEkle's
' HStokKodu box, read from DATA.mdb through Jet OLE DB; the KAPAT button, Escape or K closes the
' form.
Imports System.Data.OleDb
Public Class FStokFisWin

    Private Sub FStokFisWin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StokKodu.Text = SfaturaEkle.HStokKodu.Text
        Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim adaptor As OleDbDataAdapter
        Dim data As DataTable

        adaptor = New OleDbDataAdapter("select (Tarih),(Açıklama),(Giren),(Çıkan),(borç),(alacak) from FIS_Stok where StokKodu = ?", baglanti)
        ' OLE DB binds parameters by position, so this one value fills the single "?" marker
        ' whatever name it is given.
        adaptor.SelectCommand.Parameters.AddWithValue("?", StokKodu.Text)
        baglanti.Open()
        data = New DataTable()
        adaptor.Fill(data)
        dgstokfis.DataSource = data

        ' Because the connection was opened before Fill, Fill leaves it open; this Close is what
        ' releases it.
        baglanti.Close()
    End Sub

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Close()
    End Sub

    Private Sub dgStokfis_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgstokfis.KeyDown
        If e.KeyValue = Keys.Escape Then Close()
        If e.KeyValue = Keys.K Then Close()
    End Sub

    Private Sub dgStokfis_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgstokfis.CellContentClick

    End Sub
End Class
