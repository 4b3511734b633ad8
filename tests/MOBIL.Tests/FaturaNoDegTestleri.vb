''' <summary>
''' Each test seeds two sales invoices through Ekran.Sql, then drives Giriş into the FaturaNoDeg
''' dialog and reads the tables back to check where the invoice number changed. Değiştir queues one
''' window action before the button click that opens the dialog, so Ekran's timer runs that action
''' once the modal form appears. The action fills both numbers, queues the Yes answer and presses
''' DEĞİŞTİR and then KAPAT. Because the Yes is queued before DEĞİŞTİR is pressed, it is ready for
''' the question that the click raises.
''' </summary>
Public Class FaturaNoDegTestleri

    ' A saved sales invoice 100 with its line, ledger entry and stock movement, and invoice 200.
    Private Shared Sub Faturalar(ByVal ekran As Ekran)
        ekran.Sql("insert into SFATURAB (BBelgeNo, BÜnvan) values ('100', 'ALFA LTD'), ('200', 'BETA AŞ')")
        ekran.Sql("insert into SFATURAH (HBelgeNo, HStokKodu) values ('100', 'S1')")
        ' Both ledger rows carry number 100 but differ in BelgeTürü, so a change to sales invoice
        ' 100 must leave the AFATURA row as it is.
        ekran.Sql("insert into FIS_CARI (CariKodu, BelgeNo, BelgeTürü, Açıklama, isim1, Borç) values ('C1', '100', 'SFATURA', 'S.Ft. 100 - ALFA LTD', 'ALFA LTD', 118), ('C1', '100', 'AFATURA', 'A.Ft. 100 - ALFA LTD', 'ALFA LTD', 50)")
        ekran.Sql("insert into FIS_STOK (StokKodu, Açıklama, Çıkan, BelgeNo, BelgeTürü, CariKodu) values ('S1', 'S.Ft. 100 - C1', 1, '100', 'SFATURA', 'C1')")
    End Sub

    ' Giriş opens FaturaNoDeg as a dialog; the numbers are typed and DEĞİŞTİR answered Yes.
    Private Shared Sub Değiştir(ByVal ekran As Ekran, ByVal eski As String, ByVal yeni As String)
        Dim giriş = Ekran.Formlar.Giriş
        giriş.Show()
        giriş.user.Text = "ahmet"
        ' The action is queued before FaturaNoDuzeltme is clicked, because the dialog's modal loop
        ' starts inside that click.
        ekran.Pencere(Sub(f)
                          Dim form = CType(f, Global.MOBIL.FaturaNoDeg)
                          form.Eski.Text = eski
                          form.Yeni.Text = yeni
                          ekran.Soru(MsgBoxResult.Yes)
                          form.DEĞİŞTİR.PerformClick()
                          form.KAPAT.PerformClick()
                      End Sub)
        giriş.FaturaNoDuzeltme.PerformClick()
    End Sub

    <Fact>
    Public Sub Satış_faturasının_numarasını_başlıkta_satırlarda_ve_fişlerde_değiştirir()
        Ekran.Çalıştır(
            Sub(ekran)
                Faturalar(ekran)
                Değiştir(ekran, "100", "101")

                ' Skip(1) drops the first box shown, which is the Yes/No question, so only the
                ' result message is compared.
                Assert.Equal({"Değiştirme işlemi yapıldı."}, ekran.Mesajlar.Skip(1))
                Assert.Equal({"101", "200"}, From r As DataRow In ekran.Sql("select BBelgeNo from SFATURAB order by 1").Rows Select r(0))
                Assert.Equal("101", ekran.Sql("select HBelgeNo from SFATURAH").Rows(0)(0))
                ' Sorting by BelgeTürü descending puts SFATURA at row 0 and AFATURA at row 1.
                Dim cari = ekran.Sql("select BelgeNo, Açıklama from FIS_CARI order by BelgeTürü desc")
                Assert.Equal({"101", "S.Ft. 101 - ALFA LTD"}, cari.Rows(0).ItemArray)
                Assert.Equal({"100", "A.Ft. 100 - ALFA LTD"}, cari.Rows(1).ItemArray)
                Assert.Equal({"101", "S.Ft. 101 - C1"}, ekran.Sql("select BelgeNo, Açıklama from FIS_STOK").Rows(0).ItemArray)
                Assert.True(Ekran.Formlar.SFaturaListe.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Bulunamayan_veya_kullanılmış_numarayı_değiştirmez()
        Ekran.Çalıştır(
            Sub(ekran)
                Faturalar(ekran)
                Değiştir(ekran, "300", "301")
                Değiştir(ekran, "100", "200")

                ' Messages ending in "?" are the questions; the filter leaves one refusal from
                ' each call.
                Assert.Equal({"Eski belge bulunamadı.", "Yeni belge no daha önce kullanılmış.İşlem yapılamadı."},
                             ekran.Mesajlar.Where(Function(m) Not m.EndsWith("?")))
                Assert.Equal({"100", "200"}, From r As DataRow In ekran.Sql("select BBelgeNo from SFATURAB order by 1").Rows Select r(0))
                Assert.Equal("S.Ft. 100 - ALFA LTD", ekran.Sql("select Açıklama from FIS_CARI where BelgeTürü='SFATURA'").Rows(0)(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub Bir_tablo_değiştirilemezse_hiçbirinde_numara_değişmez()
        Ekran.Çalıştır(
            Sub(ekran)
                Faturalar(ekran)
                ' The stock movements refuse the change, as a lock or a constraint would.
                ekran.Sql("create trigger kilit before update on FIS_STOK begin select raise(abort, 'kilitli'); end")
                Dim hata As Exception = Nothing
                ekran.Pencere(Sub(f)
                                  Dim form = CType(f, Global.MOBIL.FaturaNoDeg)
                                  form.Eski.Text = "100"
                                  form.Yeni.Text = "101"
                                  ekran.Soru(MsgBoxResult.Yes)
                                  ' Record.Exception keeps the click's failure as a value, so
                                  ' KAPAT still runs and Ekran does not record the failure as a
                                  ' window error.
                                  hata = Record.Exception(Sub() form.DEĞİŞTİR.PerformClick())
                                  form.KAPAT.PerformClick()
                              End Sub)
                Ekran.Formlar.Giriş.Show()
                Ekran.Formlar.Giriş.user.Text = "ahmet"
                Ekran.Formlar.Giriş.FaturaNoDuzeltme.PerformClick()

                Assert.Contains("kilitli", hata.Message)
                ' Only FIS_STOK refuses the update, yet SFATURAB, SFATURAH and FIS_CARI all keep
                ' 100, so the other tables' changes were undone with it.
                Assert.Equal({"100", "200"}, From r As DataRow In ekran.Sql("select BBelgeNo from SFATURAB order by 1").Rows Select r(0))
                Assert.Equal("100", ekran.Sql("select HBelgeNo from SFATURAH").Rows(0)(0))
                Assert.Equal("S.Ft. 100 - ALFA LTD", ekran.Sql("select Açıklama from FIS_CARI where BelgeTürü='SFATURA'").Rows(0)(0))
                ' The database is free again.
                ekran.Sql("update SFATURAB set BÜnvan = 'ALFA' where BBelgeNo = '100'")
            End Sub)
    End Sub

End Class
