Imports System.Web.Configuration
Imports Mono.Data.Sqlite

''' <summary>
''' Opens the page's SQLite database (connection string "HostsDatabase" in web.config) and runs
''' parameterised SQL for the data modules beside this file.
''' </summary>
Friend Module Database

    Private Function NewCommand(ByVal sql As String, ByVal parameters() As Object) As SqliteCommand
        Dim connection As New SqliteConnection(WebConfigurationManager.ConnectionStrings("HostsDatabase").ConnectionString)
        connection.Open()
        Dim command As New SqliteCommand(sql, connection)
        For index As Integer = 0 To parameters.Length - 1 Step 2
            command.Parameters.AddWithValue(parameters(index), If(parameters(index + 1), DBNull.Value))
        Next
        Return command
    End Function

    ''' <summary>Runs a query; parameters come as name, value pairs.</summary>
    Function QueryTable(ByVal sql As String, ByVal ParamArray parameters() As Object) As DataTable
        Using command As SqliteCommand = NewCommand(sql, parameters), connection As SqliteConnection = command.Connection
            Dim table As New DataTable
            table.Load(command.ExecuteReader())
            Return table
        End Using
    End Function

    ''' <summary>Runs a statement and returns the first column of its first row, if any.</summary>
    Function Execute(ByVal sql As String, ByVal ParamArray parameters() As Object) As Object
        Using command As SqliteCommand = NewCommand(sql, parameters), connection As SqliteConnection = command.Connection
            Return command.ExecuteScalar()
        End Using
    End Function

End Module
