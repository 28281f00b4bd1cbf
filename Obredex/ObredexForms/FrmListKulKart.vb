Imports System.Data.SqlClient
Imports ObredexCommon

Namespace ObredexForms

    ''' <summary>The users (KULKART of the master database).</summary>
    Public Class FrmListKulKart
        Inherits FrmListBase(Of KulKartModel)

        Public Sub New()
            MyBase.New("Kullanıcılar", "Kullanıcı Kodu", "Kullanıcı Adı")
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            ' Users come from the master database's KULKART, the same table whose row fills
            ' Islemler.KulInfo.
            komut.CommandText = "SELECT KULKOD, KULAD FROM " & Islemler.MasterName & "..KULKART ORDER BY KULKOD"
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As KulKartModel
            ' ToString turns the key into text, and a DBNull code becomes an empty string.
            Return New KulKartModel With {.KulKod = satir!KULKOD.ToString}
        End Function
    End Class

    Public Class KulKartModel
        Public Property KulKod As String
    End Class

End Namespace
