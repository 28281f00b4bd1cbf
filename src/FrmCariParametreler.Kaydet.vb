' Saves, resets and closes the parameter form whose values are stored as rows of the TSABITLER
' table for the current module. Kaydet checks the date range, asks for confirmation, then deletes
' the module's existing rows and writes a fresh list through ManageParameters in one transaction.
' Which rows are replaced depends on whether tabGenel is visible. btnVarsayilan_ItemClick clears
' only the controls on the selected tab, while Yeni clears every control on both tabs; neither
' writes to the database. The Bekle flag is set to True by text edits and set back to False only
' after a committed save.
Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Data.PrileZo.Models
Imports ObredexCommon.Obredex.Data.PrileZo.Manage

Partial Public Class FrmCariParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Collects every control value into ModelParameters rows and replaces the stored rows in one
    ''' transaction, so a failure part-way leaves the previous rows in place.
    ''' </summary>
    Private Sub Kaydet()
        Try

            ' Moving focus to the tab control takes it away from any editor still being typed in,
            ' so that editor's value is posted to EditValue before the values below are read.
            XtraTabControl1.Focus()

            ' The range is checked only when both date boxes have text. If the start date is later
            ' than the end date, the message is shown and nothing is saved. A single empty date
            ' skips the check and is later stored as Nothing.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Return
            End If

            ' Any answer other than OK leaves the database and Bekle untouched.
            If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then

                ' The shared connection is closed if already open and then reopened, so the
                ' transaction below always starts on a newly opened connection.
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                ' The same command object carries the delete and is then handed to
                ' ManageParameters, so the inserts run inside the same transaction.
                Dim _konnekt As New SqlCommand
                _konnekt.Connection = Baglan
                Dim _transaction As SqlTransaction
                _transaction = Baglan.BeginTransaction
                _konnekt.Transaction = _transaction
                ' Everything up to Commit runs in this block. Any exception, whether from the
                ' delete, from building the list or from Create, goes to the rollback below.
                Try
                    ' When tabGenel is shown, the delete covers both the current user's rows and
                    ' the rows with an empty SABITKULKOD for this module. Otherwise only the
                    ' user's rows go, and the general rows stay as they were.
                    If tabGenel.PageVisible = True Then
                        ' The module number is placed into the SQL text as a quoted integer, while
                        ' the user code is passed as the @KULKOD parameter. Appending "" turns a
                        ' Nothing KulKod into an empty string.
                        _konnekt.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KULKOD OR SABITKULKOD='') AND SABITMODUL='" & CInt(Modul) & "'"
                        _konnekt.Parameters.AddWithValue("@KULKOD", Islemler.KulKod & "")
                        _konnekt.ExecuteNonQuery()
                    Else
                        _konnekt.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KULKOD) AND SABITMODUL='" & CInt(Modul) & "'"
                        _konnekt.Parameters.AddWithValue("@KULKOD", Islemler.KulKod & "")
                        _konnekt.ExecuteNonQuery()
                    End If
                    ' The @KULKOD parameter is removed so the command reaches ManageParameters
                    ' with an empty parameter collection.
                    _konnekt.Parameters.Clear()

                    Dim _MnTSabit As New ManageParameters(_konnekt)
                    Dim _List As New List(Of ModelParameters)

                    ' The general rows, which carry no SABITKULKOD, are rebuilt only when their
                    ' tab is visible. This matches the wider delete above, so rows are never
                    ' deleted without being rewritten, or written without the old ones being
                    ' removed.
                    If tabGenel.PageVisible = True Then
                        ' If the date box text is blank, SABITDATE is Nothing; otherwise EditValue
                        ' is converted with CDate.
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), Nothing), .SABITKONU = 1})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), Nothing), .SABITKONU = 2})
                        ' The radio groups store their EditValue directly in SABITINT.
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = RgbDonemOncesiIslem.EditValue, .SABITKONU = 16})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = RgbDonemSonrasiIslem.EditValue, .SABITKONU = 17})
                        ' Convert.ToInt16 on a Boolean gives 1 for checked and 0 for unchecked.
                        ' For example, a ticked chkFisOzelKod1Zorunlu is stored as SABITINT 1
                        ' under SABITKONU 48.
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkFisOzelKod1Zorunlu.Checked), .SABITKONU = 48})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkFisOzelKod2Zorunlu.Checked), .SABITKONU = 49})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkFisOzelKod3Zorunlu.Checked), .SABITKONU = 50})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkFisAciklama1Zorunlu.Checked), .SABITKONU = 51})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkFisAciklama2Zorunlu.Checked), .SABITKONU = 52})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkFisAciklama3Zorunlu.Checked), .SABITKONU = 53})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartOzelKod1Zorunlu.Checked), .SABITKONU = 54})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartOzelKod2Zorunlu.Checked), .SABITKONU = 55})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartOzelKod3Zorunlu.Checked), .SABITKONU = 56})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartOzelKod4Zorunlu.Checked), .SABITKONU = 57})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartOzelKod5Zorunlu.Checked), .SABITKONU = 58})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartAciklama1Zorunlu.Checked), .SABITKONU = 59})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartAciklama2Zorunlu.Checked), .SABITKONU = 60})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartAciklama3Zorunlu.Checked), .SABITKONU = 61})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartAciklama4Zorunlu.Checked), .SABITKONU = 62})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartAciklama5Zorunlu.Checked), .SABITKONU = 63})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkKartVergiZorunlu.Checked), .SABITKONU = 64})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkOdemeGunuZorunlu.Checked), .SABITKONU = 65})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkOdemeSekliZorunlu.Checked), .SABITKONU = 66})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkTeslimatSekliZorunlu.Checked), .SABITKONU = 67})
                        ' The SABITKONU codes do not follow the list order: 76 and 77 are followed
                        ' by 82, 80 and 81. Each control must keep its own code, because the list
                        ' order does not identify the setting.
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkYetkiliZorunlu.Checked), .SABITKONU = 76})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkAdresZorunlu.Checked), .SABITKONU = 77})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkUlkeZorunlu.Checked), .SABITKONU = 82})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkIlZorunlu.Checked), .SABITKONU = 80})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkIlceZorunlu.Checked), .SABITKONU = 81})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkEpostaZorunlu.Checked), .SABITKONU = 83})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkBolgeKoduZorunlu.Checked), .SABITKONU = 84})
                        _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITINT = Convert.ToInt16(chkSektorKoduZorunlu.Checked), .SABITKONU = 85})
                    End If


                    ' The user-level rows are always written, whichever tab is visible, and each
                    ' is tagged with KulKod. Their text is stored as typed, including empty
                    ' strings, so a cleared box still produces a row.
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1023, .SABITSTR = txtFisOzelKod1.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1024, .SABITSTR = txtFisOzelKod2.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1025, .SABITSTR = txtFisOzelKod3.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITSTR = txtFisAciklama1.Text, .SABITKONU = 1026, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITSTR = txtFisAciklama2.Text, .SABITKONU = 1027, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITSTR = txtFisAciklama3.Text, .SABITKONU = 1028, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1029, .SABITSTR = txtKartOzelKod1.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1030, .SABITSTR = txtKartOzelKod2.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1031, .SABITSTR = txtKartOzelKod3.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1032, .SABITSTR = txtKartOzelKod4.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1033, .SABITSTR = txtKartOzelKod5.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1034, .SABITSTR = txtKartAciklama1.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1035, .SABITSTR = txtKartAciklama2.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1036, .SABITSTR = txtKartAciklama3.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1037, .SABITSTR = txtKartAciklama4.Text, .SABITKULKOD = KulKod})
                    _List.Add(New ModelParameters With {.SABITMODUL = Modul, .SABITKONU = 1038, .SABITSTR = txtKartAciklama5.Text, .SABITKULKOD = KulKod})

                    ' Create receives the full list on the transaction-bound command. The commit
                    ' follows only if every insert succeeded.
                    _MnTSabit.Create(_List)
                    _transaction.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    ' Bekle is cleared only here, after the commit and the saved message, so a
                    ' failed save leaves it as it was.
                    Bekle = False

                Catch ex As Exception
                    ' The rollback has its own Try, so a failing rollback is reported and the
                    ' original exception from the save is still reported afterwards.
                    Try
                        _transaction.Rollback()
                    Catch ex2 As Exception
                        Msg.Hata(ex2)
                    End Try
                    Msg.Hata(ex)
                End Try
                ' The connection is closed after both success and the handled failure path.
                Baglan.Close()

            End If

        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub

    ''' <summary>
    ''' After confirmation, resets the controls of the selected tab only. The database is not
    ''' touched, and the cleared values are stored only when Kaydet runs.
    ''' </summary>
    Private Sub btnVarsayilan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = DialogResult.OK Then
                ' The two tab checks are separate Ifs compared by page Name, so a selected page
                ' that matches neither tab changes nothing.
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then

                    ' Assigning an empty string to the date editors clears them. Kaydet then sees
                    ' blank text and stores Nothing for the dates.
                    dtDonemBasi.EditValue = ""
                    dtDonemSonu.EditValue = ""
                    ' Index 0 is the value that the reset gives each radio group.
                    RgbDonemOncesiIslem.SelectedIndex = 0
                    RgbDonemSonrasiIslem.SelectedIndex = 0

                    chkFisOzelKod1Zorunlu.Checked = False
                    chkFisOzelKod2Zorunlu.Checked = False
                    chkFisOzelKod3Zorunlu.Checked = False
                    chkFisAciklama1Zorunlu.Checked = False
                    chkFisAciklama2Zorunlu.Checked = False
                    chkFisAciklama3Zorunlu.Checked = False

                    chkKartOzelKod1Zorunlu.Checked = False
                    chkKartOzelKod2Zorunlu.Checked = False
                    chkKartOzelKod3Zorunlu.Checked = False
                    chkKartOzelKod4Zorunlu.Checked = False
                    chkKartOzelKod5Zorunlu.Checked = False
                    chkKartAciklama1Zorunlu.Checked = False
                    chkKartAciklama2Zorunlu.Checked = False
                    chkKartAciklama3Zorunlu.Checked = False
                    chkKartAciklama4Zorunlu.Checked = False
                    chkKartAciklama5Zorunlu.Checked = False

                    chkKartVergiZorunlu.Checked = False
                    chkOdemeGunuZorunlu.Checked = False
                    chkOdemeSekliZorunlu.Checked = False
                    chkTeslimatSekliZorunlu.Checked = False
                    chkYetkiliZorunlu.Checked = False

                    chkAdresZorunlu.Checked = False
                    chkUlkeZorunlu.Checked = False
                    chkIlZorunlu.Checked = False
                    chkIlceZorunlu.Checked = False
                    chkEpostaZorunlu.Checked = False
                    chkBolgeKoduZorunlu.Checked = False
                    chkSektorKoduZorunlu.Checked = False

                End If
                ' The user-level caption boxes are cleared here. Any box that held text raises
                ' TextChanged, and dtDonemBasi_TextChanged then sets Bekle to True.
                If XtraTabControl1.SelectedTabPage.Name = tabKullaniciParametreleri.Name Then
                    txtFisOzelKod1.Text = ""
                    txtFisOzelKod2.Text = ""
                    txtFisOzelKod3.Text = ""

                    txtFisAciklama1.Text = ""
                    txtFisAciklama2.Text = ""
                    txtFisAciklama3.Text = ""

                    txtKartAciklama1.Text = ""
                    txtKartAciklama2.Text = ""
                    txtKartAciklama3.Text = ""
                    txtKartAciklama4.Text = ""
                    txtKartAciklama5.Text = ""

                    txtKartOzelKod1.Text = ""
                    txtKartOzelKod2.Text = ""
                    txtKartOzelKod3.Text = ""
                    txtKartOzelKod4.Text = ""
                    txtKartOzelKod5.Text = ""

                End If

            Else
                Return
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears every control on both tabs with no confirmation and no database access. Unlike
    ''' btnVarsayilan_ItemClick, it does not look at the selected tab.
    ''' </summary>
    Public Sub Yeni()

        Try
            ' The same values as the reset handler are used: empty dates, radio index 0, unchecked
            ' boxes and empty captions.
            dtDonemBasi.EditValue = ""
            dtDonemSonu.EditValue = ""
            RgbDonemOncesiIslem.SelectedIndex = 0
            RgbDonemSonrasiIslem.SelectedIndex = 0

            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False
            chkFisAciklama1Zorunlu.Checked = False
            chkFisAciklama2Zorunlu.Checked = False
            chkFisAciklama3Zorunlu.Checked = False

            chkKartOzelKod1Zorunlu.Checked = False
            chkKartOzelKod2Zorunlu.Checked = False
            chkKartOzelKod3Zorunlu.Checked = False
            chkKartOzelKod4Zorunlu.Checked = False
            chkKartOzelKod5Zorunlu.Checked = False
            chkKartAciklama1Zorunlu.Checked = False
            chkKartAciklama2Zorunlu.Checked = False
            chkKartAciklama3Zorunlu.Checked = False
            chkKartAciklama4Zorunlu.Checked = False
            chkKartAciklama5Zorunlu.Checked = False

            chkKartVergiZorunlu.Checked = False
            chkOdemeGunuZorunlu.Checked = False
            chkOdemeSekliZorunlu.Checked = False
            chkTeslimatSekliZorunlu.Checked = False
            chkYetkiliZorunlu.Checked = False

            chkAdresZorunlu.Checked = False
            chkUlkeZorunlu.Checked = False
            chkIlZorunlu.Checked = False
            chkIlceZorunlu.Checked = False
            chkEpostaZorunlu.Checked = False
            chkBolgeKoduZorunlu.Checked = False
            chkSektorKoduZorunlu.Checked = False


            ' Clearing a box that held text runs the TextChanged handler, which sets Bekle to
            ' True. Nothing here sets it back to False.
            txtFisOzelKod1.Text = ""
            txtFisOzelKod2.Text = ""
            txtFisOzelKod3.Text = ""

            txtFisAciklama1.Text = ""
            txtFisAciklama2.Text = ""
            txtFisAciklama3.Text = ""

            txtKartAciklama1.Text = ""
            txtKartAciklama2.Text = ""
            txtKartAciklama3.Text = ""
            txtKartAciklama4.Text = ""
            txtKartAciklama5.Text = ""

            txtKartOzelKod1.Text = ""
            txtKartOzelKod2.Text = ""
            txtKartOzelKod3.Text = ""
            txtKartOzelKod4.Text = ""
            txtKartOzelKod5.Text = ""

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the form directly and does not call Kaydet first. Any error raised while closing is
    ''' shown through Msg.Hata.
    ''' </summary>
    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' This single handler covers the two date boxes and every caption text box. The checkboxes and
    ''' radio groups are not in this list; their own handlers set Bekle.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        dtDonemBasi.TextChanged, dtDonemSonu.TextChanged, txtFisOzelKod3.TextChanged, txtFisOzelKod2.TextChanged,
        txtFisOzelKod1.TextChanged, txtFisAciklama3.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama1.TextChanged,
        txtKartOzelKod5.TextChanged, txtKartOzelKod4.TextChanged, txtKartAciklama3.TextChanged, txtKartAciklama2.TextChanged,
        txtKartAciklama1.TextChanged, txtKartOzelKod3.TextChanged, txtKartOzelKod2.TextChanged, txtKartOzelKod1.TextChanged,
        txtKartAciklama5.TextChanged, txtKartAciklama4.TextChanged

        ' Bekle becomes True on any text change in the listed editors, including changes made by
        ' the reset and clear methods. Kaydet sets it back to False only after a committed save.
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
