''' <summary>
''' Alarm record holding its name, a level byte and its current on/off state.
''' </summary>
Public Class APC1700Alarm
    Public Property AlarmName As String
    Public Property AlarmType As Byte '报警等级
    Public Property State As Boolean '当前状态
End Class
