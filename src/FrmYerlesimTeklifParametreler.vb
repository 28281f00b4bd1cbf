' Loads one module's settings rows from the company's TSABITLER table into this form and writes
' them back. The constructor clears every editor with Yeni and then fills them with
' ParametreGetir. Kaydet deletes the old rows and inserts new ones inside one transaction. Only
' users with KULADMIN = 1 see the general tab: shared keys 1 to 11 are read and saved only for
' them, while keys 1001 to 1003 are per-user and handled for everyone. Bekle is the
' unsaved-changes flag: editor change events set it, a finished load or save clears it, and
' FormClosing checks it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports ObredexCommon
Imports System.Data.SqlClient
Imports ObredexCommon.Obredex
Imports ObredexCommon.Obredex.Data.PrileZo
Imports ObredexCommon.Obredex.Data.PrileZo.Models
Imports ObredexCommon.Obredex.Data.PrileZo.Manage
Imports ObredexForms

Public Class FrmYerlesimTeklifParametreler
    Dim Msg As New Editors.Messages(Islemler.ApplicationName)
    ''' <summary>
    ''' ParametreGetir and Kaydet reuse this one connection; each closes it first if it is still
    ''' open, opens it for the operation and closes it afterwards.
    ''' </summary>
    Dim Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' Captured once at construction and used to tag the per-user rows 1001 to 1003 written by
    ''' Kaydet.
    ''' </summary>
    Dim KulKod As String = Islemler.KulKod
    Dim Komut As New SqlCommand
    ''' <summary>
    ''' Also becomes True while Yeni and ParametreGetir fill the editors, because that fires the
    ''' change handlers; ParametreGetir resets it once its read loop ends, so loaded values do not
    ''' count as edits.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' The constructor already loads with the value modul has at that point, so a value assigned
    ''' later only affects which rows Kaydet deletes and writes.
    ''' </summary>
    Public modul As Enums.Moduller = Enums.Moduller.Teklif
    Dim con As New Convert
    Dim Kontrol As New ObredexCommon.Obredex.Data.Eta.Controls(Islemler.Command)
    Sub New()
        InitializeComponent()
        ' Tab visibility has to be set before loading, because ParametreGetir and Kaydet both use
        ' tabGenel.PageVisible to decide whether the shared keys 1 to 11 are included.
        If Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else
            tabGenel.PageVisible = False
        End If
        ' Yeni runs first, so any key that has no row in the table keeps its cleared default
        ' (False, 0 or empty).
        Yeni()
        ParametreGetir()
    End Sub
    Private Sub FrmYerlesimTeklifParametreler_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Reads one row per key, with the key in SABITKONU, and copies the stored value into the
    ''' matching editor: the flag in SABITINT for checkboxes, SABITDBL for prices and SABITSTR for
    ''' codes.
    ''' </summary>
    Private Sub ParametreGetir()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim Komutp As New SqlCommand
            Komutp.Connection = Baglan
            ' Reads both the user's own rows and the shared rows. If a key appears more than once,
            ' the last row read, the user's, sets the control.
            Komutp.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
            Komutp.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim drp As SqlDataReader = Komutp.ExecuteReader
            While drp.Read
                ' Shared keys are skipped for non-admins, so their hidden editors stay at the Yeni
                ' defaults and are never saved by them.
                If tabGenel.PageVisible = True Then
                    ' SABITINT of 1 gives 1, which the Boolean Checked property takes as True. Any
                    ' other number, for example 0 or 2, gives 0 and leaves the box unchecked.
                    If 1 = CInt(drp("SABITKONU").ToString) Then chkFisOzelKod1Zorunlu.Checked = If(CDbl(drp("SABITINT").ToString) = 1, 1, 0) '1 ise True 
                    If 2 = CInt(drp("SABITKONU").ToString) Then chkFisOzelKod2Zorunlu.Checked = If(CDbl(drp("SABITINT").ToString) = 1, 1, 0) '1 ise True 
                    If 3 = CInt(drp("SABITKONU").ToString) Then chkFisOzelKod3Zorunlu.Checked = If(CDbl(drp("SABITINT").ToString) = 1, 1, 0) '1 ise True 
                    If 4 = CInt(drp("SABITKONU").ToString) Then chkFisOzelKod1Giris.Checked = If(CDbl(drp("SABITINT").ToString) = 1, 1, 0) '1 ise True 
                    If 5 = CInt(drp("SABITKONU").ToString) Then chkFisOzelKod2Giris.Checked = If(CDbl(drp("SABITINT").ToString) = 1, 1, 0) '1 ise True 
                    If 6 = CInt(drp("SABITKONU").ToString) Then chkFisOzelKod3Giris.Checked = If(CDbl(drp("SABITINT").ToString) = 1, 1, 0) '1 ise True 
                    ' For example, a row with SABITKONU 8 and SABITDBL 12.5 sets txtBukumFiyat to
                    ' 12.5. Keys 7, 9 and 11 fill the other price editors the same way.
                    If 8 = CInt(drp("SABITKONU").ToString) Then txtBukumFiyat.EditValue = CDec(drp("SABITDBL").ToString)
                    If 11 = CInt(drp("SABITKONU").ToString) Then txtOksijenFiyat.EditValue = CDec(drp("SABITDBL").ToString)
                    If 7 = CInt(drp("SABITKONU").ToString) Then txtlazerfiyat.EditValue = CDec(drp("SABITDBL").ToString)
                    If 9 = CInt(drp("SABITKONU").ToString) Then txtFirefiyat.EditValue = CDec(drp("SABITDBL").ToString)
                    If 10 = CInt(drp("SABITKONU").ToString) Then txtTevfikatKod.Text = drp("SABITSTR").ToString

                End If

                ' The per-user codes are applied whatever the user's role, so non-admins still
                ' load their own 1001 to 1003 rows.
                If 1001 = CInt(drp("SABITKONU").ToString) Then txtFisOzelKod1.Text = drp("SABITSTR").ToString
                If 1002 = CInt(drp("SABITKONU").ToString) Then txtFisOzelKod2.Text = drp("SABITSTR").ToString
                If 1003 = CInt(drp("SABITKONU").ToString) Then txtFisOzelKod3.Text = drp("SABITSTR").ToString

            End While
            Bekle = False
            drp.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Replaces this module's rows with the current editor values after the user confirms. Nothing
    ''' is written if the user declines, and Bekle then stays set.
    ''' </summary>
    Private Sub Kaydet()
        Try
            ' Moves focus away from the editor being typed in, so its pending value is committed
            ' before it is read below.
            XtraTabControl1.Focus()
            If Msg.Sor(Msg.AskSave, False) = Windows.Forms.DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Komutp As New SqlCommand
                Komutp.Connection = Baglan
                ' The delete and the inserts share this transaction through Komutp. A failure in
                ' either is rolled back, so the old rows are kept and are not left deleted.
                Dim tran As SqlClient.SqlTransaction = Baglan.BeginTransaction
                Komutp.Transaction = tran
                Try
                    Komutp.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                    If tabGenel.PageVisible = True Then
                        ' The admin path removes both the shared rows and the user's own rows for
                        ' the module. Both groups are written again below.
                        Komutp.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        Komutp.ExecuteNonQuery()
                    Else
                        ' A non-admin removes only their own rows, so the shared keys 1 to 11 set
                        ' by an admin stay untouched.
                        Komutp.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        Komutp.ExecuteNonQuery()
                    End If
                    ' Clears the @KulKod parameter so the command reaches ManageParameters with no
                    ' leftover parameters.
                    Komutp.Parameters.Clear()

                    Dim Parametreler As New ManageParameters(Komutp)
                    Dim model As New List(Of ModelParameters)

                    If tabGenel.PageVisible = True Then
                        ' Shared rows are built without SABITKULKOD, while rows 1001 to 1003 below
                        ' carry KulKod. That split matches the user or shared filter
                        ' ParametreGetir reads with.
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITINT = If(chkFisOzelKod1Zorunlu.Checked = True, 1, 0),
                              .SABITKONU = 1
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITINT = If(chkFisOzelKod2Zorunlu.Checked = True, 1, 0),
                              .SABITKONU = 2
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITINT = If(chkFisOzelKod3Zorunlu.Checked = True, 1, 0),
                              .SABITKONU = 3
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITINT = If(chkFisOzelKod1Giris.Checked = True, 1, 0),
                              .SABITKONU = 4
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITINT = If(chkFisOzelKod2Giris.Checked = True, 1, 0),
                              .SABITKONU = 5
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITINT = If(chkFisOzelKod3Giris.Checked = True, 1, 0),
                              .SABITKONU = 6
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITDBL = txtBukumFiyat.EditValue,
                              .SABITKONU = 8
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITDBL = txtOksijenFiyat.EditValue,
                              .SABITKONU = 11
                          })
                        model.Add(New ModelParameters With {
                              .SABITMODUL = modul,
                              .SABITDBL = txtlazerfiyat.EditValue,
                              .SABITKONU = 7
                          })
                        model.Add(New ModelParameters With {
                             .SABITMODUL = modul,
                             .SABITDBL = txtFirefiyat.EditValue,
                             .SABITKONU = 9
                         })
                        model.Add(New ModelParameters With {
                            .SABITMODUL = modul,
                            .SABITSTR = txtTevfikatKod.Text.Trim,
                            .SABITKONU = 10
                        })
                    End If
                    model.Add(New ModelParameters With {
                        .SABITMODUL = modul,
                        .SABITKONU = 1001,
                        .SABITSTR = txtFisOzelKod1.Text,
                        .SABITKULKOD = KulKod
                    })
                    model.Add(New ModelParameters With {
                        .SABITMODUL = modul,
                        .SABITKONU = 1002,
                        .SABITSTR = txtFisOzelKod2.Text,
                        .SABITKULKOD = KulKod
                    })
                    model.Add(New ModelParameters With {
                        .SABITMODUL = modul,
                        .SABITKONU = 1003,
                        .SABITSTR = txtFisOzelKod3.Text,
                        .SABITKULKOD = KulKod
                    })
                    ' Writes every collected model through Komutp, and so inside the open
                    ' transaction. Admins save 14 rows and other users save 3.
                    Parametreler.Create(model)
                    tran.Commit()

                    Msg.Mesaj(Msg.Saved, False)
                    Bekle = False
                Catch ex As Exception
                    Try
                        ' A rollback that throws reports that second error instead of the first
                        ' one.
                        tran.Rollback()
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
    ''' Shared by the three per-user code editors. The Tag of the clicked editor is converted to an
    ''' integer and passed to the code list together with the Teklif module. The OzKod of the first
    ''' selected result is then copied into that editor.
    ''' </summary>
    Private Sub txtFisOzelKod1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) _
        Handles txtFisOzelKod1.ButtonClick, txtFisOzelKod2.ButtonClick, txtFisOzelKod3.ButtonClick

        Try
            Dim frm As New ObredexForms.FrmListOzkod(CInt(TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Tag), Enums.Moduller.Teklif)

            If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                TryCast(sender, DevExpress.XtraEditors.ButtonEdit).Text = frm.Result(0).OzKod
            End If
            frm.Dispose()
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
    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Resets only the editors on the currently selected tab and saves nothing. The resets fire the
    ''' change handlers, so Bekle becomes True and closing will ask.
    ''' </summary>
    Private Sub btnVarsayilan_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = System.Windows.Forms.DialogResult.OK Then
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
                    chkFisOzelKod1Zorunlu.Checked = False
                    chkFisOzelKod2Zorunlu.Checked = False
                    chkFisOzelKod3Zorunlu.Checked = False
                    chkFisOzelKod1Giris.Checked = False
                    chkFisOzelKod2Giris.Checked = False
                    chkFisOzelKod3Giris.Checked = False
                    txtlazerfiyat.EditValue = 0
                    txtBukumFiyat.EditValue = 0
                    txtOksijenFiyat.EditValue = 0
                    txtFirefiyat.EditValue = 0
                    txtTevfikatKod.Text = ""
                End If
                If XtraTabControl1.SelectedTabPage.Name = tabKullaniciParametreleri.Name Then
                    txtFisOzelKod1.Text = ""
                    txtFisOzelKod2.Text = ""
                    txtFisOzelKod3.Text = ""
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Sets every editor on both tabs to its empty default: unchecked, 0 or blank text.
    ''' </summary>
    Sub Yeni()
        Try
            chkFisOzelKod1Zorunlu.Checked = False
            chkFisOzelKod2Zorunlu.Checked = False
            chkFisOzelKod3Zorunlu.Checked = False
            chkFisOzelKod1Giris.Checked = False
            chkFisOzelKod2Giris.Checked = False
            chkFisOzelKod3Giris.Checked = False
            txtFisOzelKod1.Text = ""
            txtFisOzelKod2.Text = ""
            txtFisOzelKod3.Text = ""
            txtlazerfiyat.EditValue = 0
            txtBukumFiyat.EditValue = 0
            txtOksijenFiyat.EditValue = 0
            txtFirefiyat.EditValue = 0
            txtTevfikatKod.Text = ""
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' A change to any editor sets Bekle, so closing with unsaved changes asks.
    ''' </summary>
    Private Sub txtFisOzelKod1_TextChanged(sender As Object, e As EventArgs) Handles txtFisOzelKod3.TextChanged, txtFisOzelKod2.TextChanged, txtFisOzelKod1.TextChanged, txtTevfikatKod.TextChanged, txtlazerfiyat.TextChanged, txtBukumFiyat.TextChanged, txtOksijenFiyat.TextChanged, txtFirefiyat.TextChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Does the same as the text handler above, but for the six checkboxes.
    ''' </summary>
    Private Sub chkFisOzelKod1Zorunlu_CheckedChanged(sender As Object, e As EventArgs) Handles chkFisOzelKod3Zorunlu.CheckedChanged, chkFisOzelKod1Zorunlu.CheckedChanged, chkFisOzelKod2Zorunlu.CheckedChanged, chkFisOzelKod1Giris.CheckedChanged, chkFisOzelKod2Giris.CheckedChanged, chkFisOzelKod3Giris.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub FrmYerlesimTeklifParametreler_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Bekle = True Then
                ' Answering OK lets the form close without saving. Any other answer cancels the
                ' close so the user can still save.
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
    ''' Opens the withholding code list of type Stok and copies the TevKod of the first selected
    ''' result into the editor. Errors raised here are not reported.
    ''' </summary>
    Private Sub txtTevfikatKod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtTevfikatKod.ButtonClick
        Try
            Dim frm As New FrmListTevkifat(FrmListTevkifat.Tip.Stok)
            If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                txtTevfikatKod.Text = frm.Result(0).TevKod
            End If
            frm.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
