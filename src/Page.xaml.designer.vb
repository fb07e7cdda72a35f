Option Strict On
Option Explicit On


Partial Public Class Page
    Inherits Global.System.Windows.Controls.UserControl
    
    '''<summary>
    '''LayoutRoot control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents LayoutRoot As Global.System.Windows.Controls.Grid
    
    '''<summary>
    '''TxtName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents TxtName As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''TxtSurname control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents TxtSurname As Global.System.Windows.Controls.TextBox
    
    '''<summary>
    '''Save control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Friend WithEvents Save As Global.System.Windows.Controls.Button

    Private _contentLoaded As Boolean
    
    '''<summary>
    '''InitializeComponent
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub InitializeComponent()
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = true
        Global.System.Windows.Application.LoadComponent(Me, New Global.System.Uri("/SilverlightApplication1;component/Page.xaml", Global.System.UriKind.Relative))
        Me.LayoutRoot = CType(Me.FindName("LayoutRoot"),Global.System.Windows.Controls.Grid)
        Me.TxtName = CType(Me.FindName("TxtName"),Global.System.Windows.Controls.TextBox)
        Me.TxtSurname = CType(Me.FindName("TxtSurname"),Global.System.Windows.Controls.TextBox)
        Me.Save = CType(Me.FindName("Save"),Global.System.Windows.Controls.Button)
    End Sub
End Class
