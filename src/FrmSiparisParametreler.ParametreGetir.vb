' Loads the saved order settings for the current module and user from the company's TSABITLER
' table and copies each row's value into the form control chosen by its SABITKONU code. The shared
' Baglan connection is reopened, the rows are streamed through a SqlDataReader, and the connection
' is closed in Finally whether loading succeeds or fails. Codes 1 to 65 are applied only while
' tabGenel is visible, and codes 1007 to 1031 are always applied. Bekle is cleared only after
' every row has been read without an exception, and any failure is handed to Msg.Hata.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports ObredexCommon.Islemler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars
Imports DevExpress.Data
Imports DevExpress.Utils
Partial Public Class FrmSiparisParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Takes no arguments and relies on the class fields SirketName, modul and KulKod to pick the
    ''' table and the rows, so these must be set before it is called.
    ''' </summary>
    Private Sub ParametreGetir()
        Try
            ' SqlConnection.Open throws if the connection is already open, so a connection left
            ' open by another caller is closed first.
            If Baglan.State = ConnectionState.Open Then Baglan.Close()
            Baglan.Open()
            Dim komut As New SqlClient.SqlCommand
            komut.Connection = Baglan
            ' Rows with an empty SABITKULKOD are shared by all users. If a shared row and a user
            ' row have the same SABITKONU, both are read and the later one sets the control. The
            ' ORDER BY puts the shared row first, so the user row wins. NOLOCK reads without
            ' shared locks, so uncommitted values can be shown.
            komut.CommandText = "select  * from " & SirketName & "..TSABITLER WITH(NOLOCK) WHERE( SABITKULKOD =@KulKod  OR SABITKULKOD ='') AND SABITMODUL='" & modul & "' order by SABITKONU, SABITKULKOD "
            ' A Nothing KulKod becomes an empty string, so the filter reduces to SABITKULKOD = ''
            ' and only the shared rows are loaded.
            komut.Parameters.AddWithValue("@KulKod", If(KulKod, ""))
            Dim r As SqlClient.SqlDataReader = komut.ExecuteReader
            ' Each row is checked against every code in turn, and at most one branch matches. A
            ' SABITKONU value that CInt cannot parse throws and ends the loop in Catch.
            While r.Read
                ' While the general tab is hidden, rows with codes 1 to 65 are skipped and their
                ' controls keep their current state.
                If tabGenel.PageVisible = True Then
                    If CInt(r("SABITKONU").ToString) = 1 Then
                        ' Any stored date in the year 1900, not just the first day of that year,
                        ' means no date, so the editor gets an empty string instead of a Date. A
                        ' null SABITDATE becomes an empty string, which CDate cannot convert.
                        dtDonemBasi.EditValue = If(CDate(r("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CObj(CDate(r("SABITDATE").ToString)))
                    End If
                    If CInt(r("SABITKONU").ToString) = 2 Then
                        dtDonemSonu.EditValue = If(CDate(r("SABITDATE").ToString).Year = CDate("1900-01-01").Year, "", CObj(CDate(r("SABITDATE").ToString)))
                    End If
                    If CInt(r("SABITKONU").ToString) = 3 Then
                        ' The string is converted implicitly to the Integer index, so for example
                        ' "2" selects the third item.
                        RgbDonemOncesiIslem.SelectedIndex = r("SABITINT").ToString
                    End If
                    If CInt(r("SABITKONU").ToString) = 4 Then
                        RgbDonemSonrasiIslem.SelectedIndex = r("SABITINT").ToString
                    End If
                    If CInt(r("SABITKONU").ToString) = 8 Then
                        ' The value passes through CInt before going into Text, so a value that is
                        ' not numeric throws instead of being shown.
                        txtAlisSipNoTakip.Text = CInt(r("SABITINT").ToString)
                    End If
                    If CInt(r("SABITKONU").ToString) = 9 Then
                        txtSatisSipNoTakip.Text = CInt(r("SABITINT").ToString)
                    End If
                    If CInt(r("SABITKONU").ToString) = 45 Then
                        ' The string is compared with the number 1 by converting it to a number,
                        ' so "1" checks the box and "0" or "2" clears it. A null SABITINT gives an
                        ' empty string, whose conversion fails and goes to Catch.
                        chcAlisSiparisMiktarsiz.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 46 Then
                        chcAlisSiparisBedelsizGiris.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 47 Then
                        chkAlisSiparisTerminTarihi.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 48 Then
                        chcSatisSiparisMiktarsiz.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 49 Then
                        chcSatisSiparisBedelsiz.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 50 Then
                        chkSatisSiparisTerminTarihi.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 51 Then
                        chkFisOzelKod1Zorunlu.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 52 Then
                        chkFisOzelKod2Zorunlu.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 53 Then
                        chkFisOzelKod3Zorunlu.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 54 Then
                        chkIhracKayitliZorunlu.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 55 Then
                        chkPlasiyerKoduZorunlu.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 56 Then
                        chkFisOzelKod1Giris.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 57 Then
                        chkFisOzelKod2Giris.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 58 Then
                        chkFisOzelKod3Giris.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 59 Then
                        ' Unlike the radio groups above, this index is converted explicitly with
                        ' CInt.
                        RbgAlisEvrakKontrol.SelectedIndex = CInt(r("SABITINT").ToString)
                    End If
                    If CInt(r("SABITKONU").ToString) = 60 Then
                        RbgSatisEvrakKontrol.SelectedIndex = CInt(r("SABITINT").ToString)
                    End If
                    If CInt(r("SABITKONU").ToString) = 61 Then
                        chcAlisSiparisFinans.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 62 Then
                        chcSatisSiparisFinans.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 63 Then
                        chcSatisSiparisPartiGiris.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 64 Then
                        chcSatisSiparisOdemePlaniZorunlu.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                    If CInt(r("SABITKONU").ToString) = 65 Then
                        chcNumuneOnayiZorunlu.Checked = If(r("SABITINT").ToString = 1, True, False)
                    End If
                End If
                ' This block sits outside the tabGenel check, so fiche types, default accounts,
                ' special codes, descriptions and the salesperson code are filled in even when the
                ' general tab is hidden.
                If CInt(r("SABITKONU").ToString) = 1027 Then
                    ' EditValue receives a boxed Integer rather than the text of the column.
                    txtAlisFisTipi.EditValue = CInt(r("SABITINT").ToString)
                End If
                If CInt(r("SABITKONU").ToString) = 1026 Then
                    txtSatisFisTipi.EditValue = CInt(r("SABITINT").ToString)
                End If
                If CInt(r("SABITKONU").ToString) = 1028 Then
                    ' Text settings come from SABITSTR, and a null value shows as empty text
                    ' because ToString of DBNull is empty.
                    txtAlisDefaultCari.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1029 Then
                    txtSatisDefaultCari.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1007 Then
                    txtFisOzelKod1.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1008 Then
                    txtFisOzelKod2.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1009 Then
                    txtFisOzelKod3.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1023 Then
                    txtFisAciklama1.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1024 Then
                    txtFisAciklama2.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1025 Then
                    txtFisAciklama3.Text = r("SABITSTR").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1030 Then
                    ' The export-registration choice uses the same implicit string-to-index
                    ' conversion as codes 3 and 4.
                    rbgIhracKayitli.SelectedIndex = r("SABITINT").ToString
                End If
                If CInt(r("SABITKONU").ToString) = 1031 Then
                    txtPlasiyerKodu.Text = r("SABITSTR").ToString
                End If
            End While
            ' On the error path this line is skipped, and closing the connection in Finally also
            ' ends the open reader.
            r.Close()
            ' If an exception is thrown, this line is not reached and Bekle keeps its previous
            ' value.
            Bekle = False
        Catch ex As Exception
            ' Controls set before the failing row keep their new values, and the rest keep
            ' whatever they showed before.
            Msg.Hata(ex)
        Finally
            ' This runs after both success and failure, so the connection is closed when the
            ' method returns.
            Baglan.Close()
        End Try
    End Sub
End Class
