' Holds a block of device configuration words, one APC1700Config per consecutive address starting
' at Addr, and moves them between memory and the instrument. Each entry keeps three copies of its
' value: initial, read-in and modified. ReadConfig or ReadModValue fill entries from one block
' read. WriteConfig then sends only the entries whose read-in and modified values differ, and
' advances a shared progress bar as it goes.
Imports APC.Common


Public Class APC1700RWConfig
    Private _Addr As UInt32
    Private _Name As String
    Private _ReadValue As Boolean
    Private _ConfigList As Generic.List(Of APC1700Config)

    Public Property Addr() As UInt32
        Get
            Return _Addr
        End Get
        Set(ByVal value As UInt32)
            _Addr = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property IfRWValue() As Boolean
        Get
            Return _ReadValue
        End Get
        Set(ByVal value As Boolean)
            _ReadValue = value
        End Set
    End Property

    Public Property ConfigList() As Generic.List(Of APC1700Config)
        Get
            Return _ConfigList
        End Get
        Set(ByVal value As Generic.List(Of APC1700Config))
            _ConfigList = value
        End Set
    End Property

    '----------------------Constructor----------------------
    Public Sub New(ByVal InitValue() As UInt16, ByVal BigConfigAddr As UInt32, ByVal ConfigNum As Short, ByVal _Name As String)
        _ConfigList = New Generic.List(Of APC1700Config)
        Addr = BigConfigAddr
        ' The parameter _Name hides the field of the same name, so this stores the argument
        ' through the Name property.
        Name = _Name
        Dim i As Integer, MyConfig As APC1700Config
        ' InitValue must hold at least ConfigNum items, since item i feeds entry i.
        For i = 0 To ConfigNum - 1
            MyConfig = New APC1700Config
            MyConfig.InitValue = InitValue(i)
            MyConfig.IndataValue = InitValue(i)
            MyConfig.ModValue = InitValue(i)
            ' With BigConfigAddr 100 and ConfigNum 3 the entries get addresses 100, 101 and 102.
            MyConfig.Address = Addr + i

            ConfigList.Add(MyConfig)
        Next

    End Sub
    '读取初始配置值
    Public Function ReadConfig() As Boolean
        If ConfigList Is Nothing Then Return False

        ' One read covers Addr to Addr + Count - 1, and entry i then takes InData(i).
        Dim Temp As Boolean = ReadWriteData(ModAddr, 3, Addr, ConfigList.Count, 0)
        If Temp Then
            Dim i As Integer
            For i = 0 To ConfigList.Count - 1
                ' Setting both copies leaves no pending difference, so an immediate WriteConfig
                ' sends nothing.
                ConfigList(i).IndataValue = InData(i)
                ConfigList(i).ModValue = InData(i)
            Next
            Return True
        Else
            Return False
        End If

    End Function
    '只读取修改值
    Public Function ReadModValue() As Boolean
        If ConfigList Is Nothing Then Return False

        Dim Temp As Boolean = ReadWriteData(ModAddr, 3, Addr, ConfigList.Count, 0)
        If Temp Then
            Dim i As Integer
            For i = 0 To ConfigList.Count - 1
                ' Only ModValue is refreshed, so a differing IndataValue stays and WriteConfig
                ' will send that entry.
                ConfigList(i).ModValue = InData(i)
            Next
            Return True
        Else
            Return False
        End If

    End Function
    '将数据写入仪器，进度条随动
    Public Function WriteConfig(ByVal BarValue As Byte, ByVal AvgBar As Byte) As Boolean
        ' With AvgBar 20 and 4 entries the step is 5, so at i = 2 the bar shows BarValue + 10.
        Dim Every_Avg As Double = AvgBar / ConfigList.Count
        Dim i As Short
        For i = 0 To ConfigList.Count - 1
            If ConfigList(i).IndataValue <> ConfigList(i).ModValue Then
                '密码
                If Me Is BigConfig_1200 Then
                    ' Continue For here also skips the progress update for that index.
                    If i = 3 And (Not IFWriteContrPassword) Then
                        Continue For
                    End If
                End If
                If Not CancelFlag Then
                    If Not ReadWriteData(0, 6, ConfigList(i).Address, ConfigList(i).IndataValue, 0) Then
                        If MsgBox(Info(ParaSet_APC1700.info_Text.写入数据失败), MsgBoxStyle.RetryCancel + MsgBoxStyle.Exclamation) = MsgBoxResult.Retry Then
                            ' Next adds one back, so Retry repeats the write for the same index.
                            i = i - 1
                            Continue For
                        Else
                            Return False
                        End If
                    End If
                Else
                    ' CancelFlag is checked only for entries that need writing.
                    Return False
                End If
            End If

            '---------------------进度条随动-------------------
            ProgressBar.Value = BarValue + CInt(i * Every_Avg)
        Next

        Return True
    End Function
    '初始化 将初始值赋值数据值，用在密码保护
    Public Sub InitValue()
        Dim MyConfig As APC1700Config
        For Each MyConfig In ConfigList
            ' ModValue is kept, so entries whose ModValue differs from the initial value are sent
            ' by the next WriteConfig.
            MyConfig.IndataValue = MyConfig.InitValue
        Next
    End Sub
End Class
