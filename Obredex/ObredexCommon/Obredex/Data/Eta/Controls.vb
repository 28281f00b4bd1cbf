Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Editors

Namespace ObredexCommon.Obredex.Data.Eta

    ''' <summary>
    ''' Checks of codes the screens save: each returns True when the code exists, else tells the
    ''' user and returns False. Each check opens its own connection from the given command's
    ''' connection string, so the shared connection may be closed or busy.
    ''' </summary>
    Public Class Controls
        Private ReadOnly Komut As SqlCommand
        Private ReadOnly Msg As New Messages(Islemler.ApplicationName)

        Public Sub New(command As SqlCommand)
            Komut = command
        End Sub

        ''' <summary>The depot code is in DEPKART.</summary>
        Public Function Depo(depoKodu As String) As Boolean
            Return KodVar("DEPKART", "DEPKOD", depoKodu, "Depo Kodu Bulunamadı : ")
        End Function

        ''' <summary>The account code is in CARKART.</summary>
        Public Function Cari(cariKodu As String) As Boolean
            Return KodVar("CARKART", "CARKOD", cariKodu, "Cari Kodu Bulunamadı : ")
        End Function

        Private Function KodVar(tablo As String, kolon As String, kod As String, mesaj As String) As Boolean
            Try
                Using Baglan As New SqlConnection(Komut.Connection.ConnectionString)
                    Using Sorgu As New SqlCommand("SELECT COUNT(*) FROM " & Islemler.SirketName & ".." & tablo & " WHERE " & kolon & "=@Kod", Baglan)
                        Sorgu.Parameters.AddWithValue("@Kod", If(kod, ""))
                        Baglan.Open()
                        If CInt(Sorgu.ExecuteScalar()) > 0 Then Return True
                    End Using
                End Using
                Msg.Mesaj(mesaj & kod, True)
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
            Return False
        End Function
    End Class

End Namespace
