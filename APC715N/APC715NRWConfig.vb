''' <summary>
''' One settings block: ConfigNum registers from Addr on, each with its default, the value last
''' read from the controller (ModValue) and the value the pages edit (IndataValue).
''' </summary>
Public Class APC715NRWConfig
    Public Property Addr As UInt32
    Public Property Name As String
    Public Property ConfigList As Generic.List(Of APC715NConfig)

    Public Sub New(ByVal InitValue() As UInt16, ByVal BigConfigAddr As UInt32, ByVal ConfigNum As Short, ByVal _Name As String)
        ConfigList = New Generic.List(Of APC715NConfig)
        Addr = BigConfigAddr
        Name = _Name
        For i As Integer = 0 To ConfigNum - 1
            ConfigList.Add(New APC715NConfig With {.InitValue = InitValue(i), .IndataValue = InitValue(i), .ModValue = InitValue(i), .Address = Addr + i})
        Next
    End Sub

    '读取初始配置值
    Public Function ReadConfig() As Boolean
        If Not ReadWriteData(ModAddr, 3, Addr, ConfigList.Count, 0) Then Return False
        For i As Integer = 0 To ConfigList.Count - 1
            ConfigList(i).IndataValue = InData(i)
            ConfigList(i).ModValue = InData(i)
        Next
        Return True
    End Function

    ''' <summary>Refreshes only ModValue, so the entries the pages changed stay different.</summary>
    Public Function ReadModValue() As Boolean
        If Not ReadWriteData(ModAddr, 3, Addr, ConfigList.Count, 0) Then Return False
        For i As Integer = 0 To ConfigList.Count - 1
            ConfigList(i).ModValue = InData(i)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes (function 6) each entry whose IndataValue differs from ModValue; the password entry
    ''' of BigConfig_1200 only when IFWriteContrPassword is set. The bar moves from BarValue by
    ''' AvgBar over the block.
    ''' </summary>
    Public Function WriteConfig(ByVal BarValue As Byte, ByVal AvgBar As Byte) As Boolean
        Dim Every_Avg As Double = AvgBar / ConfigList.Count
        Dim i As Short
        For i = 0 To ConfigList.Count - 1
            If ConfigList(i).IndataValue <> ConfigList(i).ModValue Then
                If Me Is BigConfig_1200 AndAlso i = Config_1200.密码设置 AndAlso Not IFWriteContrPassword Then Continue For
                If CancelFlag Then Return False
                If Not ReadWriteData(0, 6, ConfigList(i).Address, ConfigList(i).IndataValue, 0) Then
                    If MsgBox(APC715NFunction.Info_615(ParaSet_APC715N.info_Text.写入数据失败), MsgBoxStyle.RetryCancel + MsgBoxStyle.Exclamation) = MsgBoxResult.Retry Then
                        i = i - 1
                        Continue For
                    Else
                        Return False
                    End If
                End If
            End If
            Common.ProgressBar.Value = BarValue + CInt(i * Every_Avg)
        Next
        Return True
    End Function
End Class
