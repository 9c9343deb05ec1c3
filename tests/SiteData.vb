Imports Mono.Data.Sqlite

''' <summary>The served site's own database (its App_Data/hosts.db): test data in, results out.</summary>
Public Module SiteData

    Private ReadOnly DatabasePath As String = IO.Path.Combine(If(Environment.GetEnvironmentVariable("SITE_ROOT"), "../src"), "App_Data", "hosts.db")

    ''' <summary>Runs SQL with name, value parameter pairs and returns its rows.</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray parameters() As Object) As DataTable
        Using connection As New SqliteConnection("Data Source=" + DatabasePath + ";Version=3;")
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For index As Integer = 0 To parameters.Length - 1 Step 2
                    command.Parameters.AddWithValue(parameters(index), parameters(index + 1))
                Next
                Dim table As New DataTable
                table.Load(command.ExecuteReader())
                Return table
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Empties the user's data and the jobs, then adds: the Internal site's domains corp.example.com
    ''' (its default) and lab.example.com, site 7 "Branch Office" (maintenance 22 to 23) with
    ''' branch.example.com, site 8 "Data Centre" (no maintenance window, no credential), and
    ''' credentials granted to user "alice": "Zulu Admin" and "Alpha Admin" at Internal, "Branch
    ''' Admin" at Branch Office; "Hidden Admin" at Internal is granted to nobody.
    ''' </summary>
    Public Sub Reset()
        Query("DELETE FROM DiscoveryJobOUs; DELETE FROM HostDiscoveryJobs; DELETE FROM PrivilegedAccountPermissions; DELETE FROM PrivilegedAccounts; DELETE FROM ADDomains; DELETE FROM SiteLocations;" +
              "INSERT INTO SiteLocations VALUES (7, 'Branch Office', 22, 23), (8, 'Data Centre', NULL, NULL);" +
              "INSERT INTO ADDomains VALUES (11, 'lab.example.com', 0, 0), (12, 'corp.example.com', 0, 1), (13, 'branch.example.com', 7, 1);" +
              "INSERT INTO PrivilegedAccounts VALUES (21, 'Zulu Admin', 'CORP\zulu', 0), (22, 'Alpha Admin', 'CORP\alpha', 0), (23, 'Branch Admin', 'BRANCH\admin', 7), (24, 'Hidden Admin', 'CORP\hidden', 0);" +
              "INSERT INTO PrivilegedAccountPermissions VALUES (21, 'alice'), (22, 'alice'), (23, 'alice');")
    End Sub

End Module
