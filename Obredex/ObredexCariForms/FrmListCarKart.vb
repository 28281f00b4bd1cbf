Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexForms

Namespace ObredexCariForms

    ''' <summary>The accounts (CARKART).</summary>
    Public Class FrmListCarKart
        Inherits FrmListBase(Of CarKartModel)

        ''' <param name="secim">picking mode (every caller picks)</param>
        Public Sub New(secim As Boolean)
            ' The headings name the two columns in the order the query below selects them: CARKOD,
            ' then CARUNVAN.
            MyBase.New("Cari Kartlar", "Cari Kodu", "Ünvan")
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            ' The accounts come from the company database named by Islemler.SirketName.
            ' FrmListBase runs this query on its own connection when the dialog loads.
            komut.CommandText = "SELECT CARKOD, CARUNVAN FROM " & Islemler.SirketName & "..CARKART ORDER BY CARKOD"
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As CarKartModel
            ' Only the code reaches Result; the title is shown in the grid but not carried.
            Return New CarKartModel With {.CarKod = satir!CARKOD.ToString}
        End Function
    End Class

    Public Class CarKartModel
        Public Property CarKod As String
    End Class

End Namespace
