Namespace My.Resources

    'The project's resources, read from My Project/Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Rendaren.HotFix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property blue_square_button() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("blue_square_button"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Checkmark() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Checkmark"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoEnter() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NoEnter"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property package() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("package"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        'The HotFix's payload, a Windows batch script.
        Friend ReadOnly Property payload_1() As String
            Get
                Return ResourceManager.GetString("payload_1")
            End Get
        End Property

        Friend ReadOnly Property WideLogo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WideLogo"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Xmark() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Xmark"), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
