Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Editors

Namespace ObredexCommon.Obredex.Data.PrileZo.Repository

    ''' <summary>
    ''' Fills a lookup with the delivery types of TESLIMATTIP: the key TESTIPNO is the EditValue,
    ''' the name TESTIPAD is shown. A key not in the list (the screens use -1) shows nothing.
    ''' </summary>
    Public Class TeslimatTip
        Private ReadOnly Msg As New Messages(Islemler.ApplicationName)

        Public Sub New(command As SqlCommand, lookUp As DevExpress.XtraEditors.LookUpEdit)
            Try
                Dim Tablo As New DataTable
                Using Baglan As New SqlConnection(command.Connection.ConnectionString)
                    Using Sorgu As New SqlCommand("SELECT TESTIPNO, TESTIPAD FROM " & Islemler.SirketName & "..TESLIMATTIP ORDER BY TESTIPNO", Baglan)
                        Using Da As New SqlDataAdapter(Sorgu)
                            Da.Fill(Tablo)
                        End Using
                    End Using
                End Using
                lookUp.Properties.DataSource = Tablo
                lookUp.Properties.ValueMember = "TESTIPNO"
                lookUp.Properties.DisplayMember = "TESTIPAD"
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub
    End Class

End Namespace
