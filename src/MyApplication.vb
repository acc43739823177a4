' At startup, stores a license code in LicenseCode1 and then calls GetLIcenseInfo; an error in
' either step jumps to resetting the cursor.
Imports Microsoft.VisualBasic.ApplicationServices
Namespace My
Partial Class MyApplication
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        On Error GoTo Errlabel
        LicenseCode1 = "XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXXX-XXX"
        GetLIcenseInfo()
        Exit Sub
Errlabel:

        ' This line runs only through the error handler; a normal run exits earlier and leaves the
        ' cursor as it was.
        Cursor.Current = Cursors.Default
    End Sub
End Class
End Namespace
