Imports System.Data.SqlClient
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums

Namespace ObredexForms

    ''' <summary>The document numbers (EVRAKNO) of a module.</summary>
    Public Class FrmListEvrakNo
        Inherits FrmListBase(Of EvrakNoModel)
        ''' <summary>
        ''' Kept for SorguHazirla, which runs only on load.
        ''' </summary>
        Private ReadOnly Modul As Moduller

        Public Sub New(modul As Moduller)
            MyBase.New("Evrak Numaraları", "Sıra No", "Açıklama")
            ' Set after MyBase.New, which is still in time because the base constructor never runs
            ' the query.
            Me.Modul = modul
        End Sub

        Protected Overrides Sub SorguHazirla(komut As SqlCommand)
            komut.CommandText = "SELECT EVRSIRANO, EVRNOACIKLAMA FROM " & Islemler.SirketName & "..EVRAKNO WHERE EVRNOMODUL=@Modul ORDER BY EVRSIRANO"
            ' The enum is passed as its number, for example Moduller.Cari becomes @Modul 2,
            ' matching EVRAKNO.EVRNOMODUL.
            komut.Parameters.AddWithValue("@Modul", CInt(Modul))
        End Sub

        Protected Overrides Function Donustur(satir As DataRow) As EvrakNoModel
            ' Only the sequence number reaches Result.
            Return New EvrakNoModel With {.EvrSiraNo = CInt(satir!EVRSIRANO)}
        End Function
    End Class

    Public Class EvrakNoModel
        Public Property EvrSiraNo As Integer
    End Class

End Namespace
