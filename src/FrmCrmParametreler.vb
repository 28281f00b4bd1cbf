' Form for viewing and saving CRM settings stored as rows in the company's TSABITLER table, keyed
' by module, user code and topic number. The constructor shows the admin-only tab only to admins,
' clears the checkbox with Yeni and then loads stored rows with ParametreGetir. Kaydet deletes the
' module's rows and writes them again inside one transaction. The Bekle flag is set by checkbox
' edits and cleared after loading or saving, and closing the form asks for confirmation only while
' it is set.
Imports System.Data.SqlClient
Imports ObredexCommon
Public Class FrmCrmParametreler

    Private Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
    Private Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Private KulKod As String = Islemler.KulKod
    Private Komut As New SqlCommand
    Private Bekle As Boolean = False
    Public modul As Obredex.Enums.Moduller = Obredex.Enums.Moduller.CrmParametreleri
    Private con As New Obredex.Convert
    Private Kont As New Obredex.Data.Eta.Controls(Islemler.Command)

    Sub New()
        InitializeComponent()

        If Islemler.KulInfo.KULADMIN = 1 Then
            tabGenel.PageVisible = True
        Else

            tabGenel.PageVisible = False

        End If
        Yeni()
        ParametreGetir()
    End Sub
    Private Sub ParametreGetir()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim sorgu As New SqlCommand
            sorgu.Connection = Baglan
            ' Both the user's own rows and shared rows with an empty user code are returned.
            ' Ordering by SABITKULKOD puts the shared row of a topic first, so a non-empty user
            ' row read later overwrites it.
            sorgu.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' ORDER BY SABITKONU, SABITKULKOD "
            ' A Nothing user code becomes an empty string, which matches only the shared rows.
            sorgu.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim reader As SqlDataReader
            reader = sorgu.ExecuteReader
            Do While reader.Read

                ' Rows are applied only while the admin tab is visible, so non-admins keep the
                ' Yeni default.
                If tabGenel.PageVisible = True Then
                    If CInt(reader.Item("SABITKONU").ToString) = 1 Then
                        chkDepartmanAktiviteGor.Checked = If(reader.Item("SABITINT").ToString = 1, True, False)
                    End If
                End If


            Loop
            ' Setting the checkbox above raises CheckedChanged, which sets Bekle, so the flag is
            ' cleared once loading has finished.
            Bekle = False
            reader.Close()

        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try

    End Sub
    Private Sub btnKaydet_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            Kaydet()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub Kaydet()

        Try

            ' Moves focus off the editors before their values are read.
            XtraTabControl1.Focus()

            If Msg.Sor(Msg.AskSave, False) = Windows.Forms.DialogResult.OK Then
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()
                Dim sorgu As New SqlCommand
                sorgu.Connection = Baglan
                Dim transaction As SqlTransaction
                transaction = Baglan.BeginTransaction()
                sorgu.Transaction = transaction
                Try
                    ' The same command carries the transaction for both the delete and the
                    ' manager's inserts.
                    sorgu.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                    If tabGenel.PageVisible = True Then
                        ' Admins delete shared rows as well as their own, because the shared value
                        ' is written again below.
                        sorgu.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        sorgu.ExecuteNonQuery()
                    Else
                        ' Non-admins delete only their own rows for this module.
                        sorgu.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        sorgu.ExecuteNonQuery()
                    End If
                    ' The manager receives this command, so the delete's @KulKod parameter is
                    ' removed first.
                    sorgu.Parameters.Clear()


                    Dim manage As New Obredex.Data.PrileZo.Manage.ManageParameters(sorgu)
                    Dim FonParate As New List(Of Obredex.Data.PrileZo.Models.ModelParameters)
                    If tabGenel.PageVisible = True Then
                        FonParate.Add(New Obredex.Data.PrileZo.Models.ModelParameters() With {
                                              .SABITMODUL = modul,
                                              .SABITINT = If(chkDepartmanAktiviteGor.Checked = True, 1, 0),
                                              .SABITKONU = 1})
                    End If
                    ' For non-admins the list is empty, so saving only leaves their own rows
                    ' deleted.
                    manage.Create(FonParate)

                    transaction.Commit()

                    Msg.Mesaj(Msg.Saved, False)
                    Bekle = False
                Catch ex As Exception
                    ' A failed rollback is reported on its own, and then the original error is
                    ' shown.
                    Try
                        transaction.Rollback()
                    Catch ex2 As Exception
                        Msg.Hata(ex2)
                    End Try
                    Msg.Hata(ex)
                End Try

                ' The inner catch handles every exception, so the connection is closed whether the
                ' commit succeeded or not.
                Baglan.Close()
            End If


        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub btnVarsayilan_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnVarsayilan.ItemClick
        Try
            If Msg.Sor("Ayarlarını Sıfırlamak İstiyor Musunuz ...", False) = Windows.Forms.DialogResult.OK Then
                ' The reset only changes the checkbox when the general tab is selected. Nothing is
                ' written until Kaydet runs.
                If XtraTabControl1.SelectedTabPage.Name = tabGenel.Name Then
                    chkDepartmanAktiviteGor.Checked = False
                End If
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Public Sub Yeni()
        Try
            chkDepartmanAktiviteGor.Checked = False

        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub btnKapat_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub chkDepartmanAktiviteGor_CheckedChanged(sender As Object, e As EventArgs) Handles chkDepartmanAktiviteGor.CheckedChanged
        Try
            ' Any change to the checkbox, including one made by loading or by Yeni, marks the form
            ' as unsaved.
            Bekle = True
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub
    Private Sub FrmCrmParametreler_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' With unsaved changes the user is asked before closing. Any answer other than OK
            ' cancels the close, and no save is done here.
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
End Class
