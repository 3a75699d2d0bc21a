' Shows a splash window at startup and holds the startup thread for three seconds before closing
' it.
Namespace My
Partial Class MyApplication
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
Dim window As New splash()
        window.Show()
        ' Paints the window now, because the following Sleep keeps this thread from handling paint
        ' messages.
        window.Update()
        System.Threading.Thread.Sleep(3000)
        'Fade Out
        window.Opacity = 0.9
        window.Close()
    End Sub
End Class
End Namespace
