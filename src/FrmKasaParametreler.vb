' Lets a user view and save cash-module settings stored as rows of TSABITLER, each keyed by
' module, SABITKONU code and user code. The constructor shows the general tab only to admins,
' clears the editors with Yeni and then loads the rows with ParametreGetir. Whether the general
' tab is visible then decides, on both load and save, whether the shared rows are touched. Kaydet
' replaces the rows by deleting them and inserting them again in one transaction. The Bekle flag
' is raised by the change handlers, cleared after a load or a save, and checked in FormClosing
' before the form closes.
Imports System.Data.SqlClient
Imports ObredexCommon

Public Class FrmKasaParametreler
    Private Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
    ''' <summary>
    ''' This is a separate connection built from the connection string of the shared
    ''' Islemler.Command, so this form's transaction runs on its own connection object.
    ''' </summary>
    Private Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Private KulKod As String = Islemler.KulKod
    Private Komut As New SqlCommand
    ''' <summary>
    ''' Becomes True once any watched editor changes. ParametreGetir and a successful Kaydet reset
    ''' it, and FormClosing asks for confirmation while it is True.
    ''' </summary>
    Private Bekle As Boolean = False
    ''' <summary>
    ''' Concatenated into every SELECT and DELETE and set on each saved row, so it scopes all of
    ''' this form's reads and writes to one module value.
    ''' </summary>
    Public modul As Obredex.Enums.Moduller = Obredex.Enums.Moduller.KasaParametre
    Private con As New Obredex.Convert
    Private Kont As New Obredex.Data.Eta.Controls(Islemler.Command)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else
            tabGenel.PageVisible = False
        End If
        ' Yeni runs before the load so that codes with no stored row stay empty. Setting the
        ' editors can raise the change handlers, which is why ParametreGetir clears Bekle at its
        ' end.
        Yeni()
        ParametreGetir()
    End Sub

    Private Sub ParametreGetir()
        Try
            ' The connection is opened for each load or save and closed after it.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()


            Dim Komut As New SqlCommand
            Komut.Connection = Baglan
            ' Both this user's rows and the shared rows (empty SABITKULKOD) are read. Sorting by
            ' SABITKULKOD puts the empty code first, so when a code exists in both, the user's row
            ' is read last and its value is the one left in the editor.
            Komut.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
            Komut.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim DR As SqlDataReader = Komut.ExecuteReader
            ' Each row is routed to one editor by its SABITKONU code. Rows with codes not listed
            ' here are read and ignored.
            While DR.Read
                If tabGenel.PageVisible Then
                    ' A stored date whose year is 1900 is treated as no date and shown empty. Any
                    ' other date is shown as it is.
                    If 1 = CInt(DR.Item("SABITKONU").ToString) Then dtDonemBasi.EditValue = If(CDate(DR("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(DR("SABITDATE").ToString))
                    If 2 = CInt(DR.Item("SABITKONU").ToString) Then dtDonemSonu.EditValue = If(CDate(DR("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CDate(DR("SABITDATE").ToString))
                    ' SABITINT is used directly as the radio index, so a stored 2 selects the
                    ' third item.
                    If 14 = CInt(DR.Item("SABITKONU").ToString) Then RgbDonemOncesiIslem.SelectedIndex = DR.Item("SABITINT").ToString
                    If 15 = CInt(DR.Item("SABITKONU").ToString) Then RgbDonemSonrasiIslem.SelectedIndex = DR.Item("SABITINT").ToString
                    ' Only a stored value equal to 1 checks the box; 0 or any other value leaves
                    ' it unchecked.
                    If 33 = CInt(DR.Item("SABITKONU").ToString) Then chkFisOzelKod1Zorunlu.Checked = If(DR.Item("SABITINT").ToString = 1, True, False)
                    If 34 = CInt(DR.Item("SABITKONU").ToString) Then chkFisOzelKod2Zorunlu.Checked = If(DR.Item("SABITINT").ToString = 1, True, False)
                    If 35 = CInt(DR.Item("SABITKONU").ToString) Then chkFisOzelKod3Zorunlu.Checked = If(DR.Item("SABITINT").ToString = 1, True, False)
                End If

                ' User-level text rows are loaded for everyone, whether or not the general tab is
                ' visible.
                If 1031 = CInt(DR.Item("SABITKONU").ToString) Then txtFisOzelKod1.Text = DR.Item("SABITSTR").ToString
                If 1032 = CInt(DR.Item("SABITKONU").ToString) Then txtFisOzelKod2.Text = DR.Item("SABITSTR").ToString
                If 1033 = CInt(DR.Item("SABITKONU").ToString) Then txtFisOzelKod3.Text = DR.Item("SABITSTR").ToString
                If 1028 = CInt(DR.Item("SABITKONU").ToString) Then txtFisAciklama1.Text = DR.Item("SABITSTR").ToString
                If 1029 = CInt(DR.Item("SABITKONU").ToString) Then txtFisAciklama2.Text = DR.Item("SABITSTR").ToString
                If 1030 = CInt(DR.Item("SABITKONU").ToString) Then txtFisAciklama3.Text = DR.Item("SABITSTR").ToString
            End While
            ' Reached only when every row was read without error, so a failed load leaves Bekle as
            ' the change handlers set it.
            Bekle = False
            DR.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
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
            ' Moves focus off the editors so that a value still being typed is posted to EditValue
            ' before the checks read it.
            XtraTabControl1.Focus()
            ' The range check runs only when both dates are filled. A start date later than the
            ' end date stops the save before any confirmation or database work.
            If dtDonemBasi.Text.Trim.Length > 0 AndAlso dtDonemSonu.Text.Trim.Length > 0 AndAlso dtDonemBasi.EditValue > dtDonemSonu.EditValue Then
                Msg.Mesaj("Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...", True)
                Exit Sub
            End If
            If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()

                Dim Komut As New SqlCommand
                Komut.Connection = Baglan
                ' The deletes and inserts share this transaction, so a failure in either leaves
                ' the previous rows in place.
                Dim TR As SqlTransaction = Baglan.BeginTransaction
                Komut.Transaction = TR

                Try
                    ' Admins delete both their own rows and the shared rows, while others delete
                    ' only rows with their user code, so shared rows survive a non-admin save.
                    If tabGenel.PageVisible Then
                        Komut.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        Komut.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Komut.ExecuteNonQuery()
                    Else
                        Komut.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        Komut.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Komut.ExecuteNonQuery()
                    End If
                    ' The parameters are cleared before the command, still bound to the
                    ' transaction, is handed to ManageParameters, so the @KulKod parameter from
                    ' the delete does not stay on it.
                    Komut.Parameters.Clear()

                    Dim mParametre As New Obredex.Data.PrileZo.Manage.ManageParameters(Komut)
                    Dim p00 As New List(Of Obredex.Data.PrileZo.Models.ModelParameters)
                    If tabGenel.PageVisible Then
                        ' General rows get no SABITKULKOD and are written as shared values. An
                        ' empty date editor is saved as Nothing.
                        p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemBasi.Text.Trim.Length > 0, CDate(dtDonemBasi.EditValue), Nothing), .SABITKONU = 1})
                        p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITDATE = If(dtDonemSonu.Text.Trim.Length > 0, CDate(dtDonemSonu.EditValue), Nothing), .SABITKONU = 2})
                        p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemOncesiIslem.EditValue, .SABITKONU = 14})
                        p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = RgbDonemSonrasiIslem.EditValue, .SABITKONU = 15})
                        ' Checkboxes are stored as 1 or 0, the values the loader compares against.
                        p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod1Zorunlu.Checked, 1, 0), .SABITKONU = 33})
                        p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod2Zorunlu.Checked, 1, 0), .SABITKONU = 34})
                        p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkFisOzelKod3Zorunlu.Checked, 1, 0), .SABITKONU = 35})
                    End If
                    ' These rows carry KulKod, so each user keeps their own codes and
                    ' descriptions.
                    p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1031, .SABITSTR = txtFisOzelKod1.Text, .SABITKULKOD = KulKod})
                    p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1032, .SABITSTR = txtFisOzelKod2.Text, .SABITKULKOD = KulKod})
                    p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITKONU = 1033, .SABITSTR = txtFisOzelKod3.Text, .SABITKULKOD = KulKod})
                    p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama1.Text, .SABITKONU = 1028, .SABITKULKOD = KulKod})
                    p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama2.Text, .SABITKONU = 1029, .SABITKULKOD = KulKod})
                    p00.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtFisAciklama3.Text, .SABITKONU = 1030, .SABITKULKOD = KulKod})
                    mParametre.Create(p00)
                    TR.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    Bekle = False
                Catch ex As Exception
                    ' Rollback errors are reported first and then the original error, so neither
                    ' is lost.
                    Try
                        TR.Rollback()
                    Catch ex2 As Exception
                        Msg.Hata(ex2)
                    End Try
                    Msg.Hata(ex)
                End Try
                ' Reached after both the commit path and the rollback path. If the user declines
                ' the save prompt, no connection is opened at all.
                Baglan.Close()
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the editors on the selected tab and saves nothing. Clearing the editors here
    ''' raises the change handlers, so closing the form will still ask for confirmation.
    ''' </summary>
    Private Sub btnVarsayilan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = Windows.Forms.DialogResult.OK Then
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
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
                Exit Sub
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every editor on both tabs to empty or to the first option, without touching the
    ''' database.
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
    ''' One handler serves all the date and text editors, and it only records that something
    ''' changed.
    ''' </summary>
    Private Sub dtDonemBasi_TextChanged(sender As Object, e As EventArgs) Handles dtDonemBasi.TextChanged, dtDonemSonu.TextChanged, txtFisOzelKod1.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod3.TextChanged, txtFisAciklama1.TextChanged, txtFisAciklama2.TextChanged, txtFisAciklama3.TextChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub chkFisOzelKod1Zorunlu_CheckedChanged(sender As Object, e As EventArgs) Handles chkFisOzelKod1Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod3Zorunlu.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' With unsaved changes, OK on the prompt closes the form without saving and any other answer
    ''' keeps it open. With no changes, the form closes directly.
    ''' </summary>
    Private Sub FrmKasaParametreler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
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

    ''' <summary>
    ''' Both radio groups share this handler, so switching either option marks the form as changed.
    ''' </summary>
    Private Sub RgbDonemOncesiIslem_EditValueChanged(sender As Object, e As EventArgs) Handles RgbDonemSonrasiIslem.EditValueChanged, RgbDonemOncesiIslem.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtFisOzelKod1.ButtonClick, txtFisOzelKod3.ButtonClick, txtFisOzelKod2.ButtonClick
        Try
            ' The clicked editor's Tag is converted to the number passed to the lookup form, so
            ' what the lookup shows depends on the Tag set on that editor.
            Using Frm As New ObredexForms.FrmListOzkod(CInt(TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Tag), Obredex.Enums.Moduller.KasaParametre)
                If Frm.ShowDialog = DialogResult.OK Then
                    ' The OzKod of the first result replaces the editor's text, which in turn
                    ' raises the change handler.
                    TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Text = Frm.Result.Item(0).OzKod
                End If
            End Using
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
