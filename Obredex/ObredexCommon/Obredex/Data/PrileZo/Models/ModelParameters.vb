Namespace ObredexCommon.Obredex.Data.PrileZo.Models

    ''' <summary>
    ''' One TSABITLER row. A row carries its value in one of SABITINT, SABITSTR, SABITDATE or
    ''' SABITDBL; the others keep their defaults (0, "", no date, 0). An empty SABITKULKOD makes the
    ''' row shared by all users.
    ''' </summary>
    Public Class ModelParameters
        Public Property SABITMODUL As Integer
        Public Property SABITKONU As Integer
        Public Property SABITKULKOD As String = ""
        Public Property SABITINT As Integer
        Public Property SABITSTR As String = ""
        Public Property SABITDATE As Date
        Public Property SABITDBL As Double
    End Class

End Namespace
