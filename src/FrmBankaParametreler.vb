Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Data

Public Class FrmBankaParametreler
	''' <summary>
	''' Shared message helper that every handler uses for confirmations (Sor), notices (Mesaj) and
	''' error reports (Hata), so exceptions are shown to the user instead of escaping the form.
	''' </summary>
	Dim Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
	''' <summary>
	''' A single connection reused by both loading and saving; each of them closes it if open,
	''' reopens it and closes it again when done.
	''' </summary>
	Dim Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
	''' <summary>
	''' Bekle marks unsaved edits: the change handlers set it, a completed load or a committed save
	''' clears it, and FormClosing asks for confirmation while it is True.
	''' </summary>
	Dim KulKod As String = Islemler.KulKod, Komut As New SqlClient.SqlCommand, Bekle As Boolean = False
	''' <summary>
	''' The module code filters the SELECT and DELETE and fills SABITMODUL on every inserted row;
	''' the constructor already loads with GenelParametreler, so changing this field after
	''' construction only affects later saves.
	''' </summary>
	Public modul As Moduller = Moduller.GenelParametreler
	Dim con As New Obredex.Convert
    Dim Kont As New Obredex.Data.Eta.Controls(Islemler.Command)

    Public Sub New()
        InitializeComponent()
        ' Only users with KULADMIN = 1 see the general tab, and that visibility later decides
        ' which rows are loaded, which rows are deleted and which are rewritten on save.
        If Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else
            tabGenel.PageVisible = False
        End If
        ' Editors are cleared first so that any key with no stored row shows an empty default;
        ' ParametreGetir then overwrites only the keys it finds.
        Yeni()
        ParametreGetir()
    End Sub

    Private Sub ParametreGetir()
		Try
			If Baglan.State = ConnectionState.Open Then Baglan.Close()
			Baglan.Open()
			Dim Komut As New SqlClient.SqlCommand
			Komut.Connection = Baglan
			' Returns the current user's rows plus the shared rows whose SABITKULKOD is empty,
			' sorted by SABITKONU then SABITKULKOD; for the same key the empty code sorts first,
			' so a user's own row is read later and overwrites the shared value.
			Komut.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) " &
								"WHERE (SABITKULKOD = @KulKod  OR SABITKULKOD ='')" &
								" AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
			' A Nothing user code becomes an empty string, in which case only the shared rows
			' match.
			Komut.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
			Dim dr As SqlClient.SqlDataReader
			dr = Komut.ExecuteReader
			While dr.Read
				' KULLANICI PARAMETRELERINI CEK
				If tabGenel.PageVisible = True Then

					' Keys 1 and 2 hold the period dates; any stored date whose year is 1900 is
					' shown as an empty editor. A NULL SABITDATE gives an empty string, CDate then
					' throws, and the loop ends in the Catch.
					If 1 = CInt(dr!SABITKONU.ToString) Then dtDonemBasi.EditValue = If(CDate(dr!SABITDATE.ToString).Year = CDate("1900-01-01").Year, "", CDate(dr!SABITDATE.ToString))
					If 2 = CInt(dr!SABITKONU.ToString) Then dtDonemSonu.EditValue = If(CDate(dr!SABITDATE.ToString).Year = CDate("1900-01-01").Year, "", CDate(dr!SABITDATE.ToString))
					' The stored integer is used directly as the radio group's selected index, so
					' 0 selects the first item.
					If 13 = CInt(dr!SABITKONU.ToString) Then RgbDonemOncesiIslem.SelectedIndex = CInt(dr!SABITINT.ToString)
					If 14 = CInt(dr!SABITKONU.ToString) Then RgbDonemSonrasiIslem.SelectedIndex = CInt(dr!SABITINT.ToString)
					' A checkbox is ticked only when SABITINT equals exactly 1; any other value,
					' such as 0 or 2, leaves it unticked.
					If 32 = CInt(dr!SABITKONU.ToString) Then chkFisOzelKod1Zorunlu.Checked = If(CDbl(dr!SABITINT.ToString) = 1, True, False)
					If 33 = CInt(dr!SABITKONU.ToString) Then chkFisOzelKod2Zorunlu.Checked = If(CDbl(dr!SABITINT.ToString) = 1, True, False)
					If 34 = CInt(dr!SABITKONU.ToString) Then chkFisOzelKod3Zorunlu.Checked = If(CDbl(dr!SABITINT.ToString) = 1, True, False)
                End If

                ' Keys 1010–1015 fill the user tab and are read whether or not the general tab is
                ' visible.
                If 1013 = CInt(dr!SABITKONU.ToString) Then txtFisOzelKod1.Text = dr!SABITSTR.ToString
				If 1014 = CInt(dr!SABITKONU.ToString) Then txtFisOzelKod2.Text = dr!SABITSTR.ToString
				If 1015 = CInt(dr!SABITKONU.ToString) Then txtFisOzelKod3.Text = dr!SABITSTR.ToString
                If 1010 = CInt(dr!SABITKONU.ToString) Then txtFisAciklama1.Text = dr!SABITSTR.ToString
                If 1011 = CInt(dr!SABITKONU.ToString) Then txtFisAciklama2.Text = dr!SABITSTR.ToString
                If 1012 = CInt(dr!SABITKONU.ToString) Then txtFisAciklama3.Text = dr!SABITSTR.ToString
            End While
			' Filling the editors above raises their change events, which set Bekle; clearing it
			' here keeps a freshly loaded form from asking to save on close.
			Bekle = False

			dr.Close()
		Catch ex As Exception
			Msg.Hata(ex)
		Finally
			' Runs on success and on error alike, so the connection never stays open after
			' loading.
			Baglan.Close()
		End Try
	End Sub
	''' <summary>
	''' With pending edits, closing goes ahead only when the user answers OK to the question; any
	''' other answer cancels the close.
	''' </summary>
	Private Sub FrmBankaParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
		Try
			If Bekle Then
				'Bekleyen Bir Kayıt Var mı
				If Msg.Sor(Msg.AskCloseSave, True) = DialogResult.OK Then
					e.Cancel = False
				Else : e.Cancel = True
				End If
			Else
				e.Cancel = False
			End If
		Catch ex As Exception
            Msg.Hata(ex)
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
			' Moving focus off the editors lets an editor that is still being edited post its
			' value before the fields are read below.
			XtraTabControl1.Focus()
			' The order check runs only when both dates are filled; a start date later than the
			' end date shows a message and nothing is written.
			If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
				Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
			Else
				If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then
					If Baglan.State = ConnectionState.Open Then Baglan.Close()
					Baglan.Open()
					Dim Komut As New SqlClient.SqlCommand
					Komut.Connection = Baglan
					Dim trans As SqlClient.SqlTransaction
					' The delete and all inserts share one transaction, so a failed insert rolls
					' back the delete as well and the previous rows survive.
					trans = Baglan.BeginTransaction
					Komut.Transaction = trans
					Try
                        If tabGenel.PageVisible = True Then
                            ' An admin replaces both their own rows and the shared rows of the
                            ' module.
                            Komut.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER " &
                            "WHERE (SABITKULKOD=@KulKod" &
                            " OR SABITKULKOD='')" &
                            " AND SABITMODUL='" & modul & "'"
                            Komut.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                            Komut.ExecuteNonQuery()
                        Else

                            ' A non-admin deletes only rows carrying their own user code, so the
                            ' shared rows stay in place.
                            Komut.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER " &
                            "WHERE (SABITKULKOD=@KulKod)" &
                            " AND SABITMODUL='" & modul & "'"
                            Komut.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                            Komut.ExecuteNonQuery()
                        End If
                        ' Removes @KulKod before the same command is handed to ManageParameters.
                        Komut.Parameters.Clear()
                        ' ManageParameters receives the command that already carries the open
                        ' connection and the transaction.
                        Dim manage = New ObredexCommon.Obredex.Data.PrileZo.Manage.ManageParameters(Komut)
                        Dim InsertList As New List(Of ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters)
                        ' KULLANICI(PARAMETRELERINI KAYDET)
                        If tabGenel.PageVisible = True Then
                            ' General rows leave SABITKULKOD unset, unlike the user rows below; an
                            ' empty date editor is saved as Date.MinValue.
                            InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), Date.MinValue),
                            .SABITKONU = 1
                                        })
                            InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), Date.MinValue),
                            .SABITKONU = 2
                                        })
                            ' The save uses EditValue while the load sets SelectedIndex, so a
                            ' round trip keeps its value only when each item's value equals its
                            ' index.
                            InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITINT = CInt(RgbDonemOncesiIslem.EditValue),
                            .SABITKONU = 13
                                        })
                            InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITINT = CInt(RgbDonemSonrasiIslem.EditValue),
                            .SABITKONU = 14
                                        })
                            ' Writes 1 or 0, which matches the load side's test for exactly 1.
                            InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITINT = If(chkFisOzelKod1Zorunlu.Checked = True, 1, 0),
                            .SABITKONU = 32
                                        })
                            InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITINT = If(chkFisOzelKod2Zorunlu.Checked = True, 1, 0),
                            .SABITKONU = 33
                                        })
                            InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITINT = If(chkFisOzelKod3Zorunlu.Checked = True, 1, 0),
                            .SABITKONU = 34
                                        })
                        End If

                        ' Each user-tab row is tagged with KulKod, so each user keeps their own
                        ' codes and descriptions.
                        InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITKONU = 1013,
                            .SABITSTR = txtFisOzelKod1.Text,
                            .SABITKULKOD = KulKod
                                    })
                        InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITKONU = 1014,
                            .SABITSTR = txtFisOzelKod2.Text,
                            .SABITKULKOD = KulKod
                                    })
                        InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITKONU = 1015,
                            .SABITSTR = txtFisOzelKod3.Text,
                            .SABITKULKOD = KulKod
                                    })
                        InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                             .SABITMODUL = CInt(modul),
                             .SABITSTR = txtFisAciklama1.Text,
                             .SABITKONU = 1010,
                             .SABITKULKOD = KulKod
                                    })
                        InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                             .SABITMODUL = CInt(modul),
                             .SABITSTR = txtFisAciklama2.Text,
                             .SABITKONU = 1011,
                             .SABITKULKOD = KulKod
                                 })
                        InsertList.Add(New ObredexCommon.Obredex.Data.PrileZo.Models.ModelParameters() With {
                            .SABITMODUL = CInt(modul),
                            .SABITSTR = txtFisAciklama3.Text,
                            .SABITKONU = 1012,
                            .SABITKULKOD = KulKod
                                    })
                        ' SABIT BILGILERINI KAYDET
                        manage.Create(InsertList)
                        ' The commit runs only after every insert has succeeded.
                        trans.Commit()
                        Msg.Mesaj(Msg.Saved, False)
						' Cleared only after the commit, so a failed save still prompts on close.
						Bekle = False
					Catch ex As Exception
						Try
							' A rollback failure is reported on its own, and the original error is
							' still shown after it.
							trans.Rollback()
						Catch ex_Rollback As Exception
							Msg.Hata(ex_Rollback)
						End Try
						Msg.Hata(ex)
					End Try
					' Reached after either the commit or the rollback path.
					Baglan.Close()
				End If
			End If
		Catch ex As Exception
			Msg.Hata(ex)
		End Try

    End Sub

    Private Sub btnVarsayilan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
		Try
			' kULLANICI VEYA SİSTEM AYARLARINI VARSAYILANA DÖN
			If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = DialogResult.OK Then
				' A reset affects only the tab that is currently selected and only in memory;
				' nothing reaches the database until Kaydet runs.
				If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
					' Clearing raises the change events, so Bekle becomes True and a later close
					' will prompt.
					dtDonemBasi.EditValue = ""
					dtDonemSonu.EditValue = ""
					RgbDonemOncesiIslem.SelectedIndex = 0
					RgbDonemSonrasiIslem.SelectedIndex = 0
					chkFisOzelKod1Zorunlu.Checked = False
					chkFisOzelKod2Zorunlu.Checked = False
					chkFisOzelKod3Zorunlu.Checked = False
				End If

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
	''' Clears the editors on both tabs without touching the database; the constructor calls it
	''' before loading.
	''' </summary>
	Public Sub Yeni()
		Try
            dtDonemBasi.EditValue = ""
            dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0
            RgbDonemSonrasiIslem.SelectedIndex = 0
            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False

            txtFisOzelKod1.Text = ""
            txtFisOzelKod2.Text = ""
            txtFisOzelKod3.Text = ""

            txtFisAciklama1.Text = ""
            txtFisAciklama2.Text = ""
            txtFisAciklama3.Text = ""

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
	''' One shared handler for the date and text editors; any change marks the form as having
	''' unsaved edits.
	''' </summary>
	Private Sub dtDonemBasi_TextChanged(sender As Object, e As EventArgs) Handles dtDonemBasi.TextChanged, dtDonemSonu.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod1.TextChanged, txtFisOzelKod3.TextChanged, txtFisAciklama1.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama3.TextChanged
		Try
			Bekle = True
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
    End Sub

    ''' <summary>
    ''' Ticking or unticking any of the three required-code checkboxes marks the form as having
    ''' unsaved edits.
    ''' </summary>
    Private Sub chkFisOzelKod1Zorunlu_CheckedChanged(sender As Object, e As EventArgs) Handles chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod3Zorunlu.CheckedChanged, chkFisOzelKod1Zorunlu.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A new selection in either radio group marks the form as having unsaved edits.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(sender As Object, e As EventArgs) Handles RgbDonemOncesiIslem.EditValueChanged, RgbDonemSonrasiIslem.EditValueChanged
		Try
			Bekle = True
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub

    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFisOzelKod3.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod1.ButtonClick
		Try
			' The clicked ButtonEdit's Tag, converted to an integer, selects the code list; the
			' list is always opened for GenelParametreler, not for the modul field.
			Using frm As New ObredexForms.FrmListOzkod(CInt(TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Tag), Moduller.GenelParametreler)
				If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
					' Only the first selected result is used, and writing it into the text box
					' raises TextChanged, which marks the form as changed.
					TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Text = frm.Result(0).OzKod
				End If
			End Using
		Catch ex As Exception
			Msg.Hata(ex)
		End Try
	End Sub

End Class
