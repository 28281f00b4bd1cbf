' These handlers track whether the parameter settings have changed and guard the form's close.
' Every "required" check box and both period radio groups set the shared Bekle flag. The
' FormClosing handler reads that flag to decide whether to ask before closing. The special-code
' button editors open a picker dialog and copy the chosen code back into the editor. Exceptions in
' each handler go to Msg.Hata.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Drawing2D
Imports ObredexCommon.Obredex
Imports ObredexForms
Imports ObredexFaturaForms
Imports ObredexStokForms
Imports ObredexCariForms
Imports ObredexIrsaliyeForms
Imports DevExpress.XtraBars
Imports ObredexOrderForms

Partial Public Class FrmCariParametreler
    Inherits XtraForm

    ''' <summary>
    ''' This one handler serves all the "required" check boxes and only raises Bekle. Adding a new
    ''' check box to the Handles list is enough to include it in the close prompt.
    ''' </summary>
    Private Sub chkFisOzelKod1Zorunlu_CheckedChanged(sender As Object, e As EventArgs) Handles chkFisOzelKod1Zorunlu.CheckedChanged, chkFisOzelKod3Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkYetkiliZorunlu.CheckedChanged, chkAdresZorunlu.CheckedChanged, chkIlZorunlu.CheckedChanged, chkIlceZorunlu.CheckedChanged, chkUlkeZorunlu.CheckedChanged, chkEpostaZorunlu.CheckedChanged, chkBolgeKoduZorunlu.CheckedChanged, chkSektorKoduZorunlu.CheckedChanged, chkKartOzelKod5Zorunlu.CheckedChanged, chkKartOzelKod4Zorunlu.CheckedChanged, chkKartOzelKod3Zorunlu.CheckedChanged, chkKartOzelKod1Zorunlu.CheckedChanged, chkKartOzelKod2Zorunlu.CheckedChanged, chkFisAciklama1Zorunlu.CheckedChanged, chkFisAciklama2Zorunlu.CheckedChanged, chkFisAciklama3Zorunlu.CheckedChanged, chkKartAciklama1Zorunlu.CheckedChanged, chkKartAciklama2Zorunlu.CheckedChanged, chkKartAciklama3Zorunlu.CheckedChanged, chkKartAciklama4Zorunlu.CheckedChanged, chkKartAciklama5Zorunlu.CheckedChanged, chkKartVergiZorunlu.CheckedChanged, chkOdemeGunuZorunlu.CheckedChanged, chkOdemeSekliZorunlu.CheckedChanged, chkTeslimatSekliZorunlu.CheckedChanged
        Try

            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub FrmCariParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try


            ' When Bekle is raised, the close goes ahead only if the prompt returns OK; any other
            ' answer cancels the close. When Bekle is not raised, the form closes with no prompt.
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

    Private Sub RgbDonemOncesiIslem_EditValueChanged(sender As Object, e As EventArgs) Handles RgbDonemSonrasiIslem.EditValueChanged, RgbDonemOncesiIslem.EditValueChanged
        Try


            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtFisOzelKod3.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod1.ButtonClick, txtKartOzelKod5.ButtonClick, txtKartOzelKod4.ButtonClick, txtKartOzelKod3.ButtonClick, txtKartOzelKod2.ButtonClick, txtKartOzelKod1.ButtonClick
        Try
            ' The sender's Tag must convert to an integer through CInt. That number, together with
            ' the Cari_Parametreler module, selects which code list the picker shows.
            Using x As New FrmListOzkod(CInt((TryCast(sender, ButtonEdit)).Tag), Enums.Moduller.Cari_Parametreler)
                If x.ShowDialog = DialogResult.OK Then
                    ' Only the first selected result is written back, into the editor that raised
                    ' the click.
                    TryCast(sender, ButtonEdit).Text = x.Result(0).OzKod
                End If
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

End Class
