' Holds the process-wide state shared by the APC1700 screens: connection and write flags, the
' seven parameter-block objects, real-time and switch buffers, unit choices, curve and event
' storage, and the enums and structures they use. The BigConfig_ fields are Nothing until
' SetInitvalue in InitValue_APC1700 builds each one from its default array. Because everything is
' a module-level Public member, any form can read or change it, so the order in which forms assign
' these values determines what the others see.
Imports System
Imports System.Windows.Forms

Module Define_APC1700
    Public CancelFlag As Boolean = False     '是否响应鼠标右键
    ''' <summary>The main window's progress bar, DALDARA.Common.ProgressBar.</summary>
    Public ReadOnly Property ProgressBar As ToolStripProgressBar    '进度条
        Get
            ' The getter runs on every access, so it always returns whatever
            ' DALDARA.Common.ProgressBar holds at that moment instead of a cached copy.
            Return DALDARA.Common.ProgressBar
        End Get
    End Property
    Public ContrConfig As APC1700Controller           '控制器实体类
    ''' <summary>
    ''' SetInitvalue builds these blocks with word counts of 30, 95, 39, 375, 75, 86 and 215 in that
    ''' order, each matching its default array's length.
    ''' </summary>
    Public BigConfig_1000 As APC1700RWConfig
    Public BigConfig_1100 As APC1700RWConfig
    Public BigConfig_1200 As APC1700RWConfig
    Public BigConfig_1300 As APC1700RWConfig
    Public BigConfig_1700 As APC1700RWConfig
    Public BigConfig_1900 As APC1700RWConfig
    Public BigConfig_2300 As APC1700RWConfig
    Public JZFFFFEnable As Boolean = False
    Public ContrMonitor As APC1700Controller
    Public Tmr_Rxd_Flag As Boolean
    Public RealTimeData(167) As UShort '实时数据 168个
    ''' <summary>
    ''' VB array bounds are inclusive, so an upper bound of 46 gives 47 slots, indexed 0 to 46.
    ''' </summary>
    Public BitData(46) As UShort '开关量
    Public NodeTag As NodeTagInfo '标记方便控制器类中的读写
    Public YzCode, CRCL, CRCH As Byte  '从机起始地址
    ''' <summary>
    ''' Declared without bounds, so this stays Nothing until it is assigned or ReDim'd, and indexing
    ''' it before then throws.
    ''' </summary>
    Public InData() As UShort   '从机输入、输出线圈
    Public WorkNum As Byte
    Public Curve_Type As Byte
    Public Curve_Sensor As Byte
    Public Curve_Mpa As Boolean
    Public Curve_Caption As String
    Public Curve_CommBox As ComboBox
    Public DisCurve As Curve   '曲线点阵类
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa    '	压力单位
    Public FlowUnit As Integer      '上位机显示流量单位
    Public ConfigFlowUnit As Integer    '	流量单位
    Public Curve_4_20 As Boolean
    Public Config_string As _Config_string
    Public Monitor_string As _Monitor_string
    Public NewFontVer As UShort = 0
    Public WriteModemFlag As Boolean
    ''' <summary>
    ''' Hex 2710 is 10000 decimal.
    ''' </summary>
    Public Const EventAddr As UInteger = &H2710  '事件ADDR
    Public Const EventCount As UShort = 398
    ''' <summary>
    ''' EventRecord, JZSJData and JZDataBuf are also unsized, so they are Nothing until they are
    ''' assigned.
    ''' </summary>
    Public EventRecord() As _EventRecord    '事件
    Public JZSJData() As UShort
    Public JZDataBuf() As UShort
    Public KeyName As String
    Public RemoteContorlFlag As Byte = 1
    Public ReadGOVModconfig As Boolean = False
    Public Click_OnLineUpdate As Boolean = False
    Public FirstConnect As Boolean
    Public ReadModdataCount As Integer
    Public IFWriteContrPassword As Boolean   '記錄是否對控制器密碼 進行操作
    Public ContrPassword As UShort = 318
    Public ModPassword As UShort

    ''' <summary>
    ''' These values are stored as a Byte, so each communication type is one of 0, 1 or 2.
    ''' </summary>
    Public Enum ComType As Byte
        USB = 0
        Com = 1
        TCP_IP = 2
    End Enum

    Public Structure ContrInfo
        Const APC715 As String = "APC715"
        Const APC716 As String = "APC716"
        Const APC615 As String = "APC615"
        Private Cname As String
    End Structure

    ''' <summary>
    ''' Points is Nothing until an array is assigned, so code that reads DisCurve.Points must not
    ''' assume any points exist.
    ''' </summary>
    Public Structure Curve
        Public Points() As Point
    End Structure

    ''' <summary>
    ''' Each name is given an explicit value from 0 to 7, so reordering the members does not change
    ''' the stored numbers.
    ''' </summary>
    Public Enum CurveType As Integer
        温度曲线 = 0
        油压曲线 = 1
        液位曲线 = 2
        流量曲线_常规 = 3
        MPa曲线 = 4
        水压曲线 = 5
        流量曲线_出水压力 = 6
        震动曲线 = 7
    End Enum

    Public Enum LanguageType As Byte
        简体中文 = 0
        英文 = 1
        繁体中文 = 2
        其它 = 3
    End Enum

    Public Structure NodeTagInfo
        Public frmName As String
        Public frmInfo As String
        Public configName As String
    End Structure

    ''' <summary>
    ''' PressureUnit starts as kPa, which is value 0.
    ''' </summary>
    Public Enum Pressure_Unit As Byte '压力单位
        kPa = 0
        bar = 1
        psi = 2
        MPa = 3
    End Enum

    ''' <summary>
    ''' Every field is a String, so each event is kept as display text rather than as a parsed date
    ''' or number.
    ''' </summary>
    Public Structure _EventRecord
        Public EventType As String
        Public EventItem As String
        Public EventDate As String
        Public EventTime As String
        Public EventVal As String
    End Structure

    ''' <summary>
    ''' SetInitvalue clears every field here to an empty string, except sensor 4, which it sets to a
    ''' run of spaces.
    ''' </summary>
    Public Structure _Config_string
        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
        Public 传感器3字符串 As String
        Public 传感器4字符串 As String
        Public 传感器5字符串 As String
        Public 开关量输入口1显示字符串 As String
        Public 开关量输入口2显示字符串 As String
        Public 开关量输入口3显示字符串 As String
        Public 开关量输入口4显示字符串 As String
        Public 开关量输入口5显示字符串 As String
        Public 维护5标签 As String
        Public 维护6标签 As String
        Public 维护7标签 As String
        Public 维护8标签 As String
        Public 维护9标签 As String
        Public 维护10标签 As String
    End Structure
    ''' <summary>
    ''' Has the same field list as _Config_string, but SetInitvalue does not reset Monitor_string.
    ''' </summary>
    Public Structure _Monitor_string
        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
        Public 传感器3字符串 As String
        Public 传感器4字符串 As String
        Public 传感器5字符串 As String
        Public 开关量输入口1显示字符串 As String
        Public 开关量输入口2显示字符串 As String
        Public 开关量输入口3显示字符串 As String
        Public 开关量输入口4显示字符串 As String
        Public 开关量输入口5显示字符串 As String
        Public 维护5标签 As String
        Public 维护6标签 As String
        Public 维护7标签 As String
        Public 维护8标签 As String
        Public 维护9标签 As String
        Public 维护10标签 As String
    End Structure


    ''' <summary>
    ''' Reserve is the only per-instance field. All other state is either Shared or a constant, so
    ''' it is global no matter which ZK value is used.
    ''' </summary>
    Public Structure ZK
        Public Reserve As Integer
        Const Chinese_Addr As ULong = 134465536
        Const Other_Addr As ULong = 134477824
        Const MainotherString_Addr As ULong = 134443008
        Const ChineseUcode_Addr As ULong = 20000     '中文字库索引 
        Const ChineseUcodeWrite_Addr As ULong = 134463488 '小文字
        Const FixCount_Addr As ULong = 15000
        ''' <summary>
        ''' Only ByteNum starts as an empty string; the other Shared String fields start as Nothing.
        ''' </summary>
        Public Shared ByteNum As String = ""
        Public Shared WStrWordUcodeFlag As Boolean
        Public Shared WriteChinese As Boolean
        Public Shared WriteOther As Boolean
        Public Shared WritingLang As Boolean
        Public Shared WritingZK As Boolean
        Public Shared WriteChineseFail As Boolean
        Public Shared LanguagePath As String
        Public Shared LanguageNameStr As String
        Public Shared Restore_ZK As Boolean  '下载开关量等字符串
        Public Shared ReWriteZK As Boolean
        Public Shared Restore_BZZK As Boolean
        ''' <summary>
        ''' This is the only Shared flag that starts True; the other Boolean fields start False.
        ''' </summary>
        Public Shared WriteZiKuFlag As Boolean = True
        Public Shared NewZK_Num As Integer
        Public Shared NewZk_MaxNum As Integer
        Public Shared NewZK_Str As String
        Public Shared NewZK_Unicode As String
        Public Shared FixZK_Num As Integer
        Public Shared FixZk_Str As String
        Public Shared StrWord As String
        Public Shared StrWordUcode As String
        Public Shared OtherStrWordUcode As String
        Public Shared OtherStrWord As String
        Public Shared OtherStrAscUcode As String
        Public Shared OtherStrAsc As String
        Public Shared LabelStrWord As String
        Public Shared LabelStrWordUcode As String
        Public Shared MenuString As String
        Public Shared StrDefaultNum As UShort
        Public Shared ZK_Num_FixedHZ As Integer              '字库汉字总数
        Public Shared ZK_Num_CountHZ As Integer
        Public Shared ZK_Num_HZ As Integer
        Public Shared ZK_Num_OHZ As Integer '字库其它汉字总数
        Public Shared ZK_Num_OASC As Integer '字库英文字符总数
        Public Shared ZK_Num_Label As Integer '标签的总数
        Public Shared LangString_WriteZk As Boolean
    End Structure

End Module
