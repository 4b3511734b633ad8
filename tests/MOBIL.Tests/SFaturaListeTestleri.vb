''' <summary>
''' Exercises the sales invoice list. ListeyiAç seeds two of today's invoices and one from 2020 and
''' opens the list through Giriş. Numaralar reads the grid's first column in display order. The
''' tests cover the opening filter, TÜMÜ, the search boxes, and the printed report with its totals
''' and page spread. Reports are captured by registering ekran.Yazdır before YAZDIR is clicked and
''' reading ekran.Sayfa afterwards.
''' </summary>
Public Class SFaturaListeTestleri

    Private Shared Function ListeyiAç(ByVal ekran As Ekran) As Global.MOBIL.SFaturaListe
        Dim ay As String = Format(Now, "MM"), gün As String = Format(Now, "dd")
        ' Day, month and four-digit year joined with dots, the same form as Format(Now,
        ' "dd.MM.yyyy").
        Dim bugün As String = gün & "." & ay & "." & Now.Year
        ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BCariKodu, BÜnvan, BAy, BGün, BToplam, BKDV, BYekün) values ('1001', '" & bugün & "', 'C1', 'ALFA LTD', '" & ay & "', '" & gün & "', 1000, 180, 1180)")
        ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BCariKodu, BÜnvan, BAy, BGün, BToplam, BKDV, BYekün) values ('1002', '" & bugün & "', 'C2', 'BETA AŞ', '" & ay & "', '" & gün & "', 250.5, 20.04, 270.54)")
        ' The 2020 invoice shares customer C1 and the name with 1001, so the name and date
        ' searches below can tell them apart.
        ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BCariKodu, BÜnvan, BAy, BGün, BToplam, BKDV, BYekün) values ('0901', '01.01.2020', 'C1', 'ALFA LTD', '01', '01', 100, 18, 118)")
        Dim giriş = Ekran.Formlar.Giriş
        giriş.Show()
        giriş.user.Text = "ahmet"
        giriş.FaturaListesi.PerformClick()
        Return Ekran.Formlar.SFaturaListe
    End Function

    Private Shared Function Numaralar(ByVal liste As Global.MOBIL.SFaturaListe) As String()
        ' Values are read as strings in grid order, so the assertions check both content and
        ' sequence.
        Return (From r As DataGridViewRow In liste.dgsfaturalist.Rows Select CStr(r.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub TÜMÜ_ve_Bul_kutuları_listeyi_yazdıkça_süzer()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim liste = ListeyiAç(ekran)
                ' The opening view holds today's two invoices, newest number first.
                Assert.Equal({"1002", "1001"}, Numaralar(liste))
                Ekran.Tıkla(liste.Tümü)
                Assert.Equal({"1002", "1001", "0901"}, Numaralar(liste))

                ' Button2 opens the search panel, and Button1 closes it again below.
                Ekran.Tıkla(liste.Button2)
                liste.FaturaNo.Text = "10"
                ' Searching by number also reaches older invoices, and this match lists in
                ' ascending order.
                Assert.Equal({"1001", "1002"}, Numaralar(liste))
                liste.Cariİsmi.Text = "AL"
                ' Each box filters on its own text alone. 0901 is listed here although it does not
                ' contain the "10" still in FaturaNo.
                Assert.Equal({"1001", "0901"}, Numaralar(liste))
                liste.Tarih.Text = "01.01"
                ' The date box matches the 01.01 of the 2020 invoice only.
                Assert.Equal({"0901"}, Numaralar(liste))
                Ekran.Tıkla(liste.Button1)
                Assert.False(liste.Panel1.Visible)
                Assert.Empty(ekran.Mesajlar)
            End Sub)
    End Sub

    <Fact>
    Public Sub YAZ_raporu_faturalarla_ve_toplamlarla_Bul_ile_yalnız_uyanlarla_gösterir()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim liste = ListeyiAç(ekran)
                ekran.Pencere(AddressOf ekran.Yazdır)
                Ekran.Tıkla(liste.YAZDIR)
                Dim sayfa As String = ekran.Sayfa
                ' With no search active, the report covers all three invoices, not only today's
                ' two shown in the grid. Its totals are 1000+250,50+100 = 1.350,50, KDV
                ' 180+20,04+18 = 218,04, and grand total 1180+270,54+118 = 1.568,54.
                For Each yazı In {"SATI", "RAPORU", "1001", "1002", "0901", "ALFA LTD", "BETA", "1.000,00", "250,50", "20,04", "270,54", "1.350,50", "218,04", "1.568,54"}
                    Assert.Contains(yazı, sayfa)
                Next

                Ekran.Tıkla(liste.Button2)
                ' With the search panel limited to BETA, the report lists only 1002, and its total
                ' equals that invoice's 270,54.
                liste.Cariİsmi.Text = "BETA"
                ekran.Pencere(AddressOf ekran.Yazdır)
                Ekran.Tıkla(liste.YAZDIR)
                sayfa = ekran.Sayfa
                Assert.Contains("1002", sayfa)
                Assert.DoesNotContain("1001", sayfa)
                Assert.DoesNotContain("ALFA", sayfa)
                Assert.Contains("270,54", sayfa)
                Assert.DoesNotContain("1.568,54", sayfa)
            End Sub)
    End Sub

    <Fact>
    Public Sub Açılışta_yalnız_bugünün_faturaları_gelir_ve_rapor_sayfalara_yayılır()
        Ekran.Çalıştır(
            Sub(ekran)
                Dim ay As String = Format(Now, "MM"), gün As String = Format(Now, "dd")
                ' The recursive query inserts invoices 1001 to 1060 for today, each for 123456.78.
                ekran.Sql("with recursive n(i) as (select 1 union all select i + 1 from n where i < 60) " &
                          "insert into SFATURAB (BBelgeNo, BTarih, BÜnvan, BAy, BGün, BToplam, BKDV, BYekün) " &
                          "select 1000 + i, '" & gün & "." & ay & "." & Now.Year & "', 'ALFA LTD', '" & ay & "', '" & gün & "', 123456.78, 0, 123456.78 from n")
                ' Same day and month as today but last year. It is excluded from the opening list,
                ' so the opening filter checks the year and not just BAy and BGün.
                ekran.Sql("insert into SFATURAB (BBelgeNo, BTarih, BÜnvan, BAy, BGün, BToplam, BKDV, BYekün) values ('0902', '" & gün & "." & ay & "." & (Now.Year - 1) & "', 'BETA AŞ', '" & ay & "', '" & gün & "', 1, 0, 1)")
                Dim giriş = Ekran.Formlar.Giriş
                giriş.Show()
                giriş.user.Text = "ahmet"
                giriş.FaturaListesi.PerformClick()
                Dim liste = Ekran.Formlar.SFaturaListe
                Assert.Equal(60, liste.dgsfaturalist.Rows.Count)
                ' Sorted newest number first, so 1060 heads the grid.
                Assert.Equal("1060", liste.dgsfaturalist.Rows(0).Cells(0).Value)

                ekran.Pencere(AddressOf ekran.Yazdır)
                Ekran.Tıkla(liste.YAZDIR)
                Assert.Contains("0902", ekran.Sayfa)
                Assert.Contains("1060", ekran.Sayfa)
                ' 60 × 123.456,78 = 7.407.406,80, plus the 1 of invoice 0902, gives the report
                ' total 7.407.407,80. This shows the report includes the previous year's row.
                Assert.Contains("7.407.407,80", ekran.Sayfa)
            End Sub)
    End Sub

End Class
