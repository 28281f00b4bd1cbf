Imports System.Data.SqlClient
Imports ObredexCommon

''' <summary>
''' The start: reads the settings from ElnoTix.exe.config, signs the configured user in and shows the
''' main window that lists the parameter screens.
''' </summary>
Public Module Program

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        If Not Giris(My.Settings.ConnectionString, My.Settings.KulKod, My.Settings.SirketName, My.Settings.MasterName) Then Return
        Application.Run(New FrmAnaMenu)
    End Sub

    ''' <summary>
    ''' Fills Islemler for the session. A user code with no row in KULKART is told so and gives False.
    ''' </summary>
    Public Function Giris(connectionString As String, kulKod As String, sirketName As String, masterName As String) As Boolean
        Islemler.ApplicationName = "ElnoTix"
        Islemler.SirketName = sirketName
        Islemler.MasterName = masterName
        Islemler.Command = New SqlCommand With {.Connection = New SqlConnection(connectionString)}
        Dim Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
        Try
            Using Baglan As New SqlConnection(connectionString)
                Baglan.Open()
                Dim Komut As New SqlCommand("SELECT KULKOD, KULAD, KULADMIN FROM " & masterName & "..KULKART WHERE KULKOD=@KulKod", Baglan)
                Komut.Parameters.AddWithValue("@KulKod", kulKod)
                Using dr = Komut.ExecuteReader
                    If Not dr.Read Then
                        Msg.Mesaj("Kullanıcı Kodu Bulunamadı : " & kulKod, True)
                        Return False
                    End If
                    Islemler.KulKod = dr!KULKOD.ToString
                    Islemler.KulInfo = New KullaniciBilgi With {.KULKOD = dr!KULKOD.ToString, .KULAD = dr!KULAD.ToString, .KULADMIN = CInt(dr!KULADMIN)}
                End Using
            End Using
            Return True
        Catch ex As Exception
            Msg.Hata(ex)
            Return False
        End Try
    End Function

End Module
