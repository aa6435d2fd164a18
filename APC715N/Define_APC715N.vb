' Define_APC715N is a module that holds the label structure and its single shared instance for
' this controller, which APC715N clears and SaveFile writes to the file. Because module members
' have project-wide scope, every page and file routine uses the same Config_string. Its fields
' follow a fixed order: the first 49 are the CustomString entries in file order, the twenty
' function labels go to PLCString, and the PLC_Custom fields belong to no file section.
Option Explicit On

Partial Public Module Define_APC715N


    ''' <summary>自定义配置选项大小</summary>
    Public Const Users_Config_Num As Integer = 16
    Public Const PanelUp_Config_Num As Integer = 4
    ''' <summary>
    ''' Because this is a value type, copying Config_string into a local variable gives an
    ''' independent copy. Changes take effect only when they are assigned through the module field,
    ''' as APC715N does. A new instance has every field set to Nothing.
    ''' </summary>
    Public Structure Sturct_Config_String
        ''' <summary>控制器描述1</summary>
        Public 控制器描述1 As String
        ''' <summary>可编程传感器1字符串</summary>
        Public 传感器1字符串 As String
        ''' <summary>可编程传感器2字符串</summary>
        Public 传感器2字符串 As String
        ''' <summary>可编程传感器3字符串</summary>
        Public 传感器3字符串 As String
        ''' <summary>可编程传感器4字符串</summary>
        Public 传感器4字符串 As String
        ''' <summary>可编程传感器5字符串</summary>
        Public 传感器5字符串 As String
        ''' <summary>可编程传感器6字符串</summary>
        Public 传感器6字符串 As String
        ''' <summary>可编程传感器7字符串</summary>
        Public 传感器7字符串 As String
        ''' <summary>可编程传感器8字符串</summary>
        Public 传感器8字符串 As String
        ''' <summary>可编程传感器9字符串</summary>
        Public 传感器9字符串 As String
        ''' <summary>可编程传感器10字符串</summary>
        Public 传感器10字符串 As String
        ''' <summary>开关量输入口1显示字符串</summary>
        Public 开关量输入口1显示字符串 As String
        ''' <summary>开关量输入口2显示字符串</summary>
        Public 开关量输入口2显示字符串 As String
        ''' <summary>开关量输入口3显示字符串</summary>
        Public 开关量输入口3显示字符串 As String
        ''' <summary>开关量输入口4显示字符串</summary>
        Public 开关量输入口4显示字符串 As String
        ''' <summary>开关量输入口5显示字符串</summary>
        Public 开关量输入口5显示字符串 As String
        ''' <summary>开关量输入口6显示字符串</summary>
        Public 开关量输入口6显示字符串 As String
        ''' <summary>开关量输入口7显示字符串</summary>
        Public 开关量输入口7显示字符串 As String
        ''' <summary>开关量输入口8显示字符串</summary>
        Public 开关量输入口8显示字符串 As String
        ''' <summary>开关量输入口9显示字符串</summary>
        Public 开关量输入口9显示字符串 As String

        ''' <summary>扩展输入口1显示字符串</summary>
        Public 扩展输入口1显示字符串 As String
        ''' <summary>扩展输入口2显示字符串</summary>
        Public 扩展输入口2显示字符串 As String
        ''' <summary>扩展输入口3显示字符串</summary>
        Public 扩展输入口3显示字符串 As String
        ''' <summary>扩展输入口4显示字符串</summary>
        Public 扩展输入口4显示字符串 As String
        ''' <summary>扩展输入口5显示字符串</summary>
        Public 扩展输入口5显示字符串 As String
        ''' <summary>扩展输入口6显示字符串</summary>
        Public 扩展输入口6显示字符串 As String
        ''' <summary>扩展输入口7显示字符串</summary>
        Public 扩展输入口7显示字符串 As String
        ''' <summary>扩展输入口8显示字符串</summary>
        Public 扩展输入口8显示字符串 As String
        ''' <summary>扩展输入口9显示字符串</summary>
        Public 扩展输入口9显示字符串 As String
        ''' <summary>扩展输入口10显示字符串</summary>
        Public 扩展输入口10显示字符串 As String
        ''' <summary>扩展输入口11显示字符串</summary>
        Public 扩展输入口11显示字符串 As String
        ''' <summary>扩展输入口12显示字符串</summary>
        Public 扩展输入口12显示字符串 As String
        ''' <summary>扩展输入口13显示字符串</summary>
        Public 扩展输入口13显示字符串 As String
        ''' <summary>扩展输入口14显示字符串</summary>
        Public 扩展输入口14显示字符串 As String
        ''' <summary>扩展输入口15显示字符串</summary>
        Public 扩展输入口15显示字符串 As String
        ''' <summary>扩展输入口16显示字符串</summary>
        Public 扩展输入口16显示字符串 As String

        ''' <summary>维护1标签</summary>
        Public 维护1标签 As String
        ''' <summary>维护2标签</summary>
        Public 维护2标签 As String
        ''' <summary>维护3标签</summary>
        Public 维护3标签 As String
        ''' <summary>维护4标签</summary>
        Public 维护4标签 As String
        ''' <summary>维护5标签</summary>
        Public 维护5标签 As String


        ''' <summary>可编程传感器1字符串</summary>
        Public AIN8传感器1字符串 As String
        ''' <summary>可编程传感器2字符串</summary>
        Public AIN8传感器2字符串 As String
        ''' <summary>可编程传感器3字符串</summary>
        Public AIN8传感器3字符串 As String
        ''' <summary>可编程传感器4字符串</summary>
        Public AIN8传感器4字符串 As String
        ''' <summary>可编程传感器5字符串</summary>
        Public AIN8传感器5字符串 As String
        ''' <summary>可编程传感器6字符串</summary>
        Public AIN8传感器6字符串 As String
        ''' <summary>可编程传感器7字符串</summary>
        Public AIN8传感器7字符串 As String
        ''' <summary>可编程传感器8字符串</summary>
        Public AIN8传感器8字符串 As String


        ''' <summary>函数1显示字符串</summary>
        Public 函数1显示字符串 As String
        ''' <summary>函数2显示字符串</summary>
        Public 函数2显示字符串 As String
        ''' <summary>函数3显示字符串</summary>
        Public 函数3显示字符串 As String
        ''' <summary>函数4显示字符串</summary>
        Public 函数4显示字符串 As String
        ''' <summary>函数5显示字符串</summary>
        Public 函数5显示字符串 As String
        ''' <summary>函数6显示字符串</summary>
        Public 函数6显示字符串 As String
        ''' <summary>函数7显示字符串</summary>
        Public 函数7显示字符串 As String
        ''' <summary>函数8显示字符串</summary>
        Public 函数8显示字符串 As String
        ''' <summary>函数9显示字符串</summary>
        Public 函数9显示字符串 As String
        ''' <summary>函数10显示字符串</summary>
        Public 函数10显示字符串 As String
        ''' <summary>函数11显示字符串</summary>
        Public 函数11显示字符串 As String
        ''' <summary>函数12显示字符串</summary>
        Public 函数12显示字符串 As String
        ''' <summary>函数13显示字符串</summary>
        Public 函数13显示字符串 As String
        ''' <summary>函数14显示字符串</summary>
        Public 函数14显示字符串 As String
        ''' <summary>函数15显示字符串</summary>
        Public 函数15显示字符串 As String
        ''' <summary>函数16显示字符串</summary>
        Public 函数16显示字符串 As String

        ''' <summary>函数17显示字符串</summary>
        Public 函数17显示字符串 As String
        ''' <summary>函数18显示字符串</summary>
        Public 函数18显示字符串 As String
        ''' <summary>函数19显示字符串</summary>
        Public 函数19显示字符串 As String
        ''' <summary>函数20显示字符串</summary>
        Public 函数20显示字符串 As String

        ''' <summary>
        ''' No file section stores PLC_Custom1 to PLC_Custom40. They hold whatever was last assigned
        ''' since the last clear.
        ''' </summary>
        Public PLC_Custom1 As String
        Public PLC_Custom2 As String
        Public PLC_Custom3 As String
        Public PLC_Custom4 As String
        Public PLC_Custom5 As String
        Public PLC_Custom6 As String
        Public PLC_Custom7 As String
        Public PLC_Custom8 As String
        Public PLC_Custom9 As String
        Public PLC_Custom10 As String
        Public PLC_Custom11 As String
        Public PLC_Custom12 As String
        Public PLC_Custom13 As String
        Public PLC_Custom14 As String
        Public PLC_Custom15 As String
        Public PLC_Custom16 As String
        Public PLC_Custom17 As String
        Public PLC_Custom18 As String
        Public PLC_Custom19 As String
        Public PLC_Custom20 As String
        Public PLC_Custom21 As String
        Public PLC_Custom22 As String
        Public PLC_Custom23 As String
        Public PLC_Custom24 As String
        Public PLC_Custom25 As String
        Public PLC_Custom26 As String
        Public PLC_Custom27 As String
        Public PLC_Custom28 As String
        Public PLC_Custom29 As String
        Public PLC_Custom30 As String
        Public PLC_Custom31 As String
        Public PLC_Custom32 As String
        Public PLC_Custom33 As String
        Public PLC_Custom34 As String
        Public PLC_Custom35 As String
        Public PLC_Custom36 As String
        Public PLC_Custom37 As String
        Public PLC_Custom38 As String
        Public PLC_Custom39 As String
        Public PLC_Custom40 As String
    End Structure
    ''' <summary>
    ''' 是否可对发动机进行控制
    ''' </summary>
    Public EnableControl_EngineSet As Boolean

    ''' <summary>
    ''' This single shared instance holds every label. Its fields are Nothing until
    ''' Clear_Config_String or a load assigns them.
    ''' </summary>
    Public Config_string As Sturct_Config_String
End Module
