' Imports stock and customer records from an external program's fixed-width text exports into the
' Jet database DATA.mdb, and shows the document numbers that program reports. Each import handler
' reads its settings from the first row of DATASOFT_CONNECT, builds a command line from them, and
' runs the export tool through Shell, waiting for it to finish. It then opens the text file the
' tool wrote, using code page 857. The stock and customer handlers first empty their target table.
' They then cut each line into fields by a running offset and insert one row per line, stopping at
' a blank code, at end of file or after 9999 lines. The document-number handler stores nothing and
' only shows two numbers from the first line.
Imports System.Data.OleDb
''' <summary>
''' The class holds only event handlers and keeps no state between clicks; each handler opens its
''' own connections to DATA.mdb.
''' </summary>
Public Class Guncelle

    ''' <summary>
    ''' Rebuilds the STOK table from the external stock export in this order: confirm, empty the
    ''' table, read the settings, run the export tool, then parse and insert line by line.
    ''' </summary>
    Private Sub Stokgun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stokgun.Click
        Dim se As MsgBoxResult
        ' Only a Yes answer goes on; No leaves the table and files untouched.
        se = MsgBox("Stok kartları Datasofttan aktarma işlemi yapılsın mı?", MsgBoxStyle.YesNo)
        If se = MsgBoxResult.No Then

        Else
            ' The relative data source .\DATA.mdb resolves against the process's current
            ' directory, so every connection in this class opens the same file only while that
            ' directory stays the same.
            Dim konex0 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=.\DATA.mdb")
            Dim komut0 As New OleDb.OleDbCommand()
            konex0.Open()
            komut0.Connection = konex0
            ' In Jet SQL, naming a field in DELETE still removes whole records, so this empties
            ' STOK. This happens before the settings are read, so a missing settings row still
            ' leaves STOK empty.
            komut0.CommandText = "DELETE STOK.StokKodu FROM STOK"
            komut0.ExecuteNonQuery()
            konex0.Close()
            MsgBox("Mevcut Stoklar Silindi")

            ' The adapter reuses konex0, which was closed above and is reopened just for the Fill.
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter("select * from  DATASOFT_CONNECT ", konex0)
            Dim ara As Double
            konex0.Open()
            Dim dt1 As New System.Data.DataTable
            adapter.Fill(dt1)
            konex0.Close()
            ara = dt1.Rows.Count
            ' With no settings row, only the message is shown; there is nothing to run and no file
            ' is opened.
            If ara = 0 Or ara = -1 Then
                MsgBox(" parametre bulunamadı.")
            Else
                ' Settings are read by position from columns 1 to 5 of the first row only. Column
                ' 0 and any later rows are ignored, so reordering the table's columns changes what
                ' each variable holds.
                Dim path As String = dt1.Rows(0).ItemArray(1).ToString
                Dim depono As String = dt1.Rows(0).ItemArray(2).ToString
                Dim path3 As String = dt1.Rows(0).ItemArray(3).ToString
                Dim altdepo As String = dt1.Rows(0).ItemArray(4).ToString
                Dim cnfpath As String = dt1.Rows(0).ItemArray(5).ToString
                Dim sonuc As String
                ' depono is the folder for both the program and its first argument, and path and
                ' altdepo are glued to the fixed text with no spaces. For example, depono "D",
                ' path "01", altdepo "2" and path3 "E" give "D\dsoftw D\onln16st
                ' 16012O0000000099999999HHSTD012 000000000000000 zzzzzzzzzzzzzzz E".
                sonuc = depono & "\dsoftw " & depono & "\onln16st 16" & path & altdepo & "O0000000099999999HHSTD" & path & altdepo & " 000000000000000 zzzzzzzzzzzzzzz " & path3
                ' Shell starts the export tool and waits for it to finish, so the output file is
                ' complete when it is opened.
                Shell(sonuc, AppWinStyle.NormalFocus, True)
                MsgBox(" Stoklar Datasofttan Okundu.", MsgBoxStyle.Information, "Datasoft'a Aktar")
                Dim satır As String

                Dim oread As System.IO.StreamReader
                ' The file name repeats the STD+path+altdepo part handed to the tool, under folder
                ' path3. With path "01", altdepo "2" and path3 "E", the file is "E\STD012.TXT".
                ' Code page 857 is the Turkish OEM code page, so Turkish letters are read
                ' correctly.
                oread = My.Computer.FileSystem.OpenTextFileReader(path3 & "\STD" & path & altdepo & ".TXT", System.Text.Encoding.GetEncoding("ibm857"))
                Dim satırsayısı As Integer = 0
                ' However the import ends, the reader is closed and the file is free again.
                Try
                    ' Each pass handles one line, so at most 9999 lines are imported. The loop
                    ' counter is not used inside the loop.
                    For satırsayısı = 1 To 9999
                        ' ReadLine gives Nothing at end of file. Mid and Trim then yield empty
                        ' strings, so the blank-code check below ends the import.
                        satır = oread.ReadLine()


                        Dim stokkodu As String
                        Dim grupkodu As String
                        Dim grupadı As String
                        Dim stokismi As String
                        Dim birim As String
                        Dim alan6 As String
                        Dim alan7 As String
                        Dim alan8 As String
                        Dim alan9 As String
                        Dim alan10 As String
                        Dim alan11 As String
                        Dim kdvorani As String
                        Dim kdvtipi As String
                        Dim alan14 As String
                        Dim alan15 As String
                        Dim alan16 As String
                        Dim alan17 As String
                        Dim mevcut As String
                        Dim alan19 As String
                        Dim alan20 As String
                        Dim fiyat1 As String
                        Dim alan22 As String
                        Dim fiyat2 As String
                        Dim alan24 As String
                        Dim fiyat3 As String
                        Dim alan26 As String
                        Dim fiyat4 As String
                        Dim alan28 As String
                        Dim fiyat5 As String
                        Dim alan30 As String
                        Dim alan31 As String
                        Dim alan32 As String
                        Dim alan33 As String
                        Dim alan34 As String
                        Dim alan35 As String
                        Dim alan36 As String
                        Dim alan37 As String
                        Dim alan38 As String
                        Dim alan39 As String
                        Dim alan40 As String
                        Dim alan41 As String
                        Dim alan42 As String
                        Dim alan43 As String
                        Dim alan44 As String
                        Dim alan45 As String
                        Dim alan46 As String
                        Dim barkodu As String
                        Dim alan48 As String
                        Dim alan49 As String
                        Dim alan50 As String
                        Dim alan51 As String
                        Dim alan52 As String
                        Dim alan53 As String
                        Dim alan54 As String
                        Dim alan55 As String
                        Dim alan56 As String
                        Dim alan57 As String
                        Dim alan58 As String
                        Dim alan59 As String
                        Dim alan60 As String
                        Dim alan61 As String
                        Dim alan62 As String
                        Dim alan63 As String
                        Dim alan64 As String
                        Dim alan65 As String
                        Dim alan66 As String
                        Dim alan67 As String
                        Dim alan68 As String
                        ' The record layout is fixed-width, and idx is the 1-based start of the
                        ' next field. Each field moves idx on by its own width, so changing any
                        ' width shifts every field after it.
                        Dim idx As Integer = 1
                        ' Mid returns a shorter or empty string when the line ends before the
                        ' field does, so a short line gives empty values for its trailing fields
                        ' instead of an error.
                        stokkodu = Mid(satır, idx, 15)
                        idx = idx + 15
                        grupkodu = Mid(satır, idx, 4)
                        idx = idx + 4
                        grupadı = Mid(satır, idx, 30)
                        idx = idx + 30
                        stokismi = Mid(satır, idx, 50)
                        idx = idx + 50
                        birim = Mid(satır, idx, 2)
                        idx = idx + 2
                        alan6 = Mid(satır, idx, 2)
                        idx = idx + 2
                        alan7 = Mid(satır, idx, 2)
                        idx = idx + 2
                        alan8 = Mid(satır, idx, 13)
                        idx = idx + 13
                        alan9 = Mid(satır, idx, 13)
                        idx = idx + 13
                        alan10 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan11 = Mid(satır, idx, 1)
                        idx = idx + 1
                        ' The VAT rate sits at characters 134–137 and the VAT type at 138.
                        kdvorani = Mid(satır, idx, 4)
                        idx = idx + 4
                        kdvtipi = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan14 = Mid(satır, idx, 6)
                        idx = idx + 6
                        alan15 = Mid(satır, idx, 6)
                        idx = idx + 6
                        alan16 = Mid(satır, idx, 6)
                        idx = idx + 6
                        alan17 = Mid(satır, idx, 14)
                        idx = idx + 14
                        ' The quantity on hand is characters 171–184.
                        mevcut = Mid(satır, idx, 14)
                        idx = idx + 14
                        alan19 = Mid(satır, idx, 14)
                        idx = idx + 14
                        alan20 = Mid(satır, idx, 14)
                        idx = idx + 14
                        ' Each price is 19 characters followed by a 3-character field, so the five
                        ' prices start at characters 213, 235, 257, 279 and 301.
                        fiyat1 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan22 = Mid(satır, idx, 3)
                        idx = idx + 3
                        fiyat2 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan24 = Mid(satır, idx, 3)
                        idx = idx + 3
                        fiyat3 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan26 = Mid(satır, idx, 3)
                        idx = idx + 3
                        fiyat4 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan28 = Mid(satır, idx, 3)
                        idx = idx + 3
                        fiyat5 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan30 = Mid(satır, idx, 3)
                        idx = idx + 3
                        alan31 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan32 = Mid(satır, idx, 3)
                        idx = idx + 3
                        alan33 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan34 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan35 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan36 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan37 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan38 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan39 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan40 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan41 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan42 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan43 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan44 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan45 = Mid(satır, idx, 14)
                        idx = idx + 14
                        alan46 = Mid(satır, idx, 14)
                        idx = idx + 14
                        ' The barcode is characters 481–510.
                        barkodu = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan48 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan49 = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan50 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan51 = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan52 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan53 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan54 = Mid(satır, idx, 4)
                        idx = idx + 4
                        alan55 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan56 = Mid(satır, idx, 3)
                        idx = idx + 3
                        alan57 = Mid(satır, idx, 3)
                        idx = idx + 3
                        alan58 = Mid(satır, idx, 3)
                        idx = idx + 3
                        alan59 = Mid(satır, idx, 3)
                        idx = idx + 3
                        alan60 = Mid(satır, idx, 8)
                        idx = idx + 8
                        alan61 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan62 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan63 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan64 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan65 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan66 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan67 = Mid(satır, idx, 50)
                        idx = idx + 50
                        ' The last field takes up to 600 characters from character 770 to the end
                        ' of the line.
                        alan68 = Mid(satır, idx, 600)

                        ' Trim strips the space padding that the fixed widths add.
                        stokkodu = Trim(stokkodu)
                        grupkodu = Trim(grupkodu)
                        grupadı = Trim(grupadı)
                        stokismi = Trim(stokismi)
                        birim = Trim(birim)
                        kdvorani = Trim(kdvorani)
                        ' The export writes decimals with a dot, and they are stored as text with a
                        ' comma. For example, "18.00" becomes "18,00". The same applies to the five
                        ' prices and the quantity on hand below.
                        kdvorani = kdvorani.Replace(".", ",")
                        kdvtipi = Trim(kdvtipi)
                        fiyat1 = Trim(fiyat1)
                        fiyat1 = fiyat1.Replace(".", ",")
                        fiyat2 = Trim(fiyat2)
                        fiyat2 = fiyat2.Replace(".", ",")
                        fiyat3 = Trim(fiyat3)
                        fiyat3 = fiyat3.Replace(".", ",")
                        fiyat4 = Trim(fiyat4)
                        fiyat4 = fiyat4.Replace(".", ",")
                        fiyat5 = Trim(fiyat5)
                        fiyat5 = fiyat5.Replace(".", ",")
                        barkodu = Trim(barkodu)
                        mevcut = Trim(mevcut)
                        mevcut = mevcut.Replace(".", ",")
                        ' A blank stock code, whether from a padded line or from end of file, ends
                        ' the import with its own message. Exit Sub inside the Try still runs the
                        ' Finally that closes the reader, and it skips the message after the loop.
                        If stokkodu = "" Then
                            MsgBox("İşlem Tamamlandı.")
                            Exit Sub
                        End If

                        ' Each line opens and closes its own connection.
                        Dim konex As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=.\DATA.mdb")
                        Dim komut As New OleDb.OleDbCommand()
                        konex.Open()
                        komut.Connection = konex
                        ' OleDb binds "?" placeholders by position and ignores the parameter
                        ' names, so the AddWithValue calls must follow the column list order,
                        ' where Barkodu comes before Fiyat5 and Mevcut. All values are passed as
                        ' strings.
                        komut.CommandText = "INSERT INTO STOK ( StokKodu, GrupKodu, GrupAdı, Stokİsmi, Birim, KDVOranı, KDVTipi, Fiyat1, Fiyat2, Fiyat3, Fiyat4, Barkodu,Fiyat5,Mevcut ) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        komut.Parameters.AddWithValue("@StokKodu", stokkodu)
                        komut.Parameters.AddWithValue("@GrupKodu", grupkodu)
                        komut.Parameters.AddWithValue("@GrupAdi", grupadı)
                        komut.Parameters.AddWithValue("@StokIsmi", stokismi)
                        komut.Parameters.AddWithValue("@Birim", birim)
                        komut.Parameters.AddWithValue("@KDVOrani", kdvorani)
                        komut.Parameters.AddWithValue("@KDVTipi", kdvtipi)
                        komut.Parameters.AddWithValue("@Fiyat1", fiyat1)
                        komut.Parameters.AddWithValue("@Fiyat2", fiyat2)
                        komut.Parameters.AddWithValue("@Fiyat3", fiyat3)
                        komut.Parameters.AddWithValue("@Fiyat4", fiyat4)
                        komut.Parameters.AddWithValue("@Barkodu", barkodu)
                        komut.Parameters.AddWithValue("@Fiyat5", fiyat5)
                        komut.Parameters.AddWithValue("@Mevcut", mevcut)
                        ' If an insert throws, this Finally closes the connection and the outer
                        ' Finally closes the reader, then the exception leaves the handler. Rows
                        ' inserted before it stay in STOK.
                        Try
                            komut.ExecuteNonQuery()
                        Finally
                            konex.Close()
                        End Try
                    Next
                Finally
                    oread.Close()
                End Try
                ' This is reached only when all 9999 lines had a non-blank stock code.
                MsgBox("İşlem Tamamlandı.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closes this form and shows the Giriş form's default instance.
    ''' </summary>
    Private Sub KAPAT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KAPAT.Click
        Me.Close()
        Giriş.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the CARI table from the customer export, following the same steps as the stock
    ''' import: confirm, empty, read settings, run the tool, then parse and insert.
    ''' </summary>
    Private Sub CariGun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariGun.Click
        Dim se As MsgBoxResult
        se = MsgBox("Cari kartları Datasofttan aktarma işlemi yapılsın mı?", MsgBoxStyle.YesNo)
        If se = MsgBoxResult.No Then

        Else
            Dim konex0 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=.\DATA.mdb")
            Dim komut0 As New OleDb.OleDbCommand()
            konex0.Open()
            komut0.Connection = konex0
            ' As with STOK, the table is emptied before the settings are checked.
            komut0.CommandText = "DELETE * FROM CARI"
            komut0.ExecuteNonQuery()
            konex0.Close()
            MsgBox("Mevcut Cariler Silindi")

            Dim adapter As New System.Data.OleDb.OleDbDataAdapter("select * from  DATASOFT_CONNECT ", konex0)
            Dim ara As Double
            konex0.Open()
            Dim dt1 As New System.Data.DataTable
            adapter.Fill(dt1)
            konex0.Close()
            ara = dt1.Rows.Count
            If ara = 0 Or ara = -1 Then
                MsgBox(" parametre bulunamadı.")
            Else
                Dim path As String = dt1.Rows(0).ItemArray(1).ToString
                Dim depono As String = dt1.Rows(0).ItemArray(2).ToString
                Dim path3 As String = dt1.Rows(0).ItemArray(3).ToString
                Dim altdepo As String = dt1.Rows(0).ItemArray(4).ToString
                Dim cnfpath As String = dt1.Rows(0).ItemArray(5).ToString
                Dim sonuc As String
                ' This is the same command shape as the stock import, but with onln16cr, HHCRD and
                ' upper-case Z padding. For example, depono "D", path "01", altdepo "2" and path3
                ' "E" give "D\dsoftw D\onln16cr 16012O0000000099999999HHCRD012 000000000000000
                ' ZZZZZZZZZZZZZZZ E".
                sonuc = depono & "\dsoftw " & depono & "\onln16cr 16" & path & altdepo & "O0000000099999999HHCRD" & path & altdepo & " 000000000000000 ZZZZZZZZZZZZZZZ " & path3
                ' Shell waits for the tool to finish writing the CRD file.
                Shell(sonuc, AppWinStyle.NormalFocus, True)
                MsgBox(" Cariler Datasofttan Okundu.", MsgBoxStyle.Information, "Datasoft'a Aktar")
                Dim satır As String
                Dim oread As System.IO.StreamReader
                ' The file is path3\CRD+path+altdepo.TXT, matching the HHCRD part of the command
                ' line. For example, this gives "E\CRD012.TXT".
                oread = My.Computer.FileSystem.OpenTextFileReader(path3 & "\CRD" & path & altdepo & ".TXT", System.Text.Encoding.GetEncoding("ibm857"))
                Dim satırsayısı As Integer = 0
                ' However the import ends, the reader is closed and the file is free again.
                Try
                    ' At most 9999 customer lines are read, one per pass.
                    For satırsayısı = 1 To 9999
                        satır = oread.ReadLine()


                        Dim cari_kod As String
                        Dim cari_altkod As String
                        Dim ismi As String
                        Dim unvan1 As String
                        Dim unvan2 As String
                        Dim unvan3 As String
                        Dim unvan4 As String
                        Dim alan8 As String
                        Dim adres1 As String
                        Dim adres2 As String
                        Dim alan11 As String
                        Dim alan12 As String
                        Dim alan13 As String
                        Dim alan14 As String
                        Dim alan15 As String
                        Dim alan16 As String
                        Dim alan17 As String
                        Dim alan18 As String
                        Dim alan19 As String
                        Dim ilcesi As String
                        Dim alan21 As String
                        Dim ili As String
                        Dim alan23 As String
                        Dim alan24 As String
                        Dim alan25 As String
                        Dim alan26 As String
                        Dim alan27 As String
                        Dim alan28 As String
                        Dim alan29 As String
                        Dim alan30 As String
                        Dim vergidairesi As String
                        Dim alan32 As String
                        Dim vergino As String
                        Dim alan34 As String
                        Dim alan35 As String
                        Dim alan36 As String
                        Dim alan37 As String
                        Dim alan38 As String
                        Dim alan39 As String
                        Dim alan40 As String
                        Dim alan41 As String
                        Dim uygulacak_fyt As String
                        Dim alan43 As String
                        Dim alan44 As String
                        Dim alan45 As String
                        Dim alan46 As String
                        Dim alan47 As String
                        Dim alan48 As String
                        Dim isim As String
                        ' idx is the 1-based start of the next fixed-width field, and each width
                        ' moves it on. Changing a width shifts every later field.
                        Dim idx As Integer = 1


                        ' The customer code is characters 1–15, and a blank one ends the import
                        ' below.
                        cari_kod = Mid(satır, idx, 15)
                        idx = idx + 15
                        cari_altkod = Mid(satır, idx, 4)
                        idx = idx + 4
                        ismi = Mid(satır, idx, 30)
                        idx = idx + 30
                        ' The four title parts are 30 characters each, at 50, 80, 110 and 140.
                        unvan1 = Mid(satır, idx, 30)
                        idx = idx + 30
                        unvan2 = Mid(satır, idx, 30)
                        idx = idx + 30
                        unvan3 = Mid(satır, idx, 30)
                        idx = idx + 30
                        unvan4 = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan8 = Mid(satır, idx, 10)
                        idx = idx + 10
                        ' The two address lines are characters 180–209 and 210–239.
                        adres1 = Mid(satır, idx, 30)
                        idx = idx + 30
                        adres2 = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan11 = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan12 = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan13 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan14 = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan15 = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan16 = Mid(satır, idx, 5)
                        idx = idx + 5
                        alan17 = Mid(satır, idx, 8)
                        idx = idx + 8
                        alan18 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan19 = Mid(satır, idx, 10)
                        idx = idx + 10
                        ' The district is characters 383–402 and the province 413–432.
                        ilcesi = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan21 = Mid(satır, idx, 10)
                        idx = idx + 10
                        ili = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan23 = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan24 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan25 = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan26 = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan27 = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan28 = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan29 = Mid(satır, idx, 50)
                        idx = idx + 50
                        alan30 = Mid(satır, idx, 50)
                        idx = idx + 50
                        ' The tax office is characters 603–632 and the tax number 639–648.
                        vergidairesi = Mid(satır, idx, 30)
                        idx = idx + 30
                        alan32 = Mid(satır, idx, 6)
                        idx = idx + 6
                        vergino = Mid(satır, idx, 10)
                        idx = idx + 10
                        alan34 = Mid(satır, idx, 16)
                        idx = idx + 16
                        alan35 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan36 = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan37 = Mid(satır, idx, 50)
                        idx = idx + 50
                        alan38 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan39 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan40 = Mid(satır, idx, 19)
                        idx = idx + 19
                        alan41 = Mid(satır, idx, 19)
                        idx = idx + 19
                        ' The price to apply is a single character at position 793.
                        uygulacak_fyt = Mid(satır, idx, 1)
                        idx = idx + 1
                        alan43 = Mid(satır, idx, 6)
                        idx = idx + 6
                        alan44 = Mid(satır, idx, 3)
                        idx = idx + 3
                        alan45 = Mid(satır, idx, 8)
                        idx = idx + 8
                        alan46 = Mid(satır, idx, 20)
                        idx = idx + 20
                        alan47 = Mid(satır, idx, 15)
                        idx = idx + 15
                        alan48 = Mid(satır, idx, 11)
                        idx = idx + 11

                        ' Trim removes the padding of the fixed-width fields so the stored values
                        ' carry no trailing spaces.
                        cari_kod = Trim(cari_kod)
                        unvan1 = Trim(unvan1)
                        unvan2 = Trim(unvan2)
                        unvan3 = Trim(unvan3)
                        unvan4 = Trim(unvan4)
                        adres1 = Trim(adres1)
                        adres2 = Trim(adres2)
                        ilcesi = Trim(ilcesi)
                        ili = Trim(ili)
                        vergidairesi = Trim(vergidairesi)
                        vergino = Trim(vergino)
                        uygulacak_fyt = Trim(uygulacak_fyt)
                        alan48 = Trim(alan48)
                        ' The stored name joins the title parts in the order 1, 2, 4, 3, with
                        ' single spaces, and blank parts still keep their spaces. For example,
                        ' "ABC", "LTD", "" and "STI" become "ABC LTD  STI".
                        isim = unvan1 & " " & unvan2 & " " & unvan4 & " " & unvan3
                        ' The joined name is cut to its first 30 characters, so later title parts
                        ' may be dropped.
                        isim = Mid(isim, 1, 30)
                        ' End of file, or a line with a blank code, ends the import here. The reader
                        ' is closed and the remaining lines are not read.
                        If cari_kod = "" Then
                            MsgBox("İşlem Tamamlandı.")
                            Exit Sub
                        End If
                        ' Each customer line uses its own connection, which is closed in the
                        ' Finally below.
                        Dim konex As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=.\DATA.mdb")
                        Dim komut As New OleDb.OleDbCommand()
                        konex.Open()
                        komut.Connection = konex
                        ' The placeholders are bound by position, so the parameters must stay in
                        ' the column list order. The stored name goes into İsim1.
                        komut.CommandText = "INSERT INTO CARI ( CariKodu, İsim1, Adres1, Adres2, İlçe, İl, VergiDairesi, VergiNumarası,UygulanacakFiyat ) VALUES (?,?,?,?,?,?,?,?,?)"
                        komut.Parameters.AddWithValue("@CariKodu", cari_kod)
                        komut.Parameters.AddWithValue("@Isim1", isim)
                        komut.Parameters.AddWithValue("@Adres1", adres1)
                        komut.Parameters.AddWithValue("@Adres2", adres2)
                        komut.Parameters.AddWithValue("@Ilce", ilcesi)
                        komut.Parameters.AddWithValue("@Il", ili)
                        komut.Parameters.AddWithValue("@VergiDairesi", vergidairesi)
                        komut.Parameters.AddWithValue("@VergiNumarasi", vergino)
                        komut.Parameters.AddWithValue("@UygulanacakFiyat", uygulacak_fyt)
                        ' A failing insert closes this connection and, through the outer Finally,
                        ' the reader, then the exception leaves the handler. Rows already inserted
                        ' stay in CARI.
                        Try
                            komut.ExecuteNonQuery()
                        Finally
                            konex.Close()
                        End Try
                    Next
                Finally
                    oread.Close()
                End Try
                MsgBox("İşlem Tamamlandı.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the export tool for document numbers and shows the order and invoice numbers from its
    ''' output. It asks for no confirmation and changes no table.
    ''' </summary>
    Private Sub BelgenoGun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BelgenoGun.Click
        Dim konex0 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=.\DATA.mdb")
        Dim adapter As New System.Data.OleDb.OleDbDataAdapter("select * from  DATASOFT_CONNECT ", konex0)
        Dim ara As Double
        konex0.Open()
        Dim dt1 As New System.Data.DataTable
        adapter.Fill(dt1)
        konex0.Close()
        ara = dt1.Rows.Count
        ' With no settings row, only the message is shown.
        If ara = 0 Or ara = -1 Then
            MsgBox(" parametre bulunamadı.")
        Else
            Dim path As String = dt1.Rows(0).ItemArray(1).ToString
            Dim depono As String = dt1.Rows(0).ItemArray(2).ToString
            Dim path3 As String = dt1.Rows(0).ItemArray(3).ToString
            Dim altdepo As String = dt1.Rows(0).ItemArray(4).ToString
            Dim cnfpath As String = dt1.Rows(0).ItemArray(5).ToString
            Dim sonuc As String
            ' Unlike the two imports, the output file name is passed to the tool in full. For
            ' example, path "01" and altdepo "2" make the file "BNO012.TXT", and depono "D" with
            ' path3 "E" gives "D\dsoftw D\onln16bn 16012BNO012.TXT E".
            sonuc = depono & "\dsoftw " & depono & "\onln16bn 16" & path & altdepo & "BNO" & path & altdepo & ".TXT " & path3
            ' Shell waits for the tool to finish writing the BNO file.
            Shell(sonuc, AppWinStyle.NormalFocus, True)
            MsgBox(" Belge Nolar Datasofttan Okundu.", MsgBoxStyle.Information, "Datasoft'a Aktar")
            Dim satır As String
            Dim oread As System.IO.StreamReader
            ' This opens path3\BNO+path+altdepo.TXT, the same name given to the tool, read with
            ' code page 857.
            oread = My.Computer.FileSystem.OpenTextFileReader(path3 & "\BNO" & path & altdepo & ".TXT", System.Text.Encoding.GetEncoding("ibm857"))


            Dim siparis As String
            Dim fatura As String

            ' Only the first line is read, and the reader is closed right away because nothing
            ' else in the file is used.
            satır = oread.ReadLine()
            oread.Close()
            Dim karsi1 As Integer
            Dim karsi2 As Integer
            ' The order number is characters 1–16 and the invoice number is characters 17–32, from
            ' the first line only. An empty file gives two empty numbers.
            karsi1 = 16
            karsi2 = 16


            siparis = Mid(satır, 1, karsi1)
            fatura = Mid(satır, 17, karsi2)
            siparis = Trim(siparis)
            fatura = Trim(fatura)
            ' The numbers are only shown; nothing is saved.
            MsgBox("Sipariş no:" & siparis & " - Fatura no:" & fatura)

        End If
    End Sub
End Class
