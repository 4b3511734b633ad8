''' <summary>
''' Start form and main menu. The login name typed here is stored by SfaturaEkle as HUser on every
''' invoice line, so no screen opens while it is empty.
''' </summary>
Public Class Giriş

    Private Function KullanıcıVar() As Boolean
        If user.Text = "" Then
            MsgBox("Kullanıcı adını yazınız.")
            user.Select()
            Return False
        End If
        Return True
    End Function

    ' SFaturaListe and Guncelle show Giriş again from their KAPAT, so Giriş only hides.
    Private Sub FaturaListesi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaturaListesi.Click
        If Not KullanıcıVar() Then Exit Sub
        SFaturaListe.Show()
        Me.Hide()
    End Sub

    Private Sub Guncelleme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Guncelleme.Click
        If Not KullanıcıVar() Then Exit Sub
        Guncelle.Show()
        Me.Hide()
    End Sub

    ' The screens below only close on KAPAT, so they open as dialogs over Giriş.
    Private Sub FaturaNoDuzeltme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FaturaNoDuzeltme.Click
        If Not KullanıcıVar() Then Exit Sub
        FaturaNoDeg.İşlemTipi.Text = "SFATURA"
        FaturaNoDeg.ShowDialog()
    End Sub

    Private Sub Parametreler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Parametreler.Click
        If Not KullanıcıVar() Then Exit Sub
        Firma_Parametreleri.ShowDialog()
    End Sub

    Private Sub FiyatSorgu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiyatSorgu.Click
        If Not KullanıcıVar() Then Exit Sub
        FiyatGör.ShowDialog()
    End Sub

    ' Giriş is the main form, so closing it ends the program.
    Private Sub CIKIS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CIKIS.Click
        Me.Close()
    End Sub

End Class
