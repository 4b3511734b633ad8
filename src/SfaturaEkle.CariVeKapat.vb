' Handles two events on this form: key presses in the BCariKodu box and clicks on KAPAT. Pressing
' Enter in that box reads the matching CARI row from the Access file DATA.mdb, copies its fields
' into the header boxes, and moves focus to HStokKodu. KAPAT asks for confirmation, requires a
' document number, and looks for a row in SFATURAB with that number. If no such row exists, the
' SFATURAH rows under that number are deleted. In either case the form closes and SFaturaListe is
' closed and shown again.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class SfaturaEkle

    Private Sub BCariKodu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BCariKodu.KeyDown

        If e.KeyValue = Keys.F3 Then

            FStokFisWin.Show()

        End If

        If e.KeyValue = Keys.F1 Then

            ' İşlem is set to "SFATURA" before the picker opens modally, so this handler waits
            ' until FCariWin closes.
            FCariWin.İşlem.Text = "SFATURA"
            FCariWin.ShowDialog()

        End If

        If e.KeyValue = Keys.Enter Then

            Dim baglan As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim ds As OleDbDataAdapter = New OleDbDataAdapter("select * from CARI where CariKOdu=? ", baglan)
            ds.SelectCommand.Parameters.AddWithValue("?", BCariKodu.Text)
            baglan.Open()

            Dim Dtb As DataTable = New DataTable()
            ds.Fill(Dtb)
            baglan.Close()
            Dim kayıtSayısı As Double
            kayıtSayısı = Dtb.Rows.Count

            ' When no row matches, every header box is cleared and focus returns to the code box
            ' so the user can type it again.
            If kayıtSayısı = 0 Or kayıtSayısı = -1 Then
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
                Exit Sub
            End If

            ' The fields are read by column position, not by name, so changing the column order of
            ' CARI changes what lands in each box. Only the first matching row is used.
            BCariKodu.Text = Dtb.Rows(0).ItemArray(0).ToString
            BÜnvan1.Text = Dtb.Rows(0).ItemArray(1).ToString
            Bünvan2.Text = Dtb.Rows(0).ItemArray(2).ToString
            BAdres1.Text = Dtb.Rows(0).ItemArray(3).ToString
            BAdres2.Text = Dtb.Rows(0).ItemArray(4).ToString
            Bİlçe.Text = Dtb.Rows(0).ItemArray(6).ToString
            Bİl.Text = Dtb.Rows(0).ItemArray(7).ToString
            BVergiDairesi.Text = Dtb.Rows(0).ItemArray(10).ToString
            BVergiNumarası.Text = Dtb.Rows(0).ItemArray(11).ToString
            BUygulanacakFiyat.Text = Dtb.Rows(0).ItemArray(12).ToString

            HStokKodu.Select()

        End If

    End Sub

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Dim Msg_Box1 As MsgBoxResult
        Msg_Box1 = MsgBox("Kapatmak istiyormusunuz.", MsgBoxStyle.YesNo)


        If Msg_Box1 = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim baglan1, baglan2 As OleDbConnection

        Dim komut1, komut2 As OleDbCommand

        baglan2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        komut1 = New OleDbCommand
        komut2 = New OleDbCommand
        baglan2.Open()
        komut2.Connection = baglan2

        ' Only an empty string or one to three spaces counts as blank here.
        If BBelgeNo.Text = "" Or BBelgeNo.Text = " " Or BBelgeNo.Text = "  " Or BBelgeNo.Text = "   " Then
            MsgBox("Belge numarası boş olamaz.")
            BBelgeNo.Select()
            baglan2.Close()
            Exit Sub
        End If
        baglan1 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim ds3 As OleDbDataAdapter = New OleDbDataAdapter("select * from SFATURAB where bbelgeno=?", baglan1)
        ds3.SelectCommand.Parameters.AddWithValue("?", BBelgeNo.Text)
        baglan1.Open()
        Dim dtb3 As DataTable = New DataTable()
        ds3.Fill(dtb3)
        baglan1.Close()
        Dim dtbSay As Double
        dtbSay = dtb3.Rows.Count

        ' A header row already exists, so the SFATURAH rows are kept and the form just closes.
        If dtbSay > 0 Then
            baglan2.Close()
            Me.Close()
            SFaturaListe.Close()
            SFaturaListe.Show()
            Exit Sub
        End If

        ' With no header saved, the SFATURAH rows for this number have no owner and are removed
        ' before the form closes.
        komut2.CommandText = "delete * from SFATURAH where HBelgeNo=?"
        komut2.Parameters.AddWithValue("?", BBelgeNo.Text)
        komut2.ExecuteNonQuery()
        baglan2.Close()
        Me.Close()
        SFaturaListe.Close()
        SFaturaListe.Show()
    End Sub

End Class
