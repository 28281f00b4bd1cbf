' Shows and saves the delivery-note parameters held in the TSABITLER table of the company
' database, each row keyed by module, SABITKONU and user code (SABITKULKOD). The constructor
' resets every control through Yeni and then fills them from the table through ParametreGetir.
' Kaydet checks the entries, then deletes and rewrites the rows in one transaction. The change
' handlers keep the Bekle flag up to date, and FormClosing asks the user before closing when that
' flag is set. The General tab, with keys 1–16, is shown and saved only for administrators; keys
' 1002–1028 are stored for the current user.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Windows.Forms

Imports ObredexCariForms
Imports ObredexIrsaliyeForms
Imports ObredexForms
Imports ObredexCommon
Imports ObredexCommon.Islemler
Public Class FrmIrsaliyeParametreler
    ''' <summary>
    ''' Shows messages, questions and error dialogs under the application name; every catch block in
    ''' the form reports through it.
    ''' </summary>
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)
    ''' <summary>
    ''' One connection shared by all the database work in the form; each method closes it if it is
    ''' open, opens it again, and closes it when finished.
    ''' </summary>
    Dim Baglan As New SqlConnection(ObredexCommon.Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' The user code is read once, when the form is built; the load filter and the per-user saved
    ''' rows both use this copy.
    ''' </summary>
    Dim KulKod As String = ObredexCommon.Islemler.KulKod
    Dim Komut As New SqlCommand()
    ''' <summary>
    ''' Dirty flag: the change handlers set it to True, and it is cleared after a load and after a
    ''' commit. FormClosing reads it to decide whether to ask before closing.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' Module number used as the SABITMODUL filter for both load and save. It is sent to SQL as the
    ''' string of its integer value.
    ''' </summary>
    Public modul As ObredexCommon.Obredex.Enums.Moduller = 6
    Dim con As New ObredexCommon.Obredex.Convert
    ''' <summary>
    ''' Checks customer codes in Kaydet before anything is written.
    ''' </summary>
    Dim Kontrol As New ObredexCommon.Obredex.Data.Eta.Controls(ObredexCommon.Islemler.Command)

    Sub New()

        InitializeComponent()
        ' PageVisible is Boolean, so 1 and 0 turn into True and False. ParametreGetir and Kaydet
        ' later test this same property to decide whether keys 1–16 are read and written, so tab
        ' visibility doubles as the admin check.
        If ObredexCommon.Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = 1
        Else
            tabGenel.PageVisible = 0
        End If

        ' Defaults are set before loading, so any key with no stored row keeps its reset value.
        Yeni()
        ParametreGetir()

    End Sub
    ''' <summary>
    ''' Loads the user's rows and the shared rows for this module into the controls. Of shared and
    ''' user rows with the same SABITKONU, the shared row is read first, so the user row sets the
    ''' control.
    ''' </summary>
    Private Sub ParametreGetir()
        Try

            ' Closing first lets Open succeed even if an earlier call left the connection open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komut1 As New SqlCommand
            Komut1.Connection = Baglan
            Komut1.CommandText = "select  * from " & ObredexCommon.Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE( SABITKULKOD =@KulKod" & "  OR SABITKULKOD ='') AND SABITMODUL=@Modul" & " order by SABITKONU, SABITKULKOD "
            ' A Nothing user code is sent as an empty string. With an empty user code, both parts
            ' of the OR match only shared rows.
            Komut1.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Komut1.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
            Dim Okuyucu1 As SqlDataReader = Komut1.ExecuteReader()
            While Okuyucu1.Read()
                ' Keys 1–16 are applied only for administrators; for other users these rows are
                ' read but ignored.
                If tabGenel.PageVisible Then
                    ' A stored date whose year is 1900 is shown as blank. For example, 1900-01-01
                    ' clears the editor, while 2024-03-31 is shown as that date. Only the year is
                    ' compared.
                    If 1 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then dtDonemBasi.EditValue = If(CDate(Okuyucu1.Item("SABITDATE").ToString()).Year = CDate("1900-01-01").Year, "", CDate(Okuyucu1.Item("SABITDATE").ToString()))
                    If 2 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then dtDonemSonu.EditValue = If(CDate(Okuyucu1.Item("SABITDATE").ToString()).Year = CDate("1900-01-01").Year, "", CDate(Okuyucu1.Item("SABITDATE").ToString()))
                    If 3 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then RgbDonemOncesiIslem.SelectedIndex = CInt(Okuyucu1.Item("SABITINT").ToString())
                    If 4 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then RgbDonemSonrasiIslem.SelectedIndex = CInt(Okuyucu1.Item("SABITINT").ToString())
                    ' Only the value 1 checks the box; 0 or any other number leaves it unchecked.
                    If 13 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then chcAlisIrsaliyeMiktarsiz.Checked = If(CDbl(Okuyucu1.Item("SABITINT").ToString()) = 1, True, False)
                    If 14 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then chcAlisIrsaliyeBedelsizGiris.Checked = If(CDbl(Okuyucu1.Item("SABITINT").ToString()) = 1, True, False)
                    If 15 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then chcSatisIrsaliyeMiktarsiz.Checked = If(CDbl(Okuyucu1.Item("SABITINT").ToString()) = 1, True, False)
                    If 16 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then chcSatisIrsaliyeBedelsiz.Checked = If(CDbl(Okuyucu1.Item("SABITINT").ToString()) = 1, True, False)

                    If 10 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then chkFisOzelKod1Zorunlu.Checked = If(CDbl(Okuyucu1.Item("SABITINT").ToString()) = 1, True, False)
                    If 11 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then chkFisOzelKod2Zorunlu.Checked = If(CDbl(Okuyucu1.Item("SABITINT").ToString()) = 1, True, False)
                    If 12 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then chkFisOzelKod3Zorunlu.Checked = If(CDbl(Okuyucu1.Item("SABITINT").ToString()) = 1, True, False)

                End If

                ' From here on, keys are applied for every user. This includes shared rows, which
                ' come first and are then overwritten by any user row with the same key.
                If 1025 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtAlisFisTipi.EditValue = CInt(Okuyucu1.Item("SABITINT").ToString())
                If 1026 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtSatisFisTipi.EditValue = CInt(Okuyucu1.Item("SABITINT").ToString())
                If 1027 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtAlisDefaultCari.Text = Okuyucu1.Item("SABITSTR").ToString()
                If 1028 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtSatisDefaultCari.Text = Okuyucu1.Item("SABITSTR").ToString()
                If 1007 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtFisOzelKod1.Text = Okuyucu1.Item("SABITSTR").ToString()
                If 1008 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtFisOzelKod2.Text = Okuyucu1.Item("SABITSTR").ToString()
                If 1009 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtFisOzelKod3.Text = Okuyucu1.Item("SABITSTR").ToString()
                If 1022 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtFisAciklama1.Text = Okuyucu1.Item("SABITSTR").ToString()
                If 1023 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtFisAciklama2.Text = Okuyucu1.Item("SABITSTR").ToString()
                If 1024 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then txtFisAciklama3.Text = Okuyucu1.Item("SABITSTR").ToString()
                ' The stored integer is used directly as the radio-group index, so it must lie
                ' within the group's item range.
                If 1002 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then RbgAlisEvrakKontrol.SelectedIndex = CInt(Okuyucu1.Item("SABITINT").ToString())
                If 1003 = CInt(Okuyucu1.Item("SABITKONU").ToString()) Then RbgSatisEvrakKontrol.SelectedIndex = CInt(Okuyucu1.Item("SABITINT").ToString())


            End While
            Okuyucu1.Close()
            ' Filling the controls can raise the change handlers and set Bekle. Clearing it after
            ' the loop makes a freshly loaded form count as unchanged.
            Bekle = False

        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Validates in a fixed order (customer codes, date range, the two slip types) and stops at the
    ''' first failure. It then asks for confirmation and replaces the module's rows inside a single
    ''' transaction.
    ''' </summary>
    Sub Kaydet()
        Try

            ' Moving focus away from the active editor makes it post its pending text before the
            ' checks below read the values.
            XtraTabControl1.Focus()

            ' An empty customer code is allowed and skipped; a non-empty one must pass
            ' Kontrol.Cari, or focus goes back to that editor and nothing is saved.
            If txtAlisDefaultCari.Text <> "" Then
                If Kontrol.Cari(txtAlisDefaultCari.Text) = False Then
                    txtAlisDefaultCari.Focus()
                    Exit Sub
                End If
            End If

            If txtSatisDefaultCari.Text <> "" Then
                If Kontrol.Cari(txtSatisDefaultCari.Text) = False Then
                    txtSatisDefaultCari.Focus()
                    Exit Sub
                End If
            End If

            ' The dates are compared only when both editors have text. For example, a start of
            ' 2024-06-01 with an end of 2024-01-01 is rejected, while a blank end date skips the
            ' check.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Exit Sub
            End If

            ' "0" and "" both mean no slip type and skip the lookup. Any other value must match
            ' IRSGENFTNO in the master database's IRSGENFISTIP table.
            If txtAlisFisTipi.Text <> "0" And txtAlisFisTipi.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Komut4 As New SqlCommand
                Komut4.Connection = Baglan
                Komut4.CommandText = "SELECT COUNT(*) FROM " & ObredexCommon.Islemler.MasterName & "..IRSGENFISTIP WHERE IRSGENFTNO=@FisTipNo"
                Komut4.Parameters.AddWithValue("@FisTipNo", txtAlisFisTipi.Text.Trim)
                ' A count of zero means the type number does not exist. The connection is closed
                ' before leaving, because nothing later in this path closes it.
                Dim sayi4 As Integer = CInt(Komut4.ExecuteScalar)
                If sayi4 = 0 Then
                    Msg.Mesaj("Geçersiz Alış Fiş Tipi Girdiniz ...", True)
                    txtAlisFisTipi.Focus()
                    Baglan.Close()
                    Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If

            If txtSatisFisTipi.Text <> "0" And txtSatisFisTipi.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Komut7 As New SqlCommand
                Komut7.Connection = Baglan
                Komut7.CommandText = "SELECT COUNT(*) FROM " & ObredexCommon.Islemler.MasterName & "..IRSGENFISTIP WHERE IRSGENFTNO=@FisTipNo"
                Komut7.Parameters.AddWithValue("@FisTipNo", txtSatisFisTipi.Text.Trim)
                Dim sayi7 As Integer = CInt(Komut7.ExecuteScalar)
                If sayi7 = 0 Then
                    Msg.Mesaj("Geçersiz Satış Fiş Tipi Girdiniz ...", True)
                    txtSatisFisTipi.Focus()
                    Baglan.Close()
                    Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If

            ' Nothing is written unless the user confirms with OK.
            If Msg.Sor(Msg.AskSave) = DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()

                Dim Komut1 As New SqlCommand
                Komut1.Connection = Baglan
                Dim Tran As SqlTransaction
                ' The delete and all inserts share this transaction, so a failure anywhere in
                ' between leaves the old rows in place after the rollback.
                Tran = Baglan.BeginTransaction
                Komut1.Transaction = Tran

                Try

                    If tabGenel.PageVisible Then
                        ' An administrator's save deletes both the user's rows and every shared
                        ' row of the module, because the General-tab keys are rebuilt below.
                        Komut1.CommandText = "DELETE FROM " & ObredexCommon.Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL=@Modul"
                        Komut1.Parameters.AddWithValue("@KulKod", If(ObredexCommon.Islemler.KulKod, ""))
                        Komut1.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
                        Komut1.ExecuteNonQuery()
                        ' The parameters are cleared so the same command can be handed on to
                        ' ManageParameters without the delete's parameters still attached.
                        Komut1.Parameters.Clear()
                    Else
                        ' A non-administrator deletes only their own rows, so shared rows,
                        ' including the General-tab keys, are left untouched.
                        Komut1.CommandText = "DELETE FROM " & ObredexCommon.Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL=@Modul"
                        Komut1.Parameters.AddWithValue("@KulKod", If(ObredexCommon.Islemler.KulKod, ""))
                        Komut1.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
                        Komut1.ExecuteNonQuery()
                        Komut1.Parameters.Clear()
                    End If


                    ' Receives Komut1, the command already bound to Tran.
                    Dim manage As New ObredexCommon.Obredex.Data.PrileZo.Manage.ManageParameters(Komut1)
                    Dim Liste As New List(Of ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters)

                    If tabGenel.PageVisible Then
                        ' A blank date editor stores Nothing; otherwise the editor's value is
                        ' converted with CDate.
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), Nothing), .SABITKONU = 1})
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), Nothing), .SABITKONU = 2})
                        ' The radio groups store their EditValue as the integer; ParametreGetir
                        ' later uses that integer as SelectedIndex.
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = CInt(RgbDonemOncesiIslem.EditValue), .SABITKONU = 3})
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = CInt(RgbDonemSonrasiIslem.EditValue), .SABITKONU = 4})

                        ' A checkbox is stored as 1 when checked and 0 when not, matching the "=
                        ' 1" test used when loading.
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcAlisIrsaliyeMiktarsiz.Checked, 1, 0), .SABITKONU = 13})
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcAlisIrsaliyeBedelsizGiris.Checked, 1, 0), .SABITKONU = 14})
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisIrsaliyeMiktarsiz.Checked, 1, 0), .SABITKONU = 15})
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisIrsaliyeBedelsiz.Checked, 1, 0), .SABITKONU = 16})

                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Zorunlu.Checked, 1, 0), .SABITKONU = 10})
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Zorunlu.Checked, 1, 0), .SABITKONU = 11})
                        Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Zorunlu.Checked, 1, 0), .SABITKONU = 12})

                    End If

                    ' Unlike keys 1–16, every row from here on sets SABITKULKOD to the user code,
                    ' so these settings are saved per user even though loading also accepts shared
                    ' rows.
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod1.Text, .SABITKONU = 1007, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod2.Text, .SABITKONU = 1008, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod3.Text, .SABITKONU = 1009, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama1.Text, .SABITKONU = 1022, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama2.Text, .SABITKONU = 1023, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama3.Text, .SABITKONU = 1024, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = CInt(RbgAlisEvrakKontrol.EditValue), .SABITKONU = 1002, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = CInt(RbgSatisEvrakKontrol.EditValue), .SABITKONU = 1003, .SABITKULKOD = KulKod})


                    ' An empty or Nothing slip type is saved as 0. For example, "" gives 0 and
                    ' "12" gives 12. This matches the "0" case skipped during validation.
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtAlisFisTipi.Text = "" Or txtAlisFisTipi.EditValue Is Nothing, 0, CInt(txtAlisFisTipi.EditValue)), .SABITKONU = 1025, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtSatisFisTipi.Text = "" Or txtSatisFisTipi.EditValue Is Nothing, 0, CInt(txtSatisFisTipi.EditValue)), .SABITKONU = 1026, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtAlisDefaultCari.Text, .SABITKONU = 1027, .SABITKULKOD = KulKod})
                    Liste.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtSatisDefaultCari.Text, .SABITKONU = 1028, .SABITKULKOD = KulKod})

                    manage.Create(Liste)

                    ' The commit happens only after every row has been created; the dirty flag is
                    ' cleared only after a successful commit.
                    Tran.Commit()

                    Msg.Mesaj(Msg.Saved)
                    Bekle = False
                Catch ex As Exception
                    ' The rollback has its own Try, so a failed rollback is reported instead of
                    ' being thrown out of Kaydet.
                    Try
                        Tran.Rollback()
                        Msg.Hata(ex)

                    Catch exr As Exception
                        Msg.Hata(exr)

                    End Try

                End Try
                ' Runs after either the commit or the rollback path.
                Baglan.Close()
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both customer editors; sender decides which editor receives the code. Only the
    ''' first entry of the dialog's result is used, and only when the dialog returns OK.
    ''' </summary>
    Private Sub txtAlisDefaultCari_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSatisDefaultCari.ButtonClick, txtAlisDefaultCari.ButtonClick
        Dim Dialog As FrmListCarKart = New FrmListCarKart(True)
        Dialog.ShowDialog()
        If Dialog.DialogResult = System.Windows.Forms.DialogResult.OK Then
            CType(sender, ButtonEdit).Text = Dialog.Result(0).CarKod
        End If
        Dialog.Dispose()

    End Sub

    ''' <summary>
    ''' Puts the chosen slip-type number into the editor. The TextChanged handler then marks the
    ''' form dirty, and Kaydet checks the number again.
    ''' </summary>
    Private Sub txtAlisFisTipi_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtAlisFisTipi.ButtonClick
        Dim Dialog As FrmIrsFisTipList = New FrmIrsFisTipList()
        If Dialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            CType(sender, ButtonEdit).Text = Dialog.Result(0).FisTipNo
        End If
        Dialog.Dispose()
    End Sub
    ''' <summary>
    ''' Same as the purchase slip-type picker, but fills the sales editor.
    ''' </summary>
    Private Sub txtSatisFisTipi_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSatisFisTipi.ButtonClick
        Dim Dialog As FrmIrsFisTipList = New FrmIrsFisTipList()
        If Dialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            CType(sender, ButtonEdit).Text = Dialog.Result(0).FisTipNo
        End If
        Dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Shared by the three special-code editors. Each editor's Tag is converted to an integer and
    ''' passed to the picker with the delivery-note module, so each Tag must hold an integer value
    ''' or CInt throws and the error is shown.
    ''' </summary>
    Private Sub txtFisOzelKod1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFisOzelKod1.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod3.ButtonClick
        Try
            Dim Dialog2 As FrmListOzkod = New FrmListOzkod(CInt(CType(sender, ButtonEdit).Tag), ObredexCommon.Obredex.Enums.Moduller.Irsaliye)

            If Dialog2.ShowDialog = System.Windows.Forms.DialogResult.OK Then

                CType(sender, ButtonEdit).Text = Dialog2.Result(0).OzKod

            End If
            Dialog2.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)

        End Try

    End Sub
    Private Sub btnKapat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            ' Closing raises FormClosing, which asks for confirmation when there are unsaved
            ' changes.
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    Private Sub btnKaydet_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            ' Kaydet catches its own errors; this catch handles only what escapes it.
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the controls on the tab that is currently selected, and saves nothing. The reset
    ''' raises the change handlers, so the form counts as changed until the user saves.
    ''' </summary>
    Private Sub btnVarsayılan_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayılan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...") = DialogResult.OK Then
                ' The tabs are matched by page name, so the user tab and the General tab are reset
                ' independently.
                If XtraTabControl1.SelectedTabPage.Name = tabKullanici.Name Then
                    RbgAlisEvrakKontrol.SelectedIndex = 0
                    RbgSatisEvrakKontrol.SelectedIndex = 0

                    txtAlisFisTipi.EditValue = 0
                    txtSatisFisTipi.EditValue = 0
                    txtAlisDefaultCari.Text = ""
                    txtSatisDefaultCari.Text = ""

                    txtFisOzelKod1.Text = ""
                    txtFisOzelKod2.Text = ""
                    txtFisOzelKod3.Text = ""
                    txtFisAciklama1.Text = ""
                    txtFisAciklama2.Text = ""
                    txtFisAciklama3.Text = ""
                End If

                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
                    ' Blank dates are set as an empty string, the same value ParametreGetir uses
                    ' for year-1900 dates.
                    dtDonemBasi.EditValue = "" : dtDonemSonu.EditValue = ""
                    RgbDonemOncesiIslem.SelectedIndex = 0 : RgbDonemSonrasiIslem.SelectedIndex = 0


                    chcAlisIrsaliyeMiktarsiz.Checked = False
                    chcAlisIrsaliyeBedelsizGiris.Checked = False
                    chcSatisIrsaliyeMiktarsiz.Checked = False
                    chcSatisIrsaliyeBedelsiz.Checked = False


                    chkFisOzelKod1Zorunlu.Checked = False
                    chkFisOzelKod2Zorunlu.Checked = False
                    chkFisOzelKod3Zorunlu.Checked = False
                End If

            Else

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Puts every control on both tabs back to its empty or zero state. The constructor calls it
    ''' before loading so keys without stored rows start from these defaults.
    ''' </summary>
    Sub Yeni()
        Try

            RbgAlisEvrakKontrol.SelectedIndex = 0
            RbgSatisEvrakKontrol.SelectedIndex = 0
            txtAlisFisTipi.EditValue = 0
            txtSatisFisTipi.EditValue = 0
            txtAlisDefaultCari.Text = ""
            txtSatisDefaultCari.Text = ""

            txtFisOzelKod1.Text = ""
            txtFisOzelKod2.Text = ""
            txtFisOzelKod3.Text = ""
            txtFisAciklama1.Text = ""
            txtFisAciklama2.Text = ""
            txtFisAciklama3.Text = ""
            dtDonemBasi.EditValue = "" : dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0 : RgbDonemSonrasiIslem.SelectedIndex = 0

            chcAlisIrsaliyeMiktarsiz.Checked = False
            chcAlisIrsaliyeBedelsizGiris.Checked = False
            chcSatisIrsaliyeMiktarsiz.Checked = False
            chcSatisIrsaliyeBedelsiz.Checked = False
            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' One handler covers the text of every date, code, description, slip-type and customer editor;
    ''' any edit marks the form as changed.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtDonemBasi.TextChanged, txtFisAciklama3.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama1.TextChanged, txtFisOzelKod1.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod3.TextChanged, txtAlisFisTipi.TextChanged, txtSatisFisTipi.TextChanged, txtSatisDefaultCari.TextChanged, txtAlisDefaultCari.TextChanged, dtDonemSonu.TextChanged
        Try
            Bekle = True

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Covers the four radio groups.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RgbDonemOncesiIslem.EditValueChanged, RgbDonemSonrasiIslem.EditValueChanged, RbgAlisEvrakKontrol.EditValueChanged, RbgSatisEvrakKontrol.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Covers all seven checkboxes.
    ''' </summary>
    Private Sub chcAlisIrsaliyeMiktarsiz_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFisOzelKod1Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod3Zorunlu.CheckedChanged, chcAlisIrsaliyeMiktarsiz.CheckedChanged, chcAlisIrsaliyeBedelsizGiris.CheckedChanged, chcSatisIrsaliyeMiktarsiz.CheckedChanged, chcSatisIrsaliyeBedelsiz.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub FrmIrsaliyeParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' With no pending change, the form closes without asking. Otherwise OK lets it close
            ' without saving, and any other answer cancels the close.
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


End Class
