''' <summary>
''' Runs the application's startup; on the first Idle event the handler records and closes the first
''' open form, and the test expects a Form1 and a run of 3 to 60 seconds.
''' </summary>
Public Class StartTest
    <Fact>
    Public Sub ShowsSplashThenMainWindowUntilClosed()
        Dim shown As Form = Nothing
        AddHandler Application.Idle, Sub()
                                         If shown Is Nothing Then shown = Application.OpenForms(0) : shown.Close()
                                     End Sub
        Dim clock = Stopwatch.StartNew()
        Call New Global.My.MyApplication().Run({})
        Assert.IsType(Of Menus_Vista.Form1)(shown)
        Assert.InRange(clock.ElapsedMilliseconds, 3000, 60000)
    End Sub
End Class
