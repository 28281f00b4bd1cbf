Imports Microsoft.Win32
Imports ObredexCommon
Imports DevExpress
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports ObredexCommon.Obredex.Convert
Imports ObredexForms
''' <summary>
''' A settings form that stores offer parameters as rows of the company's TSABITLER table, one row
''' per SABITKONU code, filtered by the module passed to the constructor. Codes 1–21 sit on
''' tabGenel, which only admins see. Codes 1001–1012 are stored against the current user's code. The
''' constructor resets every control with Yeni and then fills them from the table with
''' ParametreGetir. Kaydet validates the input, deletes the existing rows and reinserts the new ones
''' in one transaction. The Bekle flag is set by the change handlers, cleared after a load or a
''' save, and checked on close to ask before unsaved changes are lost.
''' </summary>
Public Class FrmTeklifParametreler

#Region "Değişkenler."

    ''' <summary>
    ''' Shared message helper used for errors, confirmations and notices throughout the form.
    ''' </summary>
    Private Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)
    ''' <summary>
    ''' One connection reused by ParametreGetir and Kaydet, opened and closed within each call.
    ''' </summary>
    Private Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' User code captured when the form is created; it filters and tags the per-user rows.
    ''' </summary>
    Private KulKod As String = Islemler.KulKod
    Private Komut As New SqlClient.SqlCommand
    ''' <summary>
    ''' Unsaved-change flag: the change handlers set it, and a completed load or save clears it.
    ''' </summary>
    Private Bekle As Boolean = False
    ''' <summary>
    ''' Selects which SABITMODUL rows are read and written; it is sent to SQL as the string of the
    ''' enum's integer value.
    ''' </summary>
    Public modul As ObredexCommon.Obredex.Enums.Moduller
    Dim con As New Obredex.Convert
    ''' <summary>
    ''' Validation helper used by Kaydet to check the default customer code.
    ''' </summary>
    Dim Kontrol As New Obredex.Data.Eta.Controls(Islemler.Command)
#End Region

#Region "Parametreler"

    ''' <summary>
    ''' The module decides the window title, and admin status decides whether the general tab is
    ''' shown. That visibility then governs whether codes 1–21 are loaded and saved.
    ''' </summary>
    Public Sub New(_modul As ObredexCommon.Obredex.Enums.Moduller)
        MyBase.New()

        InitializeComponent()
        modul = _modul

        If modul = ObredexCommon.Obredex.Enums.Moduller.Teklifler Then
            Me.Text = "Teklif Parametreleri"
        Else
            Me.Text = "Servis Teklif Parametreleri"
        End If


        ' Only users with KULADMIN = 1 can see, load or save the general (shared) parameters.
        If Islemler.KulInfo.KULADMIN = 1 Then tabGenel.PageVisible = True Else tabGenel.PageVisible = False

        ' The delivery-type repository is handed the txtTeslimatSekli editor before ParametreGetir
        ' assigns code 1009 to that editor's EditValue.
        Dim TT As New Obredex.Data.PrileZo.Repository.TeslimatTip(Islemler.Command, txtTeslimatSekli)

        ' Defaults are applied first, so any code with no row in the table keeps its reset value
        ' after loading.
        Yeni()
        ParametreGetir()
    End Sub

    Private Sub FrmTeklifParametreler_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Reads all rows for this module that belong to the current user or have an empty user code.
    ''' Each row is routed to a control by its SABITKONU value.
    ''' </summary>
    Private Sub ParametreGetir()
        Try

            ' Closing first keeps Open from failing if an earlier call left the connection open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim CmdGnl As New SqlClient.SqlCommand
            CmdGnl.Connection = Baglan
            ' The company database name is concatenated into the SQL, while the user and module
            ' are parameters. Ordering by SABITKULKOD puts the empty (shared) code before the
            ' user's code within each SABITKONU. The user's row is therefore read last and
            ' overwrites the shared value for the same code.
            CmdGnl.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD =@KulKod " & " OR SABITKULKOD ='')" & " AND SABITMODUL=@Modul" & " " & "order by SABITKONU, SABITKULKOD "
            ' A Nothing user code is sent as an empty string, so only shared rows can match.
            CmdGnl.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            CmdGnl.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
            Dim RdGnl As SqlClient.SqlDataReader
            RdGnl = CmdGnl.ExecuteReader
            While RdGnl.Read

                ' Rows for codes 1–21 are skipped for non-admins, leaving their controls at the
                ' Yeni defaults.
                If tabGenel.PageVisible Then
                    ' A stored date whose year is 1900 is shown as an empty editor; any other date
                    ' is shown as is.
                    If 1 = CInt(RdGnl.Item("SABITKONU").ToString) Then dtDonemBasi.EditValue = If(CDate(RdGnl.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(RdGnl.Item("SABITDATE").ToString))
                    If 2 = CInt(RdGnl.Item("SABITKONU").ToString) Then dtDonemSonu.EditValue = If(CDate(RdGnl.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(RdGnl.Item("SABITDATE").ToString))
                    ' Radio groups store their SelectedIndex in SABITINT, so the same integer
                    ' restores the selection.
                    If 3 = CInt(RdGnl.Item("SABITKONU").ToString) Then RgbDonemOncesiIslem.SelectedIndex = CInt(RdGnl.Item("SABITINT").ToString)
                    If 4 = CInt(RdGnl.Item("SABITKONU").ToString) Then RgbDonemSonrasiIslem.SelectedIndex = CInt(RdGnl.Item("SABITINT").ToString)
                    ' For the checkboxes, a SABITINT of 1 checks the box and any other value
                    ' clears it.
                    If 5 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkAlisTeklifMiktarsizGiris.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 6 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkAlisTeklifBedelsizGiris.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 7 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkSatisTeklifMiktarsizGiris.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 8 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkSatisTeklifBedelsizGiris.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 9 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkFisOzelKod1Zorunlu.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 10 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkFisOzelKod2Zorunlu.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 11 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkFisOzelKod3Zorunlu.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 14 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkFisOzelKod1Giris.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 15 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkFisOzelKod2Giris.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 16 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkFisOzelKod3Giris.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 12 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkPlasiyerKoduZorunlu.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 13 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkIhracKayitliZorunlu.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 17 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkYurtDisiKdvVarMi.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 19 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkPlasiyerKayitİzinVerme.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 18 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkPlasiyerErisimKisit.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                    If 20 = CInt(RdGnl.Item("SABITKONU").ToString) Then RbgEvrakKontrol.SelectedIndex = CInt(RdGnl.Item("SABITINT").ToString)
                    If 21 = CInt(RdGnl.Item("SABITKONU").ToString) Then chcSatisTeklifOdemePlaniZorunlu.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)


                End If

                ' Codes from 1001 up are per-user values and are loaded whatever the tab's
                ' visibility. Text settings come from SABITSTR, and choices come from SABITINT.
                If 1001 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtDefaultCari.Text = RdGnl.Item("SABITSTR").ToString
                If 1002 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtFisOzelKod1.Text = RdGnl.Item("SABITSTR").ToString
                If 1003 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtFisOzelKod2.Text = RdGnl.Item("SABITSTR").ToString
                If 1004 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtFisOzelKod3.Text = RdGnl.Item("SABITSTR").ToString
                If 1005 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtFisAciklama1.Text = RdGnl.Item("SABITSTR").ToString
                If 1006 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtFisAciklama2.Text = RdGnl.Item("SABITSTR").ToString
                If 1007 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtFisAciklama3.Text = RdGnl.Item("SABITSTR").ToString
                ' The delivery type is stored as an integer key and assigned directly as the
                ' editor's value.
                If 1009 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtTeslimatSekli.EditValue = CInt(RdGnl.Item("SABITINT").ToString)
                If 1010 = CInt(RdGnl.Item("SABITKONU").ToString) Then rbgIhracKayitli.SelectedIndex = CInt(RdGnl.Item("SABITINT").ToString)
                If 1011 = CInt(RdGnl.Item("SABITKONU").ToString) Then chkSatinalmaTalepOlustur.Checked = If(RdGnl.Item("SABITINT").ToString = 1, 1, 0)
                If 1012 = CInt(RdGnl.Item("SABITKONU").ToString) Then txtPlasiyerKodu.Text = RdGnl.Item("SABITSTR").ToString


            End While

            ' Filling the controls fired the change handlers, which set Bekle. It is cleared here
            ' so a freshly loaded form does not count as modified.
            Bekle = False

            RdGnl.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Validates the input, asks for confirmation, then replaces this module's rows inside one
    ''' transaction. A validation failure or a declined prompt returns without touching the
    ''' database.
    ''' </summary>
    Private Sub Kaydet()

        Try

            ' Moving focus off the editors lets the editor being typed in post its value before
            ' the values are read below.
            XtraTabControl1.Focus()
            ' An empty default customer is allowed; a non-empty one must pass Kontrol.Cari,
            ' otherwise focus returns to it and the save stops.
            If txtDefaultCari.Text <> "" Then
                If (Not Kontrol.Cari(txtDefaultCari.Text.Trim)) Then
                    txtDefaultCari.Focus()
                    Exit Sub
                End If
            End If

            ' The range check runs only when both dates are filled. A start date later than the
            ' end date aborts with a message.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Exit Sub
            End If

            If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Cmd As New SqlClient.SqlCommand
                Cmd.Connection = Baglan
                Dim Tr As SqlTransaction = Baglan.BeginTransaction
                Cmd.Transaction = Tr
                Try


                    ' Admins delete both the shared rows and their own rows, because they rewrite
                    ' both. Others delete only their own rows, so the shared general rows stay
                    ' untouched.
                    If tabGenel.PageVisible = True Then
                        Cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='')" & " AND SABITMODUL=@Modul"
                        Cmd.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Cmd.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
                        Cmd.ExecuteNonQuery()

                    Else
                        Cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod)" & " AND SABITMODUL=@Modul"
                        Cmd.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Cmd.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
                        Cmd.ExecuteNonQuery()
                    End If
                    ' Clears @KulKod and @Modul so that Cmd, reused by ManageParameters, starts
                    ' without leftover parameters.
                    Cmd.Parameters.Clear()

                    ' The helper receives the same command that carries Tr, so its inserts join
                    ' the transaction that performed the delete.
                    Dim Parameter As New Obredex.Data.PrileZo.Manage.ManageParameters(Cmd)

                    Dim lstparametre As New List(Of Obredex.Data.PrileZo.Models.ModelParameters)

                    ' Codes 1–21 are rebuilt only when the general tab is visible, which matches
                    ' the delete branch that removed them.
                    If tabGenel.PageVisible Then

                        ' An empty date editor is saved as New Date, the minimum DateTime value,
                        ' instead of as no row.
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), New Date), .SABITKONU = 1})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), New Date), .SABITKONU = 2})
                        ' Radio selections are saved as their SelectedIndex, and checkboxes as 1
                        ' or 0.
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemOncesiIslem.SelectedIndex, .SABITKONU = 3})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemSonrasiIslem.SelectedIndex, .SABITKONU = 4})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkAlisTeklifMiktarsizGiris.Checked = True, 1, 0), .SABITKONU = 5})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkAlisTeklifBedelsizGiris.Checked = True, 1, 0), .SABITKONU = 6})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkSatisTeklifMiktarsizGiris.Checked = True, 1, 0), .SABITKONU = 7})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkSatisTeklifBedelsizGiris.Checked = True, 1, 0), .SABITKONU = 8})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Zorunlu.Checked = True, 1, 0), .SABITKONU = 9})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Zorunlu.Checked = True, 1, 0), .SABITKONU = 10})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Zorunlu.Checked = True, 1, 0), .SABITKONU = 11})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Giris.Checked = True, 1, 0), .SABITKONU = 14})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Giris.Checked = True, 1, 0), .SABITKONU = 15})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Giris.Checked = True, 1, 0), .SABITKONU = 16})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkPlasiyerKoduZorunlu.Checked = True, 1, 0), .SABITKONU = 12})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkIhracKayitliZorunlu.Checked = True, 1, 0), .SABITKONU = 13})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkYurtDisiKdvVarMi.Checked = True, 1, 0), .SABITKONU = 17})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkPlasiyerErisimKisit.Checked = True, 1, 0), .SABITKONU = 18})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkPlasiyerKayitİzinVerme.Checked = True, 1, 0), .SABITKONU = 19})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 20, .SABITINT = RbgEvrakKontrol.SelectedIndex})
                        lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisTeklifOdemePlaniZorunlu.Checked, 1, 0), .SABITKONU = 21})

                    End If

                    ' The per-user rows carry SABITKULKOD = KulKod; these are the rows that
                    ' ParametreGetir sorts after the shared ones.
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1001, .SABITSTR = txtDefaultCari.Text, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1002, .SABITSTR = txtFisOzelKod1.Text, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1003, .SABITSTR = txtFisOzelKod2.Text, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1004, .SABITSTR = txtFisOzelKod3.Text, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1005, .SABITSTR = txtFisAciklama1.Text, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1006, .SABITSTR = txtFisAciklama2.Text, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1007, .SABITSTR = txtFisAciklama3.Text, .SABITKULKOD = KulKod})
                    ' The delivery editor's EditValue is stored as SABITINT. After a Yeni or a
                    ' reset it is -1.
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1009, .SABITINT = txtTeslimatSekli.EditValue, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = rbgIhracKayitli.SelectedIndex, .SABITKONU = 1010, .SABITKULKOD = KulKod})
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkSatinalmaTalepOlustur.Checked, 1, 0), .SABITKONU = 1011, .SABITKULKOD = KulKod})
                    ' The salesperson code is trimmed before saving, while the other text fields
                    ' are stored as typed.
                    lstparametre.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtPlasiyerKodu.Text.Trim, .SABITKONU = 1012, .SABITKULKOD = KulKod})

                    ' Rows are inserted and then committed together. A failure here or at commit
                    ' goes to the rollback below, so the delete never stands alone.
                    Parameter.Create(lstparametre)
                    Tr.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    ' Clears the unsaved flag only after a successful commit, so a failed save
                    ' still prompts on close.
                    Bekle = False
                Catch ex As Exception
                    ' The rollback has its own handler so that a rollback error is reported and
                    ' the original error is still shown.
                    Try
                        Tr.Rollback()
                    Catch ex1 As Exception
                        Msg.Hata(ex1)
                    End Try
                    Msg.Hata(ex)
                End Try
                Baglan.Close()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the customer list. On OK, the first selected customer's code goes into the clicked
    ''' editor, which fires TextChanged and marks the form as modified.
    ''' </summary>
    Private Sub txtDefaultCari_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDefaultCari.ButtonClick
        Try
            Dim Frm As New ObredexCariForms.FrmListCarKart(True)
            Frm.ShowDialog()
            If Frm.DialogResult = DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = Frm.Result(0).CarKod
            End If
            Frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the order slip-type list and, on OK, writes the first result's FisTipNo into the
    ''' editor that raised the event.
    ''' </summary>
    Private Sub txtAlisFisTipi_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            Dim Frm As New ObredexOrderForms.FrmSipFisTipList(1, 1)
            If Frm.ShowDialog = DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = Frm.Result(0).FisTipNo
            End If
            Frm.Dispose()

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Shared by the three special-code editors. Each editor's Tag is passed to the list form to
    ''' pick its code set, and the module argument is always Teklifler, whatever modul holds.
    ''' </summary>
    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFisOzelKod3.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod1.ButtonClick
        Try
            Dim Frm As New ObredexForms.FrmListOzkod(TryCast(sender, ButtonEdit).Tag, ObredexCommon.Obredex.Enums.Moduller.Teklifler)

            If Frm.ShowDialog() = DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = Frm.Result.Item(0).OzKod
            End If
            Frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Menu entry point for Kaydet; any exception that escapes Kaydet is shown as an error.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, resets only the controls on the currently selected tab, using the same
    ''' defaults as Yeni. Nothing is saved; the change handlers mark the form as modified.
    ''' </summary>
    Private Sub btnVarsayilan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try

            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = DialogResult.OK Then

                ' Tab pages are matched by Name, so only the general or the user tab is reset,
                ' never both.
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then

                    dtDonemBasi.EditValue = ""
                    dtDonemSonu.EditValue = ""
                    RgbDonemOncesiIslem.SelectedIndex = 0
                    RgbDonemSonrasiIslem.SelectedIndex = 0
                    chkAlisTeklifMiktarsizGiris.Checked = False
                    chcSatisTeklifOdemePlaniZorunlu.Checked = False
                    chkAlisTeklifBedelsizGiris.Checked = False
                    chkSatisTeklifMiktarsizGiris.Checked = False
                    chkSatisTeklifBedelsizGiris.Checked = False
                    chkFisOzelKod1Zorunlu.Checked = False
                    chkFisOzelKod2Zorunlu.Checked = False
                    chkFisOzelKod3Zorunlu.Checked = False
                    chkFisOzelKod1Giris.Checked = False
                    chkFisOzelKod2Giris.Checked = False
                    chkFisOzelKod3Giris.Checked = False
                    chkPlasiyerKoduZorunlu.Checked = False
                    chkPlasiyerKayitİzinVerme.Checked = False
                    chkPlasiyerErisimKisit.Checked = False
                    chkIhracKayitliZorunlu.Checked = False
                    chkYurtDisiKdvVarMi.Checked = False
                    RbgEvrakKontrol.SelectedIndex = 0

                End If

                If XtraTabControl1.SelectedTabPage.Name = tabKullaniciParametreleri.Name Then

                    txtDefaultCari.Text = ""
                    txtFisOzelKod1.Text = ""
                    txtFisOzelKod2.Text = ""
                    txtFisOzelKod3.Text = ""
                    txtFisAciklama1.Text = ""
                    txtFisAciklama2.Text = ""
                    txtFisAciklama3.Text = ""
                    ' Index 2 is the default selection for this radio group, the same value Yeni
                    ' uses.
                    rbgIhracKayitli.SelectedIndex = 2
                    chkSatinalmaTalepOlustur.Checked = False
                    txtPlasiyerKodu.Text = ""
                    txtTeslimatSekli.EditValue = -1

                End If

            Else
                Exit Sub
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Puts every control on both tabs back to its default. The constructor calls it before
    ''' loading, so codes absent from the table show these values.
    ''' </summary>
    Public Sub Yeni()

        Try
            dtDonemBasi.EditValue = ""
            dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0
            RgbDonemSonrasiIslem.SelectedIndex = 0
            chkAlisTeklifMiktarsizGiris.Checked = False
            chcSatisTeklifOdemePlaniZorunlu.Checked = False
            chkAlisTeklifBedelsizGiris.Checked = False
            chkSatisTeklifMiktarsizGiris.Checked = False
            chkSatisTeklifBedelsizGiris.Checked = False
            chkSatinalmaTalepOlustur.Checked = False
            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False
            chkFisOzelKod1Giris.Checked = False
            chkFisOzelKod2Giris.Checked = False
            chkFisOzelKod3Giris.Checked = False
            chkPlasiyerKoduZorunlu.Checked = False
            chkPlasiyerKayitİzinVerme.Checked = False
            chkPlasiyerErisimKisit.Checked = False
            chkIhracKayitliZorunlu.Checked = False
            chkYurtDisiKdvVarMi.Checked = False
            RbgEvrakKontrol.SelectedIndex = 0
            txtDefaultCari.Text = ""
            txtFisOzelKod1.Text = ""
            txtFisOzelKod2.Text = ""
            txtFisOzelKod3.Text = ""
            txtFisAciklama1.Text = ""
            txtFisAciklama2.Text = ""
            txtFisAciklama3.Text = ""
            ' The export radio group defaults to index 2 and the delivery type to -1, which are
            ' also the values the reset button restores.
            rbgIhracKayitli.SelectedIndex = 2
            txtPlasiyerKodu.Text = ""
            txtTeslimatSekli.EditValue = -1
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Marks unsaved changes when a date or text field changes, including changes made in code by
    ''' Yeni, the reset and the list forms.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(sender As Object, e As EventArgs) Handles dtDonemBasi.TextChanged, dtDonemSonu.TextChanged, txtFisOzelKod1.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod3.TextChanged, txtFisAciklama1.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama3.TextChanged, txtDefaultCari.TextChanged, txtPlasiyerKodu.TextChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Marks unsaved changes for every checkbox on both tabs.
    ''' </summary>
    Private Sub chkAlisTeklifMiktarsizGiris_CheckedChanged(sender As Object, e As EventArgs) Handles chkPlasiyerKoduZorunlu.CheckedChanged, chcSatisTeklifOdemePlaniZorunlu.CheckedChanged, chkPlasiyerKayitİzinVerme.CheckedChanged, chkPlasiyerErisimKisit.CheckedChanged, chkSatisTeklifMiktarsizGiris.CheckedChanged, chkSatisTeklifBedelsizGiris.CheckedChanged, chkSatinalmaTalepOlustur.CheckedChanged, chkFisOzelKod3Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod1Zorunlu.CheckedChanged, chkAlisTeklifMiktarsizGiris.CheckedChanged, chkAlisTeklifBedelsizGiris.CheckedChanged, chkFisOzelKod1Giris.CheckedChanged, chkFisOzelKod2Giris.CheckedChanged, chkFisOzelKod3Giris.CheckedChanged, chkIhracKayitliZorunlu.CheckedChanged, chkYurtDisiKdvVarMi.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With unsaved changes, closing asks for confirmation: OK lets the form close and any other
    ''' answer cancels. Without changes the form closes directly.
    ''' </summary>
    Private Sub FrmTeklifParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Bekle Then
                If Msg.Sor(Msg.AskCloseSave, True) = DialogResult.OK Then
                    e.Cancel = False
                Else
                    e.Cancel = True
                End If
            Else
                e.Cancel = False
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Marks unsaved changes for the radio groups and the delivery-type editor, which report
    ''' through EditValueChanged.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(sender As Object, e As EventArgs) Handles rbgIhracKayitli.EditValueChanged, RgbDonemSonrasiIslem.EditValueChanged, RgbDonemOncesiIslem.EditValueChanged, RbgEvrakKontrol.EditValueChanged, txtTeslimatSekli.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the user list and, on OK, puts the first selected user's KulKod into the salesperson
    ''' code field.
    ''' </summary>
    Private Sub txtPlasiyerKodu_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtPlasiyerKodu.ButtonClick
        Try
            Dim Frm As New ObredexForms.FrmListKulKart
            Frm.ShowDialog()
            If Frm.DialogResult = DialogResult.OK Then
                txtPlasiyerKodu.Text = Frm.Result(0).KulKod
            End If
            Frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
