''' <summary>
''' Checks LicenseCode1 with the licence server under a wait cursor, raising error 5 if nothing
''' returns.
''' </summary>
Public Module License
    Public LicenseCode1 As String

    Public Sub GetLIcenseInfo()
        Cursor.Current = Cursors.WaitCursor
        If LicenseServer.GetLicenseInfo(LicenseCode1) Is Nothing Then Err.Raise(5)
        Cursor.Current = Cursors.Default
    End Sub
End Module
