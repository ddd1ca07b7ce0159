Namespace My.Resources

    'The project's own resources (My Project/Resources.resx): the engine station pictures.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Aero.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Turbojet_Stations() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Turbojet_Stations"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Turbofan_Stations() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Turbofan_Stations"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
