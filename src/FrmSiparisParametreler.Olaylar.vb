' Handles the form's toolbar buttons, editor change events, closing check and salesperson lookup.
' Every tracked editor's change event sets the shared Bekle flag, and FormClosing reads that flag
' to decide whether to ask before closing. The reset button clears only the fields on the
' currently selected tab, while Yeni sets the fields of both tabs to their defaults in one pass. A
' button on txtPlasiyerKodu fills it from a modal user-card list. Each handler passes any
' exception to Msg.Hata instead of letting it escape.
Imports System.Windows.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports ObredexCariForms

Partial Public Class FrmSiparisParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saving runs through Kaydet. Nothing here closes the form, so if Kaydet throws, the exception
    ''' goes to Msg.Hata and the user's edits stay on screen.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The user must answer OK first; any other answer leaves every value as it is. Only the page
    ''' being viewed is reset, matched by page name against tabKullanici and tabGenel, so fields on
    ''' any other page keep their values.
    ''' </summary>
    Private Sub btnVarsayılan_ItemClick(sender As Object, e As ItemClickEventArgs) Handles btnVarsayılan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = Windows.Forms.DialogResult.OK Then
                If XtraTabControl1.SelectedTabPage.Name = tabKullanici.Name Then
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
                    ' Index 2 selects the third option of the group, the same default that Yeni
                    ' applies.
                    rbgIhracKayitli.SelectedIndex = 2
                    txtPlasiyerKodu.Text = ""
                End If
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
                    ' chkPlasiyerKoduZorunlu is cleared with this page, while txtPlasiyerKodu is
                    ' cleared with the other page. Resetting one page therefore leaves the other
                    ' half of that pair untouched.
                    RbgAlisEvrakKontrol.SelectedIndex = 0
                    RbgSatisEvrakKontrol.SelectedIndex = 0
                    ' The integer 0 is converted to the text "0" on assignment, so the counters
                    ' show 0 rather than blank.
                    txtAlisSipNoTakip.Text = 0
                    txtSatisSipNoTakip.Text = 0
                    dtDonemBasi.EditValue = ""
                    dtDonemSonu.EditValue = ""
                    RgbDonemOncesiIslem.SelectedIndex = 0
                    RgbDonemSonrasiIslem.SelectedIndex = 0
                    chcAlisSiparisMiktarsiz.Checked = False
                    chcAlisSiparisFinans.Checked = False
                    chcSatisSiparisFinans.Checked = False
                    chcSatisSiparisPartiGiris.Checked = False
                    chcSatisSiparisOdemePlaniZorunlu.Checked = False
                    chcNumuneOnayiZorunlu.Checked = False
                    chcAlisSiparisBedelsizGiris.Checked = False
                    chcSatisSiparisMiktarsiz.Checked = False
                    chcSatisSiparisBedelsiz.Checked = False
                    chkAlisSiparisTerminTarihi.Checked = False
                    chkSatisSiparisTerminTarihi.Checked = False
                    chkFisOzelKod1Zorunlu.Checked = False
                    chkFisOzelKod2Zorunlu.Checked = False
                    chkFisOzelKod3Zorunlu.Checked = False
                    chkFisOzelKod1Giris.Checked = False
                    chkFisOzelKod2Giris.Checked = False
                    chkFisOzelKod3Giris.Checked = False
                    chkIhracKayitliZorunlu.Checked = False
                    chkPlasiyerKoduZorunlu.Checked = False
                End If
            Else

            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Covers the fields of both tabs at once and asks nothing, unlike the reset button. The values
    ''' match those the reset button applies page by page, for example index 2 for rbgIhracKayitli
    ''' and 0 for both order number counters.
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
            rbgIhracKayitli.SelectedIndex = 2
            chkPlasiyerKoduZorunlu.Checked = False
            txtAlisSipNoTakip.Text = 0
            txtSatisSipNoTakip.Text = 0
            dtDonemBasi.EditValue = ""
            dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0
            RgbDonemSonrasiIslem.SelectedIndex = 0
            chcAlisSiparisMiktarsiz.Checked = False
            chcAlisSiparisFinans.Checked = False
            chcSatisSiparisFinans.Checked = False
            chcSatisSiparisPartiGiris.Checked = False
            chcSatisSiparisOdemePlaniZorunlu.Checked = False
            chcNumuneOnayiZorunlu.Checked = False
            chcAlisSiparisBedelsizGiris.Checked = False
            chcSatisSiparisMiktarsiz.Checked = False
            chcSatisSiparisBedelsiz.Checked = False
            chkAlisSiparisTerminTarihi.Checked = False
            chkSatisSiparisTerminTarihi.Checked = False
            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False
            chkFisOzelKod1Giris.Checked = False
            chkFisOzelKod2Giris.Checked = False
            chkFisOzelKod3Giris.Checked = False
            chkIhracKayitliZorunlu.Checked = False
            txtPlasiyerKodu.Text = ""
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Any text change in these editors marks the form as changed. Values set in code also raise
    ''' TextChanged when the text really changes, so Yeni and the reset button can set the flag as
    ''' well.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(sender As Object, e As EventArgs) Handles dtDonemBasi.TextChanged, dtDonemSonu.TextChanged, txtAlisFisTipi.TextChanged, txtSatisFisTipi.TextChanged, txtAlisDefaultCari.TextChanged, txtSatisDefaultCari.TextChanged, txtFisOzelKod1.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod3.TextChanged, txtFisAciklama1.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama3.TextChanged, txtSatisSipNoTakip.TextChanged, txtAlisSipNoTakip.TextChanged, txtPlasiyerKodu.TextChanged
        ' These handlers only ever set Bekle to True, and nothing in this file sets it back to
        ' False. After any tracked editor changes, the close prompt appears unless Bekle is
        ' cleared elsewhere.
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Radio groups report changes through EditValueChanged rather than TextChanged, so they need
    ''' their own handler to raise the same flag.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(sender As Object, e As EventArgs) Handles RgbDonemOncesiIslem.EditValueChanged, RgbDonemSonrasiIslem.EditValueChanged, RbgAlisEvrakKontrol.EditValueChanged, RbgSatisEvrakKontrol.EditValueChanged, rbgIhracKayitli.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Toggling any of the check boxes marks the form as changed.
    ''' </summary>
    Private Sub chcAlisSiparisMiktarsiz_CheckedChanged(sender As Object, e As EventArgs) Handles chcAlisSiparisMiktarsiz.CheckedChanged, chcAlisSiparisFinans.CheckedChanged, chcSatisSiparisFinans.CheckedChanged, chcSatisSiparisMiktarsiz.CheckedChanged, chcAlisSiparisBedelsizGiris.CheckedChanged, chcSatisSiparisBedelsiz.CheckedChanged, chkAlisSiparisTerminTarihi.CheckedChanged, chkSatisSiparisTerminTarihi.CheckedChanged, chkFisOzelKod1Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod3Zorunlu.CheckedChanged, chcSatisSiparisPartiGiris.CheckedChanged, chcSatisSiparisOdemePlaniZorunlu.CheckedChanged, chcNumuneOnayiZorunlu.CheckedChanged, chkFisOzelKod1Giris.CheckedChanged, chkFisOzelKod2Giris.CheckedChanged, chkFisOzelKod3Giris.CheckedChanged, chkIhracKayitliZorunlu.CheckedChanged, chkPlasiyerKoduZorunlu.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With Bekle False, the form closes without a prompt. With Bekle True, answering OK to
    ''' Msg.AskCloseSave lets the close go ahead, and any other answer sets e.Cancel so the form
    ''' stays open with its edits.
    ''' </summary>
    Private Sub FrmSiparisParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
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

    Private Sub txtPlasiyerKodu_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtPlasiyerKodu.ButtonClick
        Try
            ' Shows the user-card list modally and waits for it. The Using block disposes the list
            ' once its choice has been read.
            Using frmList As New ObredexForms.FrmListKulKart
                frmList.ShowDialog()
                ' Only an OK result copies a code, and only KulKod of the first entry in Result is
                ' used. Cancelling leaves the current text unchanged.
                If frmList.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' If the new code differs from the old text, TextChanged fires and sets Bekle,
                    ' so the picked value counts as an unsaved change.
                    txtPlasiyerKodu.Text = frmList.Result.Item(0).KulKod
                End If
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
