Imports Npgsql

Namespace Passwordstate

    ''' <summary>
    ''' The PostgreSQL connection that the data classes share: the "Database" connection string of web.config. Values
    ''' are passed as the parameters @p0, @p1, ... in the order given.
    ''' </summary>
    Friend Module Database

        Private Function Command(connection As NpgsqlConnection, sql As String, values As Object()) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' Every call opens a new connection from the "Database" connection string, and each caller
        ''' disposes it with Using, so no connection is kept past one statement.
        ''' </summary>
        Private Function Open() As NpgsqlConnection
            Dim connection As New NpgsqlConnection(Configuration.ConfigurationManager.ConnectionStrings("Database").ConnectionString)
            connection.Open()
            Return connection
        End Function

        Public Function Query(sql As String, ParamArray values As Object()) As DataTable
            ' Load reads every row before the Using block disposes the reader, command and
            ' connection, so the returned table needs no open connection.
            Using connection = Open(), cmd = Command(connection, sql, values), reader = cmd.ExecuteReader()
                Dim table As New DataTable
                table.Load(reader)
                Return table
            End Using
        End Function

        Public Function Scalar(sql As String, ParamArray values As Object()) As Object
            Using connection = Open(), cmd = Command(connection, sql, values)
                ' ExecuteScalar returns the first column of the first row, such as a count or a
                ' settings value, and callers convert it themselves.
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Sub Execute(sql As String, ParamArray values As Object())
            Using connection = Open(), cmd = Command(connection, sql, values)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Module

End Namespace
