Imports APC1700
Imports DALDARA

''' <summary>
''' The APC1700 jobs run from the main window against the stand-in: the window's work timer drives
''' the main work while the test waits, and message boxes and dialogs that come up are closed.
''' </summary>
Public Class MainWindowTests
    Inherits WindowTest

    ''' <summary>
    ''' Setting RealTimeData(0) to 0 before the link opens means the wait below can end only after a
    ''' fresh monitor poll has stored 1500 from the controller. Every test therefore starts with the
    ''' link up and the first passes done.
    ''' </summary>
    Public Sub New()
        Define_APC1700.RealTimeData(0) = 0
        Assert.True(Window.OpenLink())
        ' The first pass after the link opens clears pending commands; the first monitor poll comes after it.
        RunUntil(Function() Define_APC1700.RealTimeData(0) = 1500)
    End Sub

    ''' <summary>Reads or writes one register with the work timer held, so that no pass runs meanwhile.</summary>
    Private Function Register(ByVal Addr As Integer, Optional ByVal Value As Integer = -1) As Integer
        ' Stopping Timer1 keeps a tick from running a pass on the same link between this request
        ' and the read of InData. Start resumes the main work afterwards.
        Window.Timer1.Stop()
        ' The default of -1 selects a read, so any value from 0 up, including 0, is written.
        If Value >= 0 Then
            Assert.True(Common_APC1700.ReadWriteData(1, 6, Addr, Value))
        Else
            ' A read of count 1 leaves the register's value in InData(0).
            Assert.True(Common_APC1700.ReadWriteData(1, 3, Addr, 1))
        End If
        Window.Timer1.Start()
        ' Callers use the result only after reads; after a write they ignore it.
        Return Define_APC1700.InData(0)
    End Function

    <Fact>
    Public Sub StartShowsTheApc1700TreeWithAPageOpen()
        Assert.Equal("Config", Window.TreeView1.Nodes(0).Name)
        Assert.Same(Window, Common.fr.MdiParent)
        Assert.Equal(Window.TreeView1.SelectedNode.Text, Window.LblTop.Text)
    End Sub

    <Fact>
    Public Sub ReadSettingsBringsTheControllerValuesIntoTheBlocks()
        ' Register 1201 holding 7 must end up in ConfigList(1) of BigConfig_1200, which is 1200 +
        ' 1. The wait also needs ReadWriteFlag set once the read is done.
        Register(1201, 7)
        Common.ComCmd.RConfig = True
        RunUntil(Function() Not Common.ComCmd.RConfig AndAlso Common.ReadWriteFlag)
        Assert.Equal(7, CInt(BigConfig_1200.ConfigList(1).IndataValue))
    End Sub

    <Fact>
    Public Sub WriteSettingsSendsTheBlocksOnceThePasswordMatches()
        ' Putting ContrPassword into register 1203 lets the write pass the password check. The 42
        ' in ConfigList(0) of BigConfig_1000 is then expected at register 1000.
        Register(1203, Define_APC1700.ContrPassword)
        BigConfig_1000.ConfigList(0).IndataValue = 42
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Assert.Equal(42, Register(1000))
    End Sub

    <Fact>
    Public Sub WriteSettingsIsDroppedWhenThePasswordDialogIsRefused()
        ' With 1203 holding 1 rather than ContrPassword, a password dialog comes up. Closer closes
        ' it because Answer is None and counts it in Dialogs, so register 1000 must not take 43.
        Register(1203, 1)
        BigConfig_1000.ConfigList(0).IndataValue = 43
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Assert.True(Dialogs > 0)
        Assert.NotEqual(43, Register(1000))
    End Sub

    <Fact>
    Public Sub MonitorPollReadsLiveValuesAndTheAlarmLevel()
        ' Word 0 gets 2 and words 1 and 2 get every bit set. The poll is expected to raise the
        ' alarm level to Al1 and fill the list to 32 entries.
        Register(0, 2)
        Register(1, &HFFFF)
        Register(2, &HFFFF)
        ' Selecting this node makes Common.fr a Frm_Monitor, whose labels and list the poll fills.
        Window.TreeView1.SelectedNode = Window.TreeView1.Nodes.Find("Engine Status", True)(0)
        RunUntil(Function() Common.AlarmType = Common._AlarmType.Al1)
        Assert.StartsWith("1500 r/min", CType(Common.fr, Frm_Monitor).LblV_11.Text)
        RunUntil(Function() CType(Common.fr, Frm_Monitor).ListBox1.Items.Count = 32)
    End Sub

    <Fact>
    Public Sub RemoteCommandIsSentAndCleared()
        ' The pass sends the value and sets RemoteControl back to 0. ComData_Err staying False
        ' shows the exchange did not fail.
        Common.ComCmd.RemoteControl = 2
        RunUntil(Function() Common.ComCmd.RemoteControl = 0)
        Assert.False(Common.ComData_Err)
    End Sub

    <Fact>
    Public Sub EventLogIsReadThenClearedBehindThePassword()
        Register(1203, Define_APC1700.ContrPassword)
        ' Register 10000 starts at 1 so that reading 0 afterwards proves the clear reached the
        ' controller. The read shows a dialog, which the wait also requires.
        Register(10000, 1)
        Common.ComCmd.ReadEventLog = True
        RunUntil(Function() Not Common.ComCmd.ReadEventLog AndAlso Dialogs > 0)
        Common.ComCmd.ClrEventLog = True
        RunUntil(Function() Not Common.ComCmd.ClrEventLog)
        Assert.Equal(0, Register(10000))
    End Sub

    <Fact>
    Public Sub CalibrationDataIsWrittenFromItsFirstRegister()
        Register(1203, Define_APC1700.ContrPassword)
        ' The three buffer words are expected in order at registers 9000 to 9002.
        Define_APC1700.JZDataBuf = New UShort() {11, 12, 13}
        Common.ComCmd.WriteJZData = Mod_Enum_APC1700.CompanyJZAddr
        RunUntil(Function() Common.ComCmd.WriteJZData = 0)
        Assert.Equal({11, 12, 13}, {Register(9000), Register(9001), Register(9002)})
    End Sub

    <Fact>
    Public Sub LockPageSetButtonWritesItsThreeWords()
        Register(1203, Define_APC1700.ContrPassword)
        ' The checked box, CValue 5 and text "1234" are expected as 1, 5 and 1234 in registers
        ' 1216 to 1218. The button sends them through WriteJZData.
        Window.TreeView1.SelectedNode = Window.TreeView1.Nodes.Find("LockCloud", True)(0)
        Dim f = CType(Common.fr, Frm_Lock)
        f.CheckBox2.Checked = True
        f.EditConfig_6.CValue = 5
        f.TextBox4.Text = "1234"
        f.Btn1.PerformClick()
        RunUntil(Function() Common.ComCmd.WriteJZData = 0)
        Assert.Equal({1, 5, 1234}, {Register(1216), Register(1217), Register(1218)})
    End Sub

    <Fact>
    Public Sub PrintWritesTheSettingsTextAndShowsItsPreview()
        ' The old file is deleted first so that its existence proves this print wrote it. The
        ' preview counts as a dialog.
        Dim Temp As String = Application.StartupPath & "\PrintConfigTemp.hgm"
        If IO.File.Exists(Temp) Then IO.File.Delete(Temp)
        Window.Menu_Print.PerformClick()
        Assert.True(IO.File.Exists(Temp))
        Assert.True(Dialogs > 0)
    End Sub

    <Fact>
    Public Sub LanguageSwitchRelabelsTheTreeAndReopensThePage()
        ' The earlier page is kept so the test can show the switch opened a new one.
        Dim Before As Form = Common.fr
        Window.Menu_English.PerformClick()
        Assert.Equal("Module", Window.TreeView1.Nodes(0).Text)
        Assert.NotSame(Before, Common.fr)
        Assert.Equal(Window.TreeView1.SelectedNode.Text, Common.fr.Text)
        ' Switching back returns the shared window state to Simplified Chinese.
        Window.Menu_SimplifiedChinese.PerformClick()
    End Sub

    <Fact>
    Public Sub SerialLinkWithoutADeviceFailsAndTheWindowStays()
        ' ComStyle 1 with a port that does not exist makes OpenLink fail before Timer1 starts.
        ' ComStyle is restored to 2, the TCP style StandIn set, because Common is shared.
        Common.ComStyle = 1
        Common.COM.PortName = "/dev/ttyNONE"
        Assert.False(Window.OpenLink())
        Assert.False(Window.Timer1.Enabled)
        Assert.True(Window.Visible)
        Common.ComStyle = 2
    End Sub

    <Fact>
    Public Sub BootPictureIsSentWithTheSettings()
        Register(1203, Define_APC1700.ContrPassword)
        ' A white 128 by 64 picture with one black pixel at (0,1) is loaded and sent along with
        ' the settings.
        Using Pic As New Bitmap(128, 64)
            Using g = Graphics.FromImage(Pic)
                g.Clear(Color.White)
            End Using
            Pic.SetPixel(0, 1, Color.Black)
            PicDefine.LoadPicture(Pic, PicDefine.PicData1700)
        End Using
        Common.ComCmd.WritePicture = True
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        ' The timer is stopped and readzkList cleared so that only the direct read below fills the
        ' list.
        Window.Timer1.Stop()
        Common_APC1700.readzkList.Clear()
        Assert.True(RWWords_APC1700.ReadWriteZiKu(1, 11, &H803E800, 4))
        Assert.Equal(New Byte() {2, 0}, Common_APC1700.readzkList.ToArray())
    End Sub

    <Fact>
    Public Sub CustomLabelGlyphsAreWrittenWithTheSettings()
        Register(1203, Define_APC1700.ContrPassword)
        ' The ASCII T is expected in the low byte of register 1335, and the Chinese character in
        ' the glyph words checked at 20001 and 20004.
        Config_string.传感器1字符串 = "T中"
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Assert.Equal(Asc("T"), Register(1335) And &HFF)
        Assert.Equal({1, AscW("中")}, {Register(20001), Register(20004)})
    End Sub

    <Fact>
    Public Sub LanguagePackPageWritesItsTextsToTheFlash()
        ' The page's Button2 sets WriteLangString. The two ASCII bytes of "AB" are then read back
        ' from flash with the timer held.
        Window.Menu_Translate.PerformClick()
        Dim Page = CType(Common.fr, Frm_Translate)
        Page.TextBox1.Text = "AB"
        Page.Button2.PerformClick()
        RunUntil(Function() Not Common.ComCmd.WriteLangString)
        Window.Timer1.Stop()
        Common_APC1700.readzkList.Clear()
        Assert.True(RWWords_APC1700.ReadWriteZiKu(1, 11, &H8037000, 4))
        Assert.Equal(New Byte() {Asc("A"), Asc("B")}, Common_APC1700.readzkList.ToArray())
    End Sub
End Class
