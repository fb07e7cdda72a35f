' Stand-in for the browser with the Silverlight plug-in, which can't be had here.
Public Module Program
    Public Started As App

    Sub Main(args As String())
        ' HtmlPage.Window is assigned here, unlike Silverlight, where it is read-only.
        HtmlPage.Window = New HtmlWindow(File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "SilverlightApplication1TestPage.html")))
        Started = New App()
        Started.Start()
        Dim root = DirectCast(Started.RootVisual, Page)
        For Each arg In args
            Dim parts = arg.Split("="c, 2)
            If parts.Length = 2 Then
                DirectCast(root.FindName(parts(0)), TextBox).Text = parts(1)
            Else
                DirectCast(root.FindName(arg), Button).Press()
            End If
        Next
    End Sub
End Module
