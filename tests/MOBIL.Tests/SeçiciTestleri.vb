''' <summary>
''' Covers the two picker windows that a new sales invoice opens: FCariWin for the customer and
''' FStokWİn for a line's stock. Each test seeds cards through SfaturaEkleTestleri.Kartlar and
''' starts an invoice with YeniFatura, which already selects customer C1. Handlers act inside the
''' picker before it closes. The assertions then check which fields the choice copied into the
''' invoice. The on-screen keypads build the search text one button at a time.
''' </summary>
Public Class SeçiciTestleri

    <Fact>
    Public Sub FCariWin_ismin_içinde_arar_ve_seçileni_faturaya_koyar()
        Ekran.Çalıştır(
            Sub(ekran)
                SfaturaEkleTestleri.Kartlar(ekran)
                ekran.Sql("insert into CARI (CariKodu, İsim1, İl, VergiDairesi, VergiNumarası, UygulanacakFiyat, VadeGün) values ('C2', 'BETA AŞ', 'ANKARA', 'ÇANKAYA', '1234567890', '2', 30), ('C3', 'VELİOĞLU GIDA', 'BURSA', 'OSMANGAZİ', '9876543210', 'Fiyat2', 60)")
                Dim fatura = SfaturaEkleTestleri.YeniFatura(ekran)
                Dim bulunan As String() = Nothing
                ekran.Pencere(Sub(f)
                                  Dim cari = CType(f, Global.MOBIL.FCariWin)
                                  ' The four keypad presses type VELİ into the search box, as the
                                  ' BulText assertion below confirms.
                                  For Each tuş In {cari.K27, cari.K6, cari.K15, cari.K12}
                                      tuş.PerformClick()
                                  Next
                                  ' The match is inside the name: VELİ finds ALİ VELİ (C1) as well
                                  ' as VELİOĞLU GIDA (C3).
                                  bulunan = (From r As DataGridViewRow In cari.dgcari.Rows Select CStr(r.Cells(0).Value)).ToArray()
                                  ' Row 1 of the filtered grid is C3, so the double-click picks it
                                  ' rather than C1.
                                  Ekran.Hücre(cari.dgcari, "CellDoubleClick", 0, 1)
                              End Sub)
                Ekran.Tıkla(fatura.BCariKodu_Bul)

                Assert.Equal("VELİ", Ekran.Formlar.FCariWin.BulText.Text)
                Assert.Equal({"C1", "C3"}, bulunan)
                Assert.Equal("C3", fatura.BCariKodu.Text)
                Assert.Equal("VELİOĞLU GIDA", fatura.BÜnvan1.Text)
                Assert.Equal("BURSA", fatura.Bİl.Text)
                Assert.Equal("OSMANGAZİ", fatura.BVergiDairesi.Text)
                Assert.Equal("9876543210", fatura.BVergiNumarası.Text)
                ' The customer's price list and due days are copied as stored, here the text
                ' Fiyat2 and 60.
                Assert.Equal("Fiyat2", fatura.BUygulanacakFiyat.Text)
                Assert.Equal("60", fatura.BVadeGün.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub FCariWin_TAMAM_aramada_kimse_bulunmayınca_faturaya_cari_koymaz()
        Ekran.Çalıştır(
            Sub(ekran)
                SfaturaEkleTestleri.Kartlar(ekran)
                ekran.Sql("insert into CARI (CariKodu, İsim1) values ('C2', 'BETA AŞ')")
                Dim fatura = SfaturaEkleTestleri.YeniFatura(ekran)
                ekran.Pencere(Sub(f)
                                  Dim cari = CType(f, Global.MOBIL.FCariWin)
                                  ' Row 1 (C2) is current before the search. XYZ then empties the
                                  ' grid, and TAMAM closes without a customer, leaving C1 from
                                  ' YeniFatura in place.
                                  cari.dgcari.CurrentCell = cari.dgcari(0, 1)
                                  cari.BulText.Text = "XYZ"
                                  cari.TAMAM.PerformClick()
                              End Sub)
                Ekran.Tıkla(fatura.BCariKodu_Bul)

                Assert.False(Ekran.Formlar.FCariWin.Visible)
                Assert.Equal({"C1", "ALİ VELİ"}, {fatura.BCariKodu.Text, fatura.BÜnvan1.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub FStokWİn_kalanı_gösterir_kodda_ve_adda_arar_ve_seçileni_satıra_koyar()
        Ekran.Çalıştır(
            Sub(ekran)
                SfaturaEkleTestleri.Kartlar(ekran)
                ekran.Sql("insert into STOK (StokKodu, Stokİsmi, Birim, KDVOranı, Fiyat1, Fiyat2) values ('K9', 'KAYISI', 'KG', '08', 80.25, 85)")
                ' K9 has 10 in and 2.5 out, so its remaining stock is 7.5.
                ekran.Sql("insert into FIS_STOK (StokKodu, Giren, Çıkan) values ('K9', 10, 0), ('K9', 0, 2.5)")
                Dim fatura = SfaturaEkleTestleri.YeniFatura(ekran)
                Ekran.Tıkla(fatura.HStokKodu_Bul)
                Dim stok = Ekran.Formlar.FStokWİn
                Dim kalan = (From r As DataGridViewRow In stok.dgstok.Rows Select r.Cells("StokKodu").Value & "=" & Convert.ToString(r.Cells("Kalan").Value)).ToArray()
                ' Stocks without movements have an empty Kalan, which Convert.ToString turns into
                ' an empty string.
                Assert.Equal({"K9=7,5", "S1=", "S2="}, kalan)

                ' With KodAra ticked the search applies to the code, so S matches S1 and S2 but
                ' not K9.
                stok.KodAra.Checked = True
                stok.BulText.Text = "S"
                Assert.Equal(2, stok.dgstok.Rows.Count)
                stok.KodAra.Checked = False
                stok.BulText.Text = ""
                ' With KodAra cleared, the two keypad presses search names and leave KAHVE and
                ' KAYISI. They are sorted before comparing, so grid order does not matter.
                For Each tuş In {stok.K14, stok.K1}
                    tuş.PerformClick()
                Next
                Assert.Equal({"KAHVE", "KAYISI"}, (From r As DataGridViewRow In stok.dgstok.Rows Select CStr(r.Cells("Stokİsmi").Value)).OrderBy(Function(a) a).ToArray())

                Dim satır As Integer = (From r As DataGridViewRow In stok.dgstok.Rows Where CStr(r.Cells("StokKodu").Value) = "K9" Select r.Index).First()
                Ekran.Hücre(stok.dgstok, "CellDoubleClick", 0, satır)
                Assert.False(stok.Visible)
                ' The customer is on price list 1, so the line takes Fiyat1 (80,25) and not Fiyat2
                ' (85).
                Assert.Equal({"K9", "KAYISI", "KG", "08", "80,25"}, {fatura.HStokKodu.Text, fatura.HStokAdı.Text, fatura.HBirim.Text, fatura.HKdvOranı.Text, fatura.HFiyat.Text})
            End Sub)
    End Sub

End Class
