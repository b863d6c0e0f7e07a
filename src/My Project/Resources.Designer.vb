Namespace My.Resources

    'Strongly typed access to the images in Resources.resx.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Armor_Creator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Armo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Armo", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Copy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Copy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ItemDBC() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ItemDBC", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OnTop500() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OnTop500", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Question_Mark() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Question_Mark", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property backside() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("backside", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property close_howered() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("close_howered", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minimize() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minimize", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mionimize_howered() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mionimize_howered", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property resistances_frame() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("resistances_frame", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property scroll_up() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("scroll_up", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property simple_textbox() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("simple_textbox", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
