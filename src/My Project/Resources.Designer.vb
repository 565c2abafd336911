Namespace My.Resources

    ''' <summary>The program's own resources (My Project\Resources.resx).</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Sunny.UI.Demo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        ''' <summary>The print template that 录入 and 查询 load into their grid.</summary>
        Friend ReadOnly Property DYtemplate() As Byte()
            Get
                Return CType(ResourceManager.GetObject("DYtemplate"), Byte())
            End Get
        End Property
    End Module
End Namespace
