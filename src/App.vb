Imports System.Windows

Public Class App
    Inherits Application

    ''' <summary>
    ''' On startup, a new MainPage becomes the application's root visual element.
    ''' </summary>
    Private Sub Application_Startup(sender As Object, e As StartupEventArgs) Handles Me.Startup
        Me.RootVisual = New MainPage()
    End Sub

End Class
