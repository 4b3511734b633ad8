' Handles clicks on two lookup buttons; neither runs a lookup, and each only shows a "not active"
' message box.
Partial Public Class SfaturaDegistir

    Private Sub HStokKodu_Bul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HStokKodu_Bul.Click
        MsgBox("Aktif Değil")
    End Sub

    Private Sub BCariKodu_Bul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCariKodu_Bul.Click
        MsgBox("Aktif Değil")
    End Sub

End Class
