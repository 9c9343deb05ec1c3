Namespace Passwordstate.PrivilegedAccount

    Public Module PrivilegedAccountFunctions

        ''' <summary>The Privileged Account Credentials that the user has been granted.</summary>
        Public Function QueryUserAccessToPrivilegedAccounts(ByVal userID As String, ByVal flag1 As Boolean, ByVal flag2 As Boolean) As DataTable
            ' The inner join keeps only accounts that have a permission row for this user. An
            ' account with several permission rows for the same user comes back once for each row.
            Return QueryTable("SELECT a.PrivilegedAccountID, a.Description, a.UserName, a.SiteID FROM PrivilegedAccounts a " +
                              "INNER JOIN PrivilegedAccountPermissions p ON p.PrivilegedAccountID = a.PrivilegedAccountID " +
                              "WHERE p.UserID = @UserID ORDER BY a.Description", "@UserID", userID)
        End Function

    End Module

End Namespace
