Imports System.IO

Public Class GuncelleTestleri

    ' Datasoft's program folder is the stand-in in stubs/datasoft; its data folder is DATASOFT in
    ' the test's run folder, where the test writes the exports Datasoft would write: fixed-width
    ' records in code page 857.
    Private Shared Function Güncelleme(ByVal ekran As Ekran, ByVal dosya As String, ByVal ParamArray kayıtlar() As String) As Global.MOBIL.Guncelle
        ' Resolved from the test binaries' folder by going five levels up, then written into
        ' DATASOFT_CONNECT so that the Guncelle screen runs the program found there.
        Dim program As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/datasoft"))
        ekran.Sql("update DATASOFT_CONNECT set ProgramDizini = '" & program & "'")
        Directory.CreateDirectory(Path.Combine(ekran.Klasör, "DATASOFT"))
        ' With no records the file is written empty. The last test relies on this: an empty STD
        ' file is already present before the real one arrives.
        File.WriteAllLines(Path.Combine(ekran.Klasör, "DATASOFT", dosya & "2601.TXT"), kayıtlar, Text.Encoding.GetEncoding("ibm857"))
        Dim giriş = Ekran.Formlar.Giriş
        giriş.Show()
        giriş.user.Text = "ahmet"
        giriş.Guncelleme.PerformClick()
        Return Ekran.Formlar.Guncelle
    End Function

    ' A record with each text at its 1-based column.
    Private Shared Function Kayıt(ByVal ParamArray alanlar() As Object) As String
        ' Starts from 900 spaces. Each (column, text) pair replaces as many spaces as the text is
        ' long, so the line stays 900 wide and a later pair overwrites any earlier overlap. For
        ' example, Kayıt(1, "S2", 50, "ÇAY") puts S2 at indexes 0–1 and ÇAY at 49–51, giving 52
        ' characters after TrimEnd. A column past 900 throws.
        Dim satır As String = New String(" "c, 900)
        For i As Integer = 0 To alanlar.Length - 1 Step 2
            satır = satır.Remove(alanlar(i) - 1, Len(alanlar(i + 1))).Insert(alanlar(i) - 1, alanlar(i + 1))
        Next
        Return satır.TrimEnd()
    End Function

    ' dsoftw runs beside the program; its log tells that it was started, and with what.
    Private Shared Function Çağrı(ByVal ekran As Ekran) As String
        Dim kayıt As String = Path.Combine(ekran.Klasör, "dsoftw.log")
        ' Polls for up to about five seconds (50 tries, 100 ms apart). If the log never appears
        ' the result is empty, and the caller's Assert.Contains fails.
        For i As Integer = 1 To 50
            If File.Exists(kayıt) Then Return File.ReadAllText(kayıt)
            Threading.Thread.Sleep(100)
        Next
        Return ""
    End Function

    <Fact>
    Public Sub Stok_Güncelleme_STOKu_STD_dosyasından_yeniler()
        Ekran.Çalıştır(
            Sub(ekran)
                ' This row must be gone afterwards; the two-row count below proves that the import
                ' replaces the table rather than adding to it.
                ekran.Sql("insert into STOK (StokKodu, Stokİsmi) values ('ESKİ', 'ESKİ STOK')")
                Dim güncelle = Güncelleme(ekran, "STD",
                    Kayıt(1, "S1", 16, "01", 20, "GIDA", 50, "ŞEKER İNCE ÇUVAL", 100, "KG", 134, "18", 138, "1", 171, "25.50",
                          213, "12.50", 235, "13.75", 257, "1234.50", 279, "0.00", 301, "9.99", 481, "8690001"),
                    Kayıt(1, "S2", 50, "ÇAY", 100, "AD", 134, "8.00", 213, "3.10", 481, "8690002"))
                ekran.Soru(MsgBoxResult.Yes)
                Ekran.Tıkla(güncelle.Stokgun)

                ' The first message is the yes/no question answered above. The other three report
                ' the delete, the read and the finish, in that order.
                Assert.Equal({"Stok kartları Datasofttan aktarma işlemi yapılsın mı?", "Mevcut Stoklar Silindi", " Stoklar Datasofttan Okundu.", "İşlem Tamamlandı."}, ekran.Mesajlar)
                Assert.Contains("onln16st 162601O0000000099999999HHSTD2601 000000000000000 zzzzzzzzzzzzzzz DATASOFT", Çağrı(ekran))
                Dim stok = ekran.Sql("select * from STOK order by StokKodu")
                Assert.Equal(2, stok.Rows.Count)
                ' The record fills the full STOK row. The text at 213 becomes the first price
                ' 12.5, the texts at 235, 257 and 279 fill the next three prices, 301 gives 9.99,
                ' and 171 lands in the last column as 25.5. Dotted decimals such as 12.50 are read
                ' as numbers.
                Assert.Equal({"S1", "01", "GIDA", "ŞEKER İNCE ÇUVAL", "KG", "18", "1", 12.5, 13.75, 1234.5, 0.0, "8690001", 9.99, 25.5}, stok.Rows(0).ItemArray)
                Assert.Equal({"S2", "ÇAY", 3.1}, {stok.Rows(1)("StokKodu"), stok.Rows(1)("Stokİsmi"), stok.Rows(1)("Fiyat1")})
            End Sub)
    End Sub

    <Fact>
    Public Sub Cari_Güncelleme_CARIyi_CRD_dosyasından_yeniler()
        Ekran.Çalıştır(
            Sub(ekran)
                ekran.Sql("insert into CARI (CariKodu, İsim1) values ('ESKİ', 'ESKİ CARİ')")
                Dim güncelle = Güncelleme(ekran, "CRD",
                    Kayıt(1, "C1", 50, "ÖZTÜRK GIDA SANAYİ", 80, "VE TİCARET", 110, "İZMİR ŞUBESİ", 140, "LTD ŞTİ", 180, "ATATÜRK CAD. 5",
                          210, "KAT 2", 383, "KONAK", 413, "İZMİR", 603, "KARŞIYAKA", 639, "1234567890", 793, "2"))
                ekran.Soru(MsgBoxResult.Yes)
                Ekran.Tıkla(güncelle.CariGun)

                ' Same order of messages as the stock import, with the wording for cari cards.
                Assert.Equal({"Cari kartları Datasofttan aktarma işlemi yapılsın mı?", "Mevcut Cariler Silindi", " Cariler Datasofttan Okundu.", "İşlem Tamamlandı."}, ekran.Mesajlar)
                Assert.Contains("onln16cr 162601O0000000099999999HHCRD2601 000000000000000 ZZZZZZZZZZZZZZZ DATASOFT", Çağrı(ekran))
                Dim cari = ekran.Sql("select CariKodu, İsim1, Adres1, Adres2, İlçe, İl, VergiDairesi, VergiNumarası, UygulanacakFiyat from CARI")
                Assert.Equal(1, cari.Rows.Count)
                ' İsim1 joins the texts at columns 50 and 80 with a space and keeps a trailing
                ' space. The texts at 110 and 140 do not appear in it. The address, district,
                ' city, tax office, tax number and price list come from columns 180, 210, 383,
                ' 413, 603, 639 and 793.
                Assert.Equal({"C1", "ÖZTÜRK GIDA SANAYİ VE TİCARET ", "ATATÜRK CAD. 5", "KAT 2", "KONAK", "İZMİR", "KARŞIYAKA", "1234567890", "2"}, cari.Rows(0).ItemArray)
            End Sub)
    End Sub

    <Fact>
    Public Sub Belge_No_Güncelleme_sipariş_ve_fatura_numarasını_gösterir()
        Ekran.Çalıştır(
            Sub(ekran)
                ' Two 16-character fields, the second starting right after the first at column 17.
                Dim güncelle = Güncelleme(ekran, "BNO", Kayıt(1, "0000000000000042", 17, "ABC0000000000017"))
                ' No Soru is queued: the document-number read asks no question and only reports
                ' the two numbers.
                Ekran.Tıkla(güncelle.BelgenoGun)

                Assert.Equal({" Belge Nolar Datasofttan Okundu.", "Sipariş no:0000000000000042 - Fatura no:ABC0000000000017"}, ekran.Mesajlar)
                Assert.Contains("onln16bn 162601BNO2601.TXT DATASOFT", Çağrı(ekran))
            End Sub)
    End Sub

    <Fact>
    Public Sub Datasoft_yazmayı_bitirince_okunur_ve_dosyalar_serbest_kalır()
        Ekran.Çalıştır(
            Sub(ekran)
                ' Writes an empty STD file into DATASOFT now. If the import read as soon as the
                ' file existed, it would find no records, and S9 could not be in STOK.
                Dim güncelle = Güncelleme(ekran, "STD")
                ' This Datasoft moves its exports into the data folder a second after it starts.
                Dim program As String = Path.Combine(ekran.Klasör, "yavaş")
                Directory.CreateDirectory(program)
                Directory.CreateDirectory(Path.Combine(ekran.Klasör, "hazır"))
                ' The script ignores its arguments, waits a second, then moves everything from
                ' hazır into DATASOFT through relative paths. Those paths resolve against the
                ' directory it is started in.
                File.WriteAllText(Path.Combine(program, "dsoftw"), "#!/bin/sh" & vbLf & "sleep 1" & vbLf & "mv hazır/* DATASOFT/" & vbLf)
                ' The script must be executable to run as the program, which takes a Unix chmod.
                Process.Start("chmod", "+x """ & Path.Combine(program, "dsoftw") & """").WaitForExit()
                ' Overrides the program folder that Güncelleme set, so this script runs instead of
                ' the one it found.
                ekran.Sql("update DATASOFT_CONNECT set ProgramDizini = '" & program & "'")
                Dim aktar = Sub(dosya As String, kayıt As String, düğme As Button)
                                ' Each export is written to hazır, not DATASOFT, so it reaches the
                                ' data folder only once the script has moved it.
                                File.WriteAllLines(Path.Combine(ekran.Klasör, "hazır", dosya & "2601.TXT"), {kayıt}, Text.Encoding.GetEncoding("ibm857"))
                                ekran.Soru(MsgBoxResult.Yes)
                                Ekran.Tıkla(düğme)
                                ' Nothing holds the file once it is read.
                                File.Open(Path.Combine(ekran.Klasör, "DATASOFT", dosya & "2601.TXT"), FileMode.Open, FileAccess.ReadWrite, FileShare.None).Dispose()
                            End Sub

                ' Stock first, then cari, then document numbers. Each call waits for its own move,
                ' and each is checked for an open handle before the next one starts.
                aktar("STD", Kayıt(1, "S9", 50, "ŞEKER", 213, "12.50"), güncelle.Stokgun)
                aktar("CRD", Kayıt(1, "C9", 50, "ÖZTÜRK GIDA"), güncelle.CariGun)
                aktar("BNO", Kayıt(1, "0000000000000042", 17, "ABC0000000000017"), güncelle.BelgenoGun)

                Assert.Equal({"S9", "ŞEKER", 12.5}, ekran.Sql("select StokKodu, Stokİsmi, Fiyat1 from STOK").Rows(0).ItemArray)
                Assert.Equal("C9", ekran.Sql("select CariKodu from CARI").Rows(0)(0))
                Assert.Equal("Sipariş no:0000000000000042 - Fatura no:ABC0000000000017", ekran.Mesajlar.Last())
            End Sub)
    End Sub

End Class
