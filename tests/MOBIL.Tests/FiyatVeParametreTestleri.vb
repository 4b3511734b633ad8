''' <summary>
''' Drives two screens opened from the Giriş form through the test screen harness. The first test
''' covers the price lookup by barcode, by stock code, through F1 and the stock picker, and with an
''' unknown code. The second test loads the company parameters, edits them, answers yes to the save
''' question, and reads the PARAMETRELER row back. Each Pencere handler is registered before the
''' click that opens its window, because the handler acts inside that window. Figures are expected
''' with a comma as the decimal separator.
''' </summary>
Public Class FiyatVeParametreTestleri

    <Fact>
    Public Sub FiyatGör_barkodla_kodla_ve_FStokWİnden_seçilenle_beş_fiyatı_gösterir()
        Ekran.Çalıştır(
            Sub(ekran)
                ' The 13th column holds the fifth price: S1 shows 10,5 11 12 13 and then 14,25,
                ' while S2 ends with 7.
                ekran.Sql("insert into STOK values ('S1', '01', 'GIDA', 'KAHVE', 'KG', '18', '1', 10.5, 11, 12, 13, '8690001', 14.25, 0), ('S2', '01', 'GIDA', 'ÇAY', 'AD', '08', '1', 3, 4, 5, 6, '8690002', 7, 0)")
                Dim giriş = Ekran.Formlar.Giriş
                giriş.Show()
                giriş.user.Text = "ahmet"
                Dim görülen As New List(Of String)
                ' Joins the eight display fields with spaces. When every field is blank, the
                ' joined text is seven spaces, which is the second expected entry.
                Dim göster = Sub(f As Global.MOBIL.FiyatGör) görülen.Add(String.Join(" ", f.bstokkodu.Text, f.bstokadı.Text, f.bbirim.Text, f.BFiyat1.Text, f.BFiyat2.Text, f.BFiyat3.Text, f.BFiyat4.Text, f.BFiyat5.Text))
                ekran.Pencere(Sub(f)
                                  Dim fiyat = CType(f, Global.MOBIL.FiyatGör)
                                  fiyat.Barkodu.Text = "8690001"
                                  Ekran.Tuş(fiyat.Barkodu, Keys.Enter)
                                  göster(fiyat)
                                  ' An unknown code blanks all eight fields and adds exactly one
                                  ' message. The later S2 lookup shows that the form still works
                                  ' after the miss.
                                  fiyat.Barkodu.Text = "YOK"
                                  Ekran.Tuş(fiyat.Barkodu, Keys.Enter)
                                  göster(fiyat)
                                  fiyat.Barkodu.Text = "S2"
                                  Ekran.Tuş(fiyat.Barkodu, Keys.Enter)
                                  göster(fiyat)
                                  ' F1 opens the stock picker from inside this window. It is
                                  ' served by the second Pencere handler, which must already be
                                  ' registered before FiyatSorgu is clicked.
                                  Ekran.Tuş(fiyat.Barkodu, Keys.F1)
                                  göster(fiyat)
                                  fiyat.KAPAT.PerformClick()
                              End Sub)
                ekran.Pencere(Sub(f)
                                  Dim stok = CType(f, Global.MOBIL.FStokWİn)
                                  ' The picker is told which screen called it, so a double-click
                                  ' on a row sends the stock back to FiyatGör.
                                  Assert.Equal("FIYATGOR", stok.İşlem.Text)
                                  ' The row is found by its code rather than by its position, so
                                  ' the grid's sort order does not matter.
                                  Dim satır As Integer = (From r As DataGridViewRow In stok.dgstok.Rows Where CStr(r.Cells("StokKodu").Value) = "S1" Select r.Index).First()
                                  Ekran.Hücre(stok.dgstok, "CellDoubleClick", 0, satır)
                              End Sub)
                ' Nothing runs until this click; both handlers above then run in the order their
                ' windows open.
                giriş.FiyatSorgu.PerformClick()

                Assert.Equal({"S1 KAHVE KG 10,5 11 12 13 14,25", "       ", "S2 ÇAY AD 3 4 5 6 7", "S1 KAHVE KG 10,5 11 12 13 14,25"}, görülen)
                Assert.Equal({"YOK Kodlu stok kartı bulunamadı."}, ekran.Mesajlar)
            End Sub)
    End Sub

    <Fact>
    Public Sub Firma_Parametreleri_yükler_ve_kaydeder()
        Ekran.Çalıştır(
            Sub(ekran)
                ' C11 is left at its stored value and C21 is set to 'Evet'. The loaded checkboxes
                ' should therefore read False and True.
                ekran.Sql("update PARAMETRELER set Ünvan1 = 'MOBİL GIDA', İl = 'İZMİR', C21 = 'Evet'")
                Dim giriş = Ekran.Formlar.Giriş
                giriş.Show()
                giriş.user.Text = "ahmet"
                Dim yüklenen As String = Nothing, yazılan As String = Nothing
                ekran.Pencere(Sub(f)
                                  Dim p = CType(f, Global.MOBIL.Firma_Parametreleri)
                                  yüklenen = String.Join("|", p.Ünvan1.Text, p.İl.Text, p.C11.Checked, p.C21.Checked)
                                  p.Ünvan1.Text = "MOBİL GIDA LTD"
                                  p.Telefon.Text = "0232 111 22 33"
                                  p.C11.Checked = True
                                  p.C21.Checked = False
                                  ' Each path field is cleared and then typed into key by key, so
                                  ' the text that lands goes through the control's key handling
                                  ' rather than a direct assignment.
                                  p.a4.Text = ""
                                  Ekran.Yaz(p.a4, "c:\datasoft\program\dsoftw.exe")
                                  p.a5.Text = ""
                                  Ekran.Yaz(p.a5, "c:\datasoft\veri\datats26")
                                  yazılan = p.a4.Text & "|" & p.a5.Text
                                  ' Answers yes to the confirmation that KAYDET asks before it
                                  ' writes.
                                  ekran.Soru(MsgBoxResult.Yes)
                                  p.KAYDET.PerformClick()
                                  p.KAPAT.PerformClick()
                              End Sub)
                giriş.Parametreler.PerformClick()

                Assert.Equal("MOBİL GIDA|İZMİR|False|True", yüklenen)
                Assert.Equal("c:\datasoft\program\dsoftw.exe|c:\datasoft\veri\datats26", yazılan)
                ' Checkboxes are stored as 'Evet' or 'Hayır': C11 was ticked and C21 was cleared,
                ' which gives Evet and Hayır. Ünvan1 and Telefon are saved, and İl keeps its
                ' loaded value.
                Assert.Equal({"1", "MOBİL GIDA LTD", "İZMİR", "0232 111 22 33", "Evet", "Hayır"}, ekran.Sql("select ID, Ünvan1, İl, Telefon, C11, C21 from PARAMETRELER").Rows(0).ItemArray)
                Assert.Equal("Değiştirme işlemi yapıldı.", ekran.Mesajlar.Last())
            End Sub)
    End Sub

End Class
