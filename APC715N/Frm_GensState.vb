Imports System
Imports Microsoft.Win32
Imports Microsoft.VisualBasic
Imports System.Drawing.Color
Imports System.Threading
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.drawing
Imports System.Object
Imports System.Drawing.Pen
Imports System.Drawing.Graphics
Imports System.Drawing.Bitmap
Imports System.Array


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Control fields start as Nothing, the default for any reference field, so setup added to this
    ''' constructor that touches a control must come after InitializeComponent, the call a designer
    ''' form uses to create them, or it raises NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>Disposes the components too, so that the page's timer stops with the page.</summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the container throws,
        ' so the window handle and child controls are still released.
        Try
            ' disposing is False when the runtime finalizer calls in, and managed objects must not
            ' be touched then; AndAlso also skips the call when components was never assigned and
            ' is still Nothing.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' The base call comes last because it tears down the window and disposes the child
            ' controls; the container's components, which are not controls, are released by the
            ' line before.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Friend lets any code in this assembly reach these controls. WithEvents means that assigning
    ''' a new control to one of these fields unhooks every Handles-bound handler from the old
    ''' control and hooks it to the new one. Setting a field to Nothing silently stops its handlers
    ''' from firing.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Disabling or hiding a GroupBox disables or hides every control placed inside it, so one
    ''' property change on a group reaches all its labels at once.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The LblV_ and LblC_ labels come in pairs that share the number after the underscore, such as
    ''' LblV_24 with LblC_24; the order in which fields are declared has no effect on where the
    ''' labels are drawn or on tab order.
    ''' </summary>
    Friend WithEvents LblV_24 As System.Windows.Forms.Label
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_24 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents LblV_13 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents LblC_13 As System.Windows.Forms.Label
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents LblV_14 As System.Windows.Forms.Label
    Friend WithEvents LblC_15 As System.Windows.Forms.Label
    Friend WithEvents LblC_14 As System.Windows.Forms.Label
    Friend WithEvents LblV_15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_36 As System.Windows.Forms.Label
    Friend WithEvents LblV_35 As System.Windows.Forms.Label
    Friend WithEvents LblV_34 As System.Windows.Forms.Label
    Friend WithEvents LblV_32 As System.Windows.Forms.Label
    Friend WithEvents LblV_33 As System.Windows.Forms.Label
    Friend WithEvents LblV_37 As System.Windows.Forms.Label
    Friend WithEvents LblV_310 As System.Windows.Forms.Label
    Friend WithEvents LblV_31 As System.Windows.Forms.Label
    Friend WithEvents LblV_38 As System.Windows.Forms.Label
    Friend WithEvents LblV_39 As System.Windows.Forms.Label
    Friend WithEvents LblC_38 As System.Windows.Forms.Label
    Friend WithEvents LblC_31 As System.Windows.Forms.Label
    Friend WithEvents LblC_33 As System.Windows.Forms.Label
    Friend WithEvents LblC_37 As System.Windows.Forms.Label
    Friend WithEvents LblC_310 As System.Windows.Forms.Label
    Friend WithEvents LblC_32 As System.Windows.Forms.Label
    Friend WithEvents LblC_39 As System.Windows.Forms.Label
    Friend WithEvents LblC_34 As System.Windows.Forms.Label
    Friend WithEvents LblC_36 As System.Windows.Forms.Label
    Friend WithEvents LblC_35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A ListBox shows each item through ToString and refuses Nothing: Items.Add(Nothing) throws
    ''' ArgumentNullException. Any unfilled slot of the alarm arrays below is Nothing, so it has to
    ''' be skipped or replaced before it reaches a list.
    ''' </summary>
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm3 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm4 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm5 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Lbl_Alarm1 to Lbl_Alarm5 and ListBox1 to ListBox5 are five each, the same count as the five
    ''' Alarms arrays and the five slots of AlarmLbl.
    ''' </summary>
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alarm2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Assigning a new Image to a PictureBox does not dispose the old one, so the code that made
    ''' the old bitmap still owns it; disposing an Image while any PictureBox still shows it makes
    ''' that box fail to paint.
    ''' </summary>
    Friend WithEvents Pic_Stop As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Child controls of a Panel are placed relative to the panel, so moving or hiding Panel_Input
    ''' moves or hides whatever controls were added to it, all together.
    ''' </summary>
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents Pic_Input1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input10 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_49 As System.Windows.Forms.Label
    Friend WithEvents LblC_48 As System.Windows.Forms.Label
    Friend WithEvents LblC_47 As System.Windows.Forms.Label
    Friend WithEvents LblC_46 As System.Windows.Forms.Label
    Friend WithEvents LblC_45 As System.Windows.Forms.Label
    Friend WithEvents LblC_44 As System.Windows.Forms.Label
    Friend WithEvents LblC_43 As System.Windows.Forms.Label
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents LblC_411 As System.Windows.Forms.Label
    Friend WithEvents LblC_410 As System.Windows.Forms.Label
    ''' <summary>
    ''' Pic_Oil, like Pic_Start below, carries no number, so a loop that builds names such as
    ''' Pic_Input1 to Pic_Input10 from a counter does not reach it.
    ''' </summary>
    Friend WithEvents Pic_Oil As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Button raises Click on the UI thread for a mouse click, for Enter or Space while it has
    ''' focus, and for PerformClick; PerformClick does nothing while the button is disabled. Btn_11
    ''' to Btn_102 follow one pattern, a leading number from 1 to 10 and then 1 or 2, which makes
    ''' twenty buttons.
    ''' </summary>
    Friend WithEvents Btn_62 As System.Windows.Forms.Button
    Friend WithEvents Btn_52 As System.Windows.Forms.Button
    Friend WithEvents Btn_42 As System.Windows.Forms.Button
    Friend WithEvents Btn_32 As System.Windows.Forms.Button
    Friend WithEvents Btn_22 As System.Windows.Forms.Button
    Friend WithEvents Btn_12 As System.Windows.Forms.Button
    Friend WithEvents Btn_61 As System.Windows.Forms.Button
    Friend WithEvents Btn_51 As System.Windows.Forms.Button
    Friend WithEvents Btn_41 As System.Windows.Forms.Button
    Friend WithEvents Btn_31 As System.Windows.Forms.Button
    Friend WithEvents Btn_21 As System.Windows.Forms.Button
    Friend WithEvents Btn_11 As System.Windows.Forms.Button
    Friend WithEvents Panel_Output As System.Windows.Forms.Panel
    Friend WithEvents Pic_Output1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output7 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Pic_Output10 is declared before Pic_Output8 and Pic_Output9, which come further down, so the
    ''' field order gives no numbering for the outputs.
    ''' </summary>
    Friend WithEvents Pic_Output10 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_88 As System.Windows.Forms.Label
    Friend WithEvents LblC_87 As System.Windows.Forms.Label
    Friend WithEvents LblC_86 As System.Windows.Forms.Label
    Friend WithEvents LblC_85 As System.Windows.Forms.Label
    Friend WithEvents LblC_84 As System.Windows.Forms.Label
    Friend WithEvents LblC_83 As System.Windows.Forms.Label
    Friend WithEvents LblC_81 As System.Windows.Forms.Label
    Friend WithEvents LblC_82 As System.Windows.Forms.Label
    Friend WithEvents Pic_Start As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' LblC_Oil and LblC_Start break the numbered pattern of the other LblC_ labels, so a name
    ''' built from a number never matches them.
    ''' </summary>
    Friend WithEvents LblC_Oil As System.Windows.Forms.Label
    Friend WithEvents LblC_Start As System.Windows.Forms.Label
    Friend WithEvents Btn_82 As System.Windows.Forms.Button
    Friend WithEvents Btn_72 As System.Windows.Forms.Button
    Friend WithEvents Btn_81 As System.Windows.Forms.Button
    Friend WithEvents Btn_71 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents LblV_52 As System.Windows.Forms.Label
    Friend WithEvents LblV_51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_61 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Pic_state1 to Pic_state6 and LblC_91 to LblC_96 are six each, so they can be paired one to
    ''' one by the trailing digit: Pic_state3 with LblC_93.
    ''' </summary>
    Friend WithEvents Panel_State As System.Windows.Forms.Panel
    Friend WithEvents Pic_state1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state6 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_96 As System.Windows.Forms.Label
    Friend WithEvents LblC_95 As System.Windows.Forms.Label
    Friend WithEvents LblC_94 As System.Windows.Forms.Label
    Friend WithEvents LblC_93 As System.Windows.Forms.Label
    Friend WithEvents LblC_91 As System.Windows.Forms.Label
    Friend WithEvents LblC_92 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_102 As System.Windows.Forms.Label
    Friend WithEvents LblV_102 As System.Windows.Forms.Label
    Friend WithEvents LblC_101 As System.Windows.Forms.Label
    Friend WithEvents LblV_101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents LblC_210 As System.Windows.Forms.Label
    Friend WithEvents LblV_210 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop. A Tick handler
    ''' can therefore update labels, lists and pictures directly, without Invoke. Ticks never
    ''' overlap, but a slow handler freezes the screen and the buttons, and it pushes back the next
    ''' tick.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The caption on a GroupBox border comes from its Text property; changing it at run time
    ''' redraws the caption without moving the controls inside.
    ''' </summary>
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_1102 As System.Windows.Forms.Label
    Friend WithEvents LblC_1101 As System.Windows.Forms.Label
    Friend WithEvents LblV_1102 As System.Windows.Forms.Label
    Friend WithEvents LblV_1101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_72 As System.Windows.Forms.Label
    Friend WithEvents LblC_71 As System.Windows.Forms.Label
    Friend WithEvents LblV_72 As System.Windows.Forms.Label
    Friend WithEvents LblV_71 As System.Windows.Forms.Label
    Friend WithEvents Btn_102 As System.Windows.Forms.Button
    Friend WithEvents Btn_92 As System.Windows.Forms.Button
    Friend WithEvents Btn_101 As System.Windows.Forms.Button
    Friend WithEvents Btn_91 As System.Windows.Forms.Button
    ''' <summary>
    ''' Pic_Output8 and Pic_Output9 complete the run Pic_Output1 to Pic_Output10, ten in all, the
    ''' same count as the ten slots of OutputStr.
    ''' </summary>
    Friend WithEvents Pic_Output8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output9 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_810 As System.Windows.Forms.Label
    Friend WithEvents LblC_89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_1203 As System.Windows.Forms.Label
    ''' <summary>
    ''' The labels numbered 1201 to 1205 make five LblV_ and five LblC_ fields. GroupBox11's labels
    ''' use 1101 and 1102 the same way, a four-digit number in place of the shorter ones elsewhere.
    ''' </summary>
    Friend WithEvents LblV_1205 As System.Windows.Forms.Label
    Friend WithEvents LblV_1204 As System.Windows.Forms.Label
    Friend WithEvents LblV_1201 As System.Windows.Forms.Label
    Friend WithEvents LblC_1202 As System.Windows.Forms.Label
    Friend WithEvents LblC_1205 As System.Windows.Forms.Label
    Friend WithEvents LblC_1204 As System.Windows.Forms.Label
    Friend WithEvents LblC_1201 As System.Windows.Forms.Label
    Friend WithEvents LblV_1202 As System.Windows.Forms.Label
    Friend WithEvents LblV_1203 As System.Windows.Forms.Label
    ''' <summary>
    ''' LblV_311 and LblV_312 extend the LblV_31 to LblV_310 run to twelve value labels, while the
    ''' LblC_3 run stops at LblC_310 with ten, so no caption label shares the number of these two.
    ''' </summary>
    Friend WithEvents LblV_312 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LblV_311 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    ''' <summary>
    ''' LblV_S1 to LblV_S10 and LblC_S1 to LblC_S10 give ten pairs, the same count as the ten slots
    ''' of ConfigSensorStr.
    ''' </summary>
    Friend WithEvents LblV_S1 As System.Windows.Forms.Label
    Friend WithEvents LblC_S1 As System.Windows.Forms.Label
    Friend WithEvents LblC_S10 As System.Windows.Forms.Label
    Friend WithEvents LblC_S9 As System.Windows.Forms.Label
    Friend WithEvents LblC_S8 As System.Windows.Forms.Label
    Friend WithEvents LblC_S7 As System.Windows.Forms.Label
    Friend WithEvents LblC_S6 As System.Windows.Forms.Label
    Friend WithEvents LblC_S5 As System.Windows.Forms.Label
    Friend WithEvents LblC_S4 As System.Windows.Forms.Label
    Friend WithEvents LblC_S3 As System.Windows.Forms.Label
    Friend WithEvents LblC_S2 As System.Windows.Forms.Label
    Friend WithEvents LblV_S10 As System.Windows.Forms.Label
    Friend WithEvents LblV_S9 As System.Windows.Forms.Label
    Friend WithEvents LblV_S8 As System.Windows.Forms.Label
    Friend WithEvents LblV_S7 As System.Windows.Forms.Label
    Friend WithEvents LblV_S6 As System.Windows.Forms.Label
    Friend WithEvents LblV_S5 As System.Windows.Forms.Label
    Friend WithEvents LblV_S4 As System.Windows.Forms.Label
    Friend WithEvents LblV_S3 As System.Windows.Forms.Label
    Friend WithEvents LblV_S2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_78 As System.Windows.Forms.Label
    Friend WithEvents LblC_77 As System.Windows.Forms.Label
    ''' <summary>
    ''' These four value labels have no underscore after LblV, so a match on the prefix "LblV_" in a
    ''' control name skips them, while their neighbours LblC_77 to LblC_80 do carry the underscore.
    ''' </summary>
    Friend WithEvents LblV12 As System.Windows.Forms.Label
    Friend WithEvents LblV11 As System.Windows.Forms.Label
    Friend WithEvents LblC_80 As System.Windows.Forms.Label
    Friend WithEvents LblC_79 As System.Windows.Forms.Label
    Friend WithEvents LblV14 As System.Windows.Forms.Label
    Friend WithEvents LblV13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ToolTip holds its text per control through SetToolTip, not as a property of the control.
    ''' Replacing a control field means setting its tip again on the new control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The plain LabelN fields carry no prefix, and Label4 and Label6 are declared further up
    ''' beside LblV_311 and LblV_312, so their numbers follow neither declaration order nor any one
    ''' group.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label

    ''' <summary>
    ''' These five alarm arrays are Public, so any code can swap in a new array or change its
    ''' elements in place. Every holder of the same array reference sees those element changes. They
    ''' start with 21 empty slots, so the first alarm of a category differs from them.
    ''' </summary>
    Public Alarms1Str(20) As String
    ''' <summary>
    ''' The (20) sets the upper bound, not the length: valid indices run 0 to 20, and index 21
    ''' raises IndexOutOfRangeException. Each slot starts as Nothing, not as a string. ReDim
    ''' Preserve Alarms1Str(40) would grow the array to 41 slots and keep the first 21 values.
    ''' </summary>
    Public Alarms2Str(20) As String
    Public Alarms3Str(20) As String
    Public Alarms4Str(20) As String
    Public Alarms5Str(20) As String
    ''' <summary>
    ''' Private, so only code in this class can fill these arrays, including its other partial
    ''' parts. Load keeps the designer captions in them: ten sensors, inputs and outputs, five
    ''' maintenance and alarm labels.
    ''' </summary>
    Private ConfigSensorStr(9) As String
    ''' <summary>
    ''' As with the alarm arrays, (9) is the upper bound, so indices run 0 to 9, ten slots. Pairing
    ''' them with controls numbered from 1 means subtracting one: the control numbered 10 lines up
    ''' with index 9, and using 10 as an index throws.
    ''' </summary>
    Private InputStr(9) As String
    Private OutputStr(9) As String
    ''' <summary>
    ''' WHStr(4) and AlarmLbl(4) each hold five strings at indices 0 to 4; index 5 is out of range.
    ''' AlarmLbl's five slots match the five Lbl_Alarm labels by count.
    ''' </summary>
    Private WHStr(4) As String
    Private AlarmLbl(4) As String


End Class
