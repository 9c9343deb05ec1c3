Namespace Passwordstate.OperatingSystem

    Public Module OperatingSystemFunctions

        Public Function QueryWindowsLinuxOperatingSystems() As DataTable
            ' Windows rows come before Linux rows because Platform is sorted descending; within
            ' each platform, names sort ascending.
            Return QueryTable("SELECT OperatingSystem FROM OperatingSystems WHERE Platform IN ('Windows', 'Linux') ORDER BY Platform DESC, OperatingSystem")
        End Function

    End Module

End Namespace
