' Validates and saves the order module's parameter settings for this form, and fills its lookup
' boxes from picker dialogs. Kaydet first checks each filled-in field against the company and
' master databases over the shared Baglan connection, stopping at the first failure. After the
' user confirms, it deletes the module's stored TSABITLER rows and writes them again from the
' controls, all in one transaction. The ButtonClick handlers put the picked codes into the same
' boxes that Kaydet then checks. All of this shares Baglan, modul, KulKod and the database names
' from Islemler.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon
Imports ObredexForms
Imports ObredexCariForms
Imports ObredexStokForms
Imports ObredexOrderForms

Partial Public Class FrmSiparisParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs every check before anything is written. Each failed check focuses the bad field and
    ''' leaves with Exit Sub, so the database is changed only when all checks pass and the save
    ''' prompt is confirmed.
    ''' </summary>
    Sub Kaydet()
        Try
            ' Moves focus off whatever editor is active, so an edit still in progress is committed
            ' to that control before the checks read it.
            XtraTabControl1.Focus()
            If txtAlisSipNoTakip.Text <> "" Then
                ' Every check closes any open connection before opening it, because opening an
                ' open connection throws.
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = Baglan
                ' Counts EVRAKNO rows for this module with the entered sequence number, and a
                ' count of zero means no such tracking number exists. The number is passed as a
                ' parameter, while the module and company database name are joined into the SQL
                ' text.
                cmd.CommandText = "select COUNT(*) from " & Islemler.SirketName & "..EVRAKNO WITH(NOLOCK) WHERE EVRNOMODUL='" & modul & "' AND EVRSIRANO=@EvrSiraNo"
                cmd.Parameters.AddWithValue("@EvrSiraNo", txtAlisSipNoTakip.Text)
                ' COUNT(*) comes back as an Object and is converted to Integer implicitly.
                Dim varmid As Integer = cmd.ExecuteScalar
                If varmid = 0 Then
                    Msg.Mesaj("Geçersiz Alış Siparişi Takip No Girdiniz ...", True)
                    txtAlisSipNoTakip.Focus()
                    ' The connection is closed here because Exit Sub skips the close after the
                    ' check.
                    Baglan.Close()
                    Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If
            ' Same existence check as above, applied to the sales order tracking number against
            ' the same module's EVRAKNO rows.
            If txtSatisSipNoTakip.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = Baglan
                cmd.CommandText = "select COUNT(*) from " & Islemler.SirketName & "..EVRAKNO WITH(NOLOCK) WHERE EVRNOMODUL='" & modul & "' AND EVRSIRANO=@EvrSiraNo"
                cmd.Parameters.AddWithValue("@EvrSiraNo", txtSatisSipNoTakip.Text)
                Dim varmid As Integer = cmd.ExecuteScalar
                If varmid = 0 Then
                    Msg.Mesaj("Geçersiz Satış Siparişi Takip No Girdiniz ...", True)
                    txtSatisSipNoTakip.Focus()
                    Baglan.Close()
                    Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If
            ' An empty default account is allowed. A filled one must pass Kontrol.Cari, or the
            ' save stops with the focus on this box.
            If txtAlisDefaultCari.Text <> "" Then
                If Not Kontrol.Cari(txtAlisDefaultCari.Text) Then
                    txtAlisDefaultCari.Focus()
                    Exit Sub
                End If
            End If
            If txtSatisDefaultCari.Text <> "" Then
                If Not Kontrol.Cari(txtSatisDefaultCari.Text) Then
                    txtSatisDefaultCari.Focus()
                    Exit Sub
                End If
            End If
            ' The date order is compared only when both period dates are filled, so one empty date
            ' skips the test. Equal dates pass, and only a start later than the end is rejected.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Exit Sub
            End If
            ' "0" and an empty box both mean no document type, so the lookup is skipped. The query
            ' runs against the master database rather than the company one. According to the error
            ' text, rows with SIPGENFTTIP 1 are the purchase types, and SIPGENFTACKAPA must also
            ' be 1.
            If txtAlisFisTipi.Text <> "0" And txtAlisFisTipi.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = Baglan
                cmd.CommandText = "SELECT COUNT(*) FROM " & Islemler.MasterName & "..SIPGENFISTIP WHERE SIPGENFTTIP=1 AND SIPGENFTACKAPA=1 AND SIPGENFTNO=@FisTipNo"
                cmd.Parameters.AddWithValue("@FisTipNo", txtAlisFisTipi.Text.Trim())
                Dim sipAdet As Integer = cmd.ExecuteScalar
                If sipAdet = 0 Then
                    Msg.Mesaj("Geçersiz Alış Fiş Tipi Girdiniz ...", True)
                    txtAlisFisTipi.Focus()
                    Baglan.Close()
                    Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If
            ' Sales counterpart of the check above: the same table is searched with SIPGENFTTIP 2.
            If txtSatisFisTipi.Text <> "0" And txtSatisFisTipi.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = Baglan
                cmd.CommandText = "SELECT COUNT(*) FROM " & Islemler.MasterName & "..SIPGENFISTIP WHERE SIPGENFTTIP=2 AND SIPGENFTACKAPA=1 AND SIPGENFTNO=@FisTipNo"
                cmd.Parameters.AddWithValue("@FisTipNo", txtSatisFisTipi.Text.Trim())
                Dim sipAdet As Integer = cmd.ExecuteScalar
                If sipAdet = 0 Then
                    Msg.Mesaj("Geçersiz Satış Fiş Tipi Girdiniz ...", True)
                    txtSatisFisTipi.Focus()
                    Baglan.Close()
                    Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If
            ' Nothing is written unless the confirmation dialog returns OK.
            If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim cmd As New SqlCommand
                cmd.Connection = Baglan
                ' The delete and all the inserts share this transaction. If any step fails, the
                ' rollback leaves the previously stored parameters in place.
                Dim st As SqlTransaction = Baglan.BeginTransaction
                cmd.Transaction = st
                Try
                    ' With the general tab visible, rows with an empty user code are deleted along
                    ' with the current user's rows, because the shared rows are rebuilt below.
                    ' With it hidden, only the user's own rows are removed, so the shared settings
                    ' survive untouched.
                    If tabGenel.PageVisible Then
                        cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        cmd.Parameters.AddWithValue("@KulKod", Islemler.KulKod)
                        cmd.ExecuteNonQuery()
                    Else
                        cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        cmd.Parameters.AddWithValue("@KulKod", Islemler.KulKod)
                        cmd.ExecuteNonQuery()
                    End If
                    ' The same command object is handed to ManageParameters, so the delete's
                    ' @KulKod parameter is cleared first.
                    cmd.Parameters.Clear()

                    Dim manage As New Obredex.Data.PrileZo.Manage.ManageParameters(cmd)
                    Dim lst As New List(Of Obredex.Data.PrileZo.Models.ModelParameters)
                    ' These general rows are added only when the general tab is visible, matching
                    ' the wider delete above. None of them sets SABITKULKOD, unlike the rows from
                    ' key 1007 on.
                    If tabGenel.PageVisible Then
                        ' An empty period date is stored as the default Date value instead of
                        ' being left out, so both keys 1 and 2 are always written.
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), New Date), .SABITKONU = 1})
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), New Date), .SABITKONU = 2})
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemOncesiIslem.SelectedIndex, .SABITKONU = 3})
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemSonrasiIslem.SelectedIndex, .SABITKONU = 4})
                        ' An empty tracking box is stored as 0. A filled box is converted with
                        ' CInt, after its text has already passed the EVRAKNO count check in the
                        ' first step.
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtAlisSipNoTakip.Text = "", 0, CInt(txtAlisSipNoTakip.Text)), .SABITKONU = 8}) 'txtAlisSipNoTakip
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtSatisSipNoTakip.Text = "", 0, CInt(txtSatisSipNoTakip.Text)), .SABITKONU = 9}) 'txtSatisSipNoTakip
                        ' Each check box is stored as 1 when checked and 0 when not. SABITKONU is
                        ' the key that tells the settings apart.
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcAlisSiparisMiktarsiz.Checked = True, 1, 0), .SABITKONU = 45}) 'chcAlisSiparisMiktarsiz
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcAlisSiparisBedelsizGiris.Checked = True, 1, 0), .SABITKONU = 46}) 'chcAlisSiparisBedelsizGiris
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkAlisSiparisTerminTarihi.Checked = True, 1, 0), .SABITKONU = 47}) 'chkAlisSiparisTerminTarihi
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisSiparisMiktarsiz.Checked = True, 1, 0), .SABITKONU = 48}) 'chcSatisSiparisMiktarsiz
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisSiparisBedelsiz.Checked = True, 1, 0), .SABITKONU = 49}) 'chcSatisSiparisBedelsiz
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkSatisSiparisTerminTarihi.Checked = True, 1, 0), .SABITKONU = 50}) 'chkSatisSiparisTerminTarihi
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Zorunlu.Checked = True, 1, 0), .SABITKONU = 51}) 'chkFisOzelKod1Zorunlu
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Zorunlu.Checked = True, 1, 0), .SABITKONU = 52}) 'chkFisOzelKod2Zorunlu
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Zorunlu.Checked = True, 1, 0), .SABITKONU = 53}) 'chkFisOzelKod3Zorunlu
                        ' Keys 56 to 58 are added before 54 and 55. Each row is still identified
                        ' by its SABITKONU, not by its place in the list.
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Giris.Checked = True, 1, 0), .SABITKONU = 56})
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Giris.Checked = True, 1, 0), .SABITKONU = 57})
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Giris.Checked = True, 1, 0), .SABITKONU = 58})
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkIhracKayitliZorunlu.Checked = True, 1, 0), .SABITKONU = 54}) 'chkIhracKayitliZorunlu
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkPlasiyerKoduZorunlu.Checked = True, 1, 0), .SABITKONU = 55}) 'chkPlasiyerKoduZorunlu
                        ' Radio group choices are stored by their selected index, so reordering
                        ' the items in the designer changes what the stored numbers mean.
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RbgAlisEvrakKontrol.SelectedIndex, .SABITKONU = 59}) 'RbgAlisEvrakKontrol
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RbgSatisEvrakKontrol.SelectedIndex, .SABITKONU = 60}) 'RbgSatisEvrakKontrol
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcAlisSiparisFinans.Checked = True, 1, 0), .SABITKONU = 61}) 'chcAlisSiparisFinans
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisSiparisFinans.Checked = True, 1, 0), .SABITKONU = 62}) 'chcSatisSiparisFinans
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisSiparisPartiGiris.Checked = True, 1, 0), .SABITKONU = 63}) 'chcSatisSiparisPartiGiris
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcSatisSiparisOdemePlaniZorunlu.Checked = True, 1, 0), .SABITKONU = 64}) 'chcSatisSiparisOdemePlaniZorunlu
                        lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcNumuneOnayiZorunlu.Checked = True, 1, 0), .SABITKONU = 65}) 'chcNumuneOnayiZorunlu

                    End If
                    ' These rows are written on every save, whether or not the general tab is
                    ' visible. They carry KulKod, so they belong to the current user and are
                    ' covered by both delete forms above.
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod1.Text, .SABITKONU = 1007, .SABITKULKOD = KulKod}) 'txtFisOzelKod1
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod2.Text, .SABITKONU = 1008, .SABITKULKOD = KulKod}) 'txtFisOzelKod2
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisOzelKod3.Text, .SABITKONU = 1009, .SABITKULKOD = KulKod}) 'txtFisOzelKod3
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama1.Text, .SABITKONU = 1023, .SABITKULKOD = KulKod})
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama2.Text, .SABITKONU = 1024, .SABITKULKOD = KulKod})
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama3.Text, .SABITKONU = 1025, .SABITKULKOD = KulKod})
                    ' An empty box or a missing EditValue gives 0, otherwise the EditValue is
                    ' converted with CInt. The purchase type is stored under 1027 and the sales
                    ' type under 1026, the reverse of the order the boxes appear in here.
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtAlisFisTipi.Text = "" Or txtAlisFisTipi.EditValue Is Nothing, 0, CInt(txtAlisFisTipi.EditValue)), .SABITKONU = 1027, .SABITKULKOD = KulKod})
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtSatisFisTipi.Text = "" Or txtSatisFisTipi.EditValue Is Nothing, 0, CInt(txtSatisFisTipi.EditValue)), .SABITKONU = 1026, .SABITKULKOD = KulKod})
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtAlisDefaultCari.Text, .SABITKONU = 1028, .SABITKULKOD = KulKod})
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtSatisDefaultCari.Text, .SABITKONU = 1029, .SABITKULKOD = KulKod})
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = rbgIhracKayitli.SelectedIndex, .SABITKONU = 1030, .SABITKULKOD = KulKod})
                    lst.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtPlasiyerKodu.Text, .SABITKONU = 1031, .SABITKULKOD = KulKod})
                    ' Create receives the command that is bound to the open transaction, so its
                    ' writes are part of the same commit or rollback.
                    manage.Create(lst)
                    ' The commit happens only after Create returns without an exception.
                    st.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    Bekle = False
                Catch ex As Exception
                    Try
                        st.Rollback()
                        Msg.Hata(ex)
                    Catch ex2 As Exception
                        Msg.Hata(ex2)
                    End Try
                End Try
                ' Closes the connection after either the commit or the rollback path.
                Baglan.Close()
            End If
        Catch ex As Exception
            ' Catches errors from the validation queries and from opening the connection before
            ' the transaction starts. In that case nothing has been saved.
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves both default account boxes, and the sender decides which box gets the
    ''' first selected account's CarKod. There is no Try here, unlike the other pickers.
    ''' </summary>
    Private Sub txtAlisDefaultCari_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtAlisDefaultCari.ButtonClick, txtSatisDefaultCari.ButtonClick
        Dim frm As New FrmListCarKart(True)
        frm.ShowDialog()
        If frm.DialogResult = DialogResult.OK Then
            TryCast(sender, ButtonEdit).Text = frm.Result(0).CarKod
        End If
        frm.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the purchase document type box with the picked FisTipNo. Kaydet later checks this
    ''' value against SIPGENFISTIP with SIPGENFTTIP 1.
    ''' </summary>
    Private Sub txtAlisFisTipi_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtAlisFisTipi.ButtonClick
        Try
            Dim frm As New FrmSipFisTipList(1, 1)
            If frm.ShowDialog = DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = frm.Result(0).FisTipNo
            End If
            frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sales counterpart of the handler above, constructing the picker with 2 and filling the sales
    ''' document type box.
    ''' </summary>
    Private Sub txtSatisFisTipi_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtSatisFisTipi.ButtonClick
        Try
            Dim frm As New FrmSipFisTipList(2, 1)
            If frm.ShowDialog = DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = frm.Result(0).FisTipNo
            End If
            frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' The three special code boxes share this handler. The picker is built from the sending box's
    ''' Tag together with the order module value, so each box's Tag must stay distinct for them to
    ''' behave differently.
    ''' </summary>
    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtFisOzelKod1.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod3.ButtonClick
        Try
            Dim frm As New FrmListOzkod(TryCast(sender, ButtonEdit).Tag, Obredex.Enums.Moduller.Sipariş)
            If frm.ShowDialog = DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = frm.Result(0).OzKod
            End If
            frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Both tracking number boxes use the same list for this module. The EvrSiraNo that is picked
    ''' is the value Kaydet later counts in EVRAKNO.
    ''' </summary>
    Private Sub txtAlisSipNoTakip_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtAlisSipNoTakip.ButtonClick, txtSatisSipNoTakip.ButtonClick
        Try
            Dim txt As ButtonEdit = TryCast(sender, ButtonEdit)
            Dim frm As New FrmListEvrakNo(modul)
            If frm.ShowDialog = DialogResult.OK Then
                txt.Text = frm.Result(0).EvrSiraNo
            End If
            frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Closes the form without calling Kaydet, so unsaved edits are dropped.
    ''' </summary>
    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
