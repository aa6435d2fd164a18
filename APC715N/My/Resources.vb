''' <summary>
''' The part's images, read from the PNG files embedded from the Resources folder.
''' </summary>
Namespace My.Resources
    ''' <summary>
    ''' Each image is exposed as its own read-only property, and every property is filled by calling
    ''' Image with the name of one embedded PNG.
    ''' </summary>
    Friend Module Resources
        ''' <summary>
        ''' Opens the embedded resource named Name plus ".png" in the assembly that holds this
        ''' module, and decodes it into a new Bitmap. GetManifestResourceStream returns Nothing when
        ''' no resource has that exact, case-sensitive name, and the Bitmap constructor then throws.
        ''' </summary>
        Private Function Image(ByVal Name As String) As Bitmap
            Return New Bitmap(GetType(Resources).Assembly.GetManifestResourceStream(Name & ".png"))
        End Function

        ''' <summary>
        ''' Each of the 29 properties is set once, when the module is first used. All images are
        ''' therefore decoded together on the first access to any one of them, and a single missing
        ''' file makes the whole module fail to initialize. After that, every read returns the same
        ''' Bitmap object.
        ''' </summary>
        Friend ReadOnly Property Green_Ulight As Bitmap = Image("Green_Ulight")
        Friend ReadOnly Property LED亮 As Bitmap = Image("LED亮")
        Friend ReadOnly Property LED暗 As Bitmap = Image("LED暗")
        Friend ReadOnly Property LeftNew As Bitmap = Image("LeftNew")
        Friend ReadOnly Property LeftNewRed As Bitmap = Image("LeftNewRed")
        Friend ReadOnly Property HGM715 As Bitmap = Image("HGM715")
        Friend ReadOnly Property Logo As Bitmap = Image("Logo")
        Friend ReadOnly Property Mute_RST As Bitmap = Image("Mute_RST")
        Friend ReadOnly Property RightNew As Bitmap = Image("RightNew")
        Friend ReadOnly Property RightNewRed As Bitmap = Image("RightNewRed")
        Friend ReadOnly Property _auto As Bitmap = Image("_auto")
        Friend ReadOnly Property _stop As Bitmap = Image("_stop")
        Friend ReadOnly Property battery1 As Bitmap = Image("battery1")
        Friend ReadOnly Property manual As Bitmap = Image("manual")
        Friend ReadOnly Property move As Bitmap = Image("move")
        Friend ReadOnly Property movered As Bitmap = Image("movered")
        Friend ReadOnly Property speed As Bitmap = Image("speed")
        Friend ReadOnly Property speed1 As Bitmap = Image("speed1")
        Friend ReadOnly Property speed__ As Bitmap = Image("speed__")
        Friend ReadOnly Property speed__1 As Bitmap = Image("speed__1")
        Friend ReadOnly Property start As Bitmap = Image("start")
        ''' <summary>
        ''' Names with Chinese characters work the same way: the string passed to Image must equal
        ''' the embedded name character for character.
        ''' </summary>
        Friend ReadOnly Property 关闭灰 As Bitmap = Image("关闭灰")
        Friend ReadOnly Property 关闭红 As Bitmap = Image("关闭红")
        Friend ReadOnly Property 加页1 As Bitmap = Image("加页1")
        Friend ReadOnly Property 加页2 As Bitmap = Image("加页2")
        Friend ReadOnly Property 开关_合 As Bitmap = Image("开关_合")
        Friend ReadOnly Property 开关_断 As Bitmap = Image("开关_断")
        Friend ReadOnly Property 急停_合 As Bitmap = Image("急停_合")
        Friend ReadOnly Property 急停_断 As Bitmap = Image("急停_断")
    End Module
End Namespace
