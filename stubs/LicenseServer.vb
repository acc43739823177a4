' Stand-in for the licence server: it refuses every licence code.
Public Class LicenseServer
    Public Shared Function GetLicenseInfo(LicenseCode As String) As String
        Return Nothing
    End Function
End Class
