Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource module, for looking up the sounds in Resources.resx.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Son3() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Son3")
            End Get
        End Property

        Friend ReadOnly Property Son4() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Son4")
            End Get
        End Property
    End Module
End Namespace
