''' <summary>
''' Texts of the PLC editor in the three PC languages: the custom-display data types, the
''' comparison operators and the names behind the bit masks of the time conditions.
''' </summary>
Public Module PLC_Define
    ''' <summary>Data shown by a custom display; the index is stored at byte 1 of its record.</summary>
    Public CustomDis_C() As String = {"计数器", "定时器", "仪表", "变量", "周期定时器", "通讯实时数据"}
    Public CustomDis_TW() As String = {"計數器", "定時器", "儀表", "變量", "周期定時器", "通訊實時數據"}
    Public CustomDis_E() As String = {"Counter", "Timer", "Instrument", "Variable", "Cycle Timer", "Comm. Data"}

    ''' <summary>Operator of a value condition by its ID; ID 5 stands between the two values.</summary>
    Public Str_Operator_C() As String = {">", ">=", "<", "<=", "=", "~"}

    Public Str_Week_C() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public Str_Week_TW() As String = {"星期日", "星期一", "星期二", "星期三", "星期四", "星期五", "星期六"}
    Public Str_Week_E() As String = {"Sun", "Mon", "Tue", "Wed", "Thu", "Fri", "Sat"}
    Public Str_WeekInMonth_C() As String = {"第1周", "第2周", "第3周", "第4周", "第5周"}
    Public Str_WeekInMonth_TW() As String = {"第1週", "第2週", "第3週", "第4週", "第5週"}
    Public Str_WeekInMonth_E() As String = {"Week 1", "Week 2", "Week 3", "Week 4", "Week 5"}
    Public Str_Month_C() As String = {"1月", "2月", "3月", "4月", "5月", "6月", "7月", "8月", "9月", "10月", "11月", "12月"}
    Public Str_Month_TW() As String = Str_Month_C
    Public Str_Month_E() As String = {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"}

    ''' <summary>Instruments a condition can compare; 2 to 4 are held in tenths.</summary>
    Public Str_Instrument_HGM9420N_C() As String = {"发动机转速", "发动机温度", "电池电压", "充电机电压", "发动机油压", "出水压力", "进水压力", "管网压力", "流量", "燃油液位"}
    Public Str_Instrument_HGM9420N_TW() As String = {"發動機轉速", "發動機溫度", "電池電壓", "充電機電壓", "發動機油壓", "出水壓力", "進水壓力", "管網壓力", "流量", "燃油液位"}
    Public Str_Instrument_HGM9420N_E() As String = {"Engine Speed", "Engine Temp.", "Battery Volt.", "Charger Volt.", "Oil Pressure", "Outlet Pressure", "Inlet Pressure", "Pipe Pressure", "Flow", "Fuel Level"}

    ''' <summary>Numbered names, built by InitPLCAlarmStr: days 1 to 31, buttons 1 to 20, comm data 1 to 80.</summary>
    Public Str_Day_C(), Str_Day_TW(), Str_Day_E() As String
    Public Str_Button_20_C(), Str_Button_20_TW(), Str_Button_20_E() As String
    Public Str_CommRT() As String

    ''' <summary>Builds the numbered name tables.</summary>
    Public Sub InitPLCAlarmStr()
        Str_Day_C = Numbered(31, "", "日")
        Str_Day_TW = Str_Day_C
        Str_Day_E = Numbered(31, "Day ", "")
        Str_Button_20_C = Numbered(20, "按钮", "")
        Str_Button_20_TW = Numbered(20, "按鈕", "")
        Str_Button_20_E = Numbered(20, "Button ", "")
        Str_CommRT = Numbered(80, "RT", "")
    End Sub

    Private Function Numbered(ByVal Count As Integer, ByVal Prefix As String, ByVal Suffix As String) As String()
        Return Enumerable.Range(1, Count).Select(Function(n) Prefix & n & Suffix).ToArray()
    End Function
End Module
