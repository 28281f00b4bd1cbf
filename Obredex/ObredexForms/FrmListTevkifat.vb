Imports System.Data.SqlClient
Imports ObredexCommon

Namespace ObredexForms

    ''' <summary>The withholding codes (TEVKIFAT) of one type.</summary>
    Public Class FrmListTevkifat
        Inherits FrmListBase(Of TevkifatModel)
        Private ReadOnly Tur As Tip

        ''' <summary>TEVKIFAT.TEVTIP.</summary>
        Public Enum Tip
            ''' <summary>
            ''' Its number is what SorguHazirla matches against TEVKIFAT.TEVTIP.
            ''' </summary>
            Stok = 1
        End Enum

        Public Sub New(tip As Tip)
            MyBase.New("Tevkifat Kodları", "Tevkifat Kodu", "Açıklama")
            ' Stored for the query, which runs on load after this constructor has returned.
            Tur = tip
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            komut.CommandText = "SELECT TEVKOD, TEVAD FROM " & Islemler.SirketName & "..TEVKIFAT WHERE TEVTIP=@Tip ORDER BY TEVKOD"
            ' For Tip.Stok this passes @Tip 1, so only stock withholding codes are listed.
            komut.Parameters.AddWithValue("@Tip", CInt(Tur))
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As TevkifatModel
            ' Only the withholding code reaches Result.
            Return New TevkifatModel With {.TevKod = satir!TEVKOD.ToString}
        End Function
    End Class

    Public Class TevkifatModel
        Public Property TevKod As String
    End Class

End Namespace
