Public Class GirişTestleri

    <Fact>
    Public Sub Giriş_satış_faturalarını_açar_ve_bugünün_faturası_listelenir()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim bugün As String = Format(Now, "dd.MM.yyyy")
                ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BÜnvan, BAy, BGün, BYekün) values ('0101000001', '01.01.2020', 'ESKİ', '01', '01', 5)")
                ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BÜnvan, BAy, BGün, BYekün) values ('" & Format(Now, "MMdd") & "090000', '" & bugün & "', 'ALFA LTD', '" & Format(Now, "MM") & "', '" & Format(Now, "dd") & "', 118)")
                Dim giriş = Ekran.Formlar.Giriş
                giriş.Show()

                giriş.FaturaListesi.PerformClick()
                Assert.Equal({"Kullanıcı adını yazınız."}, ekran.Mesajlar)
                Assert.False(Ekran.Formlar.SFaturaListe.Visible)

                giriş.user.Text = "ahmet"
                giriş.FaturaListesi.PerformClick()
                Dim liste = Ekran.Formlar.SFaturaListe
                Assert.True(liste.Visible)
                Assert.False(giriş.Visible)
                Assert.Equal(1, liste.dgsfaturalist.Rows.Count)
                Assert.Equal("ALFA LTD", liste.dgsfaturalist.Rows(0).Cells(2).Value)
                Assert.Equal(bugün, liste.dgsfaturalist.Rows(0).Cells(1).Value)

                liste.KAPAT.PerformClick()
                Assert.True(giriş.Visible)
            End Sub)
    End Sub

End Class
