Namespace Passwordstate.ActiveDirectory

    Public Module ActiveDirectoryFunctions

        ''' <summary>Every Active Directory domain, with the site it belongs to and its default flag.</summary>
        Public Function QueryADDomains(ByVal value1 As String, ByVal value2 As String, ByVal value3 As String) As DataTable
            Return QueryTable("SELECT ADDomainID, FQDN, SiteID, DefaultDomain FROM ADDomains ORDER BY FQDN")
        End Function

    End Module

End Namespace
