' Loads the warehouse and stock settings of one module from the company database's TSABITLER table
' into the form's editors, checks them and writes them back. The constructor decides from the
' user's admin flag whether the general tab is shown, and ParametreGetir and Kaydet both use that
' visibility to include or skip codes 26 to 30. Rows are keyed by SABITKONU: codes 26–30 carry
' general options in SABITINT, and 1001–1011 carry per-user warehouse codes or choices. Saving
' checks each warehouse code and the tracking number, then deletes and re-creates the module's
' rows in one transaction. The Bekle flag is set by the change handlers, cleared by a load or
' save, and read when the form closes.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Data.PrileZo
Imports ObredexCommon.Obredex.Data.PrileZo.Models
Imports ObredexCommon.Obredex.Data.PrileZo.Manage
Imports ObredexCommon.Obredex.Data.Eta
Imports ObredexForms
Imports ObredexStokForms
Imports System.ComponentModel
Public Class FrmDepoParametreler
    ''' <summary>
    ''' Shared message helper for error reports, plain messages and OK/Cancel questions throughout
    ''' the form.
    ''' </summary>
    Dim Msg As New ObredexCommon.Obredex.Editors.Messages(ObredexCommon.Islemler.ApplicationName)
    ''' <summary>
    ''' One connection shared by the load, the tracking-number check and the save; each of them
    ''' closes it if it is open before reopening it, so no step depends on the state another step
    ''' left behind.
    ''' </summary>
    Dim Baglan As SqlConnection = New SqlConnection(Islemler.Command.Connection.ConnectionString)
    ''' <summary>
    ''' The user code is read once when the form is built; it filters the loaded rows and is stamped
    ''' on the per-user rows when saving.
    ''' </summary>
    Dim KulKod As String = Islemler.KulKod
    Dim Komut As New SqlCommand
    ''' <summary>
    ''' Unsaved-changes flag. An edit to any editor sets it. A load or a successful save clears it.
    ''' </summary>
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' Concatenated into the SQL text as the SABITMODUL filter and passed to the document-number
    ''' picker. The constructor loads with the initial value, so a later change to this field only
    ''' affects saving and lookups.
    ''' </summary>
    Public modul As Obredex.Enums.Moduller = Obredex.Enums.Moduller.Genel_Parametreler
    Dim con As New Obredex.Convert
    ''' <summary>
    ''' Kont.Depo is the warehouse-code check; Kaydet stops when it returns False.
    ''' </summary>
    Dim Kont As New Obredex.Data.Eta.Controls(Islemler.Command)
    ''' <summary>
    ''' Tab visibility must be set before ParametreGetir runs, because the load only fills the
    ''' general editors when tabGenel is visible.
    ''' </summary>
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else
            tabGenel.PageVisible = False
        End If
        ParametreGetir()
    End Sub
    ''' <summary>
    ''' Reads both the user's rows and the shared rows with an empty user code. Rows are ordered by
    ''' SABITKONU and then SABITKULKOD, so for the same code the shared row ('' sorts first) is
    ''' applied and then the user's own row overwrites it. For example, code 1001 with '' → A01 and
    ''' with the user → B02 shows B02.
    ''' </summary>
    Private Sub ParametreGetir()
        Try
            ' Closing first keeps Open from throwing if an earlier step left the connection open.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim CmdInfo As New SqlCommand
            CmdInfo.Connection = Baglan
            CmdInfo.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE( SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
            ' A Nothing user code is sent as an empty string, and then only the shared rows match.
            CmdInfo.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim ReaderInfo As SqlDataReader = CmdInfo.ExecuteReader
            Do While ReaderInfo.Read
                ' The general codes are ignored for non-admins, so their editors keep their
                ' designer values.
                If tabGenel.PageVisible = True Then
                    ' SABITINT is compared as text against 1: a stored 1 checks the box and any
                    ' other number clears it. A NULL value becomes an empty string, the conversion
                    ' throws, and the catch ends the load with the later rows unapplied.
                    If 26 = CInt(ReaderInfo("SABITKONU").ToString) Then chkOtoBirimDonusum.Checked = If(ReaderInfo("SABITINT").ToString = 1, True, False)
                    If 28 = CInt(ReaderInfo("SABITKONU").ToString) Then chkTakipNoPartiKoduOlsun.Checked = If(ReaderInfo("SABITINT").ToString = 1, True, False)
                    If 29 = CInt(ReaderInfo("SABITKONU").ToString) Then chkPartiKoduZorunlu.Checked = If(ReaderInfo("SABITINT").ToString = 1, True, False)
                    If 27 = CInt(ReaderInfo("SABITKONU").ToString) Then txtDepoTalepTakipNo.Text = CInt(ReaderInfo("SABITINT").ToString)
                    ' The radio-group choice is stored as its item index in SABITINT.
                    If 30 = CInt(ReaderInfo("SABITKONU").ToString) Then RgAlisSiparisMiktarFarki.SelectedIndex = CInt(ReaderInfo("SABITINT").ToString)
                End If
                ' Warehouse codes live in SABITSTR, while the two "may be empty" choices (1003,
                ' 1004) are item indexes in SABITINT.
                If 1001 = CInt(ReaderInfo("SABITKONU").ToString) Then txtAnaDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1003 = CInt(ReaderInfo("SABITKONU").ToString) Then rgAnaDepoBosOlabilir.SelectedIndex = CInt(ReaderInfo("SABITINT").ToString)
                If 1002 = CInt(ReaderInfo("SABITKONU").ToString) Then txtKarsiDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1004 = CInt(ReaderInfo("SABITKONU").ToString) Then rgKarsiDepoBosOlabilir.SelectedIndex = CInt(ReaderInfo("SABITINT").ToString)
                If 1005 = CInt(ReaderInfo("SABITKONU").ToString) Then txtRezerveDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1006 = CInt(ReaderInfo("SABITKONU").ToString) Then txtMalRedDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1007 = CInt(ReaderInfo("SABITKONU").ToString) Then txtMalKabulDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1008 = CInt(ReaderInfo("SABITKONU").ToString) Then txtMalSartliKabulDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1009 = CInt(ReaderInfo("SABITKONU").ToString) Then txtKaliteRedDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1010 = CInt(ReaderInfo("SABITKONU").ToString) Then txtKaliteKabulDepoKodu.Text = ReaderInfo("SABITSTR").ToString
                If 1011 = CInt(ReaderInfo("SABITKONU").ToString) Then txtKaliteSartliKabulDepoKodu.Text = ReaderInfo("SABITSTR").ToString
            Loop
            ReaderInfo.Close()
            ' Filling the editors fired their change handlers and set Bekle, so it is cleared only
            ' after all rows are applied.
            Bekle = False
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Validation runs in a fixed order and stops at the first failure, leaving focus on the
    ''' failing editor. Next comes the tracking-number lookup, then the confirmation, then the
    ''' transactional rewrite. Empty warehouse codes skip the check and are saved as empty strings.
    ''' </summary>
    Public Sub Kaydet()
        Try
            ' Moving focus off the editors makes the editor being typed in give up focus before
            ' its text is read.
            XtraTabControl1.Focus()
            If txtAnaDepoKodu.Text <> "" Then
                If Kont.Depo(txtAnaDepoKodu.Text) = False Then
                    txtAnaDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtKarsiDepoKodu.Text <> "" Then
                If Kont.Depo(txtKarsiDepoKodu.Text) = False Then
                    txtKarsiDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtRezerveDepoKodu.Text <> "" Then
                If Kont.Depo(txtRezerveDepoKodu.Text) = False Then
                    txtRezerveDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtMalRedDepoKodu.Text <> "" Then
                If Kont.Depo(txtMalRedDepoKodu.Text) = False Then
                    txtMalRedDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtMalKabulDepoKodu.Text <> "" Then
                If Kont.Depo(txtMalKabulDepoKodu.Text) = False Then
                    txtMalKabulDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtMalSartliKabulDepoKodu.Text <> "" Then
                If Kont.Depo(txtMalSartliKabulDepoKodu.Text) = False Then
                    txtMalSartliKabulDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtKaliteRedDepoKodu.Text <> "" Then
                If Kont.Depo(txtKaliteRedDepoKodu.Text) = False Then
                    txtKaliteRedDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtKaliteKabulDepoKodu.Text <> "" Then
                If Kont.Depo(txtKaliteKabulDepoKodu.Text) = False Then
                    txtKaliteKabulDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            If txtKaliteSartliKabulDepoKodu.Text <> "" Then
                If Kont.Depo(txtKaliteSartliKabulDepoKodu.Text) = False Then
                    txtKaliteSartliKabulDepoKodu.Focus()
                    Exit Sub
                End If
            End If
            ' A non-empty tracking number must exist in EVRAKNO for this module. After Varsayılan
            ' or Yeni it holds "0", which is not empty and so is looked up too.
            If txtDepoTalepTakipNo.Text <> "" Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim CmdEvrakNo As New SqlCommand
                CmdEvrakNo.Connection = Baglan
                CmdEvrakNo.CommandText = "select COUNT(*) from " & Islemler.SirketName & "..EVRAKNO WITH(NOLOCK) WHERE EVRNOMODUL='" & modul & "' AND EVRSIRANO=@EvrSiraNo"
                CmdEvrakNo.Parameters.AddWithValue("@EvrSiraNo", txtDepoTalepTakipNo.Text)
                Dim varmi As Integer = CmdEvrakNo.ExecuteScalar
                If varmi = 0 Then
                    Msg.Mesaj("Geçersiz Alış Siparişi Takip No Girdiniz ...", True)
                    txtDepoTalepTakipNo.Focus()
                    ' Exit Sub skips the close further down, so the connection is closed here.
                    Baglan.Close()
                    Exit Sub
                End If
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
            End If
            If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim Cmd As New SqlCommand
                Cmd.Connection = Baglan
                ' Delete and insert share the transaction, so either the whole set is replaced or
                ' the stored rows stay as they were.
                Dim ts As SqlTransaction = Baglan.BeginTransaction
                Cmd.Transaction = ts
                Try
                    ' Admins delete their own rows and the shared rows; other users delete only
                    ' their own. The shared general codes therefore survive a non-admin save,
                    ' matching the loop below that re-adds them only when the tab is visible.
                    If tabGenel.PageVisible = True Then
                        Cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        Cmd.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Cmd.ExecuteNonQuery()
                    Else
                        Cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        Cmd.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                        Cmd.ExecuteNonQuery()
                    End If
                    ' The @KulKod parameter from the delete is removed before Cmd is handed to
                    ' ManageParameters for the inserts.
                    Cmd.Parameters.Clear()
                    Dim Parameters As New ManageParameters(Cmd)
                    Dim ListParameters As New List(Of ModelParameters)
                    If tabGenel.PageVisible = True Then
                        ' The general rows get no SABITKULKOD here, unlike the per-user rows below
                        ' that carry KulKod.
                        ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkOtoBirimDonusum.Checked = True, 1, 0), .SABITKONU = 26})
                        ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkPartiKoduZorunlu.Checked = True, 1, 0), .SABITKONU = 29})
                        ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chkTakipNoPartiKoduOlsun.Checked = True, 1, 0), .SABITKONU = 28})
                        ' An empty tracking number is stored as 0. Text that CInt cannot convert
                        ' throws, and the catch rolls the delete back.
                        ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = If(txtDepoTalepTakipNo.Text = "", 0, CInt(txtDepoTalepTakipNo.Text)), .SABITKONU = 27})
                        ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = RgAlisSiparisMiktarFarki.SelectedIndex, .SABITKONU = 30})
                    End If
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtAnaDepoKodu.Text, .SABITKONU = 1001, .SABITKULKOD = KulKod})
                    ' The radio group's EditValue is stored, and the load restores it through
                    ' SelectedIndex, so the stored number is read back as an item index.
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = rgAnaDepoBosOlabilir.EditValue, .SABITKONU = 1003, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtKarsiDepoKodu.Text, .SABITKONU = 1002, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITINT = rgKarsiDepoBosOlabilir.EditValue, .SABITKONU = 1004, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtRezerveDepoKodu.Text, .SABITKONU = 1005, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtMalRedDepoKodu.Text, .SABITKONU = 1006, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtMalKabulDepoKodu.Text, .SABITKONU = 1007, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtMalSartliKabulDepoKodu.Text, .SABITKONU = 1008, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtKaliteRedDepoKodu.Text, .SABITKONU = 1009, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtKaliteKabulDepoKodu.Text, .SABITKONU = 1010, .SABITKULKOD = KulKod})
                    ListParameters.Add(New ModelParameters With {.SABITMODUL = modul, .SABITSTR = txtKaliteSartliKabulDepoKodu.Text, .SABITKONU = 1011, .SABITKULKOD = KulKod})
                    ' Inserts every row in the list through Cmd, so they run inside the open
                    ' transaction.
                    Parameters.Create(ListParameters)
                    ts.Commit()
                    Msg.Mesaj(Msg.Saved, False)
                    ' Clearing the flag after the commit keeps the closing prompt from appearing
                    ' for values already saved.
                    Bekle = False
                Catch ex As Exception
                    ' The rollback has its own try so that a failing rollback is still reported
                    ' rather than escaping to the outer handler.
                    Try
                        ts.Rollback()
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
    ''' One picker handler serves all nine warehouse editors; sender is the editor whose button was
    ''' pressed. It receives the first selected warehouse's DepKod, and setting Text also marks the
    ''' form dirty through the TextChanged handler.
    ''' </summary>
    Private Sub txtAnaDepoKodu_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtMalRedDepoKodu.ButtonClick, txtMalKabulDepoKodu.ButtonClick, txtMalSartliKabulDepoKodu.ButtonClick, txtKaliteSartliKabulDepoKodu.ButtonClick, txtKaliteRedDepoKodu.ButtonClick, txtKaliteKabulDepoKodu.ButtonClick, txtRezerveDepoKodu.ButtonClick, txtKarsiDepoKodu.ButtonClick, txtAnaDepoKodu.ButtonClick
        Try
            Dim frm As FrmListDepo = New FrmListDepo(True)
            If frm.ShowDialog() = DialogResult.OK Then
                TryCast(sender, ButtonEdit).Text = frm.Result(0).DepKod
            End If
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
            frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any text or check change marks unsaved edits, including changes made by code during Yeni or
    ''' Varsayılan.
    ''' </summary>
    Private Sub txtAnaDepoKodu_TextChanged(sender As Object, e As EventArgs) Handles txtMalSartliKabulDepoKodu.TextChanged, txtMalRedDepoKodu.TextChanged, txtKaliteSartliKabulDepoKodu.TextChanged, txtKaliteRedDepoKodu.TextChanged, txtKaliteKabulDepoKodu.TextChanged, txtMalKabulDepoKodu.TextChanged, txtRezerveDepoKodu.TextChanged, txtKarsiDepoKodu.TextChanged, txtAnaDepoKodu.TextChanged, txtDepoTalepTakipNo.TextChanged, chkOtoBirimDonusum.CheckedChanged, chkPartiKoduZorunlu.CheckedChanged, chkTakipNoPartiKoduOlsun.CheckedChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The radio groups report edits through EditValueChanged, so they have their own handler that
    ''' sets the same flag.
    ''' </summary>
    Private Sub rgAnaDepoBosOlabilir_EditValueChanged(sender As Object, e As System.EventArgs) Handles rgKarsiDepoBosOlabilir.EditValueChanged, rgAnaDepoBosOlabilir.EditValueChanged, RgAlisSiparisMiktarFarki.EditValueChanged
        Try
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Closing goes through FormClosing, which handles the unsaved-changes question.
    ''' </summary>
    Private Sub btnKapat_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The user is only asked when Bekle is set. OK lets the form close without calling Kaydet, and
    ''' any other answer cancels the close.
    ''' </summary>
    Private Sub FrmDepoParametreler_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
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
    ''' Resets only the editors on the tab page currently selected, after confirmation. Nothing is
    ''' written until Kaydet runs, and the resets mark the form dirty.
    ''' </summary>
    Private Sub btnVarsayilan_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = DialogResult.OK Then
                If XtraTabControl1.SelectedTabPage.Name = tabKullanici.Name Then
                    txtAnaDepoKodu.Text = ""
                    txtKarsiDepoKodu.Text = ""
                    txtRezerveDepoKodu.Text = ""
                    txtMalRedDepoKodu.Text = ""
                    txtMalKabulDepoKodu.Text = ""
                    txtMalSartliKabulDepoKodu.Text = ""
                    txtKaliteRedDepoKodu.Text = ""
                    txtKaliteKabulDepoKodu.Text = ""
                    txtKaliteSartliKabulDepoKodu.Text = ""
                    rgAnaDepoBosOlabilir.SelectedIndex = 0
                    rgKarsiDepoBosOlabilir.SelectedIndex = 0
                End If
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
                    chkOtoBirimDonusum.Checked = False
                    chkPartiKoduZorunlu.Checked = False
                    chkTakipNoPartiKoduOlsun.Checked = False
                    ' The integer 0 is assigned to Text and shows as "0", which Kaydet then checks
                    ' against EVRAKNO.
                    txtDepoTalepTakipNo.Text = 0
                    RgAlisSiparisMiktarFarki.SelectedIndex = 0
                End If
            Else
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the editors on both tabs without a question or a save, whether or not the general tab
    ''' is visible.
    ''' </summary>
    Public Sub Yeni()
        Try
            txtAnaDepoKodu.Text = ""
            txtKarsiDepoKodu.Text = ""
            txtRezerveDepoKodu.Text = ""
            txtMalRedDepoKodu.Text = ""
            txtMalKabulDepoKodu.Text = ""
            txtMalSartliKabulDepoKodu.Text = ""
            RgAlisSiparisMiktarFarki.SelectedIndex = 0
            txtKaliteRedDepoKodu.Text = ""
            txtKaliteKabulDepoKodu.Text = ""
            txtKaliteSartliKabulDepoKodu.Text = ""
            rgAnaDepoBosOlabilir.SelectedIndex = 0
            rgKarsiDepoBosOlabilir.SelectedIndex = 0
            txtDepoTalepTakipNo.Text = 0
            chkOtoBirimDonusum.Checked = False
            chkTakipNoPartiKoduOlsun.Checked = False
            chkPartiKoduZorunlu.Checked = False
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The toolbar save goes through the same validation and transaction path as a direct Kaydet
    ''' call.
    ''' </summary>
    Private Sub btnKaydet_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the document-number list filtered by this module and writes the first selected
    ''' EvrSiraNo into the tracking-number editor.
    ''' </summary>
    Private Sub txtDepoTalepTakipNo_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDepoTalepTakipNo.ButtonClick
        Try
            Dim Target As ButtonEdit = (TryCast(sender, ButtonEdit))
            Dim frm As New FrmListEvrakNo(modul)
            If frm.ShowDialog() = DialogResult.OK Then
                Target.Text = frm.Result(0).EvrSiraNo
            End If
            frm.Dispose()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
End Class
