Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums

''' <summary>
''' The main window: lists the parameter screens; a double-click, Enter or "Aç" opens the chosen one.
''' </summary>
Public Class FrmAnaMenu
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The list is added before the button, so the bottom-docked button takes its strip first and
    ''' the filled list gets the rest of the window.
    ''' </summary>
    Friend WithEvents lstEkranlar As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
    Friend WithEvents btnAc As New DevExpress.XtraEditors.SimpleButton With {.Text = "Aç", .Dock = DockStyle.Bottom}

    ''' <summary>
    ''' Each entry pairs a caption with a factory. The list's order becomes the ListBox order, so a
    ''' selected index addresses this list directly. Both quote entries open the same form and
    ''' differ only in the module number passed (8 or 13).
    ''' </summary>
    Private ReadOnly Ekranlar As New List(Of KeyValuePair(Of String, Func(Of Form))) From {
        Ekran("Banka Parametreleri", Function() New FrmBankaParametreler),
        Ekran("Cari Parametreleri", Function() New FrmCariParametreler),
        Ekran("CRM Parametreleri", Function() New FrmCrmParametreler),
        Ekran("Depo Parametreleri", Function() New FrmDepoParametreler),
        Ekran("Fatura Parametreleri", Function() New FrmFaturaParametreler),
        Ekran("İrsaliye Parametreleri", Function() New FrmIrsaliyeParametreler),
        Ekran("Kasa Parametreleri", Function() New FrmKasaParametreler),
        Ekran("Satınalma Parametreleri", Function() New FrmSatinalmaParametreler),
        Ekran("Servis Parametreleri", Function() New FrmServisParametreler),
        Ekran("Sipariş Parametreleri", Function() New FrmSiparisParametreler),
        Ekran("Stok Parametreleri", Function() New FrmStokParametreler),
        Ekran("Teklif Parametreleri", Function() New FrmTeklifParametreler(Moduller.Teklifler)),
        Ekran("Servis Teklif Parametreleri", Function() New FrmTeklifParametreler(Moduller.ServisTeklifler)),
        Ekran("Üretim Parametreleri", Function() New FrmUretimParametreler),
        Ekran("Yerleşim Teklif Parametreleri", Function() New FrmYerlesimTeklifParametreler)}

    Public Sub New()
        ' KulInfo must already be filled when the menu is built, because the name is read only
        ' once, here.
        Text = "ElnoTix - " & Islemler.KulInfo.KULAD
        Size = New Size(360, 420)
        StartPosition = FormStartPosition.CenterScreen
        Controls.Add(lstEkranlar)
        Controls.Add(btnAc)
        For Each e In Ekranlar
            lstEkranlar.Items.Add(e.Key)
        Next
        ' Selecting the first entry lets Enter or "Aç" open a screen straight away. This line
        ' needs at least one entry in Ekranlar.
        lstEkranlar.SelectedIndex = 0
    End Sub

    Private Shared Function Ekran(baslik As String, olustur As Func(Of Form)) As KeyValuePair(Of String, Func(Of Form))
        Return New KeyValuePair(Of String, Func(Of Form))(baslik, olustur)
    End Function

    ''' <summary>Creates the screen listed at the index and shows it.</summary>
    Public Function EkranAc(index As Integer) As Form
        ' Each call runs the factory again, so opening an entry twice gives two separate non-modal
        ' windows.
        Dim frm = Ekranlar(index).Value.Invoke()
        frm.Show()
        Return frm
    End Function

    Private Sub btnAc_Click(sender As Object, e As EventArgs) Handles btnAc.Click, lstEkranlar.DoubleClick
        ' A SelectedIndex of -1 (nothing selected) opens nothing.
        If lstEkranlar.SelectedIndex >= 0 Then EkranAc(lstEkranlar.SelectedIndex)
    End Sub

    Private Sub lstEkranlar_KeyDown(sender As Object, e As KeyEventArgs) Handles lstEkranlar.KeyDown
        ' Enter goes through the same handler as the button and double-click, so it has the same
        ' selection check.
        If e.KeyCode = Keys.Enter Then btnAc_Click(sender, e)
    End Sub

End Class
