Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexForms

Namespace ObredexOrderForms

    ''' <summary>
    ''' The order slip types (SIPGENFISTIP) of one kind (SIPGENFTTIP: 1 purchase, 2 sales) and
    ''' open/close state (SIPGENFTACKAPA), as the order screen's save checks them.
    ''' </summary>
    Public Class FrmSipFisTipList
        Inherits FrmListBase(Of FisTipModel)
        Private ReadOnly Tip As Integer
        Private ReadOnly AcKapa As Integer

        Public Sub New(tip As Integer, acKapa As Integer)
            MyBase.New("Sipariş Fiş Tipleri", "Fiş Tipi No", "Fiş Tipi Adı")
            Me.Tip = tip
            Me.AcKapa = acKapa
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            komut.CommandText = "SELECT SIPGENFTNO, SIPGENFTAD FROM " & Islemler.MasterName & "..SIPGENFISTIP WHERE SIPGENFTTIP=@Tip AND SIPGENFTACKAPA=@AcKapa ORDER BY SIPGENFTNO"
            komut.Parameters.AddWithValue("@Tip", Tip)
            komut.Parameters.AddWithValue("@AcKapa", AcKapa)
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As FisTipModel
            Return New FisTipModel With {.FisTipNo = CInt(satir!SIPGENFTNO)}
        End Function
    End Class

End Namespace
