' Loads and saves the stock module's settings, which are rows in the company database's TSABITLER
' table keyed by SABITKONU and holding a date, integer or string value. The constructor hides the
' general tab for users who are not admins, clears every control with Yeni, then fills them from
' the database with ParametreGetir. Kaydet deletes the rows this user may change and recreates
' them from the controls inside one transaction through ManageParameters. The change handlers set
' Bekle, which FormClosing checks before closing; loading and saving reset it.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Data.Eta
Imports ObredexCommon.Obredex.Data.PrileZo.Manage
Imports ObredexCommon.Obredex.Data.PrileZo.Models
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Data


Public Class FrmStokParametreler
    Dim Msg As Messages = New Messages(Islemler.ApplicationName)
    ''' <summary>
    ''' A separate connection built from the shared command's connection string; each load or save
    ''' opens it and closes it again.
    ''' </summary>
    Dim Baglan As SqlConnection = New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim KulKod As String = Islemler.KulKod
    Dim Komut As New SqlCommand
    ''' <summary>
    ''' Unsaved-changes flag: every edit handler sets it, while a finished load or a committed save
    ''' clears it.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' Used as the SABITMODUL filter in every query and as the module on every saved row, so all
    ''' settings here are scoped to it.
    ''' </summary>
    Public modul As Moduller = Moduller.Stok
    Dim con As New Obredex.Convert()
    Dim Kont As Controls = New Controls(Islemler.Command)

    Sub New()
        ' Bu çağrı, form Tasarımcısı için gereklidir.
        InitializeComponent()
        ' Only KULADMIN = 1 shows the general tab. Both loading and saving test its visibility to
        ' decide whether shared rows are read and written.
        If Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else
            tabGenel.PageVisible = False
        End If
        ' InitializeComponent() çağrısından sonra başlangıç işlemlerini ekleyin.
        Yeni()
        ' Filling the controls raises their change handlers and sets Bekle; ParametreGetir clears
        ' it again at the end.
        ParametreGetir()

    End Sub
    Private Sub ParametreGetir()
        Try
            ' Closing first keeps Open from throwing when an earlier call left the connection
            ' open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()

            Dim Cmd As New SqlCommand
            Cmd.Connection = Baglan
            ' Reads both shared rows (empty SABITKULKOD) and this user's rows. Within one
            ' SABITKONU the empty code sorts first, so a user's own row is read later and
            ' overwrites the shared value in the same control.
            Cmd.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD = @KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
            ' A null user code becomes an empty string, so only the shared rows match.
            Cmd.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim Dr As SqlDataReader = Cmd.ExecuteReader
            While Dr.Read
                ' The admin-only keys are applied only when the general tab is visible; for other
                ' users those controls keep Yeni's defaults.
                If tabGenel.PageVisible = True Then
                    ' A stored date whose year is 1900 is treated as no date and clears the
                    ' editor; any other year is shown as the date.
                    If CInt(Dr.Item("SABITKONU").ToString) = 1 Then dtDonemBasi.EditValue = If(CDate(Dr.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(Dr.Item("SABITDATE").ToString))
                    If CInt(Dr.Item("SABITKONU").ToString) = 2 Then dtDonemSonu.EditValue = If(CDate(Dr.Item("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(Dr.Item("SABITDATE").ToString))
                    ' The stored integer is used directly as the radio group's selected index.
                    If CInt(Dr.Item("SABITKONU").ToString) = 10 Then RgbDonemOncesiIslem.SelectedIndex = CInt(Dr.Item("SABITINT").ToString)
                    If CInt(Dr.Item("SABITKONU").ToString) = 11 Then RgbDonemSonrasiIslem.SelectedIndex = CInt(Dr.Item("SABITINT").ToString)
                    If CInt(Dr.Item("SABITKONU").ToString) = 83 Then chkFisOzelKod1Zorunlu.Checked = CDbl(Dr.Item("SABITINT").ToString) = 1
                    If CInt(Dr.Item("SABITKONU").ToString) = 84 Then chkFisOzelKod2Zorunlu.Checked = CDbl(Dr.Item("SABITINT").ToString) = 1
                    If CInt(Dr.Item("SABITKONU").ToString) = 85 Then chkFisOzelKod3Zorunlu.Checked = CDbl(Dr.Item("SABITINT").ToString) = 1
                    If CInt(Dr.Item("SABITKONU").ToString) = 86 Then chkAlisStokFisiMiktarsizGiris.Checked = CDbl(Dr.Item("SABITINT").ToString) = 1
                    If CInt(Dr.Item("SABITKONU").ToString) = 87 Then chkAlisStokFisiBedelsizGiris.Checked = CDbl(Dr.Item("SABITINT").ToString) = 1
                    If CInt(Dr.Item("SABITKONU").ToString) = 88 Then chkSatisStokFisiMiktarsizGiris.Checked = CDbl(Dr.Item("SABITINT").ToString) = 1
                    If CInt(Dr.Item("SABITKONU").ToString) = 89 Then chkSatisStokFisiBedelsizGiris.Checked = CDbl(Dr.Item("SABITINT").ToString) = 1
                    If CInt(Dr.Item("SABITKONU").ToString) = 13 Then chkDepoKartBakiyeKontrol.SelectedIndex = CInt(Dr.Item("SABITINT").ToString)
                    If CInt(Dr.Item("SABITKONU").ToString) = 111 Then txtPDMKasaAdi.Text = Dr.Item("SABITSTR").ToString
                    If CInt(Dr.Item("SABITKONU").ToString) = 112 Then txtPDMKullaniciAdi.Text = Dr.Item("SABITSTR").ToString
                    If CInt(Dr.Item("SABITKONU").ToString) = 113 Then txtPDMKullaniciSifre.Text = Dr.Item("SABITSTR").ToString

                End If
                ' These keys are applied for every user, whether or not the general tab is shown.
                If CInt(Dr.Item("SABITKONU").ToString) = 1026 Then txtFisOzelKod1.Text = Dr.Item("SABITSTR").ToString
                If CInt(Dr.Item("SABITKONU").ToString) = 1027 Then txtFisOzelKod2.Text = Dr.Item("SABITSTR").ToString
                If CInt(Dr.Item("SABITKONU").ToString) = 1028 Then txtFisOzelKod3.Text = Dr.Item("SABITSTR").ToString

                If CInt(Dr.Item("SABITKONU").ToString) = 1029 Then
                    txtFisAciklama1.Text = Dr.Item("SABITSTR").ToString
                End If
                If CInt(Dr.Item("SABITKONU").ToString) = 1030 Then
                    txtFisAciklama2.Text = Dr.Item("SABITSTR").ToString
                End If
                If CInt(Dr.Item("SABITKONU").ToString) = 1031 Then
                    txtFisAciklama3.Text = Dr.Item("SABITSTR").ToString
                End If
            End While
            ' Resets the flag that filling the controls set. If reading fails before this line,
            ' Bekle stays set and closing will prompt.
            Bekle = False
            Dr.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try
    End Sub
    Private Sub btnKaydet_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            ' Kaydet has its own catch; this handler only catches errors that escape it.
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub Kaydet()
        Try
            ' Moving focus to the tab control lets an editor still being typed in commit its value
            ' before the dates are compared.
            XtraTabControl1.Focus()
            ' The check runs only when both dates are filled. If the start date is later than the
            ' end date, the method shows a message and returns before the save prompt, so nothing
            ' is deleted or written.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Exit Sub
            End If

            If Msg.Sor(Msg.AskSave, False) = Windows.Forms.DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Cmd As New SqlCommand
                Cmd.Connection = Baglan
                ' The delete and the recreation share this transaction, so a failure in Create
                ' rolls the table back to its earlier rows instead of leaving them deleted.
                Dim Tran As SqlTransaction = Baglan.BeginTransaction
                Cmd.Transaction = Tran
                Try

                    ' An admin deletes both the shared rows and the user's own rows. Any other
                    ' user deletes only his own rows, so the shared rows remain untouched.
                    If tabGenel.PageVisible = True Then

                        Cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        ' Parameters are cleared after each statement so the same command can be
                        ' reused by ManageParameters.
                        Cmd.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Cmd.ExecuteNonQuery()
                        Cmd.Parameters.Clear()
                    Else
                        Cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        Cmd.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Cmd.ExecuteNonQuery()
                        Cmd.Parameters.Clear()
                    End If

                    Dim manageParameters As ManageParameters = New ManageParameters(Cmd)

                    Dim createParameterList = New List(Of ModelParameters)()
                    ' Shared rows are recreated only on the admin path, matching the wider delete
                    ' above; these rows set no SABITKULKOD.
                    If tabGenel.PageVisible = True Then
                        ' An empty date editor is saved as Date.MinValue rather than left unset.
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, dtDonemBasi.EditValue, Date.MinValue), .SABITKONU = 1})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, dtDonemSonu.EditValue, Date.MinValue), .SABITKONU = 2})

                        ' The radio group's EditValue is saved. Loading puts SABITINT back as
                        ' SelectedIndex, so the value is read back as an index.
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemOncesiIslem.EditValue, .SABITKONU = 10})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemSonrasiIslem.EditValue, .SABITKONU = 11})
                        ' Check boxes are stored as 1 or 0, and loading treats only 1 as checked.
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Zorunlu.Checked = True, 1, 0), .SABITKONU = 83})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Zorunlu.Checked = True, 1, 0), .SABITKONU = 84})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Zorunlu.Checked = True, 1, 0), .SABITKONU = 85})

                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkAlisStokFisiMiktarsizGiris.Checked = True, 1, 0), .SABITKONU = 86})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkAlisStokFisiBedelsizGiris.Checked = True, 1, 0), .SABITKONU = 87})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkSatisStokFisiMiktarsizGiris.Checked = True, 1, 0), .SABITKONU = 88})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkSatisStokFisiBedelsizGiris.Checked = True, 1, 0), .SABITKONU = 89})

                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = chkDepoKartBakiyeKontrol.EditValue, .SABITKONU = 13})

                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtPDMKasaAdi.Text.Trim, .SABITKONU = 111})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtPDMKullaniciAdi.Text.Trim, .SABITKONU = 112})
                        createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtPDMKullaniciSifre.Text.Trim, .SABITKONU = 113})


                    End If

                    ' These per-user rows carry KulKod and are written on both paths, since both
                    ' deletes removed this user's rows.
                    createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1026, .SABITSTR = txtFisOzelKod1.Text, .SABITKULKOD = KulKod})
                    createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1027, .SABITSTR = txtFisOzelKod2.Text, .SABITKULKOD = KulKod})
                    createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1028, .SABITSTR = txtFisOzelKod3.Text, .SABITKULKOD = KulKod})


                    createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama1.Text, .SABITKONU = 1029, .SABITKULKOD = KulKod})
                    createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama2.Text, .SABITKONU = 1030, .SABITKULKOD = KulKod})
                    createParameterList.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama3.Text, .SABITKONU = 1031, .SABITKULKOD = KulKod})




                    ' Create receives the list only after all rows are built, so every insert runs
                    ' after the delete and inside the transaction.
                    manageParameters.Create(createParameterList)
                    Tran.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    ' Cleared only after a successful commit; after a rollback Bekle stays set, so
                    ' closing still prompts.
                    Bekle = False
                Catch ex As Exception
                    ' A rollback failure is reported on its own, and the original error is
                    ' reported afterwards.
                    Try
                        Tran.Rollback()
                    Catch ex2 As Exception
                        Msg.Hata(ex2)
                    End Try
                    Msg.Hata(ex)
                End Try
                ' Runs after both commit and rollback, because the inner catch does not rethrow.
                Baglan.Close()

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    Private Sub btnVarsayilan_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try

            ' Reset affects only the controls on the currently selected tab and writes nothing to
            ' the database; Kaydet must be run to store it.
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = Windows.Forms.DialogResult.OK Then
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
                    ' Clearing these controls raises their change handlers, so Bekle becomes set
                    ' and closing will prompt.
                    dtDonemBasi.EditValue = ""
                    dtDonemSonu.EditValue = ""
                    RgbDonemOncesiIslem.SelectedIndex = 0
                    RgbDonemSonrasiIslem.SelectedIndex = 0
                    chkFisOzelKod1Zorunlu.Checked = False
                    chkFisOzelKod2Zorunlu.Checked = False
                    chkFisOzelKod3Zorunlu.Checked = False

                    chkAlisStokFisiMiktarsizGiris.Checked = False
                    chkAlisStokFisiBedelsizGiris.Checked = False
                    chkSatisStokFisiMiktarsizGiris.Checked = False
                    chkSatisStokFisiBedelsizGiris.Checked = False
                    chkDepoKartBakiyeKontrol.SelectedIndex = 0


                End If

                ' Both checks compare page names, so when neither tab is selected the method
                ' changes nothing.
                If XtraTabControl1.SelectedTabPage.Name = tabKullaniciParametreleri.Name Then

                    txtFisOzelKod1.Text = ""
                    txtFisOzelKod2.Text = ""
                    txtFisOzelKod3.Text = ""


                    txtFisAciklama1.Text = ""
                    txtFisAciklama2.Text = ""
                    txtFisAciklama3.Text = ""


                End If
            Else

            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Blanks every control, the admin-only ones included, giving the defaults that stay in place
    ''' for any key with no stored row.
    ''' </summary>
    Sub Yeni()
        Try
            dtDonemBasi.EditValue = ""
            dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0
            RgbDonemSonrasiIslem.SelectedIndex = 0
            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False

            chkAlisStokFisiMiktarsizGiris.Checked = False
            chkAlisStokFisiBedelsizGiris.Checked = False
            chkSatisStokFisiMiktarsizGiris.Checked = False
            chkSatisStokFisiBedelsizGiris.Checked = False
            chkDepoKartBakiyeKontrol.SelectedIndex = 0


            txtFisOzelKod1.Text = ""
            txtFisOzelKod2.Text = ""
            txtFisOzelKod3.Text = ""


            txtFisAciklama1.Text = ""
            txtFisAciklama2.Text = ""
            txtFisAciklama3.Text = ""
            txtPDMKasaAdi.Text = ""
            txtPDMKullaniciAdi.Text = ""
            txtPDMKullaniciSifre.Text = ""

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnKapat_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' One handler for all the text and date editors; it only marks the form as changed, which
    ''' FormClosing reads.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtDonemBasi.TextChanged, dtDonemSonu.TextChanged, txtFisAciklama1.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama3.TextChanged,
        txtFisOzelKod1.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod3.TextChanged, txtPDMKasaAdi.TextChanged, txtPDMKullaniciAdi.TextChanged, txtPDMKullaniciSifre.TextChanged

        Try
            Bekle = True


        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub chkFisOzelKod1Zorunlu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkFisOzelKod1Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod3Zorunlu.CheckedChanged, chkAlisStokFisiMiktarsizGiris.CheckedChanged, chkAlisStokFisiBedelsizGiris.CheckedChanged, chkSatisStokFisiMiktarsizGiris.CheckedChanged, chkSatisStokFisiBedelsizGiris.CheckedChanged

        Try
            Bekle = True

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub FrmStokParametreler_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' With unsaved changes the user is asked. OK lets the form close without saving, and
            ' any other answer cancels the close.
            If Bekle = True Then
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
    ''' Radio groups and the balance-check selector mark the form changed through EditValueChanged
    ''' rather than CheckedChanged.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RgbDonemOncesiIslem.EditValueChanged, RgbDonemSonrasiIslem.EditValueChanged, chkDepoKartBakiyeKontrol.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFisOzelKod1.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod3.ButtonClick

        Try
            ' The clicked editor's Tag, converted to an integer, and the stock module are passed
            ' to the picker, so each of the three editors needs a numeric Tag.
            Dim frmSecOzKod As ObredexForms.FrmListOzkod = New ObredexForms.FrmListOzkod(CInt((TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Tag)), Moduller.Stok)
            If frmSecOzKod.ShowDialog() = DialogResult.OK Then
                ' The first selected result's OzKod goes into the editor that was clicked. The
                ' text change sets Bekle through the shared handler.
                TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Text = frmSecOzKod.Result(0).OzKod
            End If
            ' Disposed on either dialog result, since ShowDialog does not dispose the form.
            frmSecOzKod.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
