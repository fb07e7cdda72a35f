''' <summary>
''' Drives the host entry point with command-line arguments. One test checks that starting makes a
''' Page root holding the named text boxes and button. The other captures standard output and checks
''' that each Save press prints one line, with the first name before the surname.
''' </summary>
Public Class HostTests

    <Fact>
    Public Sub StartShowsPageWithTheElementsOfPageXaml()
        Program.Main({})
        Dim page = Assert.IsType(Of Page)(Program.Started.RootVisual)
        Assert.IsType(Of TextBox)(page.FindName("TxtName"))
        Assert.IsType(Of TextBox)(page.FindName("TxtSurname"))
        Assert.IsType(Of Button)(page.FindName("Save"))
    End Sub

    <Fact>
    Public Sub SaveCallsThePageScriptWithFirstNameBeforeSurname()
        Dim output As New StringWriter()
        Console.SetOut(output)
        Program.Main({"TxtName=Ada", "TxtSurname=Lovelace", "Save", "TxtName=Grace", "TxtSurname=Hopper", "Save"})
        Assert.Equal($"Saved Ada Lovelace{Environment.NewLine}Saved Grace Hopper{Environment.NewLine}", output.ToString())
    End Sub

End Class
