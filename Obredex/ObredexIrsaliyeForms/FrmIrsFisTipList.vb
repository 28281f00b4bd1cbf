Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexForms

Namespace ObredexIrsaliyeForms

    ''' <summary>The waybill slip types (IRSGENFISTIP).</summary>
    Public Class FrmIrsFisTipList
        Inherits FrmListBase(Of FisTipModel)

        Public Sub New()
            MyBase.New("İrsaliye Fiş Tipleri", "Fiş Tipi No", "Fiş Tipi Adı")
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            ' Read from the master database. The chosen number returns as a FisTipModel, the same
            ' type the invoice and order slip lists return.
            komut.CommandText = "SELECT IRSGENFTNO, IRSGENFTAD FROM " & Islemler.MasterName & "..IRSGENFISTIP ORDER BY IRSGENFTNO"
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As FisTipModel
            ' The number is converted with CInt; if that fails, Sec reports the error.
            Return New FisTipModel With {.FisTipNo = CInt(satir!IRSGENFTNO)}
        End Function
    End Class

End Namespace
