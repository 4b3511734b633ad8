''' <summary>
''' Checks that the Giriş form guards its buttons on a user name and opens each screen it links to.
''' Dialog-style screens open over Giriş and leave it visible. The invoice list and the update
''' screen hide Giriş until their KAPAT brings it back. Each test starts from the harness's fresh
''' screen and database.
''' </summary>
Public Class GirişTestleri

    <Fact>
    Public Sub Giriş_satış_faturalarını_açar_ve_bugünün_faturası_listelenir()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim bugün As String = Format(Now, "dd.MM.yyyy")
                ' An invoice dated 2020 that must not appear, because the list opens on today's
                ' invoices only.
                ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BÜnvan, BAy, BGün, BYekün) values ('0101000001', '01.01.2020', 'ESKİ', '01', '01', 5)")
                ' The document number is built from today's month and day, so it differs from the
                ' old row on every run date.
                ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BÜnvan, BAy, BGün, BYekün) values ('" & Format(Now, "MMdd") & "090000', '" & bugün & "', 'ALFA LTD', '" & Format(Now, "MM") & "', '" & Format(Now, "dd") & "', 118)")
                Dim giriş = Ekran.Formlar.Giriş
                giriş.Show()

                giriş.FaturaListesi.PerformClick()
                ' With the user box empty the button only shows a message and opens nothing.
                Assert.Equal({"Kullanıcı adını yazınız."}, ekran.Mesajlar)
                Assert.False(Ekran.Formlar.SFaturaListe.Visible)

                giriş.user.Text = "ahmet"
                giriş.FaturaListesi.PerformClick()
                Dim liste = Ekran.Formlar.SFaturaListe
                Assert.True(liste.Visible)
                Assert.False(giriş.Visible)
                ' Only today's invoice is listed: one row, with the name in cell 2 and the date in
                ' cell 1.
                Assert.Equal(1, liste.dgsfaturalist.Rows.Count)
                Assert.Equal("ALFA LTD", liste.dgsfaturalist.Rows(0).Cells(2).Value)
                Assert.Equal(bugün, liste.dgsfaturalist.Rows(0).Cells(1).Value)

                liste.KAPAT.PerformClick()
                Assert.True(giriş.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Giriş_her_ekranı_açar()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim giriş = Ekran.Formlar.Giriş
                giriş.Show()
                giriş.user.Text = "ahmet"
                Dim açılan As New List(Of String)
                ' Queues one closing handler per dialog. The three clicks below then open
                ' FaturaNoDeg, Firma_Parametreleri and FiyatGör in that order, and the names
                ' recorded must match it.
                For i As Integer = 1 To 3
                    ekran.Pencere(Sub(f)
                                      açılan.Add(f.GetType().Name)
                                      f.Close()
                                  End Sub)
                Next
                giriş.FaturaNoDuzeltme.PerformClick()
                giriş.Parametreler.PerformClick()
                giriş.FiyatSorgu.PerformClick()
                Assert.Equal({"FaturaNoDeg", "Firma_Parametreleri", "FiyatGör"}, açılan)
                ' Opened from Giriş, the number-change screen is set to work on sales invoices.
                Assert.Equal("SFATURA", Ekran.Formlar.FaturaNoDeg.İşlemTipi.Text)
                Assert.True(giriş.Visible)

                ' Unlike the three dialogs, the update screen hides Giriş, and its KAPAT shows
                ' Giriş again.
                giriş.Guncelleme.PerformClick()
                Assert.True(Ekran.Formlar.Guncelle.Visible)
                Assert.False(giriş.Visible)
                Ekran.Formlar.Guncelle.KAPAT.PerformClick()
                Assert.True(giriş.Visible)
                Assert.Empty(ekran.Mesajlar)
            End Sub)
    End Sub

End Class
