''' <summary>
''' One node of the PLC logic tree: a condition (leaf) read from a logic row, shown as a top and a
''' bottom caption.
''' </summary>
Partial Public Class PLC_Condition_Node
    Inherits System.Windows.Forms.UserControl
    Friend WithEvents LblTop As New Label With {.AutoSize = True, .Location = New Point(2, 2)}
    Friend WithEvents LblBottom As New Label With {.AutoSize = True, .Location = New Point(2, 20)}
    Public NodeType As Enum_NodeType
    Public NodeConditionType As Byte
    Public Source, Counter, Timer, Instrument, InstrumentOperator_ID, VariableNum, VariableOperator_ID, Parameter_Address As Integer
    Public Operator_Value1, Operator_Value2 As Integer
    Public VariableValue1, VariableValue2 As Long
    Public StartTime, EndTime As Integer
    Public DayOfWeek, DayOfMonth, WeekInMonth, Month, Year, Buttons As UInt32

    Public Sub New()
        Controls.AddRange(New Control() {LblTop, LblBottom})
        Size = New Size(120, 40)
    End Sub
End Class
