' Stand-in for Jet's OLE DB provider (Microsoft.Jet.OLEDB.4.0), which can't be had here. It holds
' only the System.Data.OleDb members that MOBIL calls and hands them on to SQLite through
' Mono.Data.Sqlite: the file that Data Source names (DATA.mdb made from src/DATA.sql) is a SQLite
' database. Jet SQL that SQLite reads in another way is rewritten before it runs, so that it does
' what it does under Jet.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private ReadOnly Dosya As String
        Friend Sqlite As SqliteConnection
        Friend Yol As String

        Public Sub New(ByVal connectionString As String)
            Dosya = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant).Groups(1).Value.Trim()
        End Sub

        ' Like Jet, a relative Data Source is resolved against the working directory when the
        ' connection opens, and a missing file is an error.
        Public Sub Open()
            Yol = IO.Path.GetFullPath(Dosya.Replace("\", "/"))
            Sqlite = New SqliteConnection("Data Source=" & Yol & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction With {.Sqlite = Sqlite.BeginTransaction()}
        End Function
    End Class

    ' A transaction that is not committed is rolled back when its connection closes, as under Jet.
    Public Class OleDbTransaction
        Friend Sqlite As SqliteTransaction

        Public Sub Commit()
            Sqlite.Commit()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Değerler As New List(Of Object)

        ' Jet binds the ? marks by position, so the name is not used.
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Değerler.Add(value)
        End Sub

        Public Sub Clear()
            Değerler.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteNonQuery() As Integer
            Using komut As SqliteCommand = JetSql.SqliteKomutu(Me)
                Return komut.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property SelectCommand As New OleDbCommand

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = selectConnection
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Using komut As SqliteCommand = JetSql.SqliteKomutu(SelectCommand)
                Return New SqliteDataAdapter(komut).Fill(dataTable)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Turns a command's Jet SQL into SQLite's and binds its values by position.
    ''' </summary>
    Friend Module JetSql
        Private Class Tablo
            Public Ad As String
            ' Column names by their folded form, and the folded names of the numeric ones.
            Public ReadOnly Sütunlar As New Dictionary(Of String, String)
            Public ReadOnly Sayısal As New HashSet(Of String)
        End Class

        ' For each database file, its tables by their folded names.
        Private ReadOnly Şemalar As New Dictionary(Of String, Dictionary(Of String, Tablo))

        Private ReadOnly Parça As New Regex("'(?:[^']|'')*'|\[[^\]]*\]|[\p{L}_][\p{L}\p{N}_]*|\s+|.")

        ' Jet compares names without case, Turkish letters included: isim1 is İsim1.
        Private Function Katla(ByVal ad As String) As String
            Dim sb As New Text.StringBuilder
            For Each c As Char In ad.Trim("["c, "]"c)
                sb.Append(If("İIıi".IndexOf(c) >= 0, "i"c, Char.ToLowerInvariant(c)))
            Next
            Return sb.ToString
        End Function

        Private Function ŞemaOku(ByVal dosya As String, ByVal bağlantı As SqliteConnection) As Dictionary(Of String, Tablo)
            If Şemalar.ContainsKey(dosya) Then Return Şemalar(dosya)
            Dim tablolar As New Dictionary(Of String, Tablo)
            Using komut As New SqliteCommand("select name from sqlite_master where type='table'", bağlantı)
                Using okuyucu = komut.ExecuteReader()
                    While okuyucu.Read()
                        tablolar(Katla(okuyucu.GetString(0))) = New Tablo With {.Ad = okuyucu.GetString(0)}
                    End While
                End Using
            End Using
            For Each tablo As Tablo In tablolar.Values
                Using komut As New SqliteCommand("pragma table_info([" & tablo.Ad & "])", bağlantı)
                    Using okuyucu = komut.ExecuteReader()
                        While okuyucu.Read()
                            Dim ad As String = okuyucu.GetString(1)
                            tablo.Sütunlar(Katla(ad)) = ad
                            If Regex.IsMatch(okuyucu.GetString(2), "INT|REAL|FLOA|DOUB|NUM|DEC", RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant) Then tablo.Sayısal.Add(Katla(ad))
                        End While
                    End Using
                End Using
            Next
            Şemalar(dosya) = tablolar
            Return tablolar
        End Function

        Function SqliteKomutu(ByVal ole As OleDbCommand) As SqliteCommand
            Dim bağlantı As SqliteConnection = ole.Connection.Sqlite
            ' DELETE * FROM T and DELETE T.c FROM T delete whole rows.
            Dim sql As String = Regex.Replace(ole.CommandText, "^\s*DELETE\s+\S+\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant)
            ' SQLite takes no table name before a SET target: UPDATE T SET T.c = … drops the "T.".
            Dim güncellenen As String = Katla(Regex.Match(sql, "^\s*UPDATE\s+\[?([\p{L}_][\p{L}\p{N}_]*)", RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant).Groups(1).Value)
            ' INSERT INTO T (a, b) VALUES (?, ?): each ? goes to the column at its place.
            Dim ekle As Match = Regex.Match(sql, "^\s*INSERT\s+INTO\s+\S+\s*\(([^)]*)\)\s*VALUES\s*\(([^)]*)\)", RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant)
            Dim ekleSütunları As New List(Of String)
            If ekle.Success Then
                Dim değerler() As String = ekle.Groups(2).Value.Split(","c)
                Dim sütunlar() As String = ekle.Groups(1).Value.Split(","c)
                For i As Integer = 0 To değerler.Length - 1
                    If değerler(i).Trim = "?" Then ekleSütunları.Add(Katla(sütunlar(i).Trim))
                Next
            End If

            Dim parçalar As New List(Of String)
            For Each m As Match In Parça.Matches(sql)
                parçalar.Add(m.Value)
            Next
            ' The names that the statement's tables know: theirs and their columns'.
            Dim adlar As New Dictionary(Of String, String)
            Dim sayısal As New HashSet(Of String)
            Dim şema As Dictionary(Of String, Tablo) = ŞemaOku(ole.Connection.Yol, bağlantı)
            For Each p As String In parçalar
                Dim tablo As Tablo = Nothing
                If Not şema.TryGetValue(Katla(p), tablo) Then Continue For
                adlar(Katla(tablo.Ad)) = tablo.Ad
                For Each sütun In tablo.Sütunlar
                    adlar(sütun.Key) = sütun.Value
                Next
                sayısal.UnionWith(tablo.Sayısal)
            Next

            ' The column that each ? is bound to: by its place in an INSERT, else "column = ?".
            Dim hedefler As New List(Of String)
            Dim sonuç As New Text.StringBuilder
            For i As Integer = 0 To parçalar.Count - 1
                Dim p As String = parçalar(i)
                If p.StartsWith("[") OrElse Char.IsLetter(p(0)) OrElse p(0) = "_"c Then
                    Dim ad As String = Katla(p)
                    If ad = güncellenen AndAlso i + 1 < parçalar.Count AndAlso parçalar(i + 1) = "." Then
                        i += 1
                        Continue For
                    End If
                    If adlar.ContainsKey(ad) Then p = "[" & adlar(ad) & "]"
                ElseIf p = "+" Then
                    ' + joins text: a + next to a text literal is SQLite's ||.
                    Dim önce As Integer = Önceki(parçalar, i), sonra As Integer = Sonraki(parçalar, i)
                    If (önce >= 0 AndAlso parçalar(önce).EndsWith("'")) OrElse (sonra >= 0 AndAlso parçalar(sonra).StartsWith("'")) Then p = "||"
                ElseIf p = "?" Then
                    Dim eşittir As Integer = Önceki(parçalar, i)
                    If hedefler.Count < ekleSütunları.Count Then
                        hedefler.Add(ekleSütunları(hedefler.Count))
                    ElseIf eşittir > 0 AndAlso parçalar(eşittir) = "=" Then
                        hedefler.Add(Katla(parçalar(Önceki(parçalar, eşittir))))
                    Else
                        hedefler.Add("")
                    End If
                End If
                sonuç.Append(p)
            Next

            Dim komut As New SqliteCommand(sonuç.ToString, bağlantı)
            For k As Integer = 0 To ole.Parameters.Değerler.Count - 1
                Dim değer As Object = ole.Parameters.Değerler(k)
                ' Text bound to a numeric column is read as a number in the current culture, as
                ' Jet reads it with the Windows locale: "1.234,50" is 1234.5 under tr-TR.
                Dim sayı As Double
                If TypeOf değer Is String AndAlso k < hedefler.Count AndAlso sayısal.Contains(hedefler(k)) AndAlso
                   Double.TryParse(CStr(değer), NumberStyles.Number, CultureInfo.CurrentCulture, sayı) Then değer = sayı
                komut.Parameters.Add(New SqliteParameter With {.Value = değer})
            Next
            Return komut
        End Function

        ' The index of the nearest part before (or after) part i that is not white space, or -1.
        Private Function Önceki(ByVal parçalar As List(Of String), ByVal i As Integer) As Integer
            For j As Integer = i - 1 To 0 Step -1
                If parçalar(j).Trim <> "" Then Return j
            Next
            Return -1
        End Function

        Private Function Sonraki(ByVal parçalar As List(Of String), ByVal i As Integer) As Integer
            For j As Integer = i + 1 To parçalar.Count - 1
                If parçalar(j).Trim <> "" Then Return j
            Next
            Return -1
        End Function
    End Module

End Namespace
