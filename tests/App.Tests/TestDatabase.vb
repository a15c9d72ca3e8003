Imports System.IO
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The database of the running site (start.sh), laid anew from the project's schema and seed.</summary>
Public Module TestDatabase

    ''' <summary>
    ''' The test site reads this same local database.
    ''' </summary>
    Public Const ConnectionString As String = "Host=127.0.0.1;Port=5432;Database=systemsettings;Username=systemsettings;Password=systemsettings"

    ''' <summary>
    ''' The path climbs five folders from the test output folder to the repository, then goes into
    ''' src/Database.
    ''' </summary>
    Private ReadOnly SqlFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "src", "Database")

    Public Sub Reset()
        ' CASCADE drops every table in the schema. The schema script must run before the seed
        ' because the seed fills its tables.
        Execute("DROP SCHEMA public CASCADE; CREATE SCHEMA public;")
        Execute(File.ReadAllText(Path.Combine(SqlFolder, "schema.sql")))
        Execute(File.ReadAllText(Path.Combine(SqlFolder, "seed.sql")))
    End Sub

    ''' <summary>
    ''' The query runs as in Scalar and its result is dropped.
    ''' </summary>
    Public Sub Execute(sql As String, ParamArray values As Object())
        Scalar(sql, values)
    End Sub

    ''' <summary>
    ''' Each call opens its own connection. Values bind as p0, p1 and so on, in order. ExecuteScalar
    ''' returns the first column of the first row, or Nothing when there are no rows.
    ''' </summary>
    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using connection As New NpgsqlConnection(ConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A setting of the systemsettings row.</summary>
    Public Function Setting(column As String) As String
        ' The column name is quoted because PostgreSQL folds unquoted identifiers to lower case.
        ' It is spliced into the SQL text, since identifiers cannot be bound as parameters.
        Return CStr(Scalar("SELECT """ & column & """ FROM systemsettings"))
    End Function

End Module
