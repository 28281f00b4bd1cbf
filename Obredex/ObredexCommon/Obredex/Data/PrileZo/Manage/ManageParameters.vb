Imports System.Data.SqlClient
Imports ObredexCommon.Obredex.Data.PrileZo.Models

Namespace ObredexCommon.Obredex.Data.PrileZo.Manage

    ''' <summary>
    ''' Writes TSABITLER rows through the command it is given, so they join that command's
    ''' connection and open transaction. Errors are left to the caller, who rolls back.
    ''' </summary>
    Public Class ManageParameters
        ''' <summary>What the screens read as "no date" (any date in 1900).</summary>
        Private Shared ReadOnly TarihYok As New Date(1900, 1, 1)
        Private ReadOnly Komut As SqlCommand

        Public Sub New(command As SqlCommand)
            Komut = command
        End Sub

        ''' <summary>
        ''' One INSERT per item. No date (Nothing / Date.MinValue) is stored as 1900-01-01, a
        ''' missing user code or text as "". The command is left without parameters.
        ''' </summary>
        Public Sub Create(parametreler As IEnumerable(Of ModelParameters))
            For Each p In parametreler
                Komut.Parameters.Clear()
                Komut.CommandText = "INSERT INTO " & Islemler.SirketName & "..TSABITLER " &
                    "(SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) " &
                    "VALUES (@SABITMODUL, @SABITKONU, @SABITKULKOD, @SABITINT, @SABITSTR, @SABITDATE, @SABITDBL)"
                Komut.Parameters.AddWithValue("@SABITMODUL", p.SABITMODUL)
                Komut.Parameters.AddWithValue("@SABITKONU", p.SABITKONU)
                Komut.Parameters.AddWithValue("@SABITKULKOD", If(p.SABITKULKOD, ""))
                Komut.Parameters.AddWithValue("@SABITINT", p.SABITINT)
                Komut.Parameters.AddWithValue("@SABITSTR", If(p.SABITSTR, ""))
                Komut.Parameters.AddWithValue("@SABITDATE", If(p.SABITDATE < TarihYok, TarihYok, p.SABITDATE))
                Komut.Parameters.AddWithValue("@SABITDBL", p.SABITDBL)
                Komut.ExecuteNonQuery()
            Next
            Komut.Parameters.Clear()
        End Sub
    End Class

End Namespace
