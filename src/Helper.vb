Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>
    ''' The shop's database connection, its stored functions and its number formats.
    ''' </summary>
    Public Class Helper

        ' The name of the connection string in the application's config file.
        Private Const ConnectionName As String = "Shopaid"

        ''' <summary>A new, unopened connection to the shop's database.</summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings(ConnectionName).ConnectionString)
        End Function

        ''' <summary>Runs the stored function with the one value and returns the text it gives.</summary>
        Public Shared Function GetResult4StoredProcedure(ByVal name As String, ByVal value As Object) As String
            Using con = GetConnection(), cmd = con.CreateCommand()
                con.Open()
                cmd.CommandText = "SELECT " & name & "(@value)"
                Dim param = cmd.CreateParameter()
                param.ParameterName = "value"
                param.Value = value
                cmd.Parameters.Add(param)
                Return Convert.ToString(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>The Format pattern for that many decimals: "0.00" for 2, "0" for 0.</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            If precision = 0 Then Return "0"
            Return "0." & New String("0"c, precision)
        End Function

        ''' <summary>The same pattern as a binding format string: "{0:0.00}" for 2.</summary>
        Public Shared Function GetStorePrecision4Reports(ByVal precision As Integer) As String
            Return "{0:" & GetPrecision4FormatFnc(precision) & "}"
        End Function

    End Class

End Namespace
