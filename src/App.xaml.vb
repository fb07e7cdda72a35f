Imports System.Windows
Imports System.Windows.Controls


Partial Public Class App
    Inherits Application

    Public Sub New()

        ' Required to initialize variables
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Page becomes the whole visible content. Silverlight lets RootVisual be set only once, so
    ''' later screens must swap content inside Page instead.
    ''' </summary>
    Private Sub Application_Startup(ByVal o As Object, ByVal e As StartupEventArgs) Handles Me.Startup
        'Load the main control
        Me.RootVisual = New Page()
    End Sub

    Private Sub Application_Exit(ByVal sender As Object, ByVal e As EventArgs) Handles Me.[Exit]
        'This will be called when the application exits
    End Sub

    Private Sub Application_UnhandledException(ByVal sender As Object, ByVal e As ApplicationUnhandledExceptionEventArgs) Handles Me.UnhandledException
    End Sub
End Class
