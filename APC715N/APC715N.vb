' APC715N adapts the shared controller base class to one controller model. It resets the label
' strings, builds a navigation tree in one of three languages, opens the page form for the clicked
' node, runs the model's periodic work, and saves or loads the configuration as an XML file ending
' in ".hgm". The data lives outside the class: the fourteen BigConfig blocks, the Config_string
' labels, IFWriteContrPassword, the PLC arrays and PLC_Count. SaveFile reads that state and
' LoadFile overwrites it in place. The two methods match entries by position, so a section's
' children are written in list order and read back in document order, and their element names are
' never compared. The page reference fr is shared by TreeViewEvents, SaveFile and LoadFile, so
' both file methods expect a page to be open already.
Option Explicit On


''' <summary>
''' Members used here but not declared in this class, such as fr, TopLable, Language, ReadWriteFlag
''' and InitPLC, come from the base class or from project modules.
''' </summary>
Public Class APC715N
    Inherits DALDARA.Common



    ''' <summary>
    ''' 构造函数，新建控制器时候使用
    ''' </summary>
    ''' <param name="_Name">控制器名称，实例化的时候用到(相同系列，不同名称，相同功能，不同显示)</param>
    ''' <param name="ifSetContrName">是否同时设置将通信控制器名称设为一致</param>
    ''' <param name="ifSetInitvalue">是否设置初始值</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal _Name As String, Optional ByVal ifSetContrName As Boolean = True, Optional ByVal ifSetInitvalue As Boolean = True)
        ' The base constructor runs first, so the names and values set below are applied on top of
        ' whatever it sets up.
        MyBase.New()
        ' When ifSetContrName is False, only the monitor name is set, and the configuration name
        ' keeps its existing value.
        If ifSetContrName = True Then
            ContrConfigName = _Name
        End If
        ContrMonitorName = _Name
        ' Clear_Config_String runs after SetInitvalue, so any label text that SetInitvalue left
        ' behind is reset to empty strings. Numeric initial values are not touched by the clear.
        If ifSetInitvalue = True Then
            InitValue_APC715N.SetInitvalue()
            Clear_Config_String()
        End If
        ' InitPLC runs whatever the two flags are, so every instance prepares its PLC state.
        InitPLC()
    End Sub


    ''' <summary>
    ''' 清空字符串配置
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Clear_Config_String()
        '清空字符串配置
        Config_string.控制器描述1 = ""
        ' Every label is set to an empty string rather than Nothing, the same value SaveFile
        ' writes for a 函数 label that is Nothing.
        Config_string.传感器1字符串 = ""
        Config_string.传感器2字符串 = ""
        Config_string.传感器3字符串 = ""
        Config_string.传感器4字符串 = ""
        Config_string.传感器5字符串 = ""
        Config_string.传感器6字符串 = ""
        Config_string.传感器7字符串 = ""
        Config_string.传感器8字符串 = ""
        Config_string.传感器9字符串 = ""
        Config_string.传感器10字符串 = ""
        ' The clear follows the field order of the structure. The description, ten sensors, nine
        ' inputs, sixteen expansion inputs, five maintenance labels and eight AIN8 sensors are the
        ' 49 entries SaveFile numbers in CustomString.
        Config_string.开关量输入口1显示字符串 = ""
        Config_string.开关量输入口2显示字符串 = ""
        Config_string.开关量输入口3显示字符串 = ""
        Config_string.开关量输入口4显示字符串 = ""
        Config_string.开关量输入口5显示字符串 = ""
        Config_string.开关量输入口6显示字符串 = ""
        Config_string.开关量输入口7显示字符串 = ""
        Config_string.开关量输入口8显示字符串 = ""
        Config_string.开关量输入口9显示字符串 = ""
        Config_string.扩展输入口1显示字符串 = ""
        Config_string.扩展输入口2显示字符串 = ""
        Config_string.扩展输入口3显示字符串 = ""
        Config_string.扩展输入口4显示字符串 = ""
        Config_string.扩展输入口5显示字符串 = ""
        Config_string.扩展输入口6显示字符串 = ""
        Config_string.扩展输入口7显示字符串 = ""
        Config_string.扩展输入口8显示字符串 = ""
        Config_string.扩展输入口9显示字符串 = ""
        Config_string.扩展输入口10显示字符串 = ""
        Config_string.扩展输入口11显示字符串 = ""
        Config_string.扩展输入口12显示字符串 = ""
        Config_string.扩展输入口13显示字符串 = ""
        Config_string.扩展输入口14显示字符串 = ""
        Config_string.扩展输入口15显示字符串 = ""
        Config_string.扩展输入口16显示字符串 = ""
        Config_string.维护1标签 = ""
        Config_string.维护2标签 = ""
        Config_string.维护3标签 = ""
        Config_string.维护4标签 = ""
        Config_string.维护5标签 = ""
        Config_string.AIN8传感器1字符串 = ""
        Config_string.AIN8传感器2字符串 = ""
        Config_string.AIN8传感器3字符串 = ""
        Config_string.AIN8传感器4字符串 = ""
        Config_string.AIN8传感器5字符串 = ""
        Config_string.AIN8传感器6字符串 = ""
        Config_string.AIN8传感器7字符串 = ""
        Config_string.AIN8传感器8字符串 = ""
        ' The twenty 函数 labels are not part of CustomString. SaveFile writes them to the PLCString
        ' section as N0000 to N0019.
        Config_string.函数1显示字符串 = ""
        Config_string.函数2显示字符串 = ""
        Config_string.函数3显示字符串 = ""
        Config_string.函数4显示字符串 = ""
        Config_string.函数5显示字符串 = ""
        Config_string.函数6显示字符串 = ""
        Config_string.函数7显示字符串 = ""
        Config_string.函数8显示字符串 = ""
        Config_string.函数9显示字符串 = ""
        Config_string.函数10显示字符串 = ""
        Config_string.函数11显示字符串 = ""
        Config_string.函数12显示字符串 = ""
        Config_string.函数13显示字符串 = ""
        Config_string.函数14显示字符串 = ""
        Config_string.函数15显示字符串 = ""
        Config_string.函数16显示字符串 = ""

        Config_string.函数17显示字符串 = ""
        Config_string.函数18显示字符串 = ""
        Config_string.函数19显示字符串 = ""
        Config_string.函数20显示字符串 = ""


        ' The forty PLC_Custom labels are reset here, but neither SaveFile nor LoadFile writes or
        ' reads them, so they do not survive a save and load.
        Config_string.PLC_Custom1 = ""
        Config_string.PLC_Custom2 = ""
        Config_string.PLC_Custom3 = ""
        Config_string.PLC_Custom4 = ""
        Config_string.PLC_Custom5 = ""
        Config_string.PLC_Custom6 = ""
        Config_string.PLC_Custom7 = ""
        Config_string.PLC_Custom8 = ""
        Config_string.PLC_Custom9 = ""
        Config_string.PLC_Custom10 = ""
        Config_string.PLC_Custom11 = ""
        Config_string.PLC_Custom12 = ""
        Config_string.PLC_Custom13 = ""
        Config_string.PLC_Custom14 = ""
        Config_string.PLC_Custom15 = ""
        Config_string.PLC_Custom16 = ""
        Config_string.PLC_Custom17 = ""
        Config_string.PLC_Custom18 = ""
        Config_string.PLC_Custom19 = ""
        Config_string.PLC_Custom20 = ""


        Config_string.PLC_Custom21 = ""
        Config_string.PLC_Custom22 = ""
        Config_string.PLC_Custom23 = ""
        Config_string.PLC_Custom24 = ""
        Config_string.PLC_Custom25 = ""
        Config_string.PLC_Custom26 = ""
        Config_string.PLC_Custom27 = ""
        Config_string.PLC_Custom28 = ""
        Config_string.PLC_Custom29 = ""
        Config_string.PLC_Custom30 = ""
        Config_string.PLC_Custom31 = ""
        Config_string.PLC_Custom32 = ""
        Config_string.PLC_Custom33 = ""
        Config_string.PLC_Custom34 = ""
        Config_string.PLC_Custom35 = ""
        Config_string.PLC_Custom36 = ""
        Config_string.PLC_Custom37 = ""
        Config_string.PLC_Custom38 = ""
        Config_string.PLC_Custom39 = ""
        Config_string.PLC_Custom40 = ""


    End Sub
    ''' <summary>
    ''' 根据具体控制器型号加载树形控件类型
    ''' </summary>
    ''' <param name="TV"></param>
    ''' <remarks></remarks>
    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)
        ' The tree is cleared first, so a repeat call, for example after a language change,
        ' rebuilds the tree instead of adding a second copy.
        TV.Nodes.Clear()
        ' The three branches add the same node keys (the first argument of each Add) and differ
        ' only in display text. TreeViewEvents selects on the key, so one handler serves every
        ' language. Language must match one of the three cases, or no root node is added for
        ' Nodes(0) at the end.
        Select Case Language
            Case _Language.SimplifiedChinese
                ' Child collections are looked up by key, so a parent key must be added before any
                ' line that uses it as a parent.
                TV.Nodes.Add("Config", "模块配置")
                TV.Nodes("Config").Nodes.Add("Module", "模块设置")
                TV.Nodes("Config").Nodes.Add("Timer", "定时器设置")
                TV.Nodes("Config").Nodes.Add("Engine", "发动机设置")

                TV.Nodes("Config").Nodes.Add("Sensor", "传感器设置")


                TV.Nodes("Config").Nodes.Add("Input", "开关量输入口设置")
                TV.Nodes("Config").Nodes.Add("Output", "继电器输出口设置")
                TV.Nodes("Config").Nodes.Add("Scheduled Run", "定时开机设置")
                TV.Nodes("Config").Nodes.Add("Scheduled Not Run", "定时不开机设置")
                TV.Nodes("Config").Nodes.Add("Maintenance", "维护设置")
                TV.Nodes("Config").Nodes.Add("AdjSpend", "调速设置")
                TV.Nodes("Config").Nodes.Add("PumpSet", "变速箱设置")
                TV.Nodes("Config").Nodes.Add("ECU", "ECU显示")
                TV.Nodes("Config").Nodes.Add("ExpInOut", "扩展输入输出口")
                TV.Nodes("Config").Nodes.Add("AIN8", "扩展AIN8")

                TV.Nodes("Config").Nodes.Add("PLC", "PLC")

                TV.Nodes("Config").Nodes.Add("UserPage", "主界面")


                ' The key "Module" exists at two levels, as a child of Config and as a child of
                ' that child. Each lookup stays inside one parent's collection, and TreeViewEvents
                ' opens Frm_Module for both.
                TV.Nodes("Config").Nodes("Module").Nodes.Add("Module", "模块设置")
                TV.Nodes("Config").Nodes("Module").Nodes.Add("ModuleNet", "网络")

                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineSet", "发动机选项")
                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineBat", "发动机电池电压")
                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineSpend", "发动机转速设置")

                ' All ten flexible sensor keys open the same Frm_Sensor_Config type;
                ' TreeViewEvents hands it the zero-based sensor index in Tag.
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 1", "可编程传感器1")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 2", "可编程传感器2")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 3", "可编程传感器3")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 4", "可编程传感器4")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 5", "可编程传感器5")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 6", "可编程传感器6")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 7", "可编程传感器7")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 8", "可编程传感器8")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 9", "可编程传感器9")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 10", "可编程传感器10")

                ' These three engine sensor keys open their own forms (Frm_Temp, Frm_Oil,
                ' Frm_Level) and carry no index in Tag.
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Engine Temp", "发动机温度设置")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Engine Press", "发动机油压设置")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Oil Level", "燃油位设置")

                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("InletPressure", "进水压力")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("NetPressure", "管网压力")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("OutletPressure", "出水压力设置")

                ' "Relay Outputs" repeats the page of its parent "Output": both keys open
                ' Frm_Out_Relay.
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Relay Outputs", "继电器输出口设置")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 1", "自定义时间段输出1")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 2", "自定义时间段输出2")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 3", "自定义时间段输出3")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 4", "自定义时间段输出4")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 5", "自定义时间段输出5")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 6", "自定义时间段输出6")

                ' Each combined entry covers a pair of outputs, so three keys cover outputs 1 to
                ' 6.
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 1-2", "自定义组合输出1-2")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 3-4", "自定义组合输出3-4")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 5-6", "自定义组合输出5-6")

                ' The AIN8 subtree has eight sensors, while the main Sensor subtree has ten.
                ' TreeViewEvents prefixes the keys with "AIN8" to tell the two subtrees apart.
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Base", "基本设置")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 1", "可编程传感器1")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 2", "可编程传感器2")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 3", "可编程传感器3")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 4", "可编程传感器4")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 5", "可编程传感器5")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 6", "可编程传感器6")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 7", "可编程传感器7")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 8", "可编程传感器8")

                ' This adds a second "OutletPressure" key under the first one. Both lookups
                ' resolve to Frm_Out, and "Flow Settings" sits one level deeper.
                TV.Nodes("Config").Nodes("Sensor").Nodes("OutletPressure").Nodes.Add("OutletPressure", "出水压力")
                TV.Nodes("Config").Nodes("Sensor").Nodes("OutletPressure").Nodes.Add("Flow Settings", "流量设置")

                ' The expansion inputs are split across two pages of eight, while all sixteen
                ' outputs share one page.
                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpIn1", "扩展输入口1-8")
                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpIn2", "扩展输入口9-16")
                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpOut1", "扩展输出口1-16")

                ' Monitor and Adjust are further roots after Config. Only the first root is
                ' expanded and selected at the end.
                TV.Nodes.Add("Monitor", "模块监控")
                TV.Nodes("Monitor").Nodes.Add("Engine Status", "发动机状态")
                TV.Nodes("Monitor").Nodes.Add("Pump Status", "水泵状态")
                TV.Nodes("Monitor").Nodes.Add("InAndOut Status", "扩展输入输出")
                TV.Nodes("Monitor").Nodes.Add("AIN8 Status", "扩展AIN8")
                TV.Nodes("Monitor").Nodes.Add("Event Log and Module Info", "历史记录及模块信息")
                TV.Nodes("Monitor").Nodes.Add("Remote Control", "远程控制")

                TV.Nodes.Add("Adjust", "数据校准")
                TV.Nodes("Adjust").Nodes.Add("TimeAdjust", "日期/时间及累计数据")
                TV.Nodes("Adjust").Nodes.Add("DataAdjust", "数据校准")

            Case _Language.TraditionalChinese
                TV.Nodes.Add("Config", "模塊配置")
                TV.Nodes("Config").Nodes.Add("Module", "模塊設置")
                TV.Nodes("Config").Nodes.Add("Timer", "定時器設置")
                TV.Nodes("Config").Nodes.Add("Engine", "發動機設置")

                TV.Nodes("Config").Nodes.Add("Sensor", "傳感器設置")


                TV.Nodes("Config").Nodes.Add("Input", "開關量輸入口設置")
                TV.Nodes("Config").Nodes.Add("Output", "繼電器輸出口設置")
                TV.Nodes("Config").Nodes.Add("Scheduled Run", "定時開機設置")
                TV.Nodes("Config").Nodes.Add("Scheduled Not Run", "定時不開機設置")
                TV.Nodes("Config").Nodes.Add("Maintenance", "維護設置")
                TV.Nodes("Config").Nodes.Add("AdjSpend", "調速設置")
                TV.Nodes("Config").Nodes.Add("PumpSet", "變速箱設置")
                TV.Nodes("Config").Nodes.Add("ECU", "ECU顯示")
                TV.Nodes("Config").Nodes.Add("ExpInOut", "擴展輸入輸出口")
                TV.Nodes("Config").Nodes.Add("AIN8", "擴展AIN8")
                TV.Nodes("Config").Nodes.Add("PLC", "PLC")

                TV.Nodes("Config").Nodes.Add("UserPage", "主界面")

                TV.Nodes("Config").Nodes("Module").Nodes.Add("Module", "模塊設置")
                TV.Nodes("Config").Nodes("Module").Nodes.Add("ModuleNet", "網絡")

                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineSet", "發動機選項")
                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineBat", "發動機電池電壓")
                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineSpend", "發動機轉速設置")

                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 1", "可編程傳感器1")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 2", "可編程傳感器2")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 3", "可編程傳感器3")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 4", "可編程傳感器4")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 5", "可編程傳感器5")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 6", "可編程傳感器6")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 7", "可編程傳感器7")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 8", "可編程傳感器8")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 9", "可編程傳感器9")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 10", "可編程傳感器10")

                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Engine Temp", "發動機溫度設置")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Engine Press", "發動機油壓設置")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Oil Level", "燃油位設置")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("InletPressure", "進水壓力")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("NetPressure", "管網壓力")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("OutletPressure", "出水壓力設置")

                TV.Nodes("Config").Nodes("Output").Nodes.Add("Relay Outputs", "繼電器輸出口設置")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 1", "自定義時間段輸出1")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 2", "自定義時間段輸出2")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 3", "自定義時間段輸出3")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 4", "自定義時間段輸出4")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 5", "自定義時間段輸出5")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 6", "自定義時間段輸出6")

                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 1-2", "自定義組合輸出1-2")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 3-4", "自定義組合輸出3-4")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 5-6", "自定義組合輸出5-6")

                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpIn1", "擴展輸入口1-8")
                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpIn2", "擴展輸入口9-16")
                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpOut1", "擴展輸出口1-16")

                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Base", "基本設置")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 1", "可編程傳感器1")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 2", "可編程傳感器2")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 3", "可編程傳感器3")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 4", "可編程傳感器4")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 5", "可編程傳感器5")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 6", "可編程傳感器6")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 7", "可編程傳感器7")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 8", "可編程傳感器8")

                TV.Nodes("Config").Nodes("Sensor").Nodes("OutletPressure").Nodes.Add("OutletPressure", "出水壓力")
                TV.Nodes("Config").Nodes("Sensor").Nodes("OutletPressure").Nodes.Add("Flow Settings", "流量設置")

                TV.Nodes.Add("Monitor", "模塊監控")
                TV.Nodes("Monitor").Nodes.Add("Engine Status", "發動機狀態")
                TV.Nodes("Monitor").Nodes.Add("Pump Status", "水泵狀態")
                TV.Nodes("Monitor").Nodes.Add("InAndOut Status", "擴展輸入輸出")
                TV.Nodes("Monitor").Nodes.Add("AIN8 Status", "擴展AIN8")
                TV.Nodes("Monitor").Nodes.Add("Event Log and Module Info", "歷史記錄及模塊信息")
                TV.Nodes("Monitor").Nodes.Add("Remote Control", "遠程控制")

                TV.Nodes.Add("Adjust", "數據校準")
                TV.Nodes("Adjust").Nodes.Add("TimeAdjust", "日期/時間及累計數據")
                TV.Nodes("Adjust").Nodes.Add("DataAdjust", "數據校準")


            Case _Language.English
                TV.Nodes.Add("Config", "Module")
                TV.Nodes("Config").Nodes.Add("Module", "Module Settings")
                TV.Nodes("Config").Nodes.Add("Timer", "Timers")
                TV.Nodes("Config").Nodes.Add("Engine", "Engine")

                TV.Nodes("Config").Nodes.Add("Sensor", "Sensor")

                TV.Nodes("Config").Nodes.Add("Input", "Digital Inputs")
                TV.Nodes("Config").Nodes.Add("Output", "Relay Outputs")
                TV.Nodes("Config").Nodes.Add("Scheduled Run", "Scheduled Run")
                TV.Nodes("Config").Nodes.Add("Scheduled Not Run", "Scheduled Not Run")
                TV.Nodes("Config").Nodes.Add("Maintenance", "Maintenance")
                TV.Nodes("Config").Nodes.Add("AdjSpend", "Adjust Speed")
                TV.Nodes("Config").Nodes.Add("PumpSet", "Gearbox Set")
                TV.Nodes("Config").Nodes.Add("ECU", "ECU Display")
                TV.Nodes("Config").Nodes.Add("ExpInOut", "Expansion Input/OutPut")
                TV.Nodes("Config").Nodes.Add("AIN8", "Expansion AIN8")
                TV.Nodes("Config").Nodes.Add("PLC", "PLC")
                TV.Nodes("Config").Nodes.Add("UserPage", "Main Display")

                TV.Nodes("Config").Nodes("Module").Nodes.Add("Module", "Module Settings")
                TV.Nodes("Config").Nodes("Module").Nodes.Add("ModuleNet", "Net")

                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineSet", "Engine Options")
                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineBat", "Engine Battery Voltage")
                TV.Nodes("Config").Nodes("Engine").Nodes.Add("EngineSpend", "Engine Speed Settings")

                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 1", "Flexible Sensor 1")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 2", "Flexible Sensor 2")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 3", "Flexible Sensor 3")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 4", "Flexible Sensor 4")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 5", "Flexible Sensor 5")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 6", "Flexible Sensor 6")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 7", "Flexible Sensor 7")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 8", "Flexible Sensor 8")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 9", "Flexible Sensor 9")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Flexible Sensor 10", "Flexible Sensor 10")

                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Engine Temp", "Temp. Sensor")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Engine Press", "OP Sensor")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("Oil Level", "Level Sensor")

                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("InletPressure", "Inlet pressure")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("NetPressure", "Pipe pressure")
                TV.Nodes("Config").Nodes("Sensor").Nodes.Add("OutletPressure", "Outlet Pressure")


                TV.Nodes("Config").Nodes("Output").Nodes.Add("Relay Outputs", "Relay Outputs")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 1", "Custom Period 1")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 2", "Custom Period 2")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 3", "Custom Period 3")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 4", "Custom Period 4")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 5", "Custom Period 5")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Period 6", "Custom Period 6")

                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 1-2", "Custom Combined 1-2")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 3-4", "Custom Combined 3-4")
                TV.Nodes("Config").Nodes("Output").Nodes.Add("Custom Combined 5-6", "Custom Combined 5-6")

                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpIn1", "Expansion Input 1-8")
                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpIn2", "Expansion Input 9-16")
                TV.Nodes("Config").Nodes("ExpInOut").Nodes.Add("ExpOut1", "Expansion Output 1-16")

                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Base", "Base Set")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 1", "Flexible Sensor 1")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 2", "Flexible Sensor 2")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 3", "Flexible Sensor 3")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 4", "Flexible Sensor 4")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 5", "Flexible Sensor 5")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 6", "Flexible Sensor 6")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 7", "Flexible Sensor 7")
                TV.Nodes("Config").Nodes("AIN8").Nodes.Add("AIN8Flexible Sensor 8", "Flexible Sensor 8")

                TV.Nodes("Config").Nodes("Sensor").Nodes("OutletPressure").Nodes.Add("OutletPressure", "Outlet pressure")
                TV.Nodes("Config").Nodes("Sensor").Nodes("OutletPressure").Nodes.Add("Flow Settings", "Flow Set")

                TV.Nodes.Add("Monitor", "Module Monitoring")
                TV.Nodes("Monitor").Nodes.Add("Engine Status", "Engine Status")
                TV.Nodes("Monitor").Nodes.Add("Pump Status", "Pump Status")
                TV.Nodes("Monitor").Nodes.Add("InAndOut Status", "Expansion Input/OutPut")
                TV.Nodes("Monitor").Nodes.Add("AIN8 Status", "Expansion AIN8")
                TV.Nodes("Monitor").Nodes.Add("Event Log and Module Info", "Event Log and Module Info")
                TV.Nodes("Monitor").Nodes.Add("Remote Control", "Remote Control")

                TV.Nodes.Add("Adjust", "Module Calibrate")
                TV.Nodes("Adjust").Nodes.Add("TimeAdjust", "Date/Time and Accumulation")
                TV.Nodes("Adjust").Nodes.Add("DataAdjust", "Module Calibrate")

        End Select


        ' Nodes(0) is always the Config root, because it is the first node added in every branch.
        ' Each rebuild therefore ends with Config expanded and selected.
        TV.Nodes(0).Expand()
        TV.SelectedNode = TV.Nodes(0)

    End Sub
    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        'please close the previous window first ,the don't delay the new frame ,when close the default event has delay
        If fr IsNot Nothing Then
            ' Closing the old page before building the new one means only one page at a time is
            ' held in fr.
            fr.Close()
        End If
        ' The header label and, further down, the window caption both take the node's localized
        ' text rather than its key.
        TopLable.Text = e.Node.Text
        ' The switch uses the node key, not its text. Parent keys open the page of their first
        ' child; for example, "Engine" and "EngineSet" both open Frm_Engine.
        Select Case e.Node.Name
            Case "UserPage"
                fr = New Frm_UserPage_HGM6100N
            Case "Config", "Module"
                fr = New Frm_Module
            Case "ModuleNet"
                fr = New Frm_Net
            Case "Timer"
                fr = New Frm_StateDelay
            Case "Engine", "EngineSet"
                fr = New Frm_Engine
            Case "EngineBat"
                fr = New Frm_Volt
            Case "EngineSpend"
                fr = New Frm_Engine_Speed
            Case "Sensor"
                ' Selecting the Sensor parent opens the same form as a flexible sensor but sets no
                ' Tag, unlike the ten "Flexible Sensor" cases.
                fr = New Frm_Sensor_Config

            Case "PressureSensor"
                fr = New Frm_Sensor_Oil
            Case "LevelSensor"
                fr = New Frm_Sensor_Level
            ' Flexible sensor, AIN8 sensor, custom period and combined output pages take a
            ' zero-based index in Tag.
            Case "Flexible Sensor 1"
                fr = New Frm_Sensor_Config
                fr.Tag = 0
            Case "Flexible Sensor 2"
                fr = New Frm_Sensor_Config
                fr.Tag = 1
            ' For example, "Flexible Sensor 3" gives Tag 2, which is the sensor number minus one.
            Case "Flexible Sensor 3"
                fr = New Frm_Sensor_Config
                fr.Tag = 2
            Case "Flexible Sensor 4"
                fr = New Frm_Sensor_Config
                fr.Tag = 3
            Case "Flexible Sensor 5"
                fr = New Frm_Sensor_Config
                fr.Tag = 4
            Case "Flexible Sensor 6"
                fr = New Frm_Sensor_Config
                fr.Tag = 5
            Case "Flexible Sensor 7"
                fr = New Frm_Sensor_Config
                fr.Tag = 6
            Case "Flexible Sensor 8"
                fr = New Frm_Sensor_Config
                fr.Tag = 7
            Case "Flexible Sensor 9"
                fr = New Frm_Sensor_Config
                fr.Tag = 8
            Case "Flexible Sensor 10"
                fr = New Frm_Sensor_Config
                fr.Tag = 9

            Case "Engine Temp"
                fr = New Frm_Temp
            Case "Engine Press"
                fr = New Frm_Oil
            Case "Oil Level"
                fr = New Frm_Level

            Case "OutletPressure"
                fr = New Frm_Out
            Case "InletPressure"
                fr = New Frm_In
            Case "NetPressure"
                fr = New Frm_GW
            Case "Flow Settings"
                fr = New Frm_Sensor_Flow
            Case "Input"
                fr = New Frm_Input
            Case "Output", "Relay Outputs"
                fr = New Frm_Out_Relay
            Case "Custom Period 1"
                fr = New Frm_Out_Delay_User
                fr.Tag = 0
            Case "Custom Period 2"
                fr = New Frm_Out_Delay_User
                fr.Tag = 1
            Case "Custom Period 3"
                fr = New Frm_Out_Delay_User
                fr.Tag = 2
            Case "Custom Period 4"
                fr = New Frm_Out_Delay_User
                fr.Tag = 3
            Case "Custom Period 5"
                fr = New Frm_Out_Delay_User
                fr.Tag = 4
            Case "Custom Period 6"
                fr = New Frm_Out_Delay_User
                fr.Tag = 5
            ' The index counts pairs, not outputs: "Custom Combined 3-4" gives Tag 1 and "Custom
            ' Combined 5-6" gives Tag 2.
            Case "Custom Combined 1-2"
                fr = New Frm_Out_Relay_Com
                fr.Tag = 0
            Case "Custom Combined 3-4"
                fr = New Frm_Out_Relay_Com
                fr.Tag = 1
            Case "Custom Combined 5-6"
                fr = New Frm_Out_Relay_Com
                fr.Tag = 2
            Case "Scheduled Run"
                fr = New Frm_Start
            Case "Scheduled Not Run"
                fr = New Frm_Stop
            Case "Maintenance"
                fr = New Frm_Maintenance
            Case "AdjSpend"
                fr = New Frm_SpeedAdjust
            Case "PumpSet", "Pump"
                fr = New Frm_PumpSpeed
            Case "ECU"
                fr = New ECUinfoDisplay
            Case "ExpInOut", "ExpIn1"
                fr = New Frm_ExpInput1
            Case "ExpIn2"
                fr = New Frm_ExpInput2
            Case "ExpOut1"
                fr = New Frm_ExpOutput
            Case "AIN8", "AIN8Base"
                fr = New Frm_AIN8_Basic
            ' The AIN8 sensors use their own form and the same zero-based scheme: "AIN8Flexible
            ' Sensor 8" gives Tag 7.
            Case "AIN8Flexible Sensor 1"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 0
            Case "AIN8Flexible Sensor 2"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 1
            Case "AIN8Flexible Sensor 3"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 2
            Case "AIN8Flexible Sensor 4"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 3
            Case "AIN8Flexible Sensor 5"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 4
            Case "AIN8Flexible Sensor 6"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 5
            Case "AIN8Flexible Sensor 7"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 6
            Case "AIN8Flexible Sensor 8"
                fr = New Frm_Sensor_Config_AIN8
                fr.Tag = 7
            Case "Remote Control"
                fr = New Frm_Panel
            Case "Monitor", "Engine Status"
                fr = New Frm_GensState
            Case "InAndOut Status"
                fr = New Frm_ExpState
            Case "AIN8 Status"
                fr = New Frm_AIN8
            Case "Pump Status"
                fr = New Frm_Pump
            Case "Event Log and Module Info"
                fr = New Frm_Event
            Case "Adjust", "TimeAdjust"
                fr = New Frm_Calibrate_DateTime
            Case "DataAdjust"
                fr = New Frm_Calibrate_APC715
            ' Unlike every other case, Frm_PLC is used without New, so fr refers to the project's
            ' default instance of that form rather than a fresh object.
            Case "PLC"
                fr = Frm_PLC
        End Select
        If fr Is Nothing Then Exit Sub
        ' The caption is set after the Select, so every case, including the default-instance PLC
        ' page, gets the localized node text.
        fr.Text = e.Node.Text
        ' These layout settings override whatever the form's designer set. A maximized page
        ' scrolls rather than sizing itself to its contents: under Mono a maximized MDI child
        ' that also sizes itself is resized without end.
        fr.AutoScroll = True
        fr.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink

        ' Each page becomes a maximized MDI child of Frm_MDI with no control box. Inside this
        ' class, a page is closed only when the next node selection closes it.
        fr.MdiParent = Frm_MDI
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()
    End Sub
    Public Overrides Sub MainWork_APC()
        ' The base class's periodic work runs first, then the work specific to this model.
        MyBase.MainWork_APC()
        MainFun_APC715N.MainWork_APC715N()

    End Sub
    ''' <summary>
    ''' Returns False only when the name check fails. Any exception raised while writing passes to
    ''' the caller instead of becoming False.
    ''' </summary>
    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean
        Dim TotalCount As Integer = 0
        ' A valid name needs at least five characters, four for ".hgm" and one for the name
        ' itself. "a.hgm" passes, while ".hgm" returns False.
        If Len(FileName) < 5 Then
            Return False
        End If
        ' Mid from position Len-3 for 4 characters takes the last four characters, and LCase makes
        ' the test ignore case. "Site.HGM" passes; "Site.xml" and "Site.hgmx" return False.
        If LCase(Mid(FileName, Len(FileName) - 3, 4)) <> ".hgm" Then
            Return False
        End If
        ' ReadWriteFlag is cleared before writing. LoadFile sets it back to True only after a
        ' complete load.
        ReadWriteFlag = False
        ' Turning Enabled off and back on needs an open page in fr, and it raises the page's
        ' EnabledChanged events when the page was enabled.
        fr.Enabled = False
        fr.Enabled = True
        Dim xmlset As New System.Xml.XmlWriterSettings()
        xmlset.Indent = True
        ' XmlWriter.Create replaces any existing file of that name. Using disposes the writer even
        ' when an exception escapes, so the file handle is released.
        Using xmlw As System.Xml.XmlWriter = Xml.XmlWriter.Create(FileName, xmlset)
            ' Controller holds Info and Config. Config holds the fourteen blocks, CustomString and
            ' PLC, and PLC holds PLCString.
            xmlw.WriteStartElement("Controller")
            xmlw.WriteStartElement("Info")
            ' LoadFile never reads Version or ConName; from Info it reads only
            ' IFWriteContrPassword.
            xmlw.WriteElementString("Version", Application.ProductVersion)
            xmlw.WriteElementString("ConName", "APC715N")
            ' The flag is stored as 1 or 0. LoadFile treats exactly 1 as True and anything else as
            ' False.
            xmlw.WriteElementString("IFWriteContrPassword", CStr(IIf(Define_APC715N.IFWriteContrPassword, 1, 0)))
            xmlw.WriteEndElement()

            xmlw.WriteStartElement("Config")
            ' Each block becomes an element named after the block, with children Num0001, Num0002
            ' and so on in ConfigList order. For example, the third entry is written as Num0003.
            ' The loader ignores these names and assigns by position.
            xmlw.WriteStartElement(Define_APC715N.BigConfig_1000.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_1000.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            ' The blocks repeat the same pattern. Their order in the file does not matter, because
            ' LoadBigConfig finds each block by name; a new block needs adding both here and in
            ' LoadFile.
            xmlw.WriteStartElement(Define_APC715N.BigConfig_1100.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_1100.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_1200.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_1200.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_1300.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_1300.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()


            xmlw.WriteStartElement(Define_APC715N.BigConfig_1400.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_1400.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_2000.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_2000.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()


            xmlw.WriteStartElement(Define_APC715N.BigConfig_2200.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_2200.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()
            xmlw.WriteStartElement(Define_APC715N.BigConfig_2400.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_2400.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()
            xmlw.WriteStartElement(Define_APC715N.BigConfig_2500.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_2500.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_2600.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_2600.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_2800.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_2800.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_5000.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_5000.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_6000.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_6000.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement(Define_APC715N.BigConfig_7000.Name)
            TotalCount = 0
            For Each iconfig In Define_APC715N.BigConfig_7000.ConfigList
                TotalCount = TotalCount + 1
                xmlw.WriteStartElement("Num" & Format(TotalCount, "0000"))
                xmlw.WriteAttributeString("Value", CStr(iconfig.IndataValue))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            ' CustomString holds 49 entries, Num0001 to Num0049. LoadStringConfig stores entry k
            ' at index k-1, so Num0001 is the description and Num0002 is sensor 1.
            xmlw.WriteStartElement("CustomString")
            xmlw.WriteStartElement("Num" & Format(1, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.控制器描述1)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(2, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器1字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(3, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器2字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(4, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器3字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(5, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器4字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(6, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器5字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(7, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器6字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(8, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器7字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(9, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器8字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(10, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器9字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(11, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.传感器10字符串)
            xmlw.WriteEndElement()

            ' Num0012 to Num0020 are the nine digital inputs. On load, Num0012 goes to index 11,
            ' which is input 1.
            xmlw.WriteStartElement("Num" & Format(12, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口1显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(13, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口2显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(14, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口3显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(15, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口4显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(16, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口5显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(17, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口6显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(18, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口7显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(19, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口8显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(20, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.开关量输入口9显示字符串)
            xmlw.WriteEndElement()

            ' Num0021 to Num0036 are the sixteen expansion inputs, loaded into indexes 20 to 35.
            xmlw.WriteStartElement("Num" & Format(21, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口1显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(22, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口2显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(23, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口3显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(24, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口4显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(25, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口5显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(26, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口6显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(27, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口7显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(28, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口8显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(29, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口9显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(30, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口10显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(31, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口11显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(32, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口12显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(33, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口13显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(34, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口14显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(35, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口15显示字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(36, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.扩展输入口16显示字符串)
            xmlw.WriteEndElement()

            ' Num0037 to Num0041 are the five maintenance labels.
            xmlw.WriteStartElement("Num" & Format(37, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.维护1标签)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(38, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.维护2标签)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(39, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.维护3标签)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(40, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.维护4标签)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(41, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.维护5标签)
            xmlw.WriteEndElement()

            ' Num0042 to Num0049 are the eight AIN8 sensors. Num0049 fills index 48, the last slot
            ' of the loader's array, so any added entry needs a larger array there.
            xmlw.WriteStartElement("Num" & Format(42, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器1字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(43, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器2字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(44, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器3字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(45, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器4字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(46, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器5字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(47, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器6字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(48, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器7字符串)
            xmlw.WriteEndElement()
            xmlw.WriteStartElement("Num" & Format(49, "0000"))
            xmlw.WriteAttributeString("Value", Define_APC715N.Config_string.AIN8传感器8字符串)
            xmlw.WriteEndElement()


            xmlw.WriteEndElement()


            ' PLC data. Timer, Counter, CycleTimer, CommRT, CustomDis and Data children are numbered from
            ' N0000, while Fun starts at N0001. The loader reads all of them by position, so
            ' the numbering does not affect reading.
            xmlw.WriteStartElement("PLC")
            ' Each PLC array is written in full, whatever its current contents. The loader writes
            ' back into the same fixed arrays by position, so it expects the same array lengths.
            xmlw.WriteStartElement("Timer")
            For i = 0 To PLC_Timer_Data.Length - 1
                xmlw.WriteStartElement("N" & Format(i, "0000"))
                xmlw.WriteAttributeString("Value", PLC_Timer_Data(i))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement("Counter")
            For i = 0 To PLC_Counter_Data.Length - 1
                xmlw.WriteStartElement("N" & Format(i, "0000"))
                xmlw.WriteAttributeString("Value", PLC_Counter_Data(i))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement("Fun")
            For i = 0 To PLC_Function_Data.Length - 1
                xmlw.WriteStartElement("N" & Format(i + 1, "0000"))
                xmlw.WriteAttributeString("Value", PLC_Function_Data(i))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement("CycleTimer")
            For i = 0 To PLC_CycleTimer_Data.Length - 1
                xmlw.WriteStartElement("N" & Format(i, "0000"))
                xmlw.WriteAttributeString("Value", PLC_CycleTimer_Data(i))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement("CommRT")
            For i = 0 To PLC_CommRT_Data.Length - 1
                xmlw.WriteStartElement("N" & Format(i, "0000"))
                xmlw.WriteAttributeString("Value", PLC_CommRT_Data(i))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            xmlw.WriteStartElement("CustomDis")
            For i = 0 To PLC_CustomDis_Data.Length - 1
                xmlw.WriteStartElement("N" & Format(i, "0000"))
                xmlw.WriteAttributeString("Value", PLC_CustomDis_Data(i))
                xmlw.WriteEndElement()
            Next
            xmlw.WriteEndElement()

            ' Amount is always written, even when it is 0, while Data is written only when
            ' PLC_Count is above 0. A file with Amount 0 therefore has no Data section.
            xmlw.WriteStartElement("Amount")
            xmlw.WriteAttributeString("Value", PLC_Count)
            xmlw.WriteEndElement()

            If PLC_Count > 0 Then
                xmlw.WriteStartElement("Data")
                If PLC_Count > 0 Then
                    Dim PLC_Write() As Byte
                    ' The loader rebuilds this flat sequence in rows of 16 bytes, with row i and
                    ' column j at position i*16+j. For example, PLC_Count 3 gives 48 values, N0000
                    ' to N0047.
                    PLC_Write = TwoToOneArray(PLC_Logic_Data, PLC_Count)
                    For i = 0 To PLC_Write.Length - 1
                        xmlw.WriteStartElement("N" & Format(i, "0000"))
                        xmlw.WriteAttributeString("Value", PLC_Write(i))
                        xmlw.WriteEndElement()
                    Next
                End If
                xmlw.WriteEndElement()
            End If


            xmlw.WriteStartElement("PLCString")
            ' The twenty function labels are copied into an array so that one loop can write them
            ' as N0000 to N0019.
            Dim MsgIDst(19) As String
            MsgIDst(0) = Config_string.函数1显示字符串
            MsgIDst(1) = Config_string.函数2显示字符串
            MsgIDst(2) = Config_string.函数3显示字符串
            MsgIDst(3) = Config_string.函数4显示字符串
            MsgIDst(4) = Config_string.函数5显示字符串
            MsgIDst(5) = Config_string.函数6显示字符串
            MsgIDst(6) = Config_string.函数7显示字符串
            MsgIDst(7) = Config_string.函数8显示字符串
            MsgIDst(8) = Config_string.函数9显示字符串
            MsgIDst(9) = Config_string.函数10显示字符串
            MsgIDst(10) = Config_string.函数11显示字符串
            MsgIDst(11) = Config_string.函数12显示字符串
            MsgIDst(12) = Config_string.函数13显示字符串
            MsgIDst(13) = Config_string.函数14显示字符串
            MsgIDst(14) = Config_string.函数15显示字符串
            MsgIDst(15) = Config_string.函数16显示字符串
            MsgIDst(16) = Config_string.函数17显示字符串
            MsgIDst(17) = Config_string.函数18显示字符串
            MsgIDst(18) = Config_string.函数19显示字符串
            MsgIDst(19) = Config_string.函数20显示字符串
            ' A label that is Nothing is written as an empty string. Any other exception in
            ' this loop reaches the caller.
            Try
                For i = 0 To 19
                    If MsgIDst(i) Is Nothing Then MsgIDst(i) = ""
                    xmlw.WriteStartElement("N" & Format(i, "0000"))
                    ' Each label is written as its own text. The one exception is a label whose
                    ' GetHashCode equals this fixed constant, which is written as an empty value.
                    xmlw.WriteAttributeString("Value", IIf(MsgIDst(i).GetHashCode() = -105859732, "", MsgIDst(i)))
                    xmlw.WriteEndElement()
                Next
            Catch ex As Exception
                Throw
            End Try

            xmlw.WriteEndElement()

            ' These three calls close PLC, Config and Controller in that order. This nests
            ' CustomString and PLC inside Config, and PLCString inside PLC.
            xmlw.WriteEndElement()
            xmlw.WriteEndElement()
            xmlw.WriteEndElement()
            ' Flush runs before Return. Leaving the Using block then closes the file before the
            ' caller sees True.
            xmlw.Flush()
            Return True
        End Using
    End Function
    ''' <summary>
    ''' Reads a file written by SaveFile and applies it to the shared configuration. It returns
    ''' False on any failure, but the load is not atomic: values applied before the failing step
    ''' stay in place. Missing sections are skipped and keep their current values.
    ''' </summary>
    Public Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Dim xmlDoc As New System.Xml.XmlDocument()
        ' With no resolver, Load fetches no external DTDs or entities.
        xmlDoc.XmlResolver = Nothing
        Try
            xmlDoc.Load(FileName)
            Dim Info_IFWriteContrPassword As System.Xml.XmlNode
            ' The element is searched anywhere in the document. If it is missing, InnerText on
            ' Nothing throws and the method returns False before any block is applied.
            Info_IFWriteContrPassword = xmlDoc.SelectSingleNode("//IFWriteContrPassword")
            ' Val reads the leading number, so "1" gives True, while "0", "" or "yes" give False.
            Define_APC715N.IFWriteContrPassword = IIf(Val(Info_IFWriteContrPassword.InnerText) = 1, True, False)

            ' Each block is found by its own name. Blocks missing from the file keep their current
            ' values, and blocks load one after another, so a failure partway leaves the earlier
            ' blocks already applied.
            LoadBigConfig(Define_APC715N.BigConfig_1000, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_1100, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_1200, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_1300, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_1400, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_2000, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_2200, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_2400, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_2500, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_2600, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_2800, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_5000, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_6000, xmlDoc)
            LoadBigConfig(Define_APC715N.BigConfig_7000, xmlDoc)

            ' Labels load before the PLC data. A label failure therefore leaves the PLC arrays
            ' unchanged, and ReadWriteFlag stays False.
            LoadStringConfig(xmlDoc)
            LoadPLCConfig(xmlDoc)
            ReadWriteFlag = True
            ' As in SaveFile, toggling Enabled here requires an open page in fr.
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
    ''' Children are matched to ConfigList entries by document order, not by element name. Fewer
    ''' children leave the remaining entries as they were, and more children than entries throws,
    ''' which makes LoadFile return False.
    ''' </summary>
    Private Sub LoadBigConfig(ByRef BigCon As APC715NRWConfig, ByVal xmlDoc As Xml.XmlDocument)
        Dim TotalCount As Integer = 0
        Dim xmlNodeFunSet As System.Xml.XmlNode
        ' "//" plus the name matches the first element of that name anywhere in the document, so
        ' block names must be valid XML names and must differ from every other element name in the
        ' file.
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//" & BigCon.Name)
        If xmlNodeFunSet Is Nothing Then Exit Sub
        For Each inode As System.Xml.XmlNode In xmlNodeFunSet.ChildNodes
            ' Val takes the leading number ("12abc" gives 12, "abc" gives 0). CUShort then rounds
            ' halves to even (2.5 gives 2) and throws for values below 0 or above 65535. A child
            ' without a Value attribute also throws.
            BigCon.ConfigList(TotalCount).IndataValue = CUShort(Val(inode.Attributes("Value").Value))
            TotalCount = TotalCount + 1
        Next
    End Sub

    Private Sub LoadStringConfig(ByVal xmlDoc As Xml.XmlDocument)
        ' The array has 49 slots, matching Num0001 to Num0049. A fiftieth child throws.
        Dim MsgIDst(48) As String
        Dim TotalCount As Integer = 0
        Dim xmlNodeCusString As System.Xml.XmlNode
        xmlNodeCusString = xmlDoc.SelectSingleNode("//CustomString")
        ' A missing CustomString keeps every label. When the section is present but short, the
        ' labels past the last child are set to Nothing instead of being kept.
        If xmlNodeCusString Is Nothing Then Exit Sub
        For Each inode As System.Xml.XmlNode In xmlNodeCusString.ChildNodes
            MsgIDst(TotalCount) = inode.Attributes("Value").Value
            TotalCount = TotalCount + 1
        Next
        ' The fixed positions mirror SaveFile's numbering: index k receives Num(k+1). Reordering
        ' either side alone shifts every later label.
        Config_string.控制器描述1 = MsgIDst(0)
        Config_string.传感器1字符串 = MsgIDst(1)
        Config_string.传感器2字符串 = MsgIDst(2)
        Config_string.传感器3字符串 = MsgIDst(3)
        Config_string.传感器4字符串 = MsgIDst(4)
        Config_string.传感器5字符串 = MsgIDst(5)
        Config_string.传感器6字符串 = MsgIDst(6)
        Config_string.传感器7字符串 = MsgIDst(7)
        Config_string.传感器8字符串 = MsgIDst(8)
        Config_string.传感器9字符串 = MsgIDst(9)
        Config_string.传感器10字符串 = MsgIDst(10)
        Config_string.开关量输入口1显示字符串 = MsgIDst(11)
        Config_string.开关量输入口2显示字符串 = MsgIDst(12)
        Config_string.开关量输入口3显示字符串 = MsgIDst(13)
        Config_string.开关量输入口4显示字符串 = MsgIDst(14)
        Config_string.开关量输入口5显示字符串 = MsgIDst(15)
        Config_string.开关量输入口6显示字符串 = MsgIDst(16)
        Config_string.开关量输入口7显示字符串 = MsgIDst(17)
        Config_string.开关量输入口8显示字符串 = MsgIDst(18)
        Config_string.开关量输入口9显示字符串 = MsgIDst(19)

        Config_string.扩展输入口1显示字符串 = MsgIDst(20)
        Config_string.扩展输入口2显示字符串 = MsgIDst(21)
        Config_string.扩展输入口3显示字符串 = MsgIDst(22)
        Config_string.扩展输入口4显示字符串 = MsgIDst(23)
        Config_string.扩展输入口5显示字符串 = MsgIDst(24)
        Config_string.扩展输入口6显示字符串 = MsgIDst(25)
        Config_string.扩展输入口7显示字符串 = MsgIDst(26)
        Config_string.扩展输入口8显示字符串 = MsgIDst(27)
        Config_string.扩展输入口9显示字符串 = MsgIDst(28)
        Config_string.扩展输入口10显示字符串 = MsgIDst(29)
        Config_string.扩展输入口11显示字符串 = MsgIDst(30)
        Config_string.扩展输入口12显示字符串 = MsgIDst(31)
        Config_string.扩展输入口13显示字符串 = MsgIDst(32)
        Config_string.扩展输入口14显示字符串 = MsgIDst(33)
        Config_string.扩展输入口15显示字符串 = MsgIDst(34)
        Config_string.扩展输入口16显示字符串 = MsgIDst(35)

        Config_string.维护1标签 = MsgIDst(36)
        Config_string.维护2标签 = MsgIDst(37)
        Config_string.维护3标签 = MsgIDst(38)
        Config_string.维护4标签 = MsgIDst(39)
        Config_string.维护5标签 = MsgIDst(40)

        Config_string.AIN8传感器1字符串 = MsgIDst(41)
        Config_string.AIN8传感器2字符串 = MsgIDst(42)
        Config_string.AIN8传感器3字符串 = MsgIDst(43)
        Config_string.AIN8传感器4字符串 = MsgIDst(44)
        Config_string.AIN8传感器5字符串 = MsgIDst(45)
        Config_string.AIN8传感器6字符串 = MsgIDst(46)
        Config_string.AIN8传感器7字符串 = MsgIDst(47)
        Config_string.AIN8传感器8字符串 = MsgIDst(48)

    End Sub
    ''' <summary>
    ''' Every PLC section is optional, and a missing section keeps its current array. Each present
    ''' section overwrites its array from index 0 in document order.
    ''' </summary>
    Private Sub LoadPLCConfig(ByVal xmlDoc As Xml.XmlDocument)
        Dim PLCAmount As String = ""
        Dim TotalCount As Integer = 0
        Dim xmlNodeFunSet As System.Xml.XmlNode
        Dim PLC_Timer As System.Xml.XmlNode
        Dim PLC_Counter As System.Xml.XmlNode
        Dim PLC_Function As System.Xml.XmlNode

        Dim PLC_CycleTimer As System.Xml.XmlNode
        Dim PLC_CommRT As System.Xml.XmlNode


        ' "//Timer" matches the first Timer element anywhere in the document, not only the one
        ' inside PLC. A child beyond the array's length throws.
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//Timer")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLC_Timer In xmlNodeFunSet.ChildNodes
                PLC_Timer_Data(TotalCount) = Val(PLC_Timer.Attributes("Value").Value)
                TotalCount = TotalCount + 1
            Next
        End If

        TotalCount = 0
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//Counter")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLC_Counter In xmlNodeFunSet.ChildNodes
                PLC_Counter_Data(TotalCount) = Val(PLC_Counter.Attributes("Value").Value)
                TotalCount = TotalCount + 1
            Next
        End If

        TotalCount = 0
        ' Fun children are written from N0001, but they are stored from index 0 because reading
        ' goes by position.
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//Fun")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLC_Function In xmlNodeFunSet.ChildNodes
                PLCAmount = PLC_Function.Attributes("Value").Value
                PLC_Function_Data(TotalCount) = Val(PLCAmount)
                TotalCount = TotalCount + 1
            Next
        End If

        TotalCount = 0
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//CycleTimer")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLC_CycleTimer In xmlNodeFunSet.ChildNodes
                PLC_CycleTimer_Data(TotalCount) = Val(PLC_CycleTimer.Attributes("Value").Value)
                TotalCount = TotalCount + 1
            Next
        End If

        TotalCount = 0
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//CycleTimer")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLC_CycleTimer In xmlNodeFunSet.ChildNodes
                PLC_CycleTimer_Data(TotalCount) = Val(PLC_CycleTimer.Attributes("Value").Value)
                TotalCount = TotalCount + 1
            Next
        End If

        TotalCount = 0
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//CommRT")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLC_CommRT In xmlNodeFunSet.ChildNodes
                PLC_CommRT_Data(TotalCount) = Val(PLC_CommRT.Attributes("Value").Value)
                TotalCount = TotalCount + 1
            Next
        End If

        TotalCount = 0
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//CustomDis")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLC_Custom As System.Xml.XmlNode In xmlNodeFunSet.ChildNodes
                PLC_CustomDis_Data(TotalCount) = Val(PLC_Custom.Attributes("Value").Value)
                TotalCount = TotalCount + 1
            Next
        End If

        TotalCount = 0
        ' Amount is looked up only as a direct child of PLC. When it is absent, PLC_Count keeps
        ' its current value and the Data step below uses that value.
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//PLC/Amount")
        If Not xmlNodeFunSet Is Nothing Then
            PLCAmount = Val(xmlNodeFunSet.Attributes("Value").Value)
            PLC_Count = Val(PLCAmount)
        End If

        ' Data is read only when present and PLC_Count is above 0. Otherwise PLC_Logic_Data keeps
        ' its contents.
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//PLC/Data")
        If Not xmlNodeFunSet Is Nothing Then
            If PLC_Count > 0 Then
                ' The buffer holds 16 bytes per row. For example, PLC_Count 2 gives indexes 0 to
                ' 31.
                Dim PLC_Write(PLC_Count * 16 - 1) As Byte
                TotalCount = 0

                For Each PLC As System.Xml.XmlNode In xmlNodeFunSet.ChildNodes
                    PLCAmount = Val(PLC.Attributes("Value").Value)

                    ' Children beyond the buffer are ignored. With fewer children, the rest of the
                    ' buffer stays 0 and those zeros are copied into the rows.
                    If TotalCount = PLC_Write.Length Or TotalCount > PLC_Write.Length Then
                        Exit For
                    End If
                    ' The conversion to Byte rounds, and it throws for values below 0 or above
                    ' 255, which makes LoadFile return False.
                    PLC_Write(TotalCount) = Val(PLCAmount)
                    TotalCount = TotalCount + 1
                Next

                ' With PLC_Count 2, row 1 column 0 takes buffer index 16. PLC_Logic_Data must
                ' already hold at least PLC_Count rows of 16 columns.
                For i = 0 To PLC_Count - 1

                    For j As UShort = 0 To 15
                        PLC_Logic_Data(i, j) = PLC_Write(i * 16 + j)
                    Next
                Next

            End If

        End If

        ' When PLCString is missing the twenty function labels keep their values. XMLfun(19)
        ' holds 20 entries, so a twenty-first child throws.
        TotalCount = 0
        Dim XMLfun(19) As String
        xmlNodeFunSet = xmlDoc.SelectSingleNode("//PLCString")
        If Not xmlNodeFunSet Is Nothing Then
            For Each PLCfun As System.Xml.XmlNode In xmlNodeFunSet.ChildNodes
                XMLfun(TotalCount) = PLCfun.Attributes("Value").Value
                TotalCount = TotalCount + 1
            Next
        End If
        ' The labels are assigned only when PLCString exists.
        If xmlNodeFunSet Is Nothing Then Exit Sub

        ' With fewer than twenty children, the remaining labels become Nothing. SaveFile later
        ' writes those as empty strings.
        Config_string.函数1显示字符串 = XMLfun(0)
        Config_string.函数2显示字符串 = XMLfun(1)
        Config_string.函数3显示字符串 = XMLfun(2)
        Config_string.函数4显示字符串 = XMLfun(3)
        Config_string.函数5显示字符串 = XMLfun(4)
        Config_string.函数6显示字符串 = XMLfun(5)
        Config_string.函数7显示字符串 = XMLfun(6)
        Config_string.函数8显示字符串 = XMLfun(7)
        Config_string.函数9显示字符串 = XMLfun(8)
        Config_string.函数10显示字符串 = XMLfun(9)
        Config_string.函数11显示字符串 = XMLfun(10)
        Config_string.函数12显示字符串 = XMLfun(11)
        Config_string.函数13显示字符串 = XMLfun(12)
        Config_string.函数14显示字符串 = XMLfun(13)
        Config_string.函数15显示字符串 = XMLfun(14)
        Config_string.函数16显示字符串 = XMLfun(15)
        Config_string.函数17显示字符串 = XMLfun(16)
        Config_string.函数18显示字符串 = XMLfun(17)
        Config_string.函数19显示字符串 = XMLfun(18)
        Config_string.函数20显示字符串 = XMLfun(19)

    End Sub
End Class
