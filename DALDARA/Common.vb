Imports System.IO.Ports

''' <summary>
''' Base class of every controller class, and the state that the controller parts and the main
''' window share: the open page, the link to the controller and the pending commands.
''' </summary>
Public MustInherit Class Common

    ''' <summary>PC interface language; the values match the controller's language numbers.</summary>
    Public Enum _Language
        SimplifiedChinese = 0
        English = 1
        TraditionalChinese = 2
    End Enum

    ''' <summary>Alarm level of the last monitor poll.</summary>
    Public Enum _AlarmType
        AlNone
        Al1
        Al2
    End Enum

    Public Shared Language As _Language = _Language.SimplifiedChinese
    Public Shared ContrConfigName As String = ""
    Public Shared ContrMonitorName As String = ""

    ''' <summary>The page open in Frm_MDI; only one is open at a time.</summary>
    Public Shared fr As Form
    Public Shared Frm_MDI As Form
    Public Shared TopLable As Label
    Public Shared ProgressBar As ToolStripProgressBar
    ''' <summary>True: pages load their values from the settings; False: pages store their edits.</summary>
    Public Shared ReadWriteFlag As Boolean
    Public Shared WriteZKFlag As Boolean
    Public Shared AlarmType As _AlarmType = _AlarmType.AlNone

    ''' <summary>Makes the open page store (ReadWriteFlag False) or reload (True) its values.</summary>
    Public Shared Sub RefreshPage(ByVal Load As Boolean)
        ReadWriteFlag = Load
        If fr Is Nothing Then Exit Sub
        fr.Enabled = False
        fr.Enabled = True
    End Sub

    ''' <summary>0 USB, 1 serial port, 2 TCP.</summary>
    Public Shared ComStyle As Integer = 2
    Public Shared ModAddr As Byte = 1
    Public Shared COM As New SerialPort
    Public Shared TCPClient As TCPLink
    ''' <summary>An exchange is in progress.</summary>
    Public Shared Com_Hold As Boolean
    ''' <summary>The link is taken as broken after more than MaxFailures failed passes in a row.</summary>
    Public Shared Com_Err As Boolean
    ''' <summary>The last exchange failed.</summary>
    Public Shared ComData_Err As Boolean
    Public Shared Com_Refresh As Boolean

    Private Const MaxFailures As Integer = 10
    Private Shared FailCount As Integer

    ''' <summary>Commands waiting for the main work loop.</summary>
    Public Class ComCmd
        Public Shared RConfig As Boolean
        Public Shared WConfig As Boolean
        Public Shared RModeConfig As Boolean
        Public Shared RLCDDisPlay As Boolean
        Public Shared ReadUcode As Boolean
        Public Shared ReadJZData As Boolean
        ''' <summary>0, or the first register of the calibration data to write.</summary>
        Public Shared WriteJZData As UInteger
        ''' <summary>0, or the coil number plus one.</summary>
        Public Shared RemoteControl As Integer
        Public Shared RData As Integer
        Public Shared ReadEventLog As Boolean
        Public Shared ClrEventLog As Boolean
        Public Shared WriteClearFlash As Boolean
        Public Shared WriteChars As Boolean
        Public Shared WriteLangString As Boolean
        Public Shared WritePackage As Boolean
        Public Shared WritePicture As Boolean
        Public Shared WritePLC As Boolean
    End Class

    Public Overridable Sub LoadTree(ByRef TV As TreeView)
    End Sub

    Public Overridable Sub TreeViewEvents(ByVal e As TreeViewEventArgs)
    End Sub

    Public Overridable Sub Clear_Config_String()
    End Sub

    ''' <summary>
    ''' Called on every tick of the main window's timer before the controller's own step: counts
    ''' the passes whose last exchange failed and sets Com_Err once the link looks broken.
    ''' </summary>
    Public Overridable Sub MainWork_APC()
        If ComData_Err Then
            FailCount += 1
        Else
            FailCount = 0
        End If
        Com_Err = FailCount > MaxFailures
    End Sub

    ''' <summary>Clears the failure count, for a link that has just been opened.</summary>
    Public Shared Sub ResetLink()
        FailCount = 0
        Com_Err = False
        ComData_Err = False
        Com_Hold = False
    End Sub

    Public Overridable Function SaveFile(ByVal FileName As String) As Boolean
        Return False
    End Function

    Public Overridable Function LoadFile(ByVal FileName As String) As Boolean
        Return False
    End Function
End Class
