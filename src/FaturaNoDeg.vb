' Renames an invoice number across several tables of DATA.mdb from one button. The click handler
' reads the old number from Eski, the new number from Yeni and the document kind from İşlemTipi.
' It checks that the old number exists and the new one is unused, then rewrites the number in four
' tables inside one transaction. Each lookup and the update batch open an OleDb connection and
' close it when done.
Imports System.Data.OleDb
Public Class FaturaNoDeg

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Steps run in a fixed order: confirmation, non-empty checks on both numbers, then one of two
    ''' parallel branches chosen by İşlemTipi. A "No" or a failed check returns before the database
    ''' is touched.
    ''' </summary>
    Private Sub DEĞİŞTİR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEĞİŞTİR.Click
        Dim Dİ As MsgBoxResult
        Dİ = MsgBox("Fatura No DEĞİŞTİRME işlemi yapılsınmı?", MsgBoxStyle.YesNo)
        If Dİ = MsgBoxResult.No Then
            Exit Sub
        End If
        If Eski.Text = "" Then
            MsgBox("Eski Fatura No yazınız.")
            Eski.Select()
            Exit Sub
        End If
        If Yeni.Text = "" Then
            MsgBox("Yeni Fatura No yazınız.")
            Yeni.Select()
            Exit Sub
        End If

        ' This branch works on SFATURAB and SFATURAH, plus FIS_CARI and FIS_STOK rows whose
        ' BelgeTürü is 'SFATURA'. An İşlemTipi value other than the two handled ones falls through
        ' both blocks with no database work.
        If İşlemTipi.Text = "SFATURA" Then
            Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            ' The number goes in as a positional ? parameter, so it is sent as a value and not
            ' spliced into the SQL text.
            Dim adtr As New OleDbDataAdapter("select * from SFATURAB where bbelgeno=?", con)
            adtr.SelectCommand.Parameters.AddWithValue("?", Eski.Text)
            Dim u As Double
            Dim k As Double
            con.Open()
            Dim dTable As New DataTable
            adtr.Fill(dTable)
            con.Close()
            u = dTable.Rows.Count

            ' The Then part is empty: the method goes on only when at least one row has the old
            ' number, and zero rows stops here.
            If u > 0 Then
            Else
                MsgBox("Eski belge bulunamadı.")
                Eski.Select()
                Exit Sub
            End If

            ' The same connection object is reopened for this second lookup. Any row already
            ' holding the new number (k > 0) blocks the rename, so two documents do not end up
            ' sharing it.
            Dim adtr1 As New OleDbDataAdapter("select * from SFATURAB where bbelgeno=?", con)
            adtr1.SelectCommand.Parameters.AddWithValue("?", Yeni.Text)
            con.Open()
            Dim dTable1 As New DataTable
            adtr1.Fill(dTable1)
            con.Close()
            k = dTable1.Rows.Count

            If k > 0 Then
                MsgBox("Yeni belge no daha önce kullanılmış.İşlem yapılamadı.")
                Yeni.Select()
                Exit Sub
            End If

            'BAŞLIKTAN DÜZELT
            Dim cnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim kmt As New OleDbCommand
            cnn.Open()
            kmt.Connection = cnn

            ' The four updates are one transaction: if one of them fails, closing the connection
            ' rolls back the others, so all the tables keep the old number together.
            kmt.Transaction = cnn.BeginTransaction()
            Try
                ' OleDb binds ? markers by position, not by name, so the AddWithValue order must
                ' match the SQL: the new number for SET first, then the old number for WHERE.
                kmt.CommandText = "UPDATE SFATURAB SET [BBelgeNo]=? where BBelgeNo= ?"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                ' Clearing is required because one command object is reused for all four
                ' statements. Leftover parameters would otherwise be bound to the next statement's
                ' markers.
                kmt.Parameters.Clear()

                kmt.CommandText = "UPDATE SFATURAH SET [HBelgeNo]=? where HBelgeNo= ?"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                kmt.Parameters.Clear()

                ' The first two markers take the new number (description and BelgeNo) and the
                ' third takes the old one. For example, new number 1002 with isim1 ABC gives
                ' 'S.Ft. 1002 - ABC'. The BelgeTürü filter leaves equal numbers on other document
                ' kinds untouched.
                kmt.CommandText = "UPDATE FIS_CARI SET FIS_CARI.Açıklama = 'S.Ft. ' + ? + ' - ' + FIS_CARI.isim1,FIS_CARI.BelgeNo=? WHERE FIS_CARI.BelgeNo=? and  FIS_CARI.BelgeTürü='SFATURA'"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                kmt.Parameters.Clear()

                kmt.CommandText = "UPDATE FIS_STOK SET FIS_STOK.Açıklama = 'S.Ft. ' + ? + ' - ' + FIS_STOK.CariKodu,FIS_STOK.BelgeNo=? WHERE FIS_STOK.BelgeNo=? and  FIS_STOK.BelgeTürü='SFATURA'"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                kmt.Parameters.Clear()
                ' Commit is the last step inside Try, so an exception from any update skips it,
                ' and Finally still closes the connection.
                kmt.Transaction.Commit()
            Finally
                cnn.Close()
            End Try

            ' Closing the default-instance list form and then showing it brings it up as a new
            ' instance.
            SFaturaListe.Close()
            SFaturaListe.Show()

            MsgBox("Değiştirme işlemi yapıldı.")
        End If
        ' Mirrors the SFATURA branch, using AFATURAB/AFATURAH, 'AFATURA' as the BelgeTürü filter
        ' and 'A.Ft. ' as the description prefix.
        If İşlemTipi.Text = "AFATURA" Then
            Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim adtr As New OleDbDataAdapter("select * from AFATURAB where bbelgeno=?", con)
            adtr.SelectCommand.Parameters.AddWithValue("?", Eski.Text)
            Dim u As Double
            Dim k As Double
            con.Open()
            Dim dTable As New DataTable
            adtr.Fill(dTable)
            con.Close()
            u = dTable.Rows.Count

            If u > 0 Then
            Else
                MsgBox("Eski belge bulunamadı.")
                Eski.Select()
                Exit Sub
            End If

            Dim adtr1 As New OleDbDataAdapter("select * from AFATURAB where bbelgeno=?", con)
            adtr1.SelectCommand.Parameters.AddWithValue("?", Yeni.Text)
            con.Open()
            Dim dTable1 As New DataTable
            adtr1.Fill(dTable1)
            con.Close()
            k = dTable1.Rows.Count

            If k > 0 Then
                MsgBox("Yeni belge no daha önce kullanılmış.İşlem yapılamadı.")
                Yeni.Select()
                Exit Sub
            End If

            'BAŞLIKTAN DÜZELT
            Dim cnn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
            Dim kmt As New OleDbCommand
            cnn.Open()
            kmt.Connection = cnn

            ' The four updates are one transaction: if one of them fails, closing the connection
            ' rolls back the others, so all the tables keep the old number together.
            kmt.Transaction = cnn.BeginTransaction()
            Try
                kmt.CommandText = "UPDATE AFATURAB SET [BBelgeNo]=? where BBelgeNo= ?"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                kmt.Parameters.Clear()

                kmt.CommandText = "UPDATE AFATURAH SET [HBelgeNo]=? where HBelgeNo= ?"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                kmt.Parameters.Clear()

                kmt.CommandText = "UPDATE FIS_CARI SET FIS_CARI.Açıklama = 'A.Ft. ' + ? + ' - ' + FIS_CARI.isim1,FIS_CARI.BelgeNo=? WHERE FIS_CARI.BelgeNo=? and  FIS_CARI.BelgeTürü='AFATURA'"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                kmt.Parameters.Clear()

                kmt.CommandText = "UPDATE FIS_STOK SET FIS_STOK.Açıklama = 'A.Ft. ' + ? + ' - ' + FIS_STOK.CariKodu,FIS_STOK.BelgeNo=? WHERE FIS_STOK.BelgeNo=? and  FIS_STOK.BelgeTürü='AFATURA'"
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Yeni.Text)
                kmt.Parameters.AddWithValue("?", Eski.Text)
                kmt.ExecuteNonQuery()
                kmt.Parameters.Clear()

                kmt.Transaction.Commit()
            Finally
                cnn.Close()
            End Try

            ' This is reached only after Commit has succeeded, because an exception in the updates
            ' leaves the method before this line.
            MsgBox("Değiştirme işlemi yapıldı.")
        End If

    End Sub
End Class
