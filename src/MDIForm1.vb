''' <summary>
''' Top-level form that acts as an MDI container to hold child windows.
''' </summary>
Public Class MDIForm1
    Inherits Form

    Public Sub New()
        IsMdiContainer = True
        Text = "MDIForm1"
    End Sub
End Class
