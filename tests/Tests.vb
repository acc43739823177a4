''' <summary>
''' Starts the application, closes its first open form when idle so startup returns, then checks
''' that form and that the licence lookup raises; returns the failure count.
''' </summary>
Module Tests
    Dim Passed, Failed As Integer
    Dim Window As Form

    Sub Check(Name As String, Ok As Boolean)
        ' The colon keeps the message inside the Else branch, so only failures print.
        If Ok Then Passed += 1 Else Failed += 1 : Console.WriteLine("FAIL: " & Name)
    End Sub

    Sub CloseWindow(sender As Object, e As EventArgs)
        Window = Application.OpenForms(0)
        Window.Close()
    End Sub

    Function Main() As Integer
        AddHandler Application.Idle, AddressOf CloseWindow
        Global.My.MyApplication.Main({})
        Check("start opens MDIForm1", TypeOf Window Is MDIForm1 AndAlso Window.IsMdiContainer)
        Try
            GetLIcenseInfo()
            Check("licence check refuses", False)
        Catch
            Check("licence check refuses", True)
        End Try
        Console.WriteLine(Passed & " passed, " & Failed & " failed")
        Return Failed
    End Function
End Module
