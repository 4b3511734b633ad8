' Loads company settings from the PARAMETRELER table of DATA.mdb into the form's text boxes and
' four check boxes, and writes them back on save. The load handler reads the first row returned,
' by column position. The save handler updates the row whose ID is '1'. Both handlers store each
' check box as the text "Evet" or "Hayır", and each opens its own connection and closes it in a
' Finally block.
Partial Public Class Firma_Parametreleri

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Exit Sub

    End Sub

    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Me.Close()
    End Sub

    Private Sub KAYDET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAYDET.Click

        Dim MSG As MsgBoxResult
        ' Answering No returns before any connection is opened, so nothing is written.
        MSG = MsgBox("Kaydetme işlemi yapılsın mı?", MsgBoxStyle.YesNo)
        If MSG = MsgBoxResult.No Then
            Exit Sub
        End If
        Dim baglanti As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")
        Dim comm As New OleDb.OleDbCommand
        baglanti.Open()
        comm.Connection = baglanti
        ' Menü
        Dim x1, x2, x3, x4 As String
        ' Each flag defaults to "Hayır" and becomes "Evet" only when its check box is ticked,
        ' matching the exact string the load handler tests for.
        x1 = "Hayır"
        x2 = "Hayır"
        x3 = "Hayır"
        x4 = "Hayır"
        If C11.Checked = True Then
            x1 = "Evet"
        End If
        If C21.Checked = True Then
            x2 = "Evet"
        End If
        If C31.Checked = True Then
            x3 = "Evet"
        End If
        If C41.Checked = True Then
            x4 = "Evet"
        End If
        ' The Jet OleDb provider binds ? markers by position, not by name, so the AddWithValue
        ' calls below must stay in the same order as the columns listed here. For example,
        ' swapping the @Adres1 and @Adres2 lines would write each address into the other's column.
        comm.CommandText = "UPDATE PARAMETRELER SET " & _
      "[Ünvan1]=?," & _
      "[Ünvan2]=?," & _
      "[Adres1]=?," & _
      "[Adres2]=?," & _
      "[İlçe]=?, " & _
      "[İl]=?, " & _
      "[VergiDairesi]=?, " & _
      "[VergiNo]=?, " & _
      "[Telefon]=?, " & _
      "[Fax]=?, " & _
      "[C11]= ? , " & _
      "[C21]=?, " & _
      "[C31]=?, " & _
      "[C41]=?, " & _
      "[Login]=?  where ID= '1'"
        comm.Parameters.AddWithValue("@Ünvan1", Ünvan1.Text)
        comm.Parameters.AddWithValue("@Ünvan2", Ünvan2.Text)
        comm.Parameters.AddWithValue("@Adres1", Adres1.Text)
        comm.Parameters.AddWithValue("@Adres2", Adres2.Text)
        comm.Parameters.AddWithValue("@İlçe", İlçe.Text)
        comm.Parameters.AddWithValue("@İl", İl.Text)
        comm.Parameters.AddWithValue("@VergiDairesi", VergiDairesi.Text)
        comm.Parameters.AddWithValue("@VergiNo", VergiNo.Text)
        comm.Parameters.AddWithValue("@Telefon", Telefon.Text)
        comm.Parameters.AddWithValue("@Fax", Fax.Text)
        comm.Parameters.AddWithValue("@C11", x1)
        comm.Parameters.AddWithValue("@C21", x2)
        comm.Parameters.AddWithValue("@C31", x3)
        comm.Parameters.AddWithValue("@C41", x4)
        comm.Parameters.AddWithValue("@Login", Login.Text)
        ' The connection closes even if the update throws, and the confirmation message is then
        ' skipped because the exception propagates past it.
        Try
            comm.ExecuteNonQuery()
        Finally
            baglanti.Close()
        End Try
        MsgBox("Değiştirme işlemi yapıldı.")
    End Sub

    Private Sub Firma_Parametreleri_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MyConnection As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=DATA.mdb")

        ' select * returns columns in table order, and the ItemArray indexes below depend on that
        ' order.
        Dim sorgu As New OleDb.OleDbDataAdapter("select * from  PARAMETRELER ", MyConnection)
        Dim dt2 As DataTable
        MyConnection.Open()
        dt2 = New DataTable
        Try
            sorgu.Fill(dt2)
        Finally
            MyConnection.Close()
        End Try
        Dim x As Double = dt2.Rows.Count
        ' An empty table leaves every field unfilled, so the form opens blank.
        If x = 0 Or x = -1 Then
            MsgBox(" Fatura dizaynı bulunamadı.")

        Else

            Ünvan1.Text = dt2.Rows(0).ItemArray(1).ToString
            Ünvan2.Text = dt2.Rows(0).ItemArray(2).ToString
            ' Fields are taken by column position, with index 0 skipped, so adding or reordering
            ' columns in PARAMETRELER shifts every value. ToString turns a null field into an
            ' empty string.
            Adres1.Text = dt2.Rows(0).ItemArray(3).ToString
            Adres2.Text = dt2.Rows(0).ItemArray(4).ToString
            İlçe.Text = dt2.Rows(0).ItemArray(5).ToString
            İl.Text = dt2.Rows(0).ItemArray(6).ToString
            VergiDairesi.Text = dt2.Rows(0).ItemArray(7).ToString
            VergiNo.Text = dt2.Rows(0).ItemArray(8).ToString
            Telefon.Text = dt2.Rows(0).ItemArray(9).ToString
            Fax.Text = dt2.Rows(0).ItemArray(10).ToString
            ' Ordinals 11 to 14 hold the flags. Any value other than exactly "Evet", such as
            ' "evet" or an empty field, leaves the box unchanged, since this code only ever sets
            ' Checked to True.
            Dim c1, c2, c3, c4 As String
            c1 = dt2.Rows(0).ItemArray(11).ToString
            c2 = dt2.Rows(0).ItemArray(12).ToString
            c3 = dt2.Rows(0).ItemArray(13).ToString
            c4 = dt2.Rows(0).ItemArray(14).ToString

            If c1 = "Evet" Then
                C11.Checked = True
            End If
            If c2 = "Evet" Then
                C21.Checked = True
            End If
            If c3 = "Evet" Then
                C31.Checked = True
            End If
            If c4 = "Evet" Then
                C41.Checked = True
            End If


        End If

    End Sub

End Class
