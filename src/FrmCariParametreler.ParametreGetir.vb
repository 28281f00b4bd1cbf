' Loads the stored settings for the Moduller.Cari module from the company's TSABITLER table into
' this form's editors, and sends the save button to Kaydet. The constructor sets tabGenel's
' visibility from the user's admin flag. ParametreGetir then reads that visibility back through
' tabGenel.PageVisible, so the flag must be applied before loading. Each row is matched by its
' numeric topic code (SABITKONU) and fills one control from SABITDATE, SABITINT or SABITSTR.
' Errors in loading or saving are passed to the shared Messages instance instead of being thrown.
Imports ObredexCommon
Imports ObredexCommon.Obredex.Base
Imports ObredexCommon.Obredex.Data.Eta
Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Utility
Imports ObreDexCommon.Obredex.Editors
Partial Public Class FrmCariParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        ' Bu çağrı, Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()
        ' Only KULADMIN = 1 shows the general tab. Any other value hides it, which also makes
        ' ParametreGetir skip all admin-only topics.
        If KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else
            tabGenel.PageVisible = False
        End If

        ' ParametreGetir runs after Yeni, so stored rows replace any values Yeni puts into the
        ' same controls.
        Yeni()
        ParametreGetir()
    End Sub
    Dim Msg As Messages = New Messages(ApplicationName)
    ''' <summary>
    ''' This is a separate connection built from the shared command's connection string, so opening
    ''' and closing it here leaves Command's own connection state alone.
    ''' </summary>
    Dim Baglan As New SqlConnection(Command.Connection.ConnectionString)
    Dim KulKod As String = Islemler.KulKod
    Dim Komut As New SqlCommand
    ''' <summary>
    ''' Bekle is only ever reset to False, after the reader loop finishes.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' The module enum goes into the query as its integer value written as a string, for example a
    ''' value of 3 is sent as "3".
    ''' </summary>
    Dim modul As Moduller = Moduller.Cari
    Dim con As ObredexCommon.Obredex.Convert = New ObredexCommon.Obredex.Convert()
    Dim Kont As Controls = New Obredex.Data.Eta.Controls(Command)
    Private Sub ParametreGetir()
        Try
            ' The connection is closed first if it is open, so Open does not throw when this
            ' method is called more than once.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim ComParam As New SqlCommand
            Dim Rs As SqlDataReader
            ComParam.Connection = Baglan
            ' The database name comes from SirketName. A row applies when its user code matches
            ' the current user or is empty. Sorting by SABITKONU and then SABITKULKOD puts the
            ' shared row with an empty code before the user's own row for the same topic. The
            ' later row therefore overwrites the control. For example, topic 48 with a shared row
            ' holding 0 and a user row holding 1 ends up checked.
            ComParam.CommandText = "select  * from " + SirketName + "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD = @KulKod  OR SABITKULKOD ='') AND SABITMODUL= @SabitModul order by SABITKONU, SABITKULKOD "
            ' A Nothing user code is sent as an empty string, and then only the shared rows match.
            ComParam.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            ComParam.Parameters.AddWithValue("@SabitModul", CStr(CInt(modul)))
            Rs = ComParam.ExecuteReader()
            Do While Rs.Read
                ' This depends on the visibility set in the constructor. Non-admin users never
                ' load topics 1 to 85.
                If tabGenel.PageVisible = True Then
                    ' Topics 1 and 2 hold dates. Any date whose year is 1900 counts as "not set"
                    ' and clears the editor to an empty string. Only the year is compared, so
                    ' every day in 1900 is cleared.
                    If 1 = CInt(Rs.Item("SABITKONU").ToString) Then dtDonemBasi.EditValue = If(CDate(Rs.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(Rs.Item("SABITDATE").ToString))
                    If 2 = CInt(Rs.Item("SABITKONU").ToString) Then dtDonemSonu.EditValue = If(CDate(Rs.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(Rs.Item("SABITDATE").ToString))
                    ' SABITINT is used directly as the radio group index, for example 1 selects
                    ' the second item.
                    If 16 = CInt(Rs.Item("SABITKONU").ToString) Then RgbDonemOncesiIslem.SelectedIndex = CInt(Rs.Item("SABITINT").ToString)
                    If 17 = CInt(Rs.Item("SABITKONU").ToString) Then RgbDonemSonrasiIslem.SelectedIndex = CInt(Rs.Item("SABITINT").ToString)
                    ' A check box is ticked only when SABITINT converts to exactly 1. A value of
                    ' 0, 2 or any other number leaves it unticked. Each row matches a single topic
                    ' code, so the order of these tests does not matter, including 65 to 67
                    ' appearing in reverse.
                    If 48 = CInt(Rs.Item("SABITKONU").ToString) Then chkFisOzelKod1Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 49 = CInt(Rs.Item("SABITKONU").ToString) Then chkFisOzelKod2Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 50 = CInt(Rs.Item("SABITKONU").ToString) Then chkFisOzelKod3Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 51 = CInt(Rs.Item("SABITKONU").ToString) Then chkFisAciklama1Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 52 = CInt(Rs.Item("SABITKONU").ToString) Then chkFisAciklama2Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 53 = CInt(Rs.Item("SABITKONU").ToString) Then chkFisAciklama3Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 54 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartOzelKod1Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 55 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartOzelKod2Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 56 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartOzelKod3Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 57 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartOzelKod4Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 58 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartOzelKod5Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 59 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartAciklama1Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 60 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartAciklama2Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 61 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartAciklama3Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 62 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartAciklama4Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 63 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartAciklama5Zorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 64 = CInt(Rs.Item("SABITKONU").ToString) Then chkKartVergiZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 67 = CInt(Rs.Item("SABITKONU").ToString) Then chkTeslimatSekliZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 66 = CInt(Rs.Item("SABITKONU").ToString) Then chkOdemeSekliZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 65 = CInt(Rs.Item("SABITKONU").ToString) Then chkOdemeGunuZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 76 = CInt(Rs.Item("SABITKONU").ToString) Then chkYetkiliZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 77 = CInt(Rs.Item("SABITKONU").ToString) Then chkAdresZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 82 = CInt(Rs.Item("SABITKONU").ToString) Then chkUlkeZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 80 = CInt(Rs.Item("SABITKONU").ToString) Then chkIlZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 81 = CInt(Rs.Item("SABITKONU").ToString) Then chkIlceZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 83 = CInt(Rs.Item("SABITKONU").ToString) Then chkEpostaZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 84 = CInt(Rs.Item("SABITKONU").ToString) Then chkBolgeKoduZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                    If 85 = CInt(Rs.Item("SABITKONU").ToString) Then chkSektorKoduZorunlu.Checked = CDbl(Rs.Item("SABITINT").ToString) = 1
                End If

                ' Topics 1023 to 1038 are loaded for every user, whether or not they are an admin.
                ' They fill text boxes from SABITSTR.
                If 1023 = CInt(Rs.Item("SABITKONU").ToString) Then txtFisOzelKod1.Text = Rs.Item("SABITSTR").ToString
                If 1024 = CInt(Rs.Item("SABITKONU").ToString) Then txtFisOzelKod2.Text = Rs.Item("SABITSTR").ToString
                If 1025 = CInt(Rs.Item("SABITKONU").ToString) Then txtFisOzelKod3.Text = Rs.Item("SABITSTR").ToString
                If 1026 = CInt(Rs.Item("SABITKONU").ToString) Then txtFisAciklama1.Text = Rs.Item("SABITSTR").ToString
                If 1027 = CInt(Rs.Item("SABITKONU").ToString) Then txtFisAciklama2.Text = Rs.Item("SABITSTR").ToString
                If 1028 = CInt(Rs.Item("SABITKONU").ToString) Then txtFisAciklama3.Text = Rs.Item("SABITSTR").ToString
                If 1029 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartOzelKod1.Text = Rs.Item("SABITSTR").ToString
                If 1030 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartOzelKod2.Text = Rs.Item("SABITSTR").ToString
                If 1031 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartOzelKod3.Text = Rs.Item("SABITSTR").ToString
                If 1032 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartOzelKod4.Text = Rs.Item("SABITSTR").ToString
                If 1033 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartOzelKod5.Text = Rs.Item("SABITSTR").ToString
                If 1034 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartAciklama1.Text = Rs.Item("SABITSTR").ToString
                If 1035 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartAciklama2.Text = Rs.Item("SABITSTR").ToString
                If 1036 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartAciklama3.Text = Rs.Item("SABITSTR").ToString
                If 1037 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartAciklama4.Text = Rs.Item("SABITSTR").ToString
                If 1038 = CInt(Rs.Item("SABITKONU").ToString) Then txtKartAciklama5.Text = Rs.Item("SABITSTR").ToString
            Loop
            ' The reader is closed before the connection closes in Finally.
            Bekle = False
            Rs.Close()

        Catch ex As Exception
            ' A SABITKONU, SABITINT or SABITDATE value that cannot be converted throws here.
            ' Loading then stops and the remaining rows are left unread, while controls already
            ' filled keep their values.
            Msg.Hata(ex)
        Finally
            ' This always runs, so the connection is released even after an error.
            Baglan.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Any exception from Kaydet is shown through Msg instead of escaping the toolbar's click
    ''' event.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
