' Drives one APC1700 controller: it builds the menu, toolbar and tree from an XML file, loads
' alarm names and option string lists from that file, polls the device for status and live values,
' and saves the editable settings to a new XML file. Setting XmlName also points the shared RXml
' reader at that file, so it must be set before InitForm, InitAlarm or InitParaArr run. InitAlarm
' must run before ReadMonitoring, because SetAlarmBit updates alarms by list position from the
' status words that read fetches. Each device read leaves its result in the shared
' Define_APC1700.InData buffer, so the result is copied out before the next read.
Imports System.Xml

Public Class APC1700Controller
    ''' <summary>
    ''' 是否显示ProessBar
    ''' </summary>
    Private _ShowProessBar As Boolean = False
    ''' <summary>
    ''' 加载节点的方法
    ''' </summary>
    Public RXml As New APC1700ReadXml
    ''' <summary>
    ''' 回读结束自定方法
    ''' </summary>
    Public Event ReadOverEvent()
    ''' <summary>
    ''' 清除事件
    ''' </summary>
    Public Event Clear_Event()
    ''' <summary>
    ''' 报警信息
    ''' </summary>
    Private _AlarmList As List(Of APC1700Alarm) = New List(Of APC1700Alarm)
    ''' <summary>
    ''' 可读写的配置
    ''' </summary>
    Private _RWConfigList As List(Of APC1700RWConfig) = New List(Of APC1700RWConfig)
#Region "属性"
    ''' <summary>
    ''' 版本报警信息
    ''' </summary>
    ''' <returns>报警信息</returns>
    Public ReadOnly Property AlarmList As List(Of APC1700Alarm)
        Get
            ' Returns the live list, so callers see State changes made by SetAlarmBit; InitAlarm
            ' swaps in a new list object, so a reference taken before that no longer updates.
            Return _AlarmList
        End Get
    End Property
    ''' <summary>
    ''' 可读写的配置
    ''' </summary>
    ''' <value>可读写的配置</value>
    ''' <returns>可读写的配置</returns>
    Public Property RWConfigList As List(Of APC1700RWConfig)
        Get
            Return _RWConfigList
        End Get
        Set(ByVal Arr As List(Of APC1700RWConfig))
            ' Keeps the caller's list object itself; SaveConfigs and InitValue walk whichever list
            ' is held when they are called.
            _RWConfigList = Arr
        End Set
    End Property
    ''' <summary>
    ''' 控制器的名称
    ''' </summary>
    Private _Name As String
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property
    Private _XmlName As String
    Public Property XmlName As String
        Get
            Return _XmlName
        End Get
        Set(value As String)
            _XmlName = value
            ' Keeps the reader on the same file as this controller, so later menu, tree, alarm and
            ' option loads read from it.
            RXml.XmlName = _XmlName
        End Set
    End Property
#End Region
#Region "构造函数"
    Public Sub New()
    End Sub
    Public Sub New(ByVal ControlName As String, ByVal xmlFilename As String)
        Name = ControlName
        ' Going through the property also sets RXml's file name, which InitParaArr below depends
        ' on.
        XmlName = xmlFilename
        RXml.XmlName = XmlName

        InitConfigs()
        ' Fills the shared option lists from the file just named; this needs XmlName set first.
        InitParaArr()
    End Sub
#End Region
#Region "初始化"
#End Region
    ''' <summary>
    ''' 初始化窗体
    ''' </summary>
    ''' <param name="MenuS">Menu</param>
    ''' <param name="ToolS">ToolStrip</param>
    ''' <param name="TV">TreeView</param>
    Public Sub InitForm(ByVal MenuS As MenuStrip, ByVal ToolS As ToolStrip, ByVal TV As TreeView)
        ' Menu and toolbar entries and the tree nodes all come from the XML file named by XmlName.
        RXml.InitMenu(MenuS, ToolS)
        RXml.InitTreeView(TV)
    End Sub
    ''' <summary>
    ''' 初始化系统配置//测试
    ''' </summary>
    Public Sub InitConfigs()
    End Sub
    ''' <summary>
    ''' 初始化报警信息
    ''' </summary>
    Public Sub InitAlarm()
        ' Replaces the list with the reader's Alarm entries; list order decides which status bit
        ' each alarm follows.
        _AlarmList = RXml.GetAlarms("Alarm")
    End Sub
#Region "执行"
    ''' <summary>
    ''' 读取配置
    ''' </summary>
    Public Function ReadConfigs() As Boolean
    End Function
    ''' <summary>
    ''' 读取改逻辑和保护定值
    ''' </summary>
    Public Function ReadModConfigs() As Boolean

    End Function
    ''' <summary>
    ''' 读取监控值
    ''' </summary>
    Public Function ReadMonitoring() As Boolean

        ' A failed read returns False at once, leaving BitData, RealTimeData and the alarm states
        ' untouched.
        If Not Common_APC1700.ReadWriteData(DALDARA.Common.ModAddr, 3, 0, 47, 0) Then Return False
        ' Copies the status words out before the next read reuses InData.
        Define_APC1700.InData.CopyTo(Define_APC1700.BitData, 0)
        ' If this second read fails, BitData is already refreshed but RealTimeData and the alarm
        ' states are not.
        If Not Common_APC1700.ReadWriteData(DALDARA.Common.ModAddr, 3, Mod_Enum_APC1700.JianKongAddr, 168, 0) Then Return False
        Define_APC1700.InData.CopyTo(Define_APC1700.RealTimeData, 0)
        ' Alarm states change only after both reads succeed.
        SetAlarmBit()
        Return True
    End Function
    ''' <summary>
    ''' 设置AlarmBit中数值
    ''' </summary>
    Private Sub SetAlarmBit()
        ' Alarm i follows bit i Mod 16 of word i \ 16: alarm 0 is bit 0 of word 0, and alarm 17 is
        ' bit 1 of word 1.
        For i As Int16 = 0 To _AlarmList.Count - 1
            If Common_APC1700.BitDataN(Define_APC1700.BitData(i \ 16), i Mod 16) Then
                _AlarmList(i).State = True
            Else
                _AlarmList(i).State = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' 读取名称
    ''' </summary>
    Public Function ReadName() As String
        ' On a failed read, the current Name is returned, so the caller still gets a string.
        If Not Common_APC1700.ReadWriteData(DALDARA.Common.ModAddr, 3, 217, 1, 0) Then Return Name
        ' The name is "APC" followed by the first returned value in decimal; for example, a value
        ' of 12 gives "APC12".
        Dim str = "APC" & Define_APC1700.InData(0)
        Return str
    End Function
    ''' <summary>
    ''' 写入配置
    ''' </summary>
    Public Function WriteConfigs() As Boolean
    End Function
    ''' <summary>
    ''' 初始化配置的默认值
    ''' </summary>
    Public Sub InitValue()
        For Each item In RWConfigList
            ' Each group resets its own values; the reset rule is in APC1700RWConfig.InitValue.
            item.InitValue()
        Next
    End Sub
    ''' <summary>
    ''' 保存配置
    ''' </summary>
    ''' <param name="FileName">保存的文件名//不可以修改名称</param>
    ''' <param name="ConfigNames">额外配置的保存//如对话窗的名称</param>
    ''' <returns>保存成功的话,返回True</returns>
    Public Function SaveConfigs(ByVal FileName As String, ByVal ConfigNames() As String) As Boolean
        ' Names shorter than five characters return False without creating a file; for example,
        ' "a.xml" passes and "x.xm" does not.
        If Len(FileName) < 5 Then Return False
        Dim settings As New XmlWriterSettings
        settings.Indent = True
        ' Using disposes the writer and closes the file even if writing throws; the exception
        ' still reaches the caller.
        Using writer As XmlWriter = XmlWriter.Create(FileName, settings)
            writer.WriteStartElement("Controller")
            writer.WriteStartElement("Info")
            ' Info stores the application version and controller name alongside the settings.
            writer.WriteElementString("Version", Application.ProductVersion)
            writer.WriteElementString("ConName", Name)
            writer.WriteEndElement()
            writer.WriteStartElement("Config")
            Dim i As Integer = 0
            For Each item As APC1700RWConfig In RWConfigList
                ' Each group becomes an element named after its Name, so that name must be a valid
                ' XML element name; a group with IfRWValue False is written as an empty element.
                writer.WriteStartElement(item.Name)
                If item.IfRWValue Then
                    For Each item2 As APC1700Config In item.ConfigList
                        ' The counter runs across all groups, not per group: two groups of three
                        ' items give N0001 to N0006.
                        i += 1
                        writer.WriteStartElement("N" & Format(i, "0000"))
                        ' The saved value is IndataValue, not InitValue or ModValue.
                        writer.WriteAttributeString("Value", CStr(item2.IndataValue))
                        writer.WriteAttributeString("Name", item2.Name)
                        writer.WriteEndElement()
                    Next
                End If
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            writer.WriteStartElement("ConfigNames")
            For Each strs In ConfigNames
                ' Each entry must have the form key=value; spaces are stripped from the key to
                ' form the element name, and the text between the first and second "=" becomes its
                ' content. For example, "Form Title=Main" gives <FormTitle>Main</FormTitle>. An
                ' entry with no "=" raises an error instead of returning False.
                Dim str = Split(strs, "=")
                writer.WriteElementString(str(0).Replace(" ", ""), str(1))
            Next
            writer.WriteEndElement()
            ' Closes the Controller root element opened first.
            writer.WriteEndElement()
            writer.Flush()
        End Using
        ' True only means writing finished; failures surface as exceptions, not False.
        Return True
    End Function
    ''' <summary>
    ''' 读取配置
    ''' </summary>
    ''' <param name="FileName">需要读取的文件名</param>
    ''' <param name="ConfigNames">通过对象=属性的形式来加载属性</param>
    ''' <returns>读取成功的话,返回true</returns>
    Public Function LoadConfigs(ByVal FileName As String, ByVal ConfigNames() As String) As Boolean

    End Function

#End Region
    Public Sub InitParaArr()
        ' Each line replaces one list in ParaSet_APC1700.StrList with the entries the reader
        ' returns for the named key; every key must match a section in the XML file.
        ParaSet_APC1700.StrList.info_Text_C = RXml.GetParaArr("InfoText")
        ParaSet_APC1700.StrList.EngineType = RXml.GetParaArr("发动机组类型")
        ParaSet_APC1700.StrList.ActionType = RXml.GetParaArr("动作类型")
        ParaSet_APC1700.StrList.TemperatureType = RXml.GetParaArr("温度曲线类型")
        ParaSet_APC1700.StrList.PressureType = RXml.GetParaArr("压力曲线类型")
        ParaSet_APC1700.StrList.PercentageType = RXml.GetParaArr("液位曲线类型")
        ParaSet_APC1700.StrList.SensorAction = RXml.GetParaArr("传感器动作类型")
        ParaSet_APC1700.StrList.SensorType = RXml.GetParaArr("传感器类型")
        ParaSet_APC1700.StrList.SensorOtherType = RXml.GetParaArr("其他传感器类型")
        ParaSet_APC1700.StrList.MPaType = RXml.GetParaArr("MPa曲线类型")
        ParaSet_APC1700.StrList.FlowType = RXml.GetParaArr("流量曲线类型")
        ParaSet_APC1700.StrList.Input = RXml.GetParaArr("输入口")
        ParaSet_APC1700.StrList.InputAV = RXml.GetParaArr("输入口有效类型")
        ParaSet_APC1700.StrList.InputRanage = RXml.GetParaArr("输入口有效范围")
        ParaSet_APC1700.StrList.Output = RXml.GetParaArr("输出口")
        ParaSet_APC1700.StrList.OutputAV = RXml.GetParaArr("输出口有效类型")
        ParaSet_APC1700.StrList.OutputAndAV = RXml.GetParaArr("与输出有效类型")
        ParaSet_APC1700.StrList.PowerMode = RXml.GetParaArr("上电模式")
        ParaSet_APC1700.StrList.LanguageMode = RXml.GetParaArr("语言")
        ParaSet_APC1700.StrList.LoadMode = RXml.GetParaArr("带载设置")
        ParaSet_APC1700.StrList.CycleMode = RXml.GetParaArr("循环设置")
        ParaSet_APC1700.StrList.WeekList = RXml.GetParaArr("星期设置")
        ParaSet_APC1700.StrList.DayHourMin = RXml.GetParaArr("日时分")
        ParaSet_APC1700.StrList.AdjustSpeedInterface = RXml.GetParaArr("调速接口类型")
        ParaSet_APC1700.StrList.EventMark = RXml.GetParaArr("历史记录标示")
        ParaSet_APC1700.StrList.GensState = RXml.GetParaArr("发电机状态")
        ParaSet_APC1700.StrList.RemoteStartState = RXml.GetParaArr("远程开机状态")
        ParaSet_APC1700.StrList.EnableStr = RXml.GetParaArr("使能设置")
        ParaSet_APC1700.StrList.StartCondition = RXml.GetParaArr("启动条件")
        ParaSet_APC1700.StrList.DeadlineAction = RXml.GetParaArr("授权时间到动作")
        ParaSet_APC1700.StrList.ClockType = RXml.GetParaArr("维护计时方式")
        ParaSet_APC1700.StrList.UnitDisplay = RXml.GetParaArr("单位显示设置")
        ParaSet_APC1700.StrList.AdjustSpeedTarget = RXml.GetParaArr("调速稳定对象")
        ParaSet_APC1700.StrList.UloadIdleRunEnable = RXml.GetParaArr("未带载时怠速运行")
        ParaSet_APC1700.StrList.FlowUnit = RXml.GetParaArr("流量单位")
    End Sub

End Class
