' Stand-in for the browser page that hosts the Silverlight plug-in: the page's script runs in Jint.
Namespace Global.System.Windows.Browser
    Public Class HtmlPage
        Public Shared Property Window As HtmlWindow
    End Class

    Public Class HtmlWindow
        Private ReadOnly engine As New Engine()

        ' Runs the page's script elements, with an alert that writes its message as a line to standard output.
        Public Sub New(page As String)
            engine.SetValue("alert", New Action(Of String)(AddressOf Console.WriteLine))
            For Each script As Match In Regex.Matches(page, "<script[^>]*>(.*?)</script>", RegexOptions.Singleline)
                engine.Execute(script.Groups(1).Value)
            Next
        End Sub

        ' Runs new typeName(args...) in the page's script.
        Public Function CreateInstance(typeName As String, ParamArray args As Object()) As Object
            Return engine.Construct(typeName, args.Select(Function(arg) JsValue.FromObject(engine, arg)).ToArray())
        End Function
    End Class
End Namespace
