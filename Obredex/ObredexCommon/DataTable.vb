Namespace ObredexCommon

    ''' <summary>
    ''' A DataTable whose rows index directly: Tablo(i) is Tablo.Rows(i). FrmSatinalmaParametreler,
    ''' which imports ObredexCommon, reads its BASLIKTANIM rows so.
    ''' </summary>
    Public Class DataTable
        Inherits System.Data.DataTable

        Default Public ReadOnly Property Item(index As Integer) As DataRow
            Get
                Return Rows(index)
            End Get
        End Property
    End Class

End Namespace
