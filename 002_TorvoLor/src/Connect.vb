Imports System.Configuration
Imports System.Data.SqlClient
Imports MySqlConnector

Namespace Global.ESSConnect
    ''' <summary>
    ''' The school database that reports read, named by the connection string "ESSConnect" in the
    ''' host program's config file: a MariaDB or MySQL server.
    ''' </summary>
    Public Class Connect
        Public Shared Function SelectTable(sql As String) As DataTable
            Return Fill(New MySqlCommand(sql))
        End Function

        ''' <summary>Calls the stored procedure with the names and values of the given parameters.</summary>
        Public Shared Function SelectTableSP(name As String, ParamArray parameters As SqlParameter()) As DataTable
            Dim command As New MySqlCommand(name) With {.CommandType = CommandType.StoredProcedure}
            For Each parameter As SqlParameter In parameters
                command.Parameters.AddWithValue(parameter.ParameterName, parameter.Value)
            Next
            Return Fill(command)
        End Function

        Private Shared Function Fill(command As MySqlCommand) As DataTable
            Dim table As New DataTable()
            Using connection As New MySqlConnection(ConfigurationManager.ConnectionStrings("ESSConnect").ConnectionString),
                  adapter As New MySqlDataAdapter(command)
                command.Connection = connection
                adapter.Fill(table)
            End Using
            command.Dispose()
            Return table
        End Function
    End Class
End Namespace
