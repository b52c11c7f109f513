' Stands in for System.Runtime.InteropServices.Marshal, of which the add-in calls only
' ReleaseComObject. There is no COM here (the Outlook and Redemption objects are plain .NET
' stand-ins, for which the framework's ReleaseComObject throws), so nothing is released.
Namespace Global.System.Runtime.InteropServices

    Public NotInheritable Class Marshal

        ' Returns 0, the count a fully released COM object reports; Nothing throws, as in .NET.
        Public Shared Function ReleaseComObject(ByVal o As Object) As Integer
            If o Is Nothing Then Throw New ArgumentNullException("o")
            Return 0
        End Function

    End Class

End Namespace
