Public Class splash
    Inherits Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
    End Sub

    ' Under Mono, Update alone does not paint a window just shown.
    Private Sub splash_Shown() Handles Me.Shown
        Application.DoEvents()
    End Sub
End Class
