Namespace Passwordstate.DiscoveryJob

    ''' <summary>
    ''' Host discovery jobs and their OUs. OU rows entered before a job is saved are kept under the
    ''' adding page's GUID; saving the job copies them to it.
    ''' </summary>
    Public Module DiscoveryJobFunctions

        ''' <summary>Stores the job, gives it copies of the GUID's OU rows, and returns its ID.</summary>
        Public Function AddHostDiscoveryJob(ByVal jobName As String, ByVal description As String, ByVal adDomainID As String, ByVal discoveryHour As String, ByVal discoveryMinute As String, ByVal interval As String, ByVal dayOfWeek As String, ByVal dayOfMonth As String, ByVal lastLoggedOnDate As Object, ByVal operatingSystems As String, ByVal privilegedAccountID As String, ByVal guid As String, ByVal populateTagWithOU As String, ByVal simulationMode As Boolean, ByVal remoteConnectionType As String, ByVal remoteConnectionPortNumber As String, ByVal hostNotFound As String, ByVal siteID As String, ByVal nextRunTime As DateTime) As Integer
            ' The new row's ID is read with last_insert_rowid() inside the same command because
            ' that value belongs to a connection, and each Execute call opens its own. CInt
            ' narrows the 64-bit result. Arguments go as name, value pairs, and Nothing (an empty
            ' lastLoggedOnDate, for example) is stored as NULL.
            Dim jobID As Integer = CInt(Execute("INSERT INTO HostDiscoveryJobs (JobName, Description, ADDomainID, DiscoveryHour, DiscoveryMinute, Interval, DayOfWeek, DayOfMonth, LastLoggedOnDate, OperatingSystems, PrivilegedAccountID, PopulateTagWithOU, SimulationMode, RemoteConnectionType, RemoteConnectionPortNumber, HostNotFound, SiteID, NextRunTime) " +
                "VALUES (@JobName, @Description, @ADDomainID, @DiscoveryHour, @DiscoveryMinute, @Interval, @DayOfWeek, @DayOfMonth, @LastLoggedOnDate, @OperatingSystems, @PrivilegedAccountID, @PopulateTagWithOU, @SimulationMode, @RemoteConnectionType, @RemoteConnectionPortNumber, @HostNotFound, @SiteID, @NextRunTime); SELECT last_insert_rowid();",
                "@JobName", jobName, "@Description", description, "@ADDomainID", adDomainID, "@DiscoveryHour", discoveryHour, "@DiscoveryMinute", discoveryMinute,
                "@Interval", interval, "@DayOfWeek", dayOfWeek, "@DayOfMonth", dayOfMonth, "@LastLoggedOnDate", lastLoggedOnDate, "@OperatingSystems", operatingSystems,
                "@PrivilegedAccountID", privilegedAccountID, "@PopulateTagWithOU", populateTagWithOU, "@SimulationMode", simulationMode, "@RemoteConnectionType", remoteConnectionType,
                "@RemoteConnectionPortNumber", remoteConnectionPortNumber, "@HostNotFound", hostNotFound, "@SiteID", siteID, "@NextRunTime", nextRunTime))
            ' Copies each OU row kept under guid to the new job, in the order it was entered. The
            ' copies get no GUID value and the pending rows stay where they are. With no rows
            ' under guid, the job is saved with no OUs. This runs on a separate connection with no
            ' shared transaction, so if it fails, the job row from the insert above remains.
            Execute("INSERT INTO DiscoveryJobOUs (DiscoveryJobID, ADOU, RecurseChildOUs) SELECT @DiscoveryJobID, ADOU, RecurseChildOUs FROM DiscoveryJobOUs WHERE GUID = @GUID ORDER BY OUID",
                "@DiscoveryJobID", jobID, "@GUID", guid)
            Return jobID
        End Function

        ''' <summary>
        ''' Lists only the rows kept under guid. OUs copied to a saved job are inserted without a
        ''' GUID, so they are not listed here.
        ''' </summary>
        Public Function QueryDiscoveryJobOUs(ByVal guid As String) As DataTable
            Return QueryTable("SELECT OUID, ADOU, DiscoveryJobID, RecurseChildOUs FROM DiscoveryJobOUs WHERE GUID = @GUID ORDER BY OUID", "@GUID", guid)
        End Function

        ''' <summary>
        ''' There is no duplicate check: adding the same OU twice gives two rows, and both are
        ''' copied when the job is saved.
        ''' </summary>
        Public Sub AddDiscoveryJobOU(ByVal adou As String, ByVal guid As String)
            Execute("INSERT INTO DiscoveryJobOUs (GUID, ADOU) VALUES (@GUID, @ADOU)", "@GUID", guid, "@ADOU", adou)
        End Sub

        Public Sub UpdateDiscoveryJobRecurseChildOUs(ByVal ouID As String, ByVal recurseChildOUs As String)
            ' CBool accepts True or False in any case, or a numeric string where non-zero is True;
            ' any other text throws before the update runs. Matching on OUID alone updates pending
            ' rows and saved job rows alike.
            Execute("UPDATE DiscoveryJobOUs SET RecurseChildOUs = @RecurseChildOUs WHERE OUID = @OUID", "@RecurseChildOUs", CBool(recurseChildOUs), "@OUID", ouID)
        End Sub

        Public Sub DeleteDiscoveryOU(ByVal ouID As String)
            ' An OUID that matches no row deletes nothing and raises no error.
            Execute("DELETE FROM DiscoveryJobOUs WHERE OUID = @OUID", "@OUID", ouID)
        End Sub

        Public Sub DeleteAllDiscoveryOUsForDiscoveryJob(ByVal guid As String)
            ' Clears only the rows pending under guid; rows already copied to a job have no GUID,
            ' so they are not matched.
            Execute("DELETE FROM DiscoveryJobOUs WHERE GUID = @GUID", "@GUID", guid)
        End Sub

    End Module

End Namespace
