Namespace Menus_Vista
    ''' <summary>
    ''' The startup test expects this to be the first open form once the application is idle.
    ''' </summary>
    Public Class Form1
        Inherits Form
    End Class
End Namespace
