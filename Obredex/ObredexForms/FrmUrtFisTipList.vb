Imports System.Data.SqlClient
Imports ObredexCommon

Namespace ObredexForms

    ''' <summary>The production slip types (URTGENFISTIP).</summary>
    Public Class FrmUrtFisTipList
        Inherits FrmListBase(Of FisTipModel)

        Public Sub New()
            MyBase.New("Üretim Fiş Tipleri", "Fiş Tipi No", "Fiş Tipi Adı")
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            ' Read from the master database. The chosen number comes back as the FisTipModel that
            ' the other slip-type lists also use.
            komut.CommandText = "SELECT URTGENFTNO, URTGENFTAD FROM " & Islemler.MasterName & "..URTGENFISTIP ORDER BY URTGENFTNO"
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As FisTipModel
            ' A row whose number cannot convert makes Sec show the error and leaves Result as it
            ' was.
            Return New FisTipModel With {.FisTipNo = CInt(satir!URTGENFTNO)}
        End Function
    End Class

End Namespace
