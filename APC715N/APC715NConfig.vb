''' <summary>One register of a settings block.</summary>
Public Class APC715NConfig
    Public Property Address As UShort '地址
    Public Property InitValue As UShort '默认值
    ''' <summary>The value last read from the controller.</summary>
    Public Property ModValue As UShort '修改后的值
    ''' <summary>The value the pages edit and WriteConfig sends.</summary>
    Public Property IndataValue As UShort '回写之后的值
End Class
