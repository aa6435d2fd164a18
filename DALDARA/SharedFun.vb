''' <summary>Number conversions the controller parts share.</summary>
Public Class SharedFun
    ''' <summary>Joins two 16-bit registers, high word first.</summary>
    Public Shared Function CU16toUInt32(ByVal High As UInt16, ByVal Low As UInt16) As UInt32
        Return (CUInt(High) << 16) Or Low
    End Function

    ''' <summary>Reads a value of 0 to &amp;HFFFFFFFF as a signed 32-bit number.</summary>
    Public Shared Function Cint32(ByVal Value As Double) As Integer
        Return BitConverter.ToInt32(BitConverter.GetBytes(CUInt(Value)), 0)
    End Function
End Class
