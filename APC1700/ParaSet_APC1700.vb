' Shares module-wide public state: one list plus six unsized shutdown and warning string arrays,
' each Nothing until assigned.
Partial Module ParaSet_APC1700
    '定義全局變量
    Public StrList As _ItemList

    '單位
    '單元
    '事件





    '輸入




    '加載模式





    Public ShutDown_C_real() As String
    Public ShutDown_TW_real() As String
    Public ShutDown_E_real() As String
    Public Warn_C_real() As String
    Public Warn_TW_real() As String
    Public Warn_E_real() As String


End Module
