Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Web.Help
    ''' <summary>
    ''' Settings of the shop program, read from the host program's config file: the connection string
    ''' "ShopDatabase" and the app setting "Precision" (decimal places of amounts).
    ''' </summary>
    Public Class Helper
        ''' <summary>A new, closed connection to the shop database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("ShopDatabase").ConnectionString)
        End Function

        ''' <summary>The number format for Format, with no group separators: precision 2 gives "0.00".</summary>
        Public Shared Function GetPrecision4Trans() As String
            Return "0." & New String("0"c, CInt(ConfigurationManager.AppSettings("Precision")))
        End Function

        ''' <summary>The same precision as a binding format string: precision 2 gives "{0:0.00}".</summary>
        Public Shared Function GetPrecision4Reports() As String
            Return "{0:" & GetPrecision4Trans() & "}"
        End Function
    End Class
End Namespace
