Namespace Passwordstate.SiteLocation

    Public Module SiteLocationFunctions

        ''' <summary>The remote site locations, with their maintenance window hours.</summary>
        Public Function QuerySiteLocations(ByVal values() As String) As DataTable
            Return QueryTable("SELECT SiteID, SiteLocation, MaintenanceStart, MaintenanceFinish FROM SiteLocations ORDER BY SiteLocation")
        End Function

    End Module

End Namespace
