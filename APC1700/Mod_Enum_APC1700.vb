''' <summary>
''' The APC1700 register map: where each settings block starts, where the monitoring data and the
''' calibration data start, and the places within them that the program names. Each block starts
''' at the number in its name (Config_1000 at 1000 and so on); a setting's register is the block
''' start plus its place in the block, as on the APC715N.
''' </summary>
Module Mod_Enum_APC1700
    Public Addr_Config_Timer As UShort = 1000
    Public Addr_Config_Engine As UShort = 1100
    Public Addr_Config_Module As UShort = 1200
    Public Addr_Config_Sensor As UShort = 1300
    Public Addr_Config_Input As UShort = 1700
    Public Addr_Config_Output As UShort = 1900
    Public Addr_Config_Maintain As UShort = 2300
    ''' <summary>Registers 0 to 46 are the bit data; the monitoring data (RealTimeData) follow.</summary>
    Public JianKongAddr As UShort = 47
    Public CompanyJZAddr As UShort = 9000

    ''' <summary>
    ''' Places in Config_1300. The five flexible sensors take 50 registers each in the same order:
    ''' type, curve type, ..., the label at 35 to 44, then the display unit at 45.
    ''' </summary>
    Public Enum Config_Sensor
        传感器1类型 = 0
        传感器1曲线类型 = 1
        传感器1显示单位 = 45
        传感器2类型 = 50
        传感器2曲线类型 = 51
        传感器2显示单位 = 95
        传感器3类型 = 100
        传感器3曲线类型 = 101
        传感器3显示单位 = 145
        传感器4类型 = 150
        传感器4曲线类型 = 151
        传感器4显示单位 = 195
        传感器5类型 = 200
        传感器5曲线类型 = 201
        传感器5显示单位 = 245
    End Enum

    ''' <summary>Places in Config_1700: five inputs of 15 registers, the function first, the label at 5 to 14.</summary>
    Public Enum Config_Input
        开关量输入口1设置 = 0
        开关量输入口2设置 = 15
        开关量输入口3设置 = 30
        开关量输入口4设置 = 45
        开关量输入口5设置 = 60
    End Enum

    ''' <summary>Places in Config_1900: each output is an active-type register followed by its function.</summary>
    Public Enum Config_Output
        开关量输出口1设置 = 1
        开关量输出口2设置 = 3
        开关量输出口3设置 = 5
        开关量输出口4设置 = 7
    End Enum

    ''' <summary>
    ''' Places in RealTimeData (register JianKongAddr + place). The fixed readings end at 146 (pipe
    ''' pressure); the flexible sensors follow as resistance/value pairs.
    ''' </summary>
    Public Enum JianKong
        传感器1电阻 = 147
        传感器1数值
        传感器2电阻
        传感器2数值
        传感器3电阻
        传感器3数值
        传感器4电阻
        传感器4数值
        传感器5电阻
        传感器5数值
    End Enum

    ''' <summary>Bits of BitData(35): the emergency stop at 0, input n at n.</summary>
    Public Enum JianKong35
        紧急输入口状态
        输入口1状态
        输入口2状态
        输入口3状态
        输入口4状态
        输入口5状态
    End Enum

    ''' <summary>Bits of BitData(37): the fuel and start relays at 0 and 1, output n at n + 1.</summary>
    Public Enum JianKong37
        燃油继电器输出状态
        起动继电器输出状态
        可编程输出口1状态
        可编程输出口2状态
        可编程输出口3状态
        可编程输出口4状态
    End Enum
End Module
