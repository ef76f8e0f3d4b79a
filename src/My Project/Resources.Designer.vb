Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Install.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property PASEK() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PASEK"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ti1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ti1"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
