Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexForms

Namespace ObredexStokForms

    ''' <summary>The depots (DEPKART).</summary>
    Public Class FrmListDepo
        Inherits FrmListBase(Of DepoModel)

        ''' <param name="secim">picking mode (every caller picks)</param>
        Public Sub New(secim As Boolean)
            MyBase.New("Depolar", "Depo Kodu", "Depo Adı")
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            ' Depots come from the company database's DEPKART, the same table that Controls.Depo
            ' checks when a depot code is saved.
            komut.CommandText = "SELECT DEPKOD, DEPAD FROM " & Islemler.SirketName & "..DEPKART ORDER BY DEPKOD"
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As DepoModel
            ' Only the depot code reaches Result; a DBNull code becomes an empty string.
            Return New DepoModel With {.DepKod = satir!DEPKOD.ToString}
        End Function
    End Class

    Public Class DepoModel
        Public Property DepKod As String
    End Class

End Namespace
