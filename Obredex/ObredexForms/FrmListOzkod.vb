Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums

Namespace ObredexForms

    ''' <summary>The special codes (OZKOD) of one field number of a module.</summary>
    Public Class FrmListOzkod
        Inherits FrmListBase(Of OzKodModel)
        Private ReadOnly AlanNo As Integer
        Private ReadOnly Modul As Moduller

        ''' <summary>
        ''' Both filters are stored here and applied only when the dialog loads, after construction
        ''' has finished.
        ''' </summary>
        Public Sub New(alanNo As Integer, modul As Moduller)
            MyBase.New("Özel Kodlar", "Özel Kod", "Açıklama")
            Me.AlanNo = alanNo
            Me.Modul = modul
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            komut.CommandText = "SELECT OZKOD, OZKODACIKLAMA FROM " & Islemler.SirketName & "..OZKOD WHERE OZKODMODUL=@Modul AND OZKODALANNO=@AlanNo ORDER BY OZKOD"
            komut.Parameters.AddWithValue("@Modul", CInt(Modul))
            ' For example, FrmListOzkod(2, Moduller.Cari_Parametreler) queries with @Modul 14 and
            ' @AlanNo 2, so only that field's codes of that module are listed.
            komut.Parameters.AddWithValue("@AlanNo", AlanNo)
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As OzKodModel
            ' Only the code reaches Result; its description stays in the grid.
            Return New OzKodModel With {.OzKod = satir!OZKOD.ToString}
        End Function
    End Class

    Public Class OzKodModel
        Public Property OzKod As String
    End Class

End Namespace
