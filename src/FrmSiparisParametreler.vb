' Sets up a DevExpress form from shared Islemler settings, shows the general tab only when the
' user's KULADMIN flag is 1, then calls Yeni and ParametreGetir during construction.
Imports System.Data.SqlClient
Imports ObredexCommon

Partial Public Class FrmSiparisParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    Private Msg As New Obredex.Editors.Messages(Islemler.ApplicationName)
    ''' <summary>
    ''' Builds its own connection from the shared command's connection string instead of reusing
    ''' that connection object.
    ''' </summary>
    Private Baglan As New SqlConnection(Islemler.Command.Connection.ConnectionString)
    Private KulKod As String = Islemler.KulKod
    Private Komut As New SqlCommand
    Dim Bekle As Boolean = False
    Public modul As Obredex.Enums.Moduller = Obredex.Enums.Moduller.frmSiparisParametre
    Dim con As New Obredex.Convert
    Dim Kontrol As New Obredex.Data.Eta.Controls(Islemler.Command)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If Islemler.KulInfo.KULADMIN = 1 Then tabGenel.PageVisible = True Else tabGenel.PageVisible = False
        ' Yeni runs before ParametreGetir.
        Yeni()
        ParametreGetir()
    End Sub

End Class
