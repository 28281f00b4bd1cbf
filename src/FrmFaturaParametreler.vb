' Edits the invoice-module parameter rows kept in the company database's TSABITLER table, where
' each row is picked out by its SABITKONU code, its SABITMODUL and a user code. The constructor
' shows the general tab only to admin users, clears every editor with Yeni and then fills the
' editors from the stored rows with ParametreGetir. Kaydet checks the entered codes, dates and
' slip types, then deletes this form's rows and writes them again from the editors, all inside one
' transaction. The Bekle flag is set by every change handler and cleared after a load or a save,
' and FormClosing uses it to decide whether to ask before closing. The general tab's visibility
' decides which rows are read, which are deleted and which are written again.
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports System.Windows.Forms
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Data.Eta
Public Class FrmFaturaParametreler
    Dim Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
    ''' <summary>
    ''' One connection shared by loading, validating and saving; each of those opens it, first
    ''' closing it if it is already open, and closes it again when done.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim KulKod As String = Islemler.KulKod
    Dim Komut As New SqlClient.SqlCommand
    ''' <summary>
    ''' Unsaved-changes flag: the TextChanged, EditValueChanged and CheckedChanged handlers set it,
    ''' and a finished load or save clears it. FormClosing reads it.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' Public, so a caller can set it before the form loads. It is sent as the integer value of the
    ''' enum in text form to match SABITMODUL.
    ''' </summary>
    Public modul As Moduller = Moduller.FaturaModulu
    Dim con As New Obredex.Convert
    Dim Kontrol As New Obredex.Data.Eta.Controls(Islemler.Command)
    Public Sub New()
        InitializeComponent()
        ' The general tab's visibility is the admin check for the rest of the form: ParametreGetir
        ' loads the general codes only when it is visible, and Kaydet deletes and rewrites them
        ' only when it is visible.
        If Islemler.KulInfo.KULADMIN = 1 Then tabGenel.PageVisible = True Else tabGenel.PageVisible = False
        ' Yeni runs first, so any code with no stored row keeps its default instead of a value
        ' left over in the designer.
        Yeni()
        ParametreGetir()
    End Sub
    ''' <summary>
    ''' Reads this module's rows that belong to the current user or have an empty user code, and
    ''' copies each row's value into the one editor tied to its SABITKONU. Codes that match no
    ''' editor are skipped.
    ''' </summary>
    Private Sub ParametreGetir()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim KomutParametre As New SqlClient.SqlCommand
            KomutParametre.Connection = Baglan
            ' Rows are sorted by SABITKULKOD within each SABITKONU, so the row with an empty user
            ' code comes before the user's own row. Because the later row overwrites the editor, a
            ' user-specific value wins over the shared one.
            KomutParametre.CommandText = "select  * from " + Islemler.SirketName + "..TSABITLER WITH(NOLOCK) WHERE( SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL=@Modul order by SABITKONU, SABITKULKOD "
            ' If KulKod is Nothing, an empty string is sent instead, so the query matches only the
            ' shared rows.
            KomutParametre.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            KomutParametre.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
            Dim oku As SqlClient.SqlDataReader = KomutParametre.ExecuteReader
            While oku.Read
                If tabGenel.PageVisible = True Then
                    ' A stored date whose year is 1900 is shown as an empty editor, and any other
                    ' date is shown as is. Both IIf branches are evaluated, so the CDate call runs
                    ' in either case.
                    If 1 = CInt(oku("SABITKONU").ToString) Then dtDonemBasi.EditValue = IIf(CDate(oku("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(oku("SABITDATE").ToString))
                    If 2 = CInt(oku("SABITKONU").ToString) Then dtDonemSonu.EditValue = IIf(CDate(oku("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(oku("SABITDATE").ToString))
                    If 26 = CInt(oku("SABITKONU").ToString) Then RgbDonemOncesiIslem.SelectedIndex = oku("SABITINT").ToString
                    If 27 = CInt(oku("SABITKONU").ToString) Then RgbDonemSonrasiIslem.SelectedIndex = oku("SABITINT").ToString
                    ' SABITINT equal to 1 ticks the box, and any other value clears it. The same
                    ' rule applies to every check box below.
                    If 84 = CInt(oku("SABITKONU").ToString) Then chcAlisFaturaMiktarsiz.Checked = CType(IIf(oku("SABITINT").ToString = 1, True, False), Boolean)
                    If 85 = CInt(oku("SABITKONU").ToString) Then chcAlisFaturaBedelsizGiris.Checked = CType(IIf(oku("SABITINT").ToString = 1, True, False), Boolean)
                    If 86 = CInt(oku("SABITKONU").ToString) Then chcSatisFaturaMiktarsiz.Checked = CType(IIf(oku("SABITINT").ToString = 1, True, False), Boolean)
                    If 87 = CInt(oku("SABITKONU").ToString) Then chcSatisFaturaBedelsiz.Checked = CType(IIf(oku("SABITINT").ToString = 1, True, False), Boolean)

                    If 81 = CInt(oku("SABITKONU").ToString) Then chkFisOzelKod1Zorunlu.Checked = CType(IIf(oku("SABITINT").ToString = 1, True, False), Boolean)
                    If 82 = CInt(oku("SABITKONU").ToString) Then chkFisOzelKod2Zorunlu.Checked = CType(IIf(oku("SABITINT").ToString = 1, True, False), Boolean)
                    If 83 = CInt(oku("SABITKONU").ToString) Then chkFisOzelKod3Zorunlu.Checked = CType(IIf(oku("SABITINT").ToString = 1, True, False), Boolean)

                End If
                ' Codes from 1013 upward are read whatever the tab visibility, so non-admin users
                ' still load their own per-user settings.
                If 1035 = CInt(oku("SABITKONU").ToString) Then txtAlisFisTipi.EditValue = CType(oku("SABITINT").ToString, Integer)
                If 1036 = CInt(oku("SABITKONU").ToString) Then txtSatisFisTipi.EditValue = CType(oku("SABITINT").ToString, Integer)
                If 1037 = CInt(oku("SABITKONU").ToString) Then txtAlisDefaultCari.Text = oku("SABITSTR").ToString
                If 1038 = CInt(oku("SABITKONU").ToString) Then txtSatisDefaultCari.Text = oku("SABITSTR").ToString
                If 1013 = CInt(oku("SABITKONU").ToString) Then txtFisOzelKod1.Text = oku("SABITSTR").ToString
                If 1014 = CInt(oku("SABITKONU").ToString) Then txtFisOzelKod2.Text = oku("SABITSTR").ToString
                If 1015 = CInt(oku("SABITKONU").ToString) Then txtFisOzelKod3.Text = oku("SABITSTR").ToString
                If 1032 = CInt(oku("SABITKONU").ToString) Then txtFisAciklama1.Text = oku("SABITSTR").ToString
                If 1033 = CInt(oku("SABITKONU").ToString) Then txtFisAciklama2.Text = oku("SABITSTR").ToString
                If 1034 = CInt(oku("SABITKONU").ToString) Then txtFisAciklama3.Text = oku("SABITSTR").ToString
                ' SABITINT is used directly as the radio group's selected index, so it must be a
                ' valid item position.
                If 1039 = CInt(oku("SABITKONU").ToString) Then RbgAlisEvrakKontrol.SelectedIndex = oku("SABITINT").ToString
                If 1040 = CInt(oku("SABITKONU").ToString) Then RbgSatisEvrakKontrol.SelectedIndex = oku("SABITINT").ToString
            End While
            oku.Close()
            ' Filling the editors fired the change handlers, which set Bekle, so it is cleared
            ' here. If loading throws, this line is skipped and the form starts out marked as
            ' changed.
            Bekle = False
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Validates the editors in order and stops at the first failure, putting focus on the failing
    ''' editor. Only after that does it ask for confirmation and rewrite the rows in a transaction.
    ''' </summary>
    Sub Kaydet()
        Try
            ' Moving focus to the tab control takes it off the active editor, so a value still
            ' being typed is committed before the checks read it.
            XtraTabControl1.Focus()
            ' An empty default customer code is accepted. A non-empty code must pass Kontrol.Cari,
            ' or saving stops.
            If txtAlisDefaultCari.Text <> "" Then If Not Kontrol.Cari(txtAlisDefaultCari.Text) Then txtAlisDefaultCari.Focus() : Exit Sub
            If txtSatisDefaultCari.Text <> "" Then If Not Kontrol.Cari(txtSatisDefaultCari.Text) Then txtSatisDefaultCari.Focus() : Exit Sub


            ' The dates are compared only when both editors hold text. One empty date is allowed,
            ' but a start later than the end blocks saving.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Exit Sub
            End If


            ' A slip type of "0" or empty means none was chosen and is not checked. Any other
            ' value must exist as FATGENFTNO in the master database's FATGENFISTIP table.
            If txtAlisFisTipi.Text <> "0" And txtAlisFisTipi.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Komut As New SqlClient.SqlCommand
                Komut.Connection = Baglan
                Komut.CommandText = "SELECT COUNT(*) FROM " & Islemler.MasterName & "..FATGENFISTIP WHERE FATGENFTNO=@FisTipNo"
                Komut.Parameters.AddWithValue("@FisTipNo", txtAlisFisTipi.Text.Trim)
                Dim VarOlanKullaniciAdi As Integer = Komut.ExecuteScalar()
                ' A count of zero means the number is unknown. The connection is closed here
                ' because Exit Sub skips the close further down.
                If VarOlanKullaniciAdi = 0 Then
                    Msg.Mesaj("Geçersiz Alış Fiş Tipi Girdiniz ...", True)
                    txtAlisFisTipi.Focus() : Baglan.Close() : Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If
            ' Same existence check as for the purchase slip type, run against the sales slip type
            ' editor.
            If txtSatisFisTipi.Text <> "0" And txtSatisFisTipi.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Komut As New SqlClient.SqlCommand
                Komut.Connection = Baglan
                Komut.CommandText = "SELECT COUNT(*) FROM " & Islemler.MasterName & "..FATGENFISTIP WHERE FATGENFTNO=@FisTipNo"
                Komut.Parameters.AddWithValue("@FisTipNo", txtSatisFisTipi.Text.Trim)
                Dim VarOlanKullaniciAdi As Integer = Komut.ExecuteScalar()
                If VarOlanKullaniciAdi = 0 Then
                    Msg.Mesaj("Geçersiz Satış Fiş Tipi Girdiniz ...", True)
                    txtSatisFisTipi.Focus() : Baglan.Close() : Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If


            ' Nothing is written unless the user confirms. Declining leaves the editors and Bekle
            ' unchanged.
            If Msg.Sor(Msg.AskSave, False) = Windows.Forms.DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim KomutKayit As New SqlClient.SqlCommand
                KomutKayit.Connection = Baglan
                Dim islem As SqlClient.SqlTransaction
                ' The delete and the inserts share this transaction, so a failed insert rolls back
                ' the delete as well and the earlier rows are kept.
                islem = Baglan.BeginTransaction
                KomutKayit.Transaction = islem
                Try
                    KomutKayit.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                    KomutKayit.Parameters.AddWithValue("@Modul", CStr(CInt(modul)))
                    ' Admins delete the shared rows and their own rows. Other users delete only
                    ' rows tagged with their own user code, so the shared general rows are left
                    ' alone.
                    If tabGenel.PageVisible = True Then
                        KomutKayit.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL=@Modul" : KomutKayit.ExecuteNonQuery()
                    Else
                        KomutKayit.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL=@Modul" : KomutKayit.ExecuteNonQuery()
                    End If
                    ' The delete's parameters are removed before the same command, with its
                    ' connection and transaction, is handed to ManageParameters for the inserts.
                    KomutKayit.Parameters.Clear()
                    Dim Manage = New Obredex.Data.PrileZo.Manage.ManageParameters(KomutKayit)
                    Dim lstParams As New List(Of Obredex.Data.PrileZo.Models.ModelParameters)

                    ' The general codes are rebuilt only when the tab is visible, which matches
                    ' the broader delete above. These entries set no SABITKULKOD.
                    If tabGenel.PageVisible Then
                        ' An empty date editor is written as Date.MinValue. A non-empty one is
                        ' converted from its EditValue.
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), Date.MinValue), .SABITKONU = 1})
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), Date.MinValue), .SABITKONU = 2})

                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemOncesiIslem.EditValue, .SABITKONU = 26})
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemSonrasiIslem.EditValue, .SABITKONU = 27})

                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcAlisFaturaMiktarsiz.Checked, 1, 0), .SABITKONU = 84})
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcAlisFaturaBedelsizGiris.Checked = True, 1, 0), .SABITKONU = 85})
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisFaturaMiktarsiz.Checked, 1, 0), .SABITKONU = 86})
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisFaturaBedelsiz.Checked, 1, 0), .SABITKONU = 87})

                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Zorunlu.Checked, 1, 0), .SABITKONU = 81})
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Zorunlu.Checked, 1, 0), .SABITKONU = 82})
                        lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Zorunlu.Checked, 1, 0), .SABITKONU = 83})
                    End If
                    ' Per-user codes are always written with the current KulKod. Non-admin users
                    ' only ever replace these.
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod1.Text, .SABITKONU = 1013, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod2.Text, .SABITKONU = 1014, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod3.Text, .SABITKONU = 1015, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama1.Text, .SABITKONU = 1032, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama2.Text, .SABITKONU = 1033, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama3.Text, .SABITKONU = 1034, .SABITKULKOD = KulKod})
                    ' The radio groups' EditValue is stored as SABITINT, and ParametreGetir later
                    ' reads it back as the selected index.
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RbgAlisEvrakKontrol.EditValue, .SABITKONU = 1039, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RbgSatisEvrakKontrol.EditValue, .SABITKONU = 1040, .SABITKULKOD = KulKod})
                    ' An empty editor or a Nothing EditValue stores 0, which is the same "no slip
                    ' type" value that the validation above skips.
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtAlisFisTipi.Text = "" Or txtAlisFisTipi.EditValue Is Nothing, 0, txtAlisFisTipi.EditValue), .SABITKONU = 1035, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtSatisFisTipi.Text = "" Or txtSatisFisTipi.EditValue Is Nothing, 0, txtSatisFisTipi.EditValue), .SABITKONU = 1036, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtAlisDefaultCari.Text, .SABITKONU = 1037, .SABITKULKOD = KulKod})
                    lstParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtSatisDefaultCari.Text, .SABITKONU = 1038, .SABITKULKOD = KulKod})

                    Manage.Create(lstParams)

                    ' The commit happens only after every insert succeeds. Bekle is cleared only
                    ' on this path, so a failed save still counts as unsaved.
                    islem.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    Bekle = False
                Catch ex As Exception
                    ' A Rollback that itself fails is caught separately, so that error is reported
                    ' instead of escaping the outer handler.
                    Try
                        islem.Rollback()
                        Msg.Hata(ex)
                    Catch ex2 As Exception
                        Msg.Hata(ex2)
                    End Try
                End Try
                Baglan.Close()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves both default customer editors. The code of the first row picked in the
    ''' list dialog goes into whichever editor raised the click.
    ''' </summary>
    Private Sub txtAlisDefaultCari_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtAlisDefaultCari.ButtonClick, txtSatisDefaultCari.ButtonClick
        Dim frm As New ObredexCariForms.FrmListCarKart(True)
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            TryCast(sender, ButtonEdit).Text = frm.Result(0).CarKod
        End If
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Opens the slip type list and copies the first chosen FisTipNo into the editor. That text
    ''' change sets Bekle.
    ''' </summary>
    Private Sub txtAlisFisTipi_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtAlisFisTipi.ButtonClick
        Dim frm As New ObredexFaturaForms.FrmFatFisTipList
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TryCast(sender, ButtonEdit).Text = frm.Result(0).FisTipNo
        End If
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Same as the purchase slip type picker, used for the sales slip type editor.
    ''' </summary>
    Private Sub txtSatisFisTipi_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtSatisFisTipi.ButtonClick
        Dim frm As New ObredexFaturaForms.FrmFatFisTipList
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TryCast(sender, ButtonEdit).Text = frm.Result(0).FisTipNo
        End If
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' One handler serves all three special-code editors. The Tag of the clicked editor is passed
    ''' to FrmListOzkod, so each editor's Tag selects what that list shows.
    ''' </summary>
    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFisOzelKod1.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod3.ButtonClick
        Try
            Dim frm As New ObredexForms.FrmListOzkod(TryCast(sender, ButtonEdit).Tag, Moduller.FaturaModulu)
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = frm.Result(0).OzKod
            End If
            frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)

        End Try
    End Sub
    ''' <summary>
    ''' Closing goes through FormClosing, which may cancel it when Bekle is set.
    ''' </summary>
    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Kaydet handles its own errors. This catch covers anything that escapes it.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' After one confirmation, resets only the editors on the selected tab to the same defaults
    ''' Yeni uses. Nothing is saved, but the change handlers set Bekle, so closing afterwards asks
    ''' first.
    ''' </summary>
    Private Sub btnVarsayılan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayılan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = Windows.Forms.DialogResult.OK Then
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
                    dtDonemBasi.EditValue = ""
                    dtDonemSonu.EditValue = ""
                    RgbDonemOncesiIslem.SelectedIndex = 0
                    RgbDonemSonrasiIslem.SelectedIndex = 0
                    chcAlisFaturaMiktarsiz.Checked = False
                    chcAlisFaturaBedelsizGiris.Checked = False
                    chcSatisFaturaMiktarsiz.Checked = False
                    chcSatisFaturaBedelsiz.Checked = False
                    chkFisOzelKod1Zorunlu.Checked = False
                    chkFisOzelKod2Zorunlu.Checked = False
                    chkFisOzelKod3Zorunlu.Checked = False
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sets every editor on both tabs to its default: index 0, slip type 0, empty text, empty dates
    ''' and cleared boxes. The constructor calls it before loading the stored rows.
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
            ' An empty string leaves the date editors blank. Kaydet treats blank dates as not
            ' given and stores Date.MinValue for them.
            dtDonemBasi.EditValue = ""
            dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0
            RgbDonemSonrasiIslem.SelectedIndex = 0
            chcAlisFaturaMiktarsiz.Checked = False
            chcAlisFaturaBedelsizGiris.Checked = False
            chcSatisFaturaMiktarsiz.Checked = False
            chcSatisFaturaBedelsiz.Checked = False
            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Shared text-change handler. Any edit, including the values set by Yeni or ParametreGetir,
    ''' marks the form as changed.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(sender As Object, e As EventArgs) Handles dtDonemBasi.TextChanged, dtDonemSonu.TextChanged, txtAlisFisTipi.TextChanged, txtSatisFisTipi.TextChanged, txtFisAciklama1.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama3.TextChanged, txtFisOzelKod3.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod1.TextChanged, txtSatisDefaultCari.TextChanged, txtAlisDefaultCari.TextChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared handler for the four radio groups, marking the form as changed when a selection
    ''' moves.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(sender As Object, e As EventArgs) Handles RgbDonemOncesiIslem.EditValueChanged, RgbDonemSonrasiIslem.EditValueChanged, RbgAlisEvrakKontrol.EditValueChanged, RbgSatisEvrakKontrol.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Toggling any of the general tab's check boxes marks the form as changed.
    ''' </summary>
    Private Sub chcAlisFaturaMiktarsiz_CheckedChanged(sender As Object, e As EventArgs) Handles chkFisOzelKod3Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod1Zorunlu.CheckedChanged, chcAlisFaturaMiktarsiz.CheckedChanged, chcAlisFaturaBedelsizGiris.CheckedChanged, chcSatisFaturaMiktarsiz.CheckedChanged, chcSatisFaturaBedelsiz.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' With no pending changes the form closes. With Bekle set it closes only when the user answers
    ''' OK to the prompt, and any other answer cancels the close.
    ''' </summary>
    Private Sub FrmFaturaParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Bekle Then
                If Msg.Sor(Msg.AskCloseSave, True) = Windows.Forms.DialogResult.OK Then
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
