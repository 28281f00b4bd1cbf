Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The SQL Server stand-in, started once for the test run on a free loopback port with a fresh data
''' folder and the schema, and the sign-in the program's start does.
''' </summary>
Public NotInheritable Class Ortam
    Public Const Kaydedilsin = "Kaydetmek İstiyor Musunuz ...", Kaydedildi = "Kayıt İşlemi Başarıyla Tamamlandı ...",
        Kaydedilmemis = "Kaydedilmemiş Değişiklikler Var. Kaydetmeden Çıkmak İstiyor Musunuz ...",
        Sifirlansin = "Ayarlarını Sıfırlamak İstiyor Musunuz ...", TersDonem = "Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ..."

    Private Shared Sunucu As Process
    Public Shared BaglantiMetni As String

    Private Shared Sub Baslat()
        If Sunucu IsNot Nothing Then Return
        Dim dinleyici As New TcpListener(IPAddress.Loopback, 0)
        dinleyici.Start()
        Dim port = CType(dinleyici.LocalEndpoint, IPEndPoint).Port
        dinleyici.Stop()
        Dim klasor = Path.GetDirectoryName(GetType(Ortam).Assembly.Location)
        Dim veri = Path.Combine(Path.GetTempPath(), "elnotix-test-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(veri)
        Sunucu = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""",
            Path.Combine(klasor, "SqlServerStub.exe"), port, veri, Path.Combine(klasor, "ElnoTix.sql"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not Sunucu.HasExited Then Sunucu.Kill()
        Do
            Dim satir = Sunucu.StandardOutput.ReadLine()
            If satir Is Nothing Then Throw New InvalidOperationException("SQL Server stand-in did not start")
            If satir.StartsWith("ready") Then Exit Do
        Loop
        BaglantiMetni = "Server=127.0.0.1," & port & ";Database=ELNOTIX;User Id=sa;Password=x"
    End Sub

    ''' <summary>Empties the settings tables and signs the user in as the start does.</summary>
    Public Shared Sub Giris(Optional kulKod As String = "ADMIN")
        Baslat()
        Calistir("DELETE FROM ELNOTIX..TSABITLER")
        Calistir("DELETE FROM ELNOTIX..BASLIKTANIM")
        Oturum(kulKod)
    End Sub

    ''' <summary>Signs the user in as the start does, leaving the tables as they are.</summary>
    Public Shared Sub Oturum(kulKod As String)
        Assert.True(Program.Giris(BaglantiMetni, kulKod, "ELNOTIX", "ELNOMASTER"))
    End Sub

    ''' <summary>Lays the KULKART row of a user who is no administrator.</summary>
    Public Shared Sub Kullanici(Optional kulKod As String = "KULL")
        Calistir("DELETE FROM ELNOMASTER..KULKART WHERE KULKOD=@p0", kulKod)
        Calistir("INSERT INTO ELNOMASTER..KULKART (KULKOD, KULAD, KULADMIN) VALUES (@p0, @p1, 0)", kulKod, "Kullanıcı")
    End Sub

    ''' <summary>Giris, as a user who is no administrator.</summary>
    Public Shared Sub KullaniciGiris(Optional kulKod As String = "KULL")
        Giris()
        Kullanici(kulKod)
        Giris(kulKod)
    End Sub

    ''' <summary>Opens the screen listed under this caption as the main window does.</summary>
    Public Shared Function Ac(Of T As Form)(baslik As String) As T
        Using menu As New FrmAnaMenu
            Return CType(menu.EkranAc(menu.lstEkranlar.Items.IndexOf(baslik)), T)
        End Using
    End Function

    ''' <summary>Closes the screen, answering OK to the unsaved-changes question, and disposes it.</summary>
    Public Shared Sub Kapat(frm As Form)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.Close()
        End Using
        frm.Dispose()
    End Sub

    ''' <summary>Presses the bar button, answering the dialogs it opens in order; the texts they showed.</summary>
    Public Shared Function Bas(dugme As BarItem, ParamArray cevaplar() As Action(Of Form)) As List(Of String)
        Using d As New Diyaloglar(cevaplar)
            dugme.PerformClick()
            Return d.Metinler
        End Using
    End Function

    ''' <summary>Presses Kaydet answering OK to the question and the notice; the texts they showed.</summary>
    Public Shared Function Kaydet(dugme As BarItem) As List(Of String)
        Return Bas(dugme, Diyaloglar.Tamam, Diyaloglar.Tamam)
    End Function

    ''' <summary>Presses the editor's (picker) button.</summary>
    Public Shared Sub Dugme(edit As ButtonEdit)
        edit.PerformClick(edit.Properties.Buttons(0))
    End Sub

    ''' <summary>Adds a TSABITLER row.</summary>
    Public Shared Sub Ekle(modul As Integer, kulKod As String, konu As Integer, int As Integer, Optional str As String = "", Optional tarih As Date = #1/1/1900#, Optional dbl As Double = 0)
        Calistir("INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6)",
                 modul, konu, kulKod, int, str, tarih, dbl)
    End Sub

    ''' <summary>Accounts C1, C2 and slip types 3 (Alış), 4 (Satış) in the ELNOMASTER..{onek}GENFISTIP table.</summary>
    Public Shared Sub CariVeFisTipleri(onek As String)
        Calistir("DELETE FROM ELNOTIX..CARKART")
        Calistir("DELETE FROM ELNOMASTER.." & onek & "GENFISTIP")
        Calistir("INSERT INTO ELNOTIX..CARKART (CARKOD, CARUNVAN) VALUES ('C1', 'Alıcı'), ('C2', 'Satıcı')")
        Calistir(String.Format("INSERT INTO ELNOMASTER..{0}GENFISTIP ({0}GENFTNO, {0}GENFTAD) VALUES (3, 'Alış'), (4, 'Satış')", onek))
    End Sub

    Public Shared Function Calistir(sql As String, ParamArray degerler() As Object) As Integer
        Using b As New SqlConnection(BaglantiMetni), k = Komut(b, sql, degerler)
            Return k.ExecuteNonQuery()
        End Using
    End Function

    Public Shared Function Tablo(sql As String, ParamArray degerler() As Object) As DataTable
        Using b As New SqlConnection(BaglantiMetni), k = Komut(b, sql, degerler)
            Dim t As New DataTable
            t.Load(k.ExecuteReader)
            Return t
        End Using
    End Function

    Private Shared Function Komut(b As SqlConnection, sql As String, degerler() As Object) As SqlCommand
        b.Open()
        Dim k As New SqlCommand(sql, b)
        For i = 0 To degerler.Length - 1
            k.Parameters.AddWithValue("@p" & i, degerler(i))
        Next
        Return k
    End Function

    ''' <summary>TSABITLER rows of a module as "KULKOD|KONU|INT|STR|DBL", ordered.</summary>
    Public Shared Function Satirlar(modul As Integer) As List(Of String)
        Dim t = Tablo("SELECT SABITKULKOD, SABITKONU, SABITINT, SABITSTR, SABITDBL FROM ELNOTIX..TSABITLER WHERE SABITMODUL=@p0 ORDER BY SABITKULKOD, SABITKONU", modul)
        Return t.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) v.ToString))).ToList
    End Function
End Class

''' <summary>
''' Answers the dialogs that open on the test's thread while it is in use, in order, each with its
''' action, and keeps the text each dialog showed. A dialog with no answer left is cancelled.
''' </summary>
Public Class Diyaloglar
    Implements IDisposable
    Private ReadOnly Cevaplar As Queue(Of Action(Of Form))
    Private ReadOnly Zamanlayici As New Timer With {.Interval = 30}
    Private ReadOnly Yanitlanan As New HashSet(Of Form)
    Public ReadOnly Metinler As New List(Of String)

    Public Sub New(ParamArray cevaplar() As Action(Of Form))
        Me.Cevaplar = New Queue(Of Action(Of Form))(cevaplar)
        AddHandler Zamanlayici.Tick, AddressOf Bak
        Zamanlayici.Start()
    End Sub

    Private Sub Bak(sender As Object, e As EventArgs)
        For Each frm In Application.OpenForms.Cast(Of Form).ToList
            If Not frm.Modal OrElse Not frm.Visible OrElse Yanitlanan.Contains(frm) Then Continue For
            Yanitlanan.Add(frm)
            Metinler.Add(String.Join(" ", Tum(frm).OfType(Of Label).Select(Function(l) l.Text)))
            If Cevaplar.Count > 0 Then Cevaplar.Dequeue()(frm) Else Dugme(DialogResult.Cancel)(frm)
        Next
    End Sub

    ''' <summary>Presses the dialog's button that gives this result.</summary>
    Public Shared Function Dugme(sonuc As DialogResult) As Action(Of Form)
        Return Sub(frm)
                   Dim b = Tum(frm).OfType(Of Button).FirstOrDefault(Function(x) x.DialogResult = sonuc)
                   If b IsNot Nothing Then b.PerformClick() Else frm.DialogResult = sonuc
               End Sub
    End Function

    Public Shared ReadOnly Tamam As Action(Of Form) = Dugme(DialogResult.OK)
    Public Shared ReadOnly Iptal As Action(Of Form) = Dugme(DialogResult.Cancel)

    ''' <summary>Chooses the list dialog's row whose cells hold this value, then presses OK.</summary>
    Public Shared Function Sec(deger As String) As Action(Of Form)
        Return Sub(frm)
                   Dim grid = Tum(frm).OfType(Of DataGridView).First
                   Dim satir = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells.Cast(Of DataGridViewCell).Any(Function(c) c.Value IsNot Nothing AndAlso c.Value.ToString = deger))
                   grid.CurrentCell = satir.Cells(0)
                   Tamam(frm)
               End Sub
    End Function

    ''' <summary>The rows the list dialog shows, each as its cells joined by "|".</summary>
    Public Shared Function Listele(hedef As List(Of String)) As Action(Of Form)
        Return Sub(frm)
                   Dim grid = Tum(frm).OfType(Of DataGridView).First
                   hedef.AddRange(grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))))
                   Iptal(frm)
               End Sub
    End Function

    Public Shared Function Tum(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Tum(x)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Zamanlayici.Dispose()
    End Sub
End Class
