Namespace My.Resources
    ''' <summary>
    ''' Looks up the images of My Project\Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SydeLia.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property moon1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("moon1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
