<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainWindow
    Inherits System.Windows.Window
    Implements System.Windows.Markup.IComponentConnector

    Friend WithEvents Logo As System.Windows.Controls.Image

    Friend WithEvents Label1 As System.Windows.Controls.Label

    Friend WithEvents Grid1 As System.Windows.Controls.Grid

    Friend WithEvents PrevGameTB As System.Windows.Controls.TextBox

    Friend WithEvents NextGameTB As System.Windows.Controls.TextBox

    Friend WithEvents Image1 As System.Windows.Controls.Image

    Friend WithEvents Image2 As System.Windows.Controls.Image

    Friend WithEvents screenMask As System.Windows.Shapes.Rectangle

    Private _contentLoaded As Boolean

    '''<summary>
    '''InitializeComponent
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0")> _
    Public Sub InitializeComponent() Implements System.Windows.Markup.IComponentConnector.InitializeComponent
        If _contentLoaded Then
            Return
        End If
        _contentLoaded = True
        Dim resourceLocater As System.Uri = New System.Uri("/mGalaxy_Screensaver;component/mainwindow.xaml", System.UriKind.Relative)

        System.Windows.Application.LoadComponent(Me, resourceLocater)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("PresentationBuildTasks", "4.0.0.0"), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub Connect(ByVal connectionId As Integer, ByVal target As Object) Implements System.Windows.Markup.IComponentConnector.Connect
        If (connectionId = 1) Then
            Me.Logo = CType(target, System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 2) Then
            Me.Label1 = CType(target, System.Windows.Controls.Label)
            Return
        End If
        If (connectionId = 3) Then
            Me.Grid1 = CType(target, System.Windows.Controls.Grid)
            Return
        End If
        If (connectionId = 4) Then
            Me.PrevGameTB = CType(target, System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 5) Then
            Me.NextGameTB = CType(target, System.Windows.Controls.TextBox)
            Return
        End If
        If (connectionId = 6) Then
            Me.Image1 = CType(target, System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 7) Then
            Me.Image2 = CType(target, System.Windows.Controls.Image)
            Return
        End If
        If (connectionId = 8) Then
            Me.screenMask = CType(target, System.Windows.Shapes.Rectangle)
            Return
        End If
        Me._contentLoaded = True
    End Sub
End Class
