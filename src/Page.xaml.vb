' Passes the first name and surname typed on the page to the hosting web page by creating its
' JavaScript Save object with both strings.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Ink
Imports System.Windows.Media.Animation
Imports System.Windows.Browser


Partial Public Class Page
    Inherits UserControl

    Sub New()
        InitializeComponent()
    End Sub

    Private Sub Save_Click(sender As Object, e As RoutedEventArgs) Handles Save.Click
        Dim name As String = TxtName.Text
        Dim Surname As String = TxtSurname.Text
        ' The host page must define a script constructor named Save, which receives name first and
        ' surname second.
        HtmlPage.Window.CreateInstance("Save", name, Surname)
    End Sub
End Class
