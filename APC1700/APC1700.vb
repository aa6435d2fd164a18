' Manages one controller model's configuration session: the constructor installs the controller
' object and optional initial values, LoadTree builds the navigation tree, and TreeViewEvents
' opens the settings page for the chosen node inside the main MDI window. SaveFile and LoadFile
' move the numeric configuration blocks and the sixteen custom strings to and from an XML file,
' with LoadBigConfig and LoadStringConfig doing the reading. The shared state is the open page
' `fr`, `ReadWriteFlag`, `Config_string` and the `BigConfig_xxxx` blocks. Saving and loading must
' agree on the order of items inside each block and inside CustomString, because values are
' restored by position and not by element name.
Imports System.Xml
Imports DALDARA

Imports System.Xml.XPath
Imports APC1700.Define_APC1700


Public Class APC1700
    Inherits Common

    ''' <summary>
    ''' Setting ifSetContrName to False keeps the current configuration name, but the monitor name
    ''' and the controller object are always replaced. ContrConfig lives in Define_APC1700, so each
    ''' new instance overwrites the one that the rest of the program reads.
    ''' </summary>
    Sub New(ByVal _Name As String, Optional ByVal ifSetContrName As Boolean = True, Optional ByVal ifSetInitvalue As Boolean = True)
        If ifSetContrName Then ContrConfigName = _Name
        ContrMonitorName = _Name
        Define_APC1700.ContrConfig = New APC1700Controller(_Name, "APC1700")
        ' The custom strings are cleared after the initial values are applied, so they start empty
        ' whatever SetInitvalue does. With ifSetInitvalue False, both the values and the strings
        ' keep whatever they held before.
        If ifSetInitvalue Then
            InitValue_APC1700.SetInitvalue()
            Clear_Config_String()
        End If
    End Sub

    ''' <summary>
    ''' Empties the same sixteen strings that SaveFile writes as Num0001 to Num0016 and
    ''' LoadStringConfig restores in that order. A new string must be added in all three places, in
    ''' the same position.
    ''' </summary>
    Public Overrides Sub Clear_Config_String()
        Config_string.传感器1字符串 = ""
        Config_string.传感器2字符串 = ""
        Config_string.传感器3字符串 = ""
        Config_string.传感器4字符串 = ""
        Config_string.传感器5字符串 = ""
        Config_string.开关量输入口1显示字符串 = ""
        Config_string.开关量输入口2显示字符串 = ""
        Config_string.开关量输入口3显示字符串 = ""
        Config_string.开关量输入口4显示字符串 = ""
        Config_string.开关量输入口5显示字符串 = ""
        Config_string.维护5标签 = ""
        Config_string.维护6标签 = ""
        Config_string.维护7标签 = ""
        Config_string.维护8标签 = ""
        Config_string.维护9标签 = ""
        Config_string.维护10标签 = ""
    End Sub

    ''' <summary>
    ''' Builds the same tree shape for each language; only the display text differs. The node keys
    ''' (first argument) are what TreeViewEvents dispatches on, so they must stay identical across
    ''' the three cases and match its Case labels exactly.
    ''' </summary>
    Overrides Sub LoadTree(ByRef TV As TreeView)
        TV.Nodes.Clear()
        ' Only the three listed languages build nodes; for any other value the tree stays empty.
        Select Case Language
            Case _Language.English
                TV.Nodes.Add("Config", "Module")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "Module Settings")
                    .Add("Timer", "Timers")
                    .Add("Engine", "Engine")
                    .Add("Sensor", "Sensor")
                    .Add("Input", "Digital Inputs")
                    .Add("Output", "Relay Outputs")
                    .Add("Scheduled Run", "Scheduled Run")
                    .Add("Scheduled Not Run", "Scheduled Not Run")
                    .Add("Maintenance", "Maintenance")
                    .Add("LockCloud", "Modem")
                End With
                ' Child collections are found through their parent's key, so a parent must be
                ' added before its children are.
                With TV.Nodes("Config").Nodes("Engine").Nodes
                    .Add("EngineSet", "Engine Options")
                    .Add("EngineBat", "Engine Battery Voltage")
                    .Add("EngineSpend", "Engine Speed Settings")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("Flexible Sensor 1", "Flexible Sensor 1")
                    .Add("Flexible Sensor 2", "Flexible Sensor 2")
                    .Add("Flexible Sensor 3", "Flexible Sensor 3")
                    .Add("Flexible Sensor 4", "Flexible Sensor 4")
                    .Add("Flexible Sensor 5", "Flexible Sensor 5")
                    .Add("TemperatureSensor", "Engine Temp Set")
                    .Add("PressureSensor", "Engine OP Set")
                    .Add("FuelLevelSensor", "Fuel Level Set")
                    .Add("OutPressSensor", "Outlet Pressure Set")
                    .Add("GWPressSensor", "Pipe Pressure Set")
                    .Add("FlowSensor", "Pump Flow Set")
                End With

                With TV.Nodes("Config").Nodes("Output").Nodes
                    .Add("Relay Outputs", "Relay Outputs")
                    .Add("Custom Period 1", "Custom Period 1")
                    .Add("Custom Period 2", "Custom Period 2")
                    .Add("Custom Period 3", "Custom Period 3")
                    .Add("Custom Period 4", "Custom Period 4")
                    .Add("Custom Period 5", "Custom Period 5")
                    .Add("Custom Period 6", "Custom Period 6")
                    .Add("Custom Combined 1-2", "Custom Combined 1-2")
                    .Add("Custom Combined 3-4", "Custom Combined 3-4")
                    .Add("Custom Combined 5-6", "Custom Combined 5-6")
                End With
                With TV.Nodes("Config").Nodes("Maintenance").Nodes
                    .Add("Maintenance1", "Engine OilFilte Set")
                    .Add("Maintenance2", "EngineFuelFilter Set")
                    .Add("Maintenance3", "EngineLubricant Set")
                    .Add("Maintenance4", "Engine AirFilter Set")
                    .Add("Maintenance5", "Maintenance 5 Set")
                    .Add("Maintenance6", "Maintenance 6 Set")
                    .Add("Maintenance7", "Maintenance 7 Set")
                    .Add("Maintenance8", "Maintenance 8 Set")
                    .Add("Maintenance9", "Maintenance 9 Set")
                    .Add("Maintenance10", "Maintenance 10 Set")
                End With

                TV.Nodes.Add("Monitor", "Module Monitoring")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "Engine Status")
                    .Add("Event Log and Module Info", "Event Log and Module Info")
                End With
                TV.Nodes.Add("Adjust", "Module Calibrate")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "Accumulation")
                    .Add("DataAdjust", "Module Calibrate")
                End With
            Case _Language.TraditionalChinese
                TV.Nodes.Add("Config", "模塊配置")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "模塊設置")
                    .Add("Timer", "定時器設置")
                    .Add("Engine", "發動機設置")
                    .Add("Sensor", "傳感器設置")
                    .Add("Input", "開關量輸入口設置")
                    .Add("Output", "繼電器輸出口設置")
                    .Add("Scheduled Run", "定時開機設置")
                    .Add("Scheduled Not Run", "定時不開機設置")
                    .Add("Maintenance", "維護設置")
                    .Add("LockCloud", "雲貓")
                End With
                With TV.Nodes("Config").Nodes("Engine").Nodes
                    .Add("EngineSet", "發動機選項")
                    .Add("EngineBat", "發動機電池電壓")
                    .Add("EngineSpend", "發動機轉速設置")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("Flexible Sensor 1", "可編程傳感器1")
                    .Add("Flexible Sensor 2", "可編程傳感器2")
                    .Add("Flexible Sensor 3", "可編程傳感器3")
                    .Add("Flexible Sensor 4", "可編程傳感器4")
                    .Add("Flexible Sensor 5", "可編程傳感器5")
                    .Add("TemperatureSensor", "發動機溫度設置")
                    .Add("PressureSensor", "發動機油壓設置")
                    .Add("FuelLevelSensor", "燃油位設置")
                    .Add("OutPressSensor", "出水壓力設置")
                    .Add("GWPressSensor", "管網壓力設置")
                    .Add("FlowSensor", "流量設置")
                End With
                
                With TV.Nodes("Config").Nodes("Output").Nodes
                    .Add("Relay Outputs", "繼電器輸出口設置")
                    .Add("Custom Period 1", "自定義時間段輸出1")
                    .Add("Custom Period 2", "自定義時間段輸出2")
                    .Add("Custom Period 3", "自定義時間段輸出3")
                    .Add("Custom Period 4", "自定義時間段輸出4")
                    .Add("Custom Period 5", "自定義時間段輸出5")
                    .Add("Custom Period 6", "自定義時間段輸出6")
                    .Add("Custom Combined 1-2", "自定義組合輸出1-2")
                    .Add("Custom Combined 3-4", "自定義組合輸出3-4")
                    .Add("Custom Combined 5-6", "自定義組合輸出5-6")
                End With
                With TV.Nodes("Config").Nodes("Maintenance").Nodes
                    .Add("Maintenance1", "發動機機濾維護設置")
                    .Add("Maintenance2", "發動機油濾維護設置")
                    .Add("Maintenance3", "發動機潤滑油維護設置")
                    .Add("Maintenance4", "發動機空濾維護設置")
                    .Add("Maintenance5", "維護設置5")
                    .Add("Maintenance6", "維護設置6")
                    .Add("Maintenance7", "維護設置7")
                    .Add("Maintenance8", "維護設置8")
                    .Add("Maintenance9", "維護設置9")
                    .Add("Maintenance10", "維護設置10")
                End With
                
                TV.Nodes.Add("Monitor", "模塊監控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "發動機狀態")
                    .Add("Event Log and Module Info", "歷史記錄及模塊信息")
                End With
                TV.Nodes.Add("Adjust", "數據校準")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "累計數據")
                    .Add("DataAdjust", "數據校準")
                End With
            Case _Language.SimplifiedChinese
                TV.Nodes.Add("Config", "模块配置")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "模块设置")
                    .Add("Timer", "定时器设置")
                    .Add("Engine", "发动机设置")
                    .Add("Sensor", "传感器设置")
                    .Add("Input", "开关量输入口设置")
                    .Add("Output", "继电器输出口设置")
                    .Add("Scheduled Run", "定时开机设置")
                    .Add("Scheduled Not Run", "定时不开机设置")
                    .Add("Maintenance", "维护设置")
                    .Add("LockCloud", "云猫")
                End With
                With TV.Nodes("Config").Nodes("Engine").Nodes
                    .Add("EngineSet", "发动机选项")
                    .Add("EngineBat", "发动机电池电压")
                    .Add("EngineSpend", "发动机转速设置")
                End With
                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("Flexible Sensor 1", "可编程传感器1")
                    .Add("Flexible Sensor 2", "可编程传感器2")
                    .Add("Flexible Sensor 3", "可编程传感器3")
                    .Add("Flexible Sensor 4", "可编程传感器4")
                    .Add("Flexible Sensor 5", "可编程传感器5")
                    .Add("TemperatureSensor", "发动机温度设置")
                    .Add("PressureSensor", "发动机油压设置")
                    .Add("FuelLevelSensor", "燃油位设置")
                    .Add("OutPressSensor", "出水压力设置")
                    .Add("GWPressSensor", "管网压力设置")
                    .Add("FlowSensor", "流量设置")
                End With

                With TV.Nodes("Config").Nodes("Output").Nodes
                    .Add("Relay Outputs", "继电器输出口设置")
                    .Add("Custom Period 1", "自定义时间段输出1")
                    .Add("Custom Period 2", "自定义时间段输出2")
                    .Add("Custom Period 3", "自定义时间段输出3")
                    .Add("Custom Period 4", "自定义时间段输出4")
                    .Add("Custom Period 5", "自定义时间段输出5")
                    .Add("Custom Period 6", "自定义时间段输出6")
                    .Add("Custom Combined 1-2", "自定义组合输出1-2")
                    .Add("Custom Combined 3-4", "自定义组合输出3-4")
                    .Add("Custom Combined 5-6", "自定义组合输出5-6")
                End With
                With TV.Nodes("Config").Nodes("Maintenance").Nodes
                    .Add("Maintenance1", "发动机机滤维护设置")
                    .Add("Maintenance2", "发动机油滤维护设置")
                    .Add("Maintenance3", "发动机润滑油维护设置")
                    .Add("Maintenance4", "发动机空滤维护设置")
                    .Add("Maintenance5", "维护设置5")
                    .Add("Maintenance6", "维护设置6")
                    .Add("Maintenance7", "维护设置7")
                    .Add("Maintenance8", "维护设置8")
                    .Add("Maintenance9", "维护设置9")
                    .Add("Maintenance10", "维护设置10")
                End With

                TV.Nodes.Add("Monitor", "模块监控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "发动机状态")
                    .Add("Event Log and Module Info", "历史记录及模块信息")
                End With
                TV.Nodes.Add("Adjust", "数据校准")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "累计数据")
                    .Add("DataAdjust", "数据校准")
                End With
        End Select
        ' Nodes(0) is the "Config" root. Selecting it raises AfterSelect, which presumably reaches
        ' TreeViewEvents and opens the module settings page straight away.
        TV.Nodes(0).Expand()
        TV.SelectedNode = TV.Nodes(0)
    End Sub

    ''' <summary>
    ''' Exactly one settings page is open at a time: the previous page is closed, and a new form is
    ''' built for the selected node's key. A parent node opens the same page as its first child, for
    ''' example "Sensor" opens flexible sensor 1 and "Maintenance" opens maintenance item 1.
    ''' </summary>
    Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        Dim tmpinfo As String

        ' The old page is closed before the new one is made, so its own closing logic runs while
        ' `fr` still refers to it.
        If fr IsNot Nothing Then fr.Close()
        ' The header label and the page caption both use the localized node text, while the
        ' dispatch below uses the language-independent key.
        TopLable.Text = e.Node.Text
        tmpinfo = e.Node.Name
        Select Case tmpinfo
            Case "Config", "Module"
                fr = New Frm_Module()
            Case "Timer"
                fr = New Frm_Timer()
            Case "Engine", "EngineSet"
                fr = New Frm_Engine()
            Case "EngineBat"
                fr = New Frm_Bat()
            Case "EngineSpend"
                fr = New Frm_Speed()
            ' Flexible sensor pages share one form class; Tag carries the zero-based sensor index,
            ' so "Flexible Sensor 3" gives Tag 2.
            Case "Flexible Sensor 1", "Sensor"
                fr = New Frm_Sensor_Config()
                fr.Tag = 0
            Case "Flexible Sensor 2"
                fr = New Frm_Sensor_Config()
                fr.Tag = 1
            Case "Flexible Sensor 3"
                fr = New Frm_Sensor_Config()
                fr.Tag = 2
            Case "Flexible Sensor 4"
                fr = New Frm_Sensor_Config()
                fr.Tag = 3
            Case "Flexible Sensor 5"
                fr = New Frm_Sensor_Config()
                fr.Tag = 4
            Case "TemperatureSensor"
                fr = New Frm_Sensor_1ECUTemp()
            Case "PressureSensor"
                fr = New Frm_Sensor_2ECUOilPress()
            Case "FuelLevelSensor"
                fr = New Frm_Sensor_3FuelLevel()
            Case "OutPressSensor"
                fr = New Frm_Out()
            Case "GWPressSensor"
                fr = New Frm_GW()
            Case "FlowSensor"
                fr = New Frm_Sensor_Flow()
            Case "Input"
                fr = New Frm_Input()
            Case "Output", "Relay Outputs"
                fr = New Frm_Output()
            Case "Custom Period 1"
                fr = New Frm_Out_Delay_User()
                ' Custom period and combined pages take a zero-based index in Tag, as the flexible
                ' sensor pages do.
                fr.Tag = 0
            Case "Custom Period 2"
                fr = New Frm_Out_Delay_User()
                fr.Tag = 1
            Case "Custom Period 3"
                fr = New Frm_Out_Delay_User()
                fr.Tag = 2
            Case "Custom Period 4"
                fr = New Frm_Out_Delay_User()
                fr.Tag = 3
            Case "Custom Period 5"
                fr = New Frm_Out_Delay_User()
                fr.Tag = 4
            Case "Custom Period 6"
                fr = New Frm_Out_Delay_User()
                fr.Tag = 5
            Case "Custom Combined 1-2"
                fr = New Frm_Out_Relay_Com()
                fr.Tag = 0
            Case "Custom Combined 3-4"
                fr = New Frm_Out_Relay_Com()
                fr.Tag = 1
            Case "Custom Combined 5-6"
                fr = New Frm_Out_Relay_Com()
                fr.Tag = 2
            Case "Scheduled Run"
                fr = New Frm_Start()
            Case "Scheduled Not Run"
                fr = New Frm_Stop()
            ' Unlike the other indexed pages, maintenance Tag is one-based: "Maintenance1" and the
            ' parent "Maintenance" give 1, and "Maintenance10" gives 10.
            Case "Maintenance1", "Maintenance"
                fr = New Frm_Maintain()
                fr.Tag = 1
            Case "Maintenance2"
                fr = New Frm_Maintain()
                fr.Tag = 2
            Case "Maintenance3"
                fr = New Frm_Maintain()
                fr.Tag = 3
            Case "Maintenance4"
                fr = New Frm_Maintain()
                fr.Tag = 4
            Case "Maintenance5"
                fr = New Frm_Maintain()
                fr.Tag = 5
            Case "Maintenance6"
                fr = New Frm_Maintain()
                fr.Tag = 6
            Case "Maintenance7"
                fr = New Frm_Maintain()
                fr.Tag = 7
            Case "Maintenance8"
                fr = New Frm_Maintain()
                fr.Tag = 8
            Case "Maintenance9"
                fr = New Frm_Maintain()
                fr.Tag = 9
            Case "Maintenance10"
                fr = New Frm_Maintain()
                fr.Tag = 10
            Case "Monitor", "Engine Status"
                fr = New Frm_Monitor()
            Case "Event Log and Module Info"
                fr = New Frm_Event()
            Case "Adjust", "TimeAdjust"
                fr = New Frm_Calibrate_DateTime()
            Case "DataAdjust"
                fr = New Frm_Calibrate_VoltCurrent()
            Case "LockCloud"
                fr = New Frm_Lock()

        End Select
        ' Only a page that was created or kept in `fr` gets the MDI setup below.
        If fr Is Nothing Then
        Else
            fr.Text = e.Node.Text
            ' A maximized page scrolls rather than sizing itself to its contents: under Mono a
            ' maximized MDI child that also sizes itself is resized without end.
            fr.AutoScroll = True
            fr.AutoSizeMode = AutoSizeMode.GrowAndShrink
            ' Attaching to Frm_MDI makes the page a child window of the main form, so it is shown
            ' inside the main window's client area.
            fr.MdiParent = Frm_MDI
            ' With no control box, the page has no close, minimise or maximise buttons; pages
            ' change only through the tree.
            fr.ControlBox = False
            fr.WindowState = FormWindowState.Maximized
            fr.Show()
        End If
    End Sub

    ''' <summary>
    ''' The shared base work runs first and the model-specific work runs after it, so the
    ''' model-specific step sees whatever the base step has updated.
    ''' </summary>
    Public Overrides Sub MainWork_APC()
        MyBase.MainWork_APC()
        MainFun_APC1700.MainWork_APC1700()
    End Sub
    
    ''' <summary>
    ''' Writes the configuration to an XML file and returns True only after the whole document has
    ''' been written and flushed. Any other outcome returns False or lets the writer's exception
    ''' propagate. A page must be open, because `fr` is used directly.
    ''' </summary>
    Overrides Function SaveFile(ByVal FileName As String) As Boolean
        Dim cnt As Integer = 0
        SaveFile = False
        ' The name needs at least one character before the four-character extension. "a.hgm"
        ' (length 5) passes the length check, while ".hgm" (length 4) returns False at once.
        If Len(FileName) < 5 Then Exit Function
        ' Mid takes the last four characters, starting at Len - 3. For "a.HGM", Mid(…, 2, 4) is
        ' ".HGM", and LCase makes it match, so the extension check ignores case.
        If LCase(Mid(FileName, Len(FileName) - 3, 4)) <> ".hgm" Then Exit Function
        ' ReadWriteFlag is cleared before the page's Enabled property is toggled, so any handler
        ' that reacts to the change sees the save state. LoadFile sets the flag to True before the
        ' same toggle.
        ReadWriteFlag = False
        fr.Enabled = False
        fr.Enabled = True

        Dim xmlWriterSet As XmlWriterSettings = New XmlWriterSettings()
        xmlWriterSet.Indent = True
        ' XmlWriter.Create replaces an existing file of the same name. The Using block closes the
        ' file even when writing throws.
        Using writer As XmlWriter = XmlWriter.Create(FileName, xmlWriterSet)
            ' Layout: Controller, then Info (Version, ConName, IFWriteContrPassword), then Config,
            ' which holds one element per block plus CustomString.
            writer.WriteStartElement("Controller")
            '起始节点Controller 
            writer.WriteStartElement("Info")
            '写入子节点info
            writer.WriteElementString("Version", Application.ProductVersion)
            '写入元素标记
            writer.WriteElementString("ConName", "APC1700")

            ' IIf returns the number 1 or 0, which is written as the text "1" or "0". LoadFile
            ' turns it back into a Boolean by comparing Val of that text with 1.
            writer.WriteElementString("IFWriteContrPassword", IIf(Define_APC1700.IFWriteContrPassword = True, 1, 0))

            writer.WriteEndElement()
            'info结束标记

            '记录配置信息

            writer.WriteStartElement("Config")
            '起始标记 Config

            writer.WriteStartElement(BigConfig_1000.Name)
            '写入子节点 BIGConfig
            cnt = 0
            ' Each block is written as a run of child elements, Num0001, Num0002 and so on, with
            ' the value in a Value attribute. LoadBigConfig ignores these names and assigns
            ' children by position, so the order of ConfigList is what must be kept.
            For Each Elem As APC1700Config In BigConfig_1000.ConfigList
                cnt += 1
                ' Format pads the counter to four digits (7 gives "Num0007"). Past 9999 the name
                ' simply grows longer, which loading tolerates because it does not parse the name.
                writer.WriteStartElement("Num" & Format(cnt, "0000"))
                writer.WriteAttributeString("Value", CStr(Elem.IndataValue))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            '写入子节点 BIGConfig_end

            writer.WriteStartElement(BigConfig_1100.Name)
            '写入子节点 BIGConfig
            cnt = 0
            For Each Elem As APC1700Config In BigConfig_1100.ConfigList
                cnt += 1
                writer.WriteStartElement("Num" & Format(cnt, "0000"))
                writer.WriteAttributeString("Value", CStr(Elem.IndataValue))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            '写入子节点 BIGConfig_end

            writer.WriteStartElement(BigConfig_1200.Name)
            '写入子节点 BIGConfig
            cnt = 0
            For Each Elem As APC1700Config In BigConfig_1200.ConfigList
                cnt += 1
                writer.WriteStartElement("Num" & Format(cnt, "0000"))
                writer.WriteAttributeString("Value", CStr(Elem.IndataValue))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            '写入子节点 BIGConfig_end

            writer.WriteStartElement(BigConfig_1300.Name)

            '写入子节点 BIGConfig
            cnt = 0
            For Each Elem As APC1700Config In BigConfig_1300.ConfigList
                cnt += 1
                writer.WriteStartElement("Num" & Format(cnt, "0000"))
                writer.WriteAttributeString("Value", CStr(Elem.IndataValue))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            '写入子节点 BIGConfig_end
            
            writer.WriteStartElement(BigConfig_1700.Name)

            '写入子节点 BIGConfig
            cnt = 0
            For Each Elem As APC1700Config In BigConfig_1700.ConfigList
                cnt += 1
                writer.WriteStartElement("Num" & Format(cnt, "0000"))
                writer.WriteAttributeString("Value", CStr(Elem.IndataValue))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            '写入子节点 BIGConfig_end

            writer.WriteStartElement(BigConfig_1900.Name)

            '写入子节点 BIGConfig
            cnt = 0
            For Each Elem As APC1700Config In BigConfig_1900.ConfigList
                cnt += 1
                writer.WriteStartElement("Num" & Format(cnt, "0000"))
                writer.WriteAttributeString("Value", CStr(Elem.IndataValue))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            '写入子节点 BIGConfig_end


            writer.WriteStartElement(BigConfig_2300.Name)

            '写入子节点 BIGConfig
            cnt = 0
            For Each Elem As APC1700Config In BigConfig_2300.ConfigList
                cnt += 1
                writer.WriteStartElement("Num" & Format(cnt, "0000"))
                writer.WriteAttributeString("Value", CStr(Elem.IndataValue))
                writer.WriteEndElement()
            Next
            writer.WriteEndElement()
            '写入子节点 BIGConfig_end

            '写入配置自定义字符串

            writer.WriteStartElement("CustomString")

            '写入子节点CustomString
            writer.WriteStartElement("Num" & Format(1, "0000"))

            ' Slot numbers 1 to 16 are fixed by hand here. They must match the indices 0 to 15
            ' that LoadStringConfig reads, so slot n ends up in Str(n - 1).
            writer.WriteAttributeString("Value", CStr(Config_string.传感器1字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(2, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.传感器2字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(3, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.传感器3字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(4, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.传感器4字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(5, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.传感器5字符串))
            writer.WriteEndElement()

            writer.WriteStartElement("Num" & Format(6, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.开关量输入口1显示字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(7, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.开关量输入口2显示字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(8, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.开关量输入口3显示字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(9, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.开关量输入口4显示字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(10, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.开关量输入口5显示字符串))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(11, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.维护5标签))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(12, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.维护6标签))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(13, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.维护7标签))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(14, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.维护8标签))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(15, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.维护9标签))
            writer.WriteEndElement()
            writer.WriteStartElement("Num" & Format(16, "0000"))

            writer.WriteAttributeString("Value", CStr(Config_string.维护10标签))
            writer.WriteEndElement()

            writer.WriteEndElement()
            '写入子节点CustomString结束

            writer.WriteEndElement()
            ' This closes Controller; the call just before it closes Config. The order of End
            ' calls must mirror the Start calls above.
            writer.WriteEndElement()

            writer.Flush()
            ' Set only after Flush, so a failure while writing leaves the result False or ends in
            ' an exception.
            SaveFile = True
        End Using

    End Function
    ''' <summary>
    ''' Reads a file written by SaveFile into the shared configuration and returns True on success.
    ''' Any exception makes the result False, including a missing IFWriteContrPassword element, a
    ''' child without a Value attribute, or more children than a block holds. Blocks and settings
    ''' read before the failure keep their new values.
    ''' </summary>
    Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Dim xmlDoc As XmlDocument = New XmlDocument()
        ' With no resolver, the document's external DTDs or entities are not fetched while
        ' loading.
        xmlDoc.XmlResolver = Nothing
        Try
            xmlDoc.Load(FileName)

            ' "//" finds the first element of that name anywhere in the document. If none exists,
            ' node is Nothing, the next line throws, and the load fails.
            Dim node As System.Xml.XmlNode = xmlDoc.SelectSingleNode("//IFWriteContrPassword")
            ' Val reads the leading number from the text, so "1" gives True, and "0", "" or
            ' non-numeric text gives False.
            Define_APC1700.IFWriteContrPassword = IIf(Val(node.InnerText) = 1, True, False)

            ' Each block is looked up by its own name, so the order of these calls does not depend
            ' on the order of the blocks in the file.
            LoadBigConfig(BigConfig_1000, xmlDoc)
            LoadBigConfig(BigConfig_1100, xmlDoc)
            LoadBigConfig(BigConfig_1200, xmlDoc)
            LoadBigConfig(BigConfig_1300, xmlDoc)

            LoadBigConfig(BigConfig_1700, xmlDoc)
            LoadBigConfig(BigConfig_1900, xmlDoc)

            LoadBigConfig(BigConfig_2300, xmlDoc)

            LoadStringConfig(xmlDoc)


            ' After all values are in place, ReadWriteFlag is set and the open page's Enabled
            ' property is toggled off and on. Any handler that reacts to that change then runs
            ' with the new values and the flag set.
            ReadWriteFlag = True
            fr.Enabled = False
            fr.Enabled = True
            Return True
        Catch ex As Exception
            Return False
        Finally
            xmlDoc = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Copies a block's saved values into its ConfigList by position: the first child goes to entry
    ''' 0, the next to entry 1, and so on. A block missing from the file leaves the current values
    ''' unchanged. Fewer children than entries updates only the leading entries, while more children
    ''' than entries throws, which LoadFile turns into a False result.
    ''' </summary>
    Private Sub LoadBigConfig(ByRef BigCon As APC1700RWConfig, ByVal xmlDoc As XmlDocument)
        Dim cnt As Integer = 0
        Dim xr3 As XmlNode
        Dim xr3list As XmlNodeList
        ' Block names must be unique within the file, because "//" returns the first matching
        ' element anywhere in it.
        Dim node As System.Xml.XmlNode = xmlDoc.SelectSingleNode("//" & BigCon.Name)
        If node Is Nothing Then Exit Sub
        xr3list = node.ChildNodes
        For Each xr3 In xr3list
            ' Val parses only a leading number using "." as the decimal point: "12" gives 12,
            ' "12abc" gives 12, and "abc" gives 0. A child without a Value attribute throws here.
            BigCon.ConfigList(cnt).IndataValue = Val(xr3.Attributes("Value").Value)
            cnt += 1
        Next
    End Sub
    ''' <summary>
    ''' Reads CustomString's children in document order into a buffer and then assigns the first
    ''' sixteen to the custom strings, in the same order SaveFile wrote them. A missing CustomString
    ''' element leaves the strings unchanged.
    ''' </summary>
    Private Sub LoadStringConfig(ByVal xmlDoc As XmlDocument)
        ' Str(48) holds 49 slots, indices 0 to 48. Up to 49 children are read without error and
        ' only the first sixteen are used; a fiftieth child would run past the end and throw.
        Dim Str(48) As String
        Dim i As Integer = 0
        Dim xr3 As XmlNode
        Dim xr3list As XmlNodeList
        Dim node As System.Xml.XmlNode = xmlDoc.SelectSingleNode("//CustomString")
        If node Is Nothing Then Exit Sub
        xr3list = node.ChildNodes
        For Each xr3 In xr3list
            Str(i) = xr3.Attributes("Value").Value
            i += 1
        Next
        ' If the file has fewer than sixteen children, the slots after the last one are still
        ' Nothing, and the matching strings are set to Nothing rather than keeping their old
        ' values.
        Config_string.传感器1字符串 = Str(0)
        Config_string.传感器2字符串 = Str(1)
        Config_string.传感器3字符串 = Str(2)
        Config_string.传感器4字符串 = Str(3)
        Config_string.传感器5字符串 = Str(4)
        Config_string.开关量输入口1显示字符串 = Str(5)
        Config_string.开关量输入口2显示字符串 = Str(6)
        Config_string.开关量输入口3显示字符串 = Str(7)
        Config_string.开关量输入口4显示字符串 = Str(8)
        Config_string.开关量输入口5显示字符串 = Str(9)
        Config_string.维护5标签 = Str(10)
        Config_string.维护6标签 = Str(11)
        Config_string.维护7标签 = Str(12)
        Config_string.维护8标签 = Str(13)
        Config_string.维护9标签 = Str(14)
        Config_string.维护10标签 = Str(15)

    End Sub
End Class
