Imports System.Data.SqlClient

Namespace ObredexCommon

    ''' <summary>
    ''' What the program holds for the signed-in session: the shared command and its connection, the
    ''' user, and the company and master database names. The start fills it before any screen opens.
    ''' </summary>
    Public Module Islemler
        Public Command As New SqlCommand
        Public KulKod As String = ""
        Public KulInfo As New KullaniciBilgi
        Public SirketName As String = ""
        Public MasterName As String = ""
        Public ApplicationName As String = ""
    End Module

    ''' <summary>The signed-in user's row of the users table (KULKART).</summary>
    Public Class KullaniciBilgi
        Public KULKOD As String = ""
        Public KULAD As String = ""
        Public KULADMIN As Integer = 0
    End Class

End Namespace
