''' <summary>
''' Covers the new sales invoice screen from start to save. Kartlar, YeniFatura and Satır are shared
''' with the picker tests. YeniFatura opens the form through Giriş and the list and enters customer
''' C1. Satır fills a line by code or barcode, sets the quantity, and adds the line. Lines reach
''' SFATURAH as soon as they are added, before KAYDET. KAYDET writes the header, the cari movement
''' and the stock movements, then returns to the list. Amounts are checked in the form's boxes, in
''' the tables, and as the total written out in words.
''' </summary>
Public Class SfaturaEkleTestleri

    ' A customer on price list 1 and two stocks, one at VAT 18 and one at 08.
    Friend Shared Sub Kartlar(ByVal ekran As Ekran)
        ekran.Sql("insert into CARI (CariKodu, İsim1, Adres1, İl, UygulanacakFiyat) values ('C1', 'ALİ VELİ', 'ATATÜRK CAD. 5', 'İZMİR', '1')")
        ekran.Sql("insert into STOK (StokKodu, Stokİsmi, Birim, KDVOranı, Fiyat1, Barkodu) values ('S1', 'KAHVE', 'KG', '18', 412.5, '8690001')")
        ekran.Sql("insert into STOK (StokKodu, Stokİsmi, Birim, KDVOranı, Fiyat1, Barkodu) values ('S2', 'ÇAY', 'AD', '08', 10, '8690002')")
    End Sub

    ' From Giriş to the list and EKLE, then the customer by its code.
    Friend Shared Function YeniFatura(ByVal ekran As Ekran) As Global.MOBIL.SfaturaEkle
        Dim giriş = Ekran.Formlar.Giriş
        giriş.Show()
        giriş.user.Text = "ahmet"
        giriş.FaturaListesi.PerformClick()
        Ekran.Formlar.SFaturaListe.EKLE.PerformClick()
        Dim fatura = Ekran.Formlar.SfaturaEkle
        ' The customer is entered by its code, and Enter loads the card into the header. The
        ' document number is already assigned at this point.
        fatura.BCariKodu.Text = "C1"
        Ekran.Tuş(fatura.BCariKodu, Keys.Enter)
        Return fatura
    End Function

    ' A line by stock code or barcode: Enter fills it, the quantity's Enter works out the amount.
    Friend Shared Sub Satır(ByVal fatura As Global.MOBIL.SfaturaEkle, ByVal kod As String, ByVal miktar As String)
        fatura.HStokKodu.Text = kod
        ' Enter on the code looks up the stock by code or by barcode.
        Ekran.Tuş(fatura.HStokKodu, Keys.Enter)
        fatura.HMiktar.Text = miktar
        ' The quantity's Enter works out the amount. EKLE then adds the line, or replaces it when
        ' a row was selected for editing.
        Ekran.Tuş(fatura.HMiktar, Keys.Enter)
        Ekran.Tıkla(fatura.EKLE)
    End Sub

    <Fact>
    Public Sub Ondalık_fiyatlı_satırlar_toplamları_kdvleri_ve_yazıyla_tutarı_verir()
        Ekran.Çalıştır(
            Sub(ekran)
                Kartlar(ekran)
                Dim fatura = YeniFatura(ekran)
                Assert.Equal("ALİ VELİ", fatura.BÜnvan1.Text)
                Satır(fatura, "S1", "3")
                Satır(fatura, "8690002", "2")

                Assert.Equal(2, fatura.dg1.Rows.Count)
                Dim satırlar = ekran.Sql("select HStokKodu, HMiktar, HFiyat, HTutar, HKdvliTutar, HUser from SFATURAH order by HSatırNo")
                ' S1: 3 × 412,5 = 1237,5, and with KDV at 18 that is 1460,25. S2, found by its
                ' barcode: 2 × 10 = 20, and 21,6 with KDV at 08.
                Assert.Equal({"S1", 3.0, 412.5, 1237.5, 1460.25, "ahmet"}, satırlar.Rows(0).ItemArray)
                Assert.Equal({"S2", 2.0, 10.0, 20.0, 21.6, "ahmet"}, satırlar.Rows(1).ItemArray)
                ' Net 1237,50 + 20 = 1257,50. KDV 222,75 + 1,60 = 224,35. Grand total 1257,50 +
                ' 224,35 = 1.481,85, written out in words below.
                Assert.Equal("1.257,50", fatura.BToplam.Text)
                Assert.Equal("222,75", fatura.BKdv18.Text)
                Assert.Equal("1,60", fatura.BKdv8.Text)
                Assert.Equal("0,00", fatura.BKdv1.Text)
                Assert.Equal("224,35", fatura.BKDV.Text)
                Assert.Equal("1.481,85", fatura.BYekün.Text)
                Assert.Equal("BinDörtYüzSeksenBirTLSeksenBeşKr", fatura.yyekün.Text)
                Assert.Empty(ekran.Mesajlar)
            End Sub)
    End Sub

    <Fact>
    Public Sub KAYDET_başlığı_cari_ve_stok_fişlerini_yazar_ve_listeye_döner()
        Ekran.Çalıştır(
            Sub(ekran)
                Kartlar(ekran)
                Dim fatura = YeniFatura(ekran)
                Dim no As String = fatura.BBelgeNo.Text
                Satır(fatura, "S1", "3")
                Satır(fatura, "S2", "2")
                ' İskonto from its keypad: 57,85 off the grand total.
                Ekran.Göster(fatura.İskontoDeg)
                fatura.İskontoDeg.Checked = True
                For Each tuş In {fatura.KK5, fatura.KK7, fatura.KK11, fatura.KK8, fatura.KK5}
                    tuş.PerformClick()
                Next
                fatura.KKOK.PerformClick()
                Ekran.Tıkla(fatura.KAYDET)

                ' With 57,85 off, the grand total drops from 1481,85 to 1424. The second-to-last
                ' field stores 57,85, and the last field holds 1257,5 − 57,85 = 1199,65.
                Dim başlık = ekran.Sql("select * from SFATURAB").Rows(0).ItemArray
                Assert.Equal({no, Format(Now, "dd.MM.yyyy"), "S.Ft. " & no & " - ALİ VELİ", "C1", "ALİ VELİ", Format(Now, "MM"), Format(Now, "dd"),
                              1257.5, 224.35, 1424.0, "", "", DBNull.Value, 57.85, 1199.65}, başlık)
                Dim cari = ekran.Sql("select CariKodu, BelgeNo, BelgeTürü, Açıklama, isim1, Borç, Alacak from FIS_CARI").Rows(0).ItemArray
                ' The customer is debited the discounted total of 1424.
                Assert.Equal({"C1", no, "SFATURA", "S.Ft. " & no & " - ALİ VELİ", "ALİ VELİ", 1424.0, 0.0}, cari)
                Dim stok = ekran.Sql("select StokKodu, Açıklama, Giren, Çıkan, Alacak, BelgeNo, BelgeTürü, CariKodu from FIS_STOK order by StokKodu")
                ' Stock movements record the quantity going out and the undiscounted net amount of
                ' each line.
                Assert.Equal({"S1", "S.Ft. " & no & " - C1", 0.0, 3.0, 1237.5, no, "SFATURA", "C1"}, stok.Rows(0).ItemArray)
                Assert.Equal({"S2", "S.Ft. " & no & " - C1", 0.0, 2.0, 20.0, no, "SFATURA", "C1"}, stok.Rows(1).ItemArray)

                Assert.True(fatura.IsDisposed)
                Dim liste = Ekran.Formlar.SFaturaListe
                Assert.True(liste.Visible)
                Assert.Equal(no, liste.dgsfaturalist.Rows(0).Cells(0).Value)
                Assert.Equal(1424.0, liste.dgsfaturalist.Rows(0).Cells(3).Value)

                ' The sale shows in the stock's movements (F3) and in its Kalan.
                Dim yeni = YeniFatura(ekran)
                yeni.HStokKodu.Text = "S1"
                Dim hareketler As DataGridView = Nothing
                ekran.Pencere(Sub(f)
                                  ' F3 on the stock code lists that stock's movements: the one
                                  ' sale of 3 just saved.
                                  hareketler = CType(f, Global.MOBIL.FStokFisWin).dgstokfis
                                  Assert.Equal(1, hareketler.Rows.Count)
                                  Assert.Equal("S.Ft. " & no & " - C1", hareketler.Rows(0).Cells("Açıklama").Value)
                                  Assert.Equal(3.0, hareketler.Rows(0).Cells("Çıkan").Value)
                                  f.Close()
                              End Sub)
                Ekran.Tuş(yeni.HStokKodu, Keys.F3)
                ' Proves that the F3 handler actually ran.
                Assert.NotNull(hareketler)
                Ekran.Tıkla(yeni.HStokKodu_Bul)
                Dim stoklar = Ekran.Formlar.FStokWİn.dgstok
                ' Nothing came in and 3 went out, so S1's remaining stock is −3.
                Assert.Equal(-3.0, stoklar.Rows(0).Cells("Kalan").Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub KAYDET_carisiz_ve_satırsız_faturayı_kaydetmez()
        Ekran.Çalıştır(
            Sub(ekran)
                Kartlar(ekran)
                Dim fatura = YeniFatura(ekran)
                fatura.BCariKodu.Text = ""
                ' With the customer code empty, KAYDET stops at the customer check. The line check
                ' is reached only once a customer is entered.
                Ekran.Tıkla(fatura.KAYDET)
                fatura.BCariKodu.Text = "C1"
                Ekran.Tuş(fatura.BCariKodu, Keys.Enter)
                Ekran.Tıkla(fatura.KAYDET)

                Assert.Equal({"Cari Kodu Seçiniz.", "satır boş"}, ekran.Mesajlar)
                Assert.Equal(0, ekran.Sql("select * from SFATURAB").Rows.Count)
                Assert.False(fatura.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub Tıklanan_satır_miktarı_ve_birimi_yerine_koyar_değiştirilir_ve_silinir()
        Ekran.Çalıştır(
            Sub(ekran)
                Kartlar(ekran)
                Dim fatura = YeniFatura(ekran)
                Satır(fatura, "S1", "3")
                Satır(fatura, "S2", "2")

                ' A click on a line's cell copies that line's code, quantity and unit into the
                ' entry boxes and turns EKLE into an edit button.
                Ekran.Hücre(fatura.dg1, "CellContentClick", 2, 0)
                Assert.Equal("S1", fatura.HStokKodu.Text)
                Assert.Equal("3", fatura.HMiktar.Text)
                Assert.Equal("KG", fatura.HBirim.Text)
                Assert.Equal("= DEĞİŞTİR", fatura.EKLE.Text)

                fatura.HMiktar.Text = "4"
                Ekran.Tuş(fatura.HMiktar, Keys.Enter)
                Ekran.Tıkla(fatura.EKLE)
                ' Still two lines: the edit replaced S1 instead of adding a third.
                Assert.Equal(2, ekran.Sql("select * from SFATURAH").Rows.Count)
                ' 4 × 412,5 = 1650, so the net total becomes 1650 + 20 = 1.670,00.
                Assert.Equal({4.0, 1650.0}, ekran.Sql("select HMiktar, HTutar from SFATURAH where HStokKodu='S1'").Rows(0).ItemArray)
                Assert.Equal("1.670,00", fatura.BToplam.Text)

                Ekran.Hücre(fatura.dg1, "CellContentClick", 2, 1)
                ekran.Soru(MsgBoxResult.Yes)
                Ekran.Tıkla(fatura.SİL)
                Assert.Equal(1, ekran.Sql("select * from SFATURAH").Rows.Count)
                Assert.Equal("1.650,00", fatura.BToplam.Text)
                ' With the only 08-rate line deleted, the 8 KDV box falls to zero.
                Assert.Equal("0,00", fatura.BKdv8.Text)

                ' Deleting the last line zeroes the totals.
                Ekran.Hücre(fatura.dg1, "CellContentClick", 2, 0)
                ekran.Soru(MsgBoxResult.Yes)
                Ekran.Tıkla(fatura.SİL)
                Assert.Equal(0, ekran.Sql("select * from SFATURAH").Rows.Count)
                Assert.Equal({"0,00", "0,00", "0,00"}, {fatura.BToplam.Text, fatura.BKDV.Text, fatura.BYekün.Text})
                ' Removing the last line also reports an empty invoice.
                Assert.Equal("satır boş", ekran.Mesajlar.Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub İPTAL_iki_evetle_satırları_siler_hayırla_bırakır()
        Ekran.Çalıştır(
            Sub(ekran)
                Kartlar(ekran)
                Dim fatura = YeniFatura(ekran)
                Satır(fatura, "S1", "3")
                ' The first answer is yes and the second no, so the line stays.
                ekran.Soru(MsgBoxResult.Yes, MsgBoxResult.No)
                Ekran.Tıkla(fatura.İPTALET)
                Assert.Equal(1, ekran.Sql("select * from SFATURAH").Rows.Count)

                ekran.Soru(MsgBoxResult.Yes, MsgBoxResult.Yes)
                Ekran.Tıkla(fatura.İPTALET)
                Assert.Equal(0, ekran.Sql("select * from SFATURAH").Rows.Count)
                Assert.True(fatura.IsDisposed)
                Assert.True(Ekran.Formlar.SFaturaListe.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub ÖNİZLEME_faturanın_sayfasını_gösterir()
        Ekran.Çalıştır(
            Sub(ekran)
                ' pdftotext reads back no dotted İ, so the page is checked by words without one.
                ekran.Sql("update PARAMETRELER set Ünvan1 = 'MOBIL GIDA LTD'")
                Kartlar(ekran)
                Dim fatura = YeniFatura(ekran)
                Satır(fatura, "S1", "3")
                Satır(fatura, "S2", "2")
                ekran.Pencere(AddressOf ekran.Yazdır)
                Ekran.Tıkla(fatura.ÖNİZLEME)

                Dim sayfa As String = ekran.Sayfa
                For Each yazı In {"MOBIL GIDA LTD", "No: " & fatura.BBelgeNo.Text, "C1", "ATATÜRK CAD. 5",
                                  "KAHVE", "3,00", "KG", "412,50", "1.237,50", "ÇAY", "20,00", "1.257,50", "222,75", "1,60", "1.481,85",
                                  "BinDörtYüzSeksenBirTLSeksenBeşKr"}
                    Assert.Contains(yazı, sayfa)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Tutarlar_kuruşuna_kadar_tutulur_ve_her_büyüklükte_yazıya_çevrilir()
        Ekran.Çalıştır(
            Sub(ekran)
                Kartlar(ekran)
                ekran.Sql("insert into STOK (StokKodu, Stokİsmi, Birim, KDVOranı, Fiyat1) values ('S3', 'TUZ', 'AD', '00', 9.5), ('S4', 'ALTIN', 'GR', '00', 12345.6789)")
                Dim fatura = YeniFatura(ekran)
                Satır(fatura, "S3", "1")
                ' KDV rate 00 leaves 9,50 as it is, which reads as nine lira and fifty kuruş.
                Assert.Equal("DokuzTLElliKr", fatura.yyekün.Text)

                Satır(fatura, "S4", "100")
                ' The price keeps its four decimals. The amount 12345,6789 × 100 is stored as
                ' 1234567,89.
                Assert.Equal({12345.6789, 1234567.89}, ekran.Sql("select HFiyat, HTutar from SFATURAH where HStokKodu = 'S4'").Rows(0).ItemArray)
                ' 9,50 + 1.234.567,89 = 1.234.577,39, with no KDV on either line. This shows that
                ' amounts are summed to the kuruş.
                Assert.Equal("1.234.577,39", fatura.BYekün.Text)
                Assert.Equal("BirMilyonİkiYüzOtuzDörtBinBeşYüzYetmişYediTLOtuzDokuzKr", fatura.yyekün.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Boş_gün_ay_ve_miktar_ile_satırsız_iskonto_formu_düşürmez()
        Ekran.Çalıştır(
            Sub(ekran)
                Kartlar(ekran)
                Dim fatura = YeniFatura(ekran)
                ' No lines yet: a discount of 0 from its keypad.
                Ekran.Göster(fatura.İskontoDeg)
                fatura.İskontoDeg.Checked = True
                ' With no lines and a discount of 0, the totals must stay 0,00 instead of failing.
                fatura.KK10.PerformClick()
                fatura.KKOK.PerformClick()
                Ekran.Göster(fatura.KAYDET)
                Assert.Equal({"0,00", "0,00"}, {fatura.BToplam.Text, fatura.BYekün.Text})

                fatura.HMiktar.Text = ","
                ' A lone comma in the quantity box is replaced with 0.
                Assert.Equal("0", fatura.HMiktar.Text)

                fatura.BGün.Text = ""
                ' An empty day gives the day warning and leaves 00 in the box.
                Ekran.Tuş(fatura.BGün, Keys.Enter)
                fatura.BAy.Text = ""
                ' An empty month gives the month warning in the same way.
                Ekran.Tuş(fatura.BAy, Keys.Enter)
                Assert.Equal("00", fatura.BGün.Text)
                ' Leaving the month runs the licence check, which finds no licence file here.
                Ekran.Göster(fatura.BBelgeNo)
                ' The three messages arrive in this order: day, month, and then the licence check
                ' run when focus leaves the month.
                Assert.Equal({"Gün en fazla 31 olabilir", "Ay en fazla 12 olabilir", "Lisans hatası : Lisans dosyası bulunamadı."}, ekran.Mesajlar)
            End Sub)
    End Sub

End Class
