Imports System.Configuration
Imports System.Data
Imports Npgsql

Namespace Cylaza.Mediware.CAS.Domain

    ''' <summary>
    ''' Runs a query against the IndentDb connection string and returns its rows.
    ''' </summary>
    Friend Module Database

        ''' <summary>
        ''' A new connection is made for each call and is disposed when the Using ends. The
        ''' adapter's Fill opens the connection itself and reads every row into the table before
        ''' that happens.
        ''' </summary>
        Friend Function Fill(ByVal sql As String, ByVal ParamArray parameters() As NpgsqlParameter) As DataTable
            Dim table As New DataTable
            Using connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("IndentDb").ConnectionString)
                Using command As New NpgsqlCommand(sql, connection)
                    ' Each parameter's name must match an @name in the SQL. When no parameters are
                    ' passed, the ParamArray is an empty array and nothing is added.
                    command.Parameters.AddRange(parameters)
                    Using adapter As New NpgsqlDataAdapter(command)
                        adapter.Fill(table)
                    End Using
                End Using
            End Using
            Return table
        End Function

    End Module

End Namespace
