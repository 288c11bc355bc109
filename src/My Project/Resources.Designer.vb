Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Win_Sound.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property b() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("b")
            End Get
        End Property

        Friend ReadOnly Property e() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("e")
            End Get
        End Property

        Friend ReadOnly Property i() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("i")
            End Get
        End Property
    End Module
End Namespace
