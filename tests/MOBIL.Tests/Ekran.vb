Imports System.Collections.Generic
Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

''' <summary>
''' Runs a test's steps the way the program runs them: on a UI thread of its own (the forms' default
''' instances belong to that thread), in a run folder of its own with a DATA.mdb made from
''' DATA.sql. Message boxes and other modal windows that open meanwhile are answered in turn, and the
''' text of every message box is kept in Mesajlar.
''' </summary>
Friend Class Ekran
    Public ReadOnly Mesajlar As New List(Of String)
    Public ReadOnly Klasör As String
    ' Answers to Yes/No questions, in order; a question with no answer left gets No.
    Private ReadOnly Cevaplar As New Queue(Of MsgBoxResult)
    ' What to do with each other modal window, in order; one with nothing left is closed.
    Private ReadOnly Pencereler As New Queue(Of Action(Of Form))
    Private ReadOnly Görülen As New HashSet(Of Form)
    Private ReadOnly Açılanlar As New HashSet(Of Form)
    Private PencereHatası As Exception

    Private Sub New()
        Klasör = Path.Combine(Path.GetTempPath(), "mobil-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Klasör)
        Directory.SetCurrentDirectory(Klasör)
        Sql(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DATA.sql")))
    End Sub

    Public Shared ReadOnly Property Formlar As Global.MOBIL.My.MyProject.MyForms
        Get
            Return Global.MOBIL.My.MyProject.Forms
        End Get
    End Property

    Public Shared Sub Çalıştır(ByVal adımlar As Action(Of Ekran))
        Dim hata As Exception = Nothing
        Dim iş As New Thread(
            Sub()
                Dim ekran As New Ekran
                Dim saat As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler saat.Tick, AddressOf ekran.Cevapla
                saat.Start()
                Try
                    adımlar(ekran)
                    hata = ekran.PencereHatası
                Catch ex As Exception
                    hata = If(ekran.PencereHatası, ex)
                Finally
                    saat.Stop()
                    ' Every window the steps opened is disposed here: one left to the finalizer
                    ' would crash Mono (a finalized Form lays out its disposed owner).
                    For Each f As Form In New ArrayList(Application.OpenForms)
                        If Not f.InvokeRequired Then ekran.Açılanlar.Add(f)
                    Next
                    For Each f As Form In ekran.Açılanlar
                        f.Dispose()
                    Next
                End Try
            End Sub)
        iş.SetApartmentState(ApartmentState.STA)
        iş.IsBackground = True
        iş.Start()
        If Not iş.Join(TimeSpan.FromSeconds(120)) Then Throw New TimeoutException("the steps did not end")
        If hata IsNot Nothing Then Throw New Exception(hata.Message, hata)
    End Sub

    Public Sub Soru(ByVal ParamArray cevaplar() As MsgBoxResult)
        For Each c In cevaplar
            Me.Cevaplar.Enqueue(c)
        Next
    End Sub

    Public Sub Pencere(ByVal ne As Action(Of Form))
        Pencereler.Enqueue(ne)
    End Sub

    Private Sub Cevapla(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In New ArrayList(Application.OpenForms)
            ' Only this test's windows: another's belong to another thread.
            If f.InvokeRequired Then Continue For
            Açılanlar.Add(f)
            If Not f.Modal OrElse Not f.Visible OrElse Görülen.Contains(f) Then Continue For
            Görülen.Add(f)
            ' A dialog that closes may open again, and is answered again then.
            AddHandler f.FormClosed, Sub() Görülen.Remove(f)
            If f.GetType().Name = "MessageBoxForm" Then
                Mesajlar.Add(CStr(Alan(f, "msgbox_text")))
                If CType(Alan(f, "msgbox_buttons"), MessageBoxButtons) = MessageBoxButtons.YesNo Then
                    f.DialogResult = If(Cevaplar.Count > 0 AndAlso Cevaplar.Dequeue() = MsgBoxResult.Yes, DialogResult.Yes, DialogResult.No)
                Else
                    f.DialogResult = DialogResult.OK
                End If
            ElseIf Pencereler.Count > 0 Then
                ' It runs from the window's own loop, not inside this tick, so that the windows it
                ' opens are answered too. A failure in it would stop in Mono's error dialog; it is
                ' kept for the test instead.
                Dim ne As Action(Of Form) = Pencereler.Dequeue()
                f.BeginInvoke(New Action(
                    Sub()
                        Try
                            ne(f)
                        Catch ex As Exception
                            If PencereHatası Is Nothing Then PencereHatası = ex
                            f.Close()
                        End Try
                    End Sub))
            Else
                f.Close()
            End If
        Next
    End Sub

    Private Shared Function Alan(ByVal nesne As Object, ByVal ad As String) As Object
        Return nesne.GetType().GetField(ad, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(nesne)
    End Function

    ' What the user does: brings a control's tab to the front, then presses a key in it, clicks
    ' it, or clicks a cell of a grid.
    Public Shared Sub Göster(ByVal kutu As Control)
        Dim üst As Control = kutu.Parent
        While üst IsNot Nothing
            If TypeOf üst Is TabPage Then CType(üst.Parent, TabControl).SelectedTab = üst
            üst = üst.Parent
        End While
        kutu.Select()
    End Sub

    Public Shared Sub Tuş(ByVal kutu As Control, ByVal tuş As Keys)
        Göster(kutu)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kutu, {New KeyEventArgs(tuş)})
    End Sub

    ' Typing: each character reaches the box as a keyboard's does (WM_CHAR).
    Public Shared Sub Yaz(ByVal kutu As Control, ByVal metin As String)
        Göster(kutu)
        For Each harf As Char In metin
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kutu, {Message.Create(kutu.Handle, &H102, New IntPtr(AscW(harf)), IntPtr.Zero)})
        Next
    End Sub

    Public Shared Sub Tıkla(ByVal düğme As Button)
        Göster(düğme)
        düğme.PerformClick()
    End Sub

    Public Shared Sub Hücre(ByVal tablo As DataGridView, ByVal olay As String, ByVal sütun As Integer, ByVal satır As Integer)
        Göster(tablo)
        GetType(DataGridView).GetMethod("On" & olay, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(DataGridViewCellEventArgs)}, Nothing).Invoke(tablo, {New DataGridViewCellEventArgs(sütun, satır)})
    End Sub

    ' SQL run on DATA.mdb directly, to set a test up and to read what a job wrote.
    Public Function Sql(ByVal komut As String) As DataTable
        Using bağlantı As New SqliteConnection("Data Source=" & Path.Combine(Klasör, "DATA.mdb"))
            bağlantı.Open()
            Dim tablo As New DataTable
            Using adaptör As New SqliteDataAdapter(komut, bağlantı)
                adaptör.Fill(tablo)
            End Using
            Return tablo
        End Using
    End Function

    ' The preview's print button: the page goes to the PDF printer, and its text comes back.
    Public Sub Yazdır(ByVal önizleme As Form)
        Dim klasör As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim başlangıç As DateTime = DateTime.UtcNow
        Dim belge As PrintDocument = CType(önizleme, PrintPreviewDialog).Document
        belge.PrintController = New Yazıcı
        belge.Print()
        önizleme.Close()
        ' cups-pdf writes each job under the same name, so the page is the file written since.
        For i As Integer = 1 To 200
            Thread.Sleep(100)
            If Not Directory.Exists(klasör) Then Continue For
            For Each pdf In Directory.GetFiles(klasör, "*.pdf")
                If File.GetLastWriteTimeUtc(pdf) < başlangıç Then Continue For
                Thread.Sleep(500)
                Dim metin As New Process With {.StartInfo = New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}}
                metin.Start()
                Sayfa = metin.StandardOutput.ReadToEnd()
                metin.WaitForExit()
                File.Delete(pdf)
                Return
            Next
        Next
        Throw New TimeoutException("no page reached the PDF printer")
    End Sub

    Public Sayfa As String

    ' Mono's printer Graphics counts a display unit as a point, where Windows counts 1/100 inch;
    ' this scales the page back, so that it lands on the paper as it does there.
    Private Class Yazıcı
        Inherits StandardPrintController

        Public Overrides Function OnStartPage(ByVal document As PrintDocument, ByVal e As PrintPageEventArgs) As Graphics
            Dim g As Graphics = MyBase.OnStartPage(document, e)
            g.ScaleTransform(0.72F, 0.72F)
            Return g
        End Function
    End Class
End Class
