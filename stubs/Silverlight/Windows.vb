' Stand-in for the Silverlight runtime, which can't be had here: only the members that the application calls.
Namespace Global.System.Windows
    Public Class Application
        Public Event Startup(sender As Object, e As StartupEventArgs)
        ''' <summary>
        ''' Exit and UnhandledException are never raised in this stub, unlike Silverlight.
        ''' </summary>
        Public Event [Exit](sender As Object, e As EventArgs)
        Public Event UnhandledException(sender As Object, e As ApplicationUnhandledExceptionEventArgs)
        Public Property RootVisual As UIElement

        Public Sub Start()
            RaiseEvent Startup(Me, New StartupEventArgs())
        End Sub

        ' Reads the XAML "/Assembly;component/Resource" and makes each element that has an x:Name.
        Public Shared Sub LoadComponent(component As Object, resourceLocator As Uri)
            Dim parts = resourceLocator.OriginalString.TrimStart("/"c).Split(";component/")
            Dim xaml = XDocument.Load(Assembly.Load(parts(0)).GetManifestResourceStream(parts(1)))
            ' Only the named elements are made, with none of their attributes set and no tree
            ' built, unlike Silverlight, which builds the XAML's whole element tree.
            For Each element In xaml.Descendants()
                Dim name = element.Attribute("{http://schemas.microsoft.com/winfx/2006/xaml}Name")
                If name IsNot Nothing Then
                    Dim type = System.Type.GetType("System.Windows.Controls." & element.Name.LocalName, True)
                    DirectCast(component, FrameworkElement).Names(name.Value) = Activator.CreateInstance(type)
                End If
            Next
        End Sub
    End Class

    Public Class StartupEventArgs
    End Class

    Public Class ApplicationUnhandledExceptionEventArgs
    End Class

    Public Class RoutedEventArgs
    End Class

    Public Class UIElement
    End Class

    Public Class FrameworkElement
        Inherits UIElement
        Friend ReadOnly Names As New Dictionary(Of String, Object)

        Public Function FindName(name As String) As Object
            Return Names.GetValueOrDefault(name)
        End Function
    End Class
End Namespace

Namespace Global.System.Windows.Controls
    Public Class UserControl
        Inherits FrameworkElement
    End Class

    Public Class Grid
        Inherits FrameworkElement
    End Class

    Public Class TextBox
        Inherits FrameworkElement
        Public Property Text As String = ""
    End Class

    Public Class Button
        Inherits FrameworkElement
        Public Event Click(sender As Object, e As RoutedEventArgs)

        Public Sub Press()
            RaiseEvent Click(Me, New RoutedEventArgs())
        End Sub
    End Class
End Namespace
