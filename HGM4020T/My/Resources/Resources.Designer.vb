Namespace My.Resources

    '''<summary>
    '''  Images of the HGM4020T pages (Resources.resx).
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("HGM4020T.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Green_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green_Ulight"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED亮"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L_close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L_close"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property L_open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("L_open"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Led_Q_gray() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Led_Q_gray"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Led_Q_red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Led_Q_red"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_close() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_close"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property R_open() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("R_open"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _auto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_auto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _stop() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_stop"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("c1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property c2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("c2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property genIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("genIcon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mainsIcon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mainsIcon"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property manual() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("manual"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property start() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("start"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_合() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_合"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开关_断"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 开门键() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("开门键"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 睁眼() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("睁眼"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 闭眼() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("闭眼"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
