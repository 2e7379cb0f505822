' The project's own resources (Resources.resx): images the forms read by name.
Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SEOINSERT.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property nemu() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nemu"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
