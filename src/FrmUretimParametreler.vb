' Loads, edits and saves the production module's settings, held as rows of TSABITLER in the
' company database, each row keyed by a SABITKONU topic code and an optional user code. The
' constructor decides whether the shared tab is visible, clears the editors with Yeni and then
' fills them with ParametreGetir. Kaydet deletes the matching rows and writes them again inside
' one transaction through ManageParameters. The Bekle flag is set by the change handlers, cleared
' after a load or a save, and checked when the form closes.
Imports ObredexForms.ObredexForm
Imports System.Windows.Forms
Imports ObredexCommon
Imports ObredexCommon.Obredex.Data.Eta
Imports ObredexCommon.Obredex.Extensions
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Editors
Imports ObredexForms

Public Class FrmUretimParametreler

    ''' <summary>
    ''' Messages is used for every error report, question and notice on the form.
    ''' </summary>
    Dim Msg As New Messages(Islemler.ApplicationName)
    ''' <summary>
    ''' A single connection shared by the load and the save; each opens it itself and closes it when
    ''' done.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' The user code is copied once here, so the load and the writes of the user rows use the value
    ''' from construction time.
    ''' </summary>
    Dim KulKod As String = Islemler.KulKod
    Dim Komut As New SqlClient.SqlCommand
    ''' <summary>
    ''' The unsaved-changes flag, read by FormClosing.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' Used in every query and in the document-number picker. The constructor has already loaded
    ''' with the default before a caller could set it, so changing it later only affects saves and
    ''' the picker.
    ''' </summary>
    Public modul As Moduller = Moduller.Uretim
    Dim con As New Obredex.Convert
    Dim Kont As New Controls(Islemler.Command)

    Public Sub New()

        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()
        ' The visibility of tabGenel is the admin switch for the rest of the form: it decides
        ' whether the shared topics 1, 2, 3, 4 and 30 are loaded, deleted and rewritten.
        If Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else
            tabGenel.PageVisible = False
        End If
        ' Yeni runs first so that any topic with no row keeps an empty value. Both calls fire the
        ' change handlers and set Bekle, and ParametreGetir clears it again at the end.
        Yeni()
        ParametreGetir()
    End Sub

    Private Sub ParametreGetir()
        Try
            If (Baglan.State = ConnectionState.Open) Then Baglan.Close()
            Baglan.Open()
            Dim Command As New SqlClient.SqlCommand
            Command.Connection = Baglan
            ' The rows returned are the user's own rows plus shared rows with an empty user code.
            ' Ordering by SABITKULKOD within each topic puts the empty code first, so a user's own
            ' row is read last and overwrites the shared value in the editor.
            Command.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
            Command.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim oku As SqlClient.SqlDataReader = Command.ExecuteReader
            While oku.Read = True
                ' Shared topics are put into the editors only when the admin tab is shown; topics
                ' 1003 to 1005 are always read.
                If tabGenel.PageVisible = True Then


                    If 1 = CInt(oku.Item("SABITKONU").ToString) Then
                        ' A stored date whose year equals 1900 is shown as an empty editor, and
                        ' any other date is shown as it is.
                        dtDonemBasi.EditValue = If(CDate(oku.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(oku.Item("SABITDATE").ToString))
                    End If
                    If 2 = CInt(oku.Item("SABITKONU").ToString) Then
                        dtDonemSonu.EditValue = If(CDate(oku.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(oku.Item("SABITDATE").ToString))
                    End If
                    If 3 = CInt(oku.Item("SABITKONU").ToString) Then
                        ' SABITINT is used directly as the radio group index, so a stored 0
                        ' selects the first item.
                        RgbDonemOncesiIslem.SelectedIndex = CInt(oku.Item("SABITINT").ToString)
                    End If
                    If 4 = CInt(oku.Item("SABITKONU").ToString) Then
                        RgbDonemSonrasiIslem.SelectedIndex = CInt(oku.Item("SABITINT").ToString)
                    End If

                    If 30 = CInt(oku.Item("SABITKONU").ToString) Then
                        txtIsEmriTakipNo.Text = CInt(oku.Item("SABITINT").ToString)
                    End If


                End If
                If 1003 = CInt(oku.Item("SABITKONU").ToString) Then
                    txtIsEmriAcmaFisTipi.Text = CInt(oku.Item("SABITINT").ToString)
                End If
                If 1005 = CInt(oku.Item("SABITKONU").ToString) Then
                    txtUretimEmirAcmaFisTipi.Text = CInt(oku.Item("SABITINT").ToString)
                End If
                If 1004 = CInt(oku.Item("SABITKONU").ToString) Then
                    txtIsEmriKapamaFisTipi.Text = CInt(oku.Item("SABITINT").ToString)
                End If
            End While
            ' The values set by the load have raised the change handlers, so the flag is cleared
            ' here. If a read throws before this line, the flag stays set.
            Bekle = False
            oku.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            ' Runs on success and on error, so the reader's connection is released even when a
            ' conversion fails midway.
            Baglan.Close()
        End Try
    End Sub

    Private Sub btnKaydet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub Kaydet()
        Try

            ' Focus moves off the editors before their values are read and checked.
            XtraTabControl1.Focus()
            ' The range is checked only when both dates are filled in. A start date later than the
            ' end date stops the save before any question is asked or any row is changed.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Exit Sub
            End If
            ' The save goes ahead only when the answer is 1.
            If Msg.Sor(Msg.AskSave, False) = 1 Then

                If (Baglan.State = ConnectionState.Open) Then Baglan.Close()
                Baglan.Open()
                Dim Command As New SqlClient.SqlCommand
                Command.Connection = Baglan
                Dim Tran As SqlClient.SqlTransaction
                Tran = Baglan.BeginTransaction
                Command.Transaction = Tran
                Try
                    Command.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                    ' An admin deletes both the shared rows and their own rows for the module. Any
                    ' other user deletes only their own rows, which leaves the shared ones
                    ' untouched.
                    If tabGenel.PageVisible = True Then
                        Command.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        Command.ExecuteNonQuery()
                    Else
                        Command.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        Command.ExecuteNonQuery()
                    End If
                    ' The @KulKod parameter is removed so the same command is handed to
                    ' ManageParameters without it.
                    Command.Parameters.Clear()


                    Dim Pmanager As New Obredex.Data.PrileZo.Manage.ManageParameters(Command)
                    Dim Params As New List(Of Obredex.Data.PrileZo.Models.ModelParameters)
                    If tabGenel.PageVisible = True Then


                        Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                    {
                        .SABITMODUL = modul,
                        .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), Nothing),
                        .SABITKONU = 1
                    })

                        Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                    {
                        .SABITMODUL = modul,
                        .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), Nothing),
                        .SABITKONU = 2
                    })

                        Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                    {
                        .SABITMODUL = modul,
                        .SABITINT = CInt(RgbDonemOncesiIslem.EditValue),
                        .SABITKONU = 3
                    })

                        Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                    {
                        .SABITMODUL = modul,
                        .SABITINT = CInt(RgbDonemSonrasiIslem.EditValue),
                        .SABITKONU = 4
                    })
                        ' Val turns the text into the integer SABITINT; an empty box is 0.
                        Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                    {
                        .SABITMODUL = modul,
                        .SABITINT = Val(txtIsEmriTakipNo.Text),
                        .SABITKONU = 30
                    })

                    End If

                    ' The three order-slip types are written with the user's code, so each user
                    ' keeps their own values beside the shared topics. Val reads leading digits,
                    ' so "15" is stored as 15.
                    Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                {
                    .SABITKULKOD = KulKod,
                    .SABITMODUL = modul,
                    .SABITINT = Val(txtIsEmriAcmaFisTipi.Text),
                    .SABITKONU = 1003
                })
                    Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                {
                    .SABITKULKOD = KulKod,
                    .SABITMODUL = modul,
                    .SABITINT = Val(txtIsEmriKapamaFisTipi.Text),
                    .SABITKONU = 1004
                })
                    Params.Add(New Obredex.Data.PrileZo.Models.ModelParameters With
                {
                    .SABITKULKOD = KulKod,
                    .SABITMODUL = modul,
                    .SABITINT = Val(txtUretimEmirAcmaFisTipi.Text),
                    .SABITKONU = 1005
                })

                    ' The rows are inserted on the same command and transaction, so the earlier
                    ' delete and these inserts commit or roll back together.
                    Pmanager.Create(Params)

                    Tran.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    ' A successful commit counts as saved, so closing the form afterwards asks no
                    ' question.
                    Bekle = False
                Catch Ex As Exception
                    ' If the rollback itself fails, that error is the one reported instead of the
                    ' original save error.
                    Try
                        Tran.Rollback()
                        Msg.Hata(Ex)
                    Catch Exc As Exception
                        Msg.Hata(Exc)
                    End Try
                End Try

                ' The inner catch handles save errors, so this close is reached after a commit and
                ' after a rollback alike.
                Baglan.Close()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnVarsayilan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = 1 Then
                ' Clears the editors only while the shared tab is the selected page; nothing is
                ' written until Kaydet runs.
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then

                    dtDonemBasi.EditValue = ""
                    dtDonemSonu.EditValue = ""
                    RgbDonemOncesiIslem.SelectedIndex = 0
                    RgbDonemSonrasiIslem.SelectedIndex = 0
                    txtIsEmriAcmaFisTipi.Text = ""
                    txtUretimEmirAcmaFisTipi.Text = ""
                    txtIsEmriTakipNo.Text = ""


                End If
            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Public and also called by the constructor. It resets the shared and user editors to empty or
    ''' to the first radio item, and these changes raise the change handlers.
    ''' </summary>
    Public Sub Yeni()
        Try
            dtDonemBasi.EditValue = ""
            dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0
            RgbDonemSonrasiIslem.SelectedIndex = 0
            txtIsEmriAcmaFisTipi.Text = ""
            txtUretimEmirAcmaFisTipi.Text = ""
            txtIsEmriTakipNo.Text = ""

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The date editors and the code boxes share this handler, so a change to any marks the form as changed.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(sender As Object, e As EventArgs) Handles dtDonemSonu.TextChanged, dtDonemBasi.TextChanged, txtIsEmriTakipNo.TextChanged, txtIsEmriAcmaFisTipi.TextChanged, txtIsEmriKapamaFisTipi.TextChanged, txtUretimEmirAcmaFisTipi.TextChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub chkFisOzelKod1Zorunlu_CheckedChanged(sender As Object, e As EventArgs)
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub FrmUretimParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' With unsaved changes, an answer of 1 lets the form close and any other answer keeps
            ' it open. No save is done here in either case.
            If Bekle = True Then
                If Msg.Sor(Msg.AskCloseSave, True) = 1 Then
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
    ''' Both radio groups share this handler, so a change of selection in either one marks the form
    ''' as changed.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(sender As Object, e As EventArgs) Handles RgbDonemOncesiIslem.EditValueChanged, RgbDonemSonrasiIslem.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As ButtonPressedEventArgs)
        Try
            Dim frmL As New FrmListOzkod(CInt(TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Tag), Moduller.STK)
            If frmL.ShowDialog = DialogResult.OK Then
                TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Text = frmL.Result(0).OzKod

            End If
            frmL.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the document-number list for the current module. On OK, the first selected entry's
    ''' EvrSiraNo replaces the box text, and that change sets Bekle.
    ''' </summary>
    Private Sub txtIsEmriTakipNo_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtIsEmriTakipNo.ButtonClick
        Try
            Dim Btn As DevExpress.XtraEditors.ButtonEdit = TryCast(sender, DevExpress.XtraEditors.ButtonEdit)
            Dim frmL As New FrmListEvrakNo(modul)
            If frmL.ShowDialog = DialogResult.OK Then
                Btn.Text = frmL.Result(0).EvrSiraNo
            End If
            frmL.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The three slip-type boxes use the same list form, and on OK each takes the first result's
    ''' FisTipNo. The list form is disposed after ShowDialog on both paths.
    ''' </summary>
    Private Sub txtIsEmriAcmaFisTipi_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtIsEmriAcmaFisTipi.ButtonClick
        Try
            Dim frmL As New FrmUrtFisTipList()
            If frmL.ShowDialog = DialogResult.OK Then
                txtIsEmriAcmaFisTipi.Text = frmL.Result(0).FisTipNo
            End If
            frmL.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets the production-order opening type, saved under topic 1005.
    ''' </summary>
    Private Sub txtUretimEmirAcmaFisTipi_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtUretimEmirAcmaFisTipi.ButtonClick
        Try
            Dim frmL As New FrmUrtFisTipList()
            If frmL.ShowDialog = DialogResult.OK Then
                txtUretimEmirAcmaFisTipi.Text = frmL.Result(0).FisTipNo
            End If
            frmL.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets the closing type, saved under topic 1004.
    ''' </summary>
    Private Sub txtIsEmriKapamaFisTipi_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtIsEmriKapamaFisTipi.ButtonClick
        Try
            Dim frmL As New FrmUrtFisTipList()
            If frmL.ShowDialog = DialogResult.OK Then
                txtIsEmriKapamaFisTipi.Text = frmL.Result(0).FisTipNo
            End If
            frmL.Dispose()
        Catch ex As Exception

        End Try
    End Sub


End Class
