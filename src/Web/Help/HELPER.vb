Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Web.Help
Public Class HELPER
    ''' <summary>
    ''' A new, closed connection to the PostgreSQL database that the host program's config file
    ''' names under connectionStrings as "Fennoren".
    ''' </summary>
    Public Shared Function GetConnection() As DbConnection
        Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Fennoren").ConnectionString)
    End Function
End Class
End Namespace
