Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexForms

Namespace ObredexFaturaForms

    ''' <summary>The invoice slip types (FATGENFISTIP).</summary>
    Public Class FrmFatFisTipList
        Inherits FrmListBase(Of FisTipModel)

        Public Sub New()
            MyBase.New("Fatura Fiş Tipleri", "Fiş Tipi No", "Fiş Tipi Adı")
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            ' Slip types come from the master database (Islemler.MasterName), not the company one,
            ' so every company sees the same list.
            komut.CommandText = "SELECT FATGENFTNO, FATGENFTAD FROM " & Islemler.MasterName & "..FATGENFISTIP ORDER BY FATGENFTNO"
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As FisTipModel
            ' The number column is converted with CInt; a failure here is caught by FrmListBase's
            ' Sec and shown to the user.
            Return New FisTipModel With {.FisTipNo = CInt(satir!FATGENFTNO)}
        End Function
    End Class

End Namespace
