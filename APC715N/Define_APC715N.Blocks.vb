' Declares the project-wide shared state for the APC715N tool: the controller and numbered table
' configuration objects, receive and real-time buffers, curve and unit settings, event-record
' constants, font-library (ZK) state, and the enums and structures that describe them. Because
' these are members of a module, any code in the project can reach them without qualification, so
' each value is one process-wide copy shared by every reader and writer. Arrays declared without a
' size and all object references start as Nothing until assigned.
Imports APC.CAN
Imports APC.CAN.Analysis
Partial Module Define_APC715N
    ''' <summary>
    ''' ContrConfig and ContrMonitor are separate references of the same controller type, so
    ''' configuration and monitoring can hold different instances; neither is created here.
    ''' </summary>
    Public ContrConfig As APC715NController     '显示
    ''' <summary>
    ''' One read/write configuration reference per numbered table, fourteen in all from 1000 to
    ''' 7000; none is instantiated here, so each stays Nothing until assigned.
    ''' </summary>
    Public BigConfig_1000 As APC715NRWConfig        '表1000
    Public BigConfig_1100 As APC715NRWConfig
    Public BigConfig_1200 As APC715NRWConfig
    Public BigConfig_1300 As APC715NRWConfig
    Public BigConfig_1400 As APC715NRWConfig
    Public BigConfig_2000 As APC715NRWConfig
    Public BigConfig_2200 As APC715NRWConfig        '表2200
    Public BigConfig_2400 As APC715NRWConfig        '表2400
    Public BigConfig_2500 As APC715NRWConfig        '表2500
    Public BigConfig_2600 As APC715NRWConfig        '表2600    
    Public BigConfig_2800 As APC715NRWConfig
    Public BigConfig_5000 As APC715NRWConfig
    Public BigConfig_6000 As APC715NRWConfig
    Public BigConfig_7000 As APC715NRWConfig

    Public ContrMonitor As APC715NController    '监控
    Public Tmr_Rxd_Flag As Boolean      '定时器接收标记存储
    Public CancelFlag As Boolean = False   '通讯取消
    ''' <summary>
    ''' An upper bound of 246 gives 247 UInt16 slots, indexes 0 through 246, allocated when the
    ''' module initializes.
    ''' </summary>
    Public RealTimeData(246) As UInt16 '实时数据缓存    

    ''' <summary>
    ''' The upper bound 46 gives 47 slots, indexes 0 through 46.
    ''' </summary>
    Public BitData(46) As UInt16      '每一个bit位存储 
    Public NodeTag As NodeTagInfo                                '窗体节点信息
    Public YzCode As Byte                                    '效验码(用于档位功能)
    ''' <summary>
    ''' Both CRCL and CRCH are Byte because the single As clause applies to every name in the
    ''' declaration.
    ''' </summary>
    Public CRCL, CRCH As Byte                                '校验低高位
    ''' <summary>
    ''' No size is given, so this array is Nothing until a ReDim or assignment gives it storage;
    ''' EventRecord, JZSJData and JZDataBuf behave the same way.
    ''' </summary>
    Public InData() As UInt16                                '接收缓存数组
    Public WorkNum As Byte                                   '电站个数
    ''' <summary>
    ''' Holds a CurveType value as a Byte although CurveType is based on Integer, so storing an enum
    ''' member needs a narrowing conversion; the declared members span 0 to 8.
    ''' </summary>
    Public Curve_Type As Byte                                '曲线类型
    Public Curve_Sensor As Byte                              '绘制曲线传感器
    Public Curve_Mpa As Boolean                              '曲线bar->MPa 转换
    Public Curve_Caption As String                           '曲线标题
    Public Curve_CommBox As ComboBox                         '温度曲线类型下拉框
    ''' <summary>
    ''' Curve is a structure, so assigning DisCurve copies the value, but the Points array inside is
    ''' shared by reference between the copies.
    ''' </summary>
    Public DisCurve As Curve                             '曲线绘制对象
    ''' <summary>
    ''' By declaration order the enum gives kPa = 0, bar = 1, psi = 2 and MPa = 3.
    ''' </summary>
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa '显示页面页面参数(0:Kpa--die1,1:bar--die10,2:Psi--die6)
    Public FlowUnit As Integer
    Public ConfigFlowUnit As Integer
    Public Monitor_string As _Monitor_string
    ''' <summary>
    ''' &amp;H14 is 20 in decimal.
    ''' </summary>
    Public NewFontVer As UInt16 = &H14
    ''' <summary>
    ''' This is a separate variable from ZK.WStrWordUcodeFlag; an unqualified reference inside this
    ''' module reaches this one, not the structure's shared field.
    ''' </summary>
    Public WStrWordUcodeFlag As Boolean
    '事件记录
    Public Const EventAddr As UInt32 = &H2710UI    '事件记录起始地址      
    Public Const EventCount As UInt16 = &H18US    '事件记录条数
    Public EventRecord() As _EventRecord  '事件记录结构

    Public JZSJData() As UInt16
    Public JZDataBuf() As UInt16
    Public KeyName As String
    Public RemoteContorlFlag As Byte = 1   '是否能远程操作(远程控制时不能修改控制器配置参数 1：可操作  0：禁止操作)
    Public ReadGOVModconfig As Boolean = False   '是否读取GOVconfig中的参数(点击读取监控时标记已读取过)
    Public Click_OnLineUpdate As Boolean = False '监控窗体---联机升级
    Public FirstConnect As Boolean '首次连接
    Public ReadModdataCount As Integer  '串口读取计数
    Public IFWriteContrPassword As Boolean  '写配置时是否写密码
    Public ContrPassword As UInt16 = 318      '配置密码
    Public ModPassword As UInt16               '硬件内部密码
    ''' <summary>
    ''' Contains the 33 lowercase Cyrillic letters, including ё, followed by the 33 uppercase ones.
    ''' </summary>
    Public Russian_Str As String = "абвгдеёжзийклмнопрстуфхцчшщъыьэюяАБВГДЕЁЖЗИЙКЛМНОПРСТУФХЦЧШЩЪЫЬЭЮЯ"

    ''' <summary>
    ''' Every member except Reserve is Shared or Const, so the structure works as a grouping of
    ''' global font-library state: one copy exists no matter how many ZK values are created.
    ''' </summary>
    Public Structure ZK
        Public Shared MenuString As String '菜单-动态跳转显示 
        Public Shared StrWord As String    '单个汉字字库
        Public Shared StrWordUcode As String    '单个汉字字库
        Public Shared OtherStrWordUcode As String    '单个英文字库
        Public Shared OtherStrWord As String    '单个汉字Oth 字库
        Public Shared OtherStrAscUcode As String    ''OtherStrAsc'
        Public Shared OtherStrAsc As String    ''OtherStrAsc'
        Public Shared LabelStrWord As String    '单个汉字
        Public Shared LabelStrWordUcode As String    '单个汉字
        Public Shared StrDefaultNum As UInt16 '默认显示汉字
        Public Shared ZK_Num_FixedHZ As Integer
        Public Shared ZK_Num_CountHZ As Integer
        Public Shared ZK_Num_HZ As Integer
        Public Shared ZK_Num_OHZ As Integer
        Public Shared ZK_Num_OASC As Integer
        Public Shared ZK_Num_Label As Integer
        ''' <summary>
        ''' The &amp; suffix makes these literals Long, which are widened to ULong; the sums below
        ''' evaluate to &amp;H8037000 and &amp;H803C000.
        ''' </summary>
        Public Const Chinese_Addr As ULong = &H803C800& '汉字字库基地址
        Public Const Other_Addr As ULong = &H803F800& '英文字库基地址
        Public Const MainotherString_Addr As ULong = &H8000000 + &H37000 '菜单 单个其他字符串基地址
        Public Const ChineseUcode_Addr As ULong = &H4E20 '汉字字库基地址 Ucode
        Public Const ChineseUcodeWrite_Addr As ULong = &H8000000 + &H3C000 '汉字字库基地址 单个汉字写入地址
        ''' <summary>
        ''' &amp;H3714 is 14100 in decimal.
        ''' </summary>
        Public Const FixCount_Addr As ULong = &H3714 '汉字，语言头文件记录数

        Public Shared ByteNum As String = ""
        Public Shared WriteZiKuFlag As Boolean = True
        ''' <summary>
        ''' A separate shared field from the module-level WStrWordUcodeFlag; code must qualify it as
        ''' ZK.WStrWordUcodeFlag to reach this one.
        ''' </summary>
        Public Shared WStrWordUcodeFlag As Boolean
        Public Shared WriteChinese As Boolean
        Public Shared WriteOther As Boolean
        Public Shared WritingLang As Boolean
        Public Shared WritingZK As Boolean
        Public Shared WriteChineseFail As Boolean
        Public Shared LanguagePath As String
        Public Shared LanguageNameStr As String
        ''' <summary>
        ''' Reserve is the structure's only instance field, and Visual Basic requires a structure to
        ''' declare at least one instance field or event, so removing it stops the code from
        ''' compiling.
        ''' </summary>
        Public Reserve As Integer        '保留字节（4字节）
        Public Shared Restore_ZK As Boolean   '备字库空间不足，还原，恢复原字库地址
        Public Shared ReWriteZK As Boolean   '备字库空间不足，还原，恢复原字库地址
        Public Shared Restore_BZZK As Boolean   '恢复字库
        Public Shared NewZK_Num As Integer   '文件字库记录数 - 汉字和英文
        Public Shared NewZk_MaxNum As Integer   '文件字库记录最大数最大数 - 汉字和英文
        Public Shared NewZK_Str As String    '文件字库 - 汉字和英文信息
        Public Shared NewZK_Unicode As String    '文件字库 - 汉字和英文编码
        Public Shared FixZK_Num As Integer   '最新字库-列表头文件保存记录数 - 汉字和英文
        Public Shared FixZk_Str As String    '最新字库 - 汉字和英文字符串
        Public Shared LangString_WriteZk As Boolean '其它语言写单个汉字
    End Structure
    '曲线类型
    Public Enum CurveType As Integer
        温度曲线
        油压曲线
        液位曲线
        流量曲线_常规
        ''' <summary>
        ''' Members count from 0, so MPa曲线 is 4 and the last member, 水质曲线, is 8.
        ''' </summary>
        MPa曲线
        水压曲线
        流量曲线_出水压力
        震动曲线
        水质曲线
    End Enum
    '通讯类型
    Public Enum ComType As Byte
        ''' <summary>
        ''' USB = 0, Com = 1 and TCP_IP = 2 by declaration order, stored as Byte.
        ''' </summary>
        USB
        Com
        TCP_IP
    End Enum
    Public Structure ContrInfo
        '控制器信息--定义
        Public Const APC715 As String = "APC715"
        Public Const APC716 As String = "APC716"
        Public Const APC615 As String = "APC615"
        ''' <summary>
        ''' Its constants are shared, so Cname is the only instance member and satisfies the same
        ''' rule that a structure needs one.
        ''' </summary>
        Private Cname As String
    End Structure
    Public Enum Pressure_Unit As Byte
        kPa
        bar
        psi
        MPa
    End Enum
    Public Enum LanguageType As Byte
        简体中文
        英文
        繁体中文
        其它
    End Enum
    '曲线类型
    Public Structure Curve
        ''' <summary>
        ''' The array is Nothing until allocated, so code must check or size it before reading
        ''' points.
        ''' </summary>
        Public Points() As Point
    End Structure
    '保存节点的信息
    Public Structure NodeTagInfo
        '存储节点对应窗体的名称
        Public frmName As String
        '存储节点对应窗体的参数1
        Public frmInfo As String
        '存储节点对应窗体的配置文件，为了对应报表出现，实时查询
        Public configName As String
    End Structure
    ''' <summary>
    ''' Every field is a String, so dates, times, codes and values are kept as text rather than
    ''' parsed numbers.
    ''' </summary>
    Public Structure _EventRecord
        Public EventType As String   '事件类型
        Public EventItem As String   '事件项目
        Public EventDate As String   '事件日期
        Public EventTime As String   '事件时间
        Public EventSPN As String   '事件SPN
        Public EventFMI As String   '事件FMI
        Public EventVal As String   '事件数值
    End Structure
    ''' <summary>
    ''' Holds the same 49 label fields as Sturct_Config_String in the same order, without the function and
    ''' PLC_Custom entries.
    ''' </summary>
    Public Structure _Monitor_string
        Public 控制器描述1 As String
        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
        Public 传感器3字符串 As String
        Public 传感器4字符串 As String
        Public 传感器5字符串 As String
        Public 传感器6字符串 As String
        Public 传感器7字符串 As String
        Public 传感器8字符串 As String
        Public 传感器9字符串 As String
        Public 传感器10字符串 As String
        Public 开关量输入口1显示字符串 As String
        Public 开关量输入口2显示字符串 As String
        Public 开关量输入口3显示字符串 As String
        Public 开关量输入口4显示字符串 As String
        Public 开关量输入口5显示字符串 As String
        Public 开关量输入口6显示字符串 As String
        Public 开关量输入口7显示字符串 As String
        Public 开关量输入口8显示字符串 As String
        Public 开关量输入口9显示字符串 As String
        Public 扩展输入口1显示字符串 As String
        Public 扩展输入口2显示字符串 As String
        Public 扩展输入口3显示字符串 As String
        Public 扩展输入口4显示字符串 As String
        Public 扩展输入口5显示字符串 As String
        Public 扩展输入口6显示字符串 As String
        Public 扩展输入口7显示字符串 As String
        Public 扩展输入口8显示字符串 As String
        Public 扩展输入口9显示字符串 As String
        Public 扩展输入口10显示字符串 As String
        Public 扩展输入口11显示字符串 As String
        Public 扩展输入口12显示字符串 As String
        Public 扩展输入口13显示字符串 As String
        Public 扩展输入口14显示字符串 As String
        Public 扩展输入口15显示字符串 As String
        Public 扩展输入口16显示字符串 As String
        Public 维护1标签 As String
        Public 维护2标签 As String
        Public 维护3标签 As String
        Public 维护4标签 As String
        Public 维护5标签 As String
        ''' <summary>
        ''' The eight AIN8 sensor labels come last, after the five maintenance labels, for a total
        ''' of 49 fields.
        ''' </summary>
        Public AIN8传感器1字符串 As String
        Public AIN8传感器2字符串 As String
        Public AIN8传感器3字符串 As String
        Public AIN8传感器4字符串 As String
        Public AIN8传感器5字符串 As String
        Public AIN8传感器6字符串 As String
        Public AIN8传感器7字符串 As String
        Public AIN8传感器8字符串 As String
    End Structure
End Module
