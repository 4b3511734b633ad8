''' <summary>
''' Covers the screen for changing a saved sales invoice. Aç writes today's invoice 0000000777 with
''' two lines, opens the list through Giriş, and double-clicks its only row. The tests check loading
''' and KAPAT, cancel with two confirmations, the preview page, and saving edited header fields.
''' After a close, cancel or save the form is disposed and the list shows again.
''' </summary>
Public Class SfaturaDegistirTestleri

    ' A saved invoice of today with two lines, then Giriş, the list, and a double-click on it.
    Private Shared Function Aç(ByVal ekran As Ekran) As Global.MOBIL.SfaturaDegistir
        Dim ay As String = Format(Now, "MM"), gün As String = Format(Now, "dd")
        ' Header columns in table order: number, date, description, customer, name, month, day,
        ' net 1100, KDV 190, grand total 1290, note, then the remaining fields.
        ekran.Sql("insert into SFATURAB values ('0000000777', '" & gün & "." & ay & "." & Now.Year & "', 'S.Ft. 0000000777 - ALFA LTD', 'C1', 'ALFA LTD', '" & ay & "', '" & gün & "', 1100, 190, 1290, 'NOT', '', NULL, 0, 0)")
        ' Line S1: 2 × 500 = 1000 net, 1180 with KDV at 18. Line S2: 4 × 25 = 100 net, 108 with
        ' KDV at 08.
        ekran.Sql("insert into SFATURAH values ('0000000777', 'S1', 'KAHVE', '18', 'KG', 2, 500, 1000, 1180, 1, 'ahmet')")
        ekran.Sql("insert into SFATURAH values ('0000000777', 'S2', 'ÇAY', '08', 'AD', 4, 25, 100, 108, 2, 'ahmet')")
        Dim giriş = Ekran.Formlar.Giriş
        giriş.Show()
        giriş.user.Text = "ahmet"
        giriş.FaturaListesi.PerformClick()
        ' Only today's invoice is listed, so row 0 is 0000000777.
        Ekran.Hücre(Ekran.Formlar.SFaturaListe.dgsfaturalist, "CellDoubleClick", 0, 0)
        Return Ekran.Formlar.SfaturaDegistir
    End Function

    <Fact>
    Public Sub Listeden_açılır_yüklenir_ve_KAPAT_listeye_döner()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim fatura = Aç(ekran)
                Dim liste = Ekran.Formlar.SFaturaListe
                Assert.True(fatura.Visible)
                Assert.False(liste.Visible)
                Assert.Equal("ALFA LTD", fatura.BÜnvan1.Text)
                Assert.Equal(2, fatura.dg1.Rows.Count)
                ' The KDV boxes match the lines: 1180 − 1000 = 180 for the 18 rate and 108 − 100 =
                ' 8 for the 08 rate.
                Assert.Equal("180,00", fatura.BKdv18.Text)
                Assert.Equal("8,00", fatura.BKdv8.Text)

                Ekran.Tıkla(fatura.KAPAT)
                Assert.True(fatura.IsDisposed)
                Assert.True(liste.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub İPTAL_iki_evetle_faturayı_siler_hayırla_bırakır()
        Ekran.Çalıştır(
            Sub(ekran)
                ekran.Sql("insert into FIS_CARI (CariKodu, BelgeNo, BelgeTürü, Borç) values ('C1', '0000000777', 'SFATURA', 1290)")
                ' Two stock movements share the document number. Only the one typed SFATURA should
                ' be removed.
                ekran.Sql("insert into FIS_STOK (StokKodu, Çıkan, BelgeNo, BelgeTürü) values ('S1', 2, '0000000777', 'SFATURA'), ('S1', 5, '0000000777', 'AFATURA')")
                Dim fatura = Aç(ekran)
                ' The first answer is yes and the second no, so the invoice stays and the form
                ' stays open.
                ekran.Soru(MsgBoxResult.Yes, MsgBoxResult.No)
                Ekran.Tıkla(fatura.İPTALET)
                Assert.Equal(1, ekran.Sql("select * from SFATURAB").Rows.Count)
                Assert.False(fatura.IsDisposed)

                ekran.Soru(MsgBoxResult.Yes, MsgBoxResult.Yes)
                Ekran.Tıkla(fatura.İPTALET)
                Assert.Equal(0, ekran.Sql("select * from SFATURAB").Rows.Count)
                Assert.Equal(0, ekran.Sql("select * from SFATURAH").Rows.Count)
                Assert.Equal(0, ekran.Sql("select * from FIS_CARI").Rows.Count)
                ' Deletion is keyed on both the document number and the type: the AFATURA movement
                ' with the same number survives.
                Assert.Equal("AFATURA", ekran.Sql("select BelgeTürü from FIS_STOK").Rows.Cast(Of DataRow).Single()(0))
                Assert.True(fatura.IsDisposed)
                Dim liste = Ekran.Formlar.SFaturaListe
                Assert.True(liste.Visible)
                ' The list is back, and it is empty because today's only invoice is gone.
                Assert.Equal(0, liste.dgsfaturalist.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ÖNİZLEME_yüklenen_faturanın_sayfasını_gösterir()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim fatura = Aç(ekran)
                ekran.Pencere(AddressOf ekran.Yazdır)
                Ekran.Tıkla(fatura.ÖNİZLEME)
                For Each yazı In {"No: 0000000777", "C1", "ALFA LTD", "KAHVE", "2,00", "500,00", "1.000,00", "ÇAY", "4,00", "25,00", "100,00",
                                  "1.100,00", "180,00", "8,00", "1.290,00"}
                    Assert.Contains(yazı, ekran.Sayfa)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub KAYDET_değişen_başlığı_saklar()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim fatura = Aç(ekran)
                fatura.BAçıklama1.Text = "TESLİM EDİLDİ"
                fatura.BÜnvan1.Text = "ALFA LTD ŞTİ"
                ' The designer hides KAYDET; its Click is raised as a click would.
                GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(fatura.KAYDET, {EventArgs.Empty})

                Dim başlık = ekran.Sql("select BÜnvan, BToplam, BYekün, BAçıklama1, Bİskonto from SFATURAB where BBelgeNo='0000000777'").Rows(0).ItemArray
                ' The edited name and note are stored. The net 1100 and total 1290 are unchanged,
                ' and the discount stays 0.
                Assert.Equal({"ALFA LTD ŞTİ", 1100.0, 1290.0, "TESLİM EDİLDİ", 0.0}, başlık)
                Assert.True(fatura.IsDisposed)
                Assert.True(Ekran.Formlar.SFaturaListe.Visible)
            End Sub)
    End Sub

End Class
