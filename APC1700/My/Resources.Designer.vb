Namespace My.Resources
    ''' <summary>
    ''' The program's images, embedded from My/Resources/*.png under their file names.
    ''' </summary>
    Friend Module Resources
        Private Function GetImage(ByVal Name As String) As Bitmap
            Return New Bitmap(GetType(Resources).Assembly.GetManifestResourceStream("Resources." & Name & ".png"))
        End Function

        Friend ReadOnly Property Green_Ulight() As Bitmap
            Get
                Return GetImage("Green_Ulight")
            End Get
        End Property

        Friend ReadOnly Property LED亮() As Bitmap
            Get
                Return GetImage("LED亮")
            End Get
        End Property

        Friend ReadOnly Property Led_Q_gray() As Bitmap
            Get
                Return GetImage("Led_Q_gray")
            End Get
        End Property

        Friend ReadOnly Property Led_Q_red() As Bitmap
            Get
                Return GetImage("Led_Q_red")
            End Get
        End Property

        Friend ReadOnly Property 开关_合() As Bitmap
            Get
                Return GetImage("开关_合")
            End Get
        End Property

        Friend ReadOnly Property 开关_断() As Bitmap
            Get
                Return GetImage("开关_断")
            End Get
        End Property

        Friend ReadOnly Property 急停_合() As Bitmap
            Get
                Return GetImage("急停_合")
            End Get
        End Property

        Friend ReadOnly Property 急停_断() As Bitmap
            Get
                Return GetImage("急停_断")
            End Get
        End Property

        Friend ReadOnly Property 睁眼() As Bitmap
            Get
                Return GetImage("睁眼")
            End Get
        End Property

        Friend ReadOnly Property 闭眼() As Bitmap
            Get
                Return GetImage("闭眼")
            End Get
        End Property

        Friend ReadOnly Property Mute_RST() As Bitmap
            Get
                Return GetImage("Mute_RST")
            End Get
        End Property

        Friend ReadOnly Property Open() As Bitmap
            Get
                Return GetImage("Open")
            End Get
        End Property

        Friend ReadOnly Property _auto() As Bitmap
            Get
                Return GetImage("_auto")
            End Get
        End Property

        Friend ReadOnly Property _stop() As Bitmap
            Get
                Return GetImage("_stop")
            End Get
        End Property

        Friend ReadOnly Property manual() As Bitmap
            Get
                Return GetImage("manual")
            End Get
        End Property

        Friend ReadOnly Property speed() As Bitmap
            Get
                Return GetImage("speed")
            End Get
        End Property

        Friend ReadOnly Property speed__() As Bitmap
            Get
                Return GetImage("speed__")
            End Get
        End Property

        Friend ReadOnly Property speed__1() As Bitmap
            Get
                Return GetImage("speed__1")
            End Get
        End Property

        Friend ReadOnly Property start() As Bitmap
            Get
                Return GetImage("start")
            End Get
        End Property
    End Module
End Namespace
