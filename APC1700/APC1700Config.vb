Public Class APC1700Config
    Public Property Name As String 'NodeText
    Public Property Address As UShort '地址
    Public Property InitValue As UShort '默认值
    Public Property ModValue As UShort '修改后的值
    ''' <summary>
    ''' SaveConfigs writes this read-back value, not ModValue.
    ''' </summary>
    Public Property IndataValue As UShort '回写之后的值
End Class
