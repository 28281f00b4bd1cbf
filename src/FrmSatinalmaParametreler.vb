' Maintains purchasing parameters: ten price heading captions, each with a Vade number, stored as
' shared BASLIKTANIM rows under module 106, and, for admin users only, three checkbox flags stored
' in the company database's TSABITLER table under the form's module. On load the editors first get
' defaults, and then ParametreGetir overwrites them with whatever the database holds. Saving
' deletes the existing rows and rewrites them inside one transaction. Both paths use the single
' Baglan connection, which each method reopens at its start and closes when it finishes.
Imports ObredexCommon

Public Class FrmSatinalmaParametreler
    Dim Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
    ''' <summary>
    ''' One connection for the whole form, built from the shared command's connection string; the
    ''' load and save methods each close and reopen it rather than holding it open between calls.
    ''' </summary>
    Dim Baglan As New SqlClient.SqlConnection(Islemler.Command.Connection.ConnectionString)
    Dim KulKod As String = Islemler.KulKod
    Dim Komut As New SqlClient.SqlCommand
    Dim Bekle As Boolean = False
    ''' <summary>
    ''' Selects the TSABITLER rows for this form; concatenated into SQL it yields the enum's numeric
    ''' value, while the price heading rows use the fixed module 106 instead.
    ''' </summary>
    Public modul As Obredex.Enums.Moduller = Obredex.Enums.Moduller.SatinAlmaParametreleri
    Dim con As New Obredex.Convert
    Dim Kontrol As New Obredex.Data.Eta.Controls(Islemler.Command)
    Dim PostId As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Fills every caption with "Fiyat N" and every Vade editor with zero, so any item number that
    ''' has no BASLIKTANIM row keeps these values after ParametreGetir runs.
    ''' </summary>
    Public Sub MyDefault()
        txtFiy1.Text = "Fiyat 1"
        txtFiy2.Text = "Fiyat 2"
        txtFiy3.Text = "Fiyat 3"
        txtFiy4.Text = "Fiyat 4"
        txtFiy5.Text = "Fiyat 5"
        txtFiy6.Text = "Fiyat 6"
        txtFiy7.Text = "Fiyat 7"
        txtFiy8.Text = "Fiyat 8"
        txtFiy9.Text = "Fiyat 9"
        txtFiy10.Text = "Fiyat 10"
        txtVade1.EditValue = 0D
        txtVade2.EditValue = 0D
        txtVade3.EditValue = 0D
        txtVade4.EditValue = 0D
        txtVade5.EditValue = 0D
        txtVade6.EditValue = 0D
        txtVade7.EditValue = 0D
        txtVade8.EditValue = 0D
        txtVade9.EditValue = 0D
        txtVade10.EditValue = 0D
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Me.Close()
    End Sub

    Private Sub FrmSatinalmaParametreler_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Only admins (KULADMIN = 1) see the general tab, and the save and load code both test
            ' this tab's visibility to decide whether shared rows and the three flags are touched.
            If Islemler.KulInfo.KULADMIN = 1 Then
                tabGenel.PageVisible = True
            Else
                tabGenel.PageVisible = False
            End If
            ' Defaults must come before ParametreGetir, because loading only overwrites the items
            ' it finds rows for.
            MyDefault()
            ParametreGetir()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try

    End Sub


    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        Try


            ' Nothing is written unless the user confirms; cancelling only reaches the final close
            ' check.
            If Msg.Sor(Msg.AskSave, False) = DialogResult.OK Then

                ' Closing first guarantees Open succeeds even if an earlier operation left the
                ' shared connection open.
                If Baglan.State = ConnectionState.Open Then Baglan.Close()
                Baglan.Open()

                Dim cmd As New SqlClient.SqlCommand
                cmd.Connection = Baglan
                Dim tran As SqlClient.SqlTransaction = Baglan.BeginTransaction
                cmd.Transaction = tran

                Try
                    cmd.Parameters.AddWithValue("@KulKod", If(Islemler.KulKod, ""))
                    ' Admins delete both their own rows and the shared rows (empty SABITKULKOD),
                    ' then reinsert the three flags. A non-admin deletes only their own rows and
                    ' inserts none, so after their save the shared values are the ones read back.
                    If tabGenel.PageVisible = True Then
                        cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod OR SABITKULKOD='') AND SABITMODUL='" & modul & "'"
                        cmd.ExecuteNonQuery()
                    Else
                        cmd.CommandText = "DELETE FROM " & Islemler.SirketName & "..TSABITLER WHERE (SABITKULKOD=@KulKod) AND SABITMODUL='" & modul & "'"
                        cmd.ExecuteNonQuery()
                    End If
                    ' Removes @KulKod so the command handed to ManageParameters carries no
                    ' leftover parameter.
                    cmd.Parameters.Clear()

                    ' ManageParameters is built on cmd, which already carries the open
                    ' transaction.
                    Dim Params As New Obredex.Data.PrileZo.Manage.ManageParameters(cmd)

                    Dim ListParams As New List(Of Obredex.Data.PrileZo.Models.ModelParameters)

                    ' For a non-admin this list stays empty when it is passed to Create.
                    If tabGenel.PageVisible = True Then
                        ListParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcStokKontrolKullan.Checked = True, 1, 0), .SABITKONU = 4}) 'Talep Stok Kontrolü Kullan

                        ListParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcDokumanZorunlu.Checked = True, 1, 0), .SABITKONU = 5}) 'Talep Onay Doküman Zorunlu

                        ListParams.Add(New Obredex.Data.PrileZo.Models.ModelParameters With {.SABITMODUL = modul, .SABITINT = If(chcMiktarDegisiklikIzinVer.Checked = True, 1, 0), .SABITKONU = 6}) 'Sipariş Miktar Değişimine İzin Ver

                    End If

                    Params.Create(ListParams)


                    'SATINALMA TEKLİF FİYAT TANIMLARIDIR..

                    cmd.CommandText = "DELETE FROM BASLIKTANIM
WHERE BASTANMODUL='" & 106 & "'
AND BASTANKULKOD='' AND BASTANKONU=1"
                    ' The ten price headings are shared rows (empty BASTANKULKOD), so any user's
                    ' save replaces them for everyone.
                    cmd.ExecuteNonQuery()

                    For Each r In GroupControl1.Controls
                        ' Matches only controls whose runtime type is exactly TextEdit; editors of
                        ' a derived type are not picked up here.
                        If r.GetType Is GetType(DevExpress.XtraEditors.TextEdit) Then
                            Dim txt As DevExpress.XtraEditors.TextEdit = TryCast(r, DevExpress.XtraEditors.TextEdit)
                            ' Controls whose Tag starts with "F" are skipped; every other TextEdit
                            ' becomes one BASLIKTANIM row with its Tag as the item number.
                            If txt.Tag.ToString().StartsWith("F") Then

                            Else
                                Dim Vade As Integer = 0
                                ' Tag is compared with the integers loosely, so a Tag of "3" reads
                                ' txtVade3. A Tag outside 1..10 leaves Vade at 0 and is still
                                ' inserted.
                                Select Case txt.Tag
                                    Case 1
                                        Vade = If(txtVade1.EditValue Is Nothing, 0, CInt(txtVade1.EditValue))
                                    Case 2
                                        Vade = If(txtVade2.EditValue Is Nothing, 0, CInt(txtVade2.EditValue))
                                    Case 3
                                        Vade = If(txtVade3.EditValue Is Nothing, 0, CInt(txtVade3.EditValue))
                                    Case 4
                                        Vade = If(txtVade4.EditValue Is Nothing, 0, CInt(txtVade4.EditValue))
                                    Case 5
                                        Vade = If(txtVade5.EditValue Is Nothing, 0, CInt(txtVade5.EditValue))
                                    Case 6
                                        Vade = If(txtVade6.EditValue Is Nothing, 0, CInt(txtVade6.EditValue))
                                    Case 7
                                        Vade = If(txtVade7.EditValue Is Nothing, 0, CInt(txtVade7.EditValue))
                                    Case 8
                                        Vade = If(txtVade8.EditValue Is Nothing, 0, CInt(txtVade8.EditValue))
                                    Case 9
                                        Vade = If(txtVade9.EditValue Is Nothing, 0, CInt(txtVade9.EditValue))
                                    Case 10
                                        Vade = If(txtVade10.EditValue Is Nothing, 0, CInt(txtVade10.EditValue))

                                End Select

                                cmd.CommandText = "INSERT INTO BASLIKTANIM(BASTANMODUL, BASTANKONU, BASTANITEMNO,
BASTANSTR,BASTANINT, BASTANKULKOD)
VALUES('" & 106 & "',1,@ItemNo,@Aciklama,@Vade,'')"
                                ' The same three parameter names are added on every pass, so they
                                ' must be cleared first or the second insert would carry duplicate
                                ' names.
                                cmd.Parameters.Clear()
                                cmd.Parameters.AddWithValue("@ItemNo", txt.Tag.ToString())
                                cmd.Parameters.AddWithValue("@Aciklama", If(txt.Text, ""))
                                cmd.Parameters.AddWithValue("@Vade", Vade)
                                cmd.ExecuteNonQuery()
                            End If
                        End If
                    Next

                    ' The commit happens only after every delete and insert has succeeded; any
                    ' exception before it rolls all of them back together.
                    tran.Commit()

                    Msg.Mesaj(Msg.Saved, False)
                    Bekle = False
                Catch ex As Exception
                    Try
                        ' If the rollback itself throws, that second error is the one shown.
                        tran.Rollback()
                        Msg.Hata(ex)
                    Catch ex2 As Exception
                        Msg.Hata(ex2)
                    End Try
                End Try
                ' Closes the connection on both the success path and the rollback path.
                Baglan.Close()
            End If
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        End Try


    End Sub
    Public Sub ParametreGetir()
        Try
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim cmd As New SqlClient.SqlCommand
            cmd.Connection = Baglan
            ' Reads only the shared rows with item numbers 1..10, ordered by item number. Items
            ' with no row keep the MyDefault values.
            cmd.CommandText = "select * from BASLIKTANIM WHERE BASTANMODUL='" & 106 & "'
AND BASTANKONU=1 AND BASTANITEMNO BETWEEN 1 AND 10
AND BASTANKULKOD=''
ORDER BY BASTANITEMNO"
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            Dim Tablo As New DataTable
            da.Fill(Tablo)
            If Tablo.Rows.Count = 0 Then

            Else
                For i = 0 To Tablo.Rows.Count - 1
                    ' The trimmed text is converted implicitly to Integer for the Select Case
                    ' below.
                    Dim ItemNo As Integer = Tablo(i)("BASTANITEMNO").ToString.Trim
                    Dim Aciklama As String = Tablo(i)("BASTANSTR")
                    ' A null BASTANINT turns into an empty string, so it loads as 0 instead of
                    ' failing the conversion.
                    Dim Vade As Decimal = If(Tablo(i)("BASTANINT").ToString = "", 0, CInt(Tablo(i)("BASTANINT")))

                    Select Case ItemNo
                        Case 1
                            txtFiy1.Text = Aciklama
                            txtVade1.EditValue = Vade
                            ' A stored empty caption falls back to the default "Fiyat N", so a
                            ' blank heading never shows.
                            If Aciklama = "" Then txtFiy1.Text = "Fiyat 1"
                        Case 2

                            txtFiy2.Text = Aciklama
                            txtVade2.EditValue = Vade
                            If Aciklama = "" Then txtFiy2.Text = "Fiyat 2"


                        Case 3
                            txtFiy3.Text = Aciklama
                            txtVade3.EditValue = Vade
                            If Aciklama = "" Then txtFiy3.Text = "Fiyat 3"


                        Case 4
                            txtFiy4.Text = Aciklama
                            txtVade4.EditValue = Vade
                            If Aciklama = "" Then txtFiy4.Text = "Fiyat 4"


                        Case 5
                            txtFiy5.Text = Aciklama
                            txtVade5.EditValue = Vade
                            If Aciklama = "" Then txtFiy5.Text = "Fiyat 5"


                        Case 6
                            txtFiy6.Text = Aciklama
                            txtVade6.EditValue = Vade
                            If Aciklama = "" Then txtFiy6.Text = "Fiyat 6"


                        Case 7
                            txtFiy7.Text = Aciklama
                            txtVade7.EditValue = Vade
                            If Aciklama = "" Then txtFiy7.Text = "Fiyat 7"


                        Case 8
                            txtFiy8.Text = Aciklama
                            txtVade8.EditValue = Vade
                            If Aciklama = "" Then txtFiy8.Text = "Fiyat 8"


                        Case 9
                            txtFiy9.Text = Aciklama
                            txtVade9.EditValue = Vade
                            If Aciklama = "" Then txtFiy9.Text = "Fiyat 9"


                        Case 10
                            txtFiy10.Text = Aciklama
                            txtVade10.EditValue = Vade
                            If Aciklama = "" Then txtFiy10.Text = "Fiyat 10"

                    End Select
                Next

            End If
            'PARAMETRELER

            cmd.CommandText = "select  * from " & Islemler.SirketName & "..TSABITLER WITH(NOLOCK) WHERE (SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
            ' cmd still has no parameters at this point, because the data adapter query above used
            ' none; adding @KulKod here is therefore the first add.
            cmd.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Rows are ordered by SABITKONU and then SABITKULKOD, so for each flag the shared row
            ' ('') is read before the user's own row and the user's value wins. Example: for konu
            ' 4, shared 1 then user 0 leaves chcStokKontrolKullan unchecked.
            Do While dr.Read
                ' For non-admins the rows are read but ignored, and the checkboxes keep their
                ' designer state.
                If tabGenel.PageVisible = True Then
                    ' The stored value is read as a number; only exactly 1 checks the box, and any
                    ' other value clears it.
                    If 4 = CInt(dr("SABITKONU").ToString) Then chcStokKontrolKullan.Checked = If(CDbl(dr("SABITINT").ToString) = 1, 1, 0) 'Talep Stok Kontrolü
                    If 5 = CInt(dr("SABITKONU").ToString) Then chcDokumanZorunlu.Checked = If(CDbl(dr("SABITINT").ToString) = 1, 1, 0) 'Talep Doküman Zorunlu
                    If 6 = CInt(dr("SABITKONU").ToString) Then chcMiktarDegisiklikIzinVer.Checked = If(CDbl(dr("SABITINT").ToString) = 1, 1, 0) ' Sipariş Miktar Değişimine İzin Ver
                End If
            Loop
            Bekle = False
            ' The reader is closed before Finally closes the connection. If an error is thrown
            ' first, closing the connection ends the reader as well.
            dr.Close()
        Catch ex As Exception
            Msg.Hata(ex)
        Finally
            Baglan.Close()
        End Try
    End Sub

End Class
