Imports APC715N
Imports DALDARA

''' <summary>
''' The APC715N jobs run from the main window against the stand-in, with the APC715N controller
''' chosen from the window's menu; as in MainWindowTests the work timer drives the main work and
''' the dialogs that come up are closed.
''' </summary>
Public Class MainWindow715NTests
    Inherits WindowTest

    ''' <summary>
    ''' The APC715N controller is chosen from the menu and the link is opened. Waiting for word 0 to
    ''' read 1500 and for ReadUcode to clear means each test starts after a finished first pass.
    ''' </summary>
    Public Sub New()
        Window.Menu_APC715N.PerformClick()
        ' Cleared so that the wait below sees a value the new link brought in.
        RealTimeData(0) = 0
        Assert.True(Window.OpenLink())
        RunUntil(Function() RealTimeData(0) = 1500 AndAlso Not Common.ComCmd.ReadUcode)
    End Sub

    ''' <summary>Reads or writes one register with the work timer held, so that no pass runs meanwhile.</summary>
    Private Function Register(ByVal Addr As Integer, Optional ByVal Value As Integer = -1) As Integer
        Window.Timer1.Stop()
        ' A Value of −1, the default, reads one word with function 3, and any other value writes
        ' it with function 6. Either way the result is InData(0), so after a write it is whatever
        ' InData held.
        If Value >= 0 Then
            Assert.True(Common_APC715N.ReadWriteData(Common.ModAddr, 6, Addr, Value))
        Else
            Assert.True(Common_APC715N.ReadWriteData(Common.ModAddr, 3, Addr, 1))
        End If
        Window.Timer1.Start()
        Return InData(0)
    End Function

''' <summary>Makes the settings match a fresh stand-in (all 0), so that a write sends only what the test changes.</summary>
    Private Shared Sub Unchanged()
        For Each b In {BigConfig_1000, BigConfig_1100, BigConfig_1200, BigConfig_1300, BigConfig_1400, BigConfig_2000, BigConfig_2200,
                       BigConfig_2400, BigConfig_2500, BigConfig_2600, BigConfig_2800, BigConfig_5000, BigConfig_6000, BigConfig_7000}
            For Each c In b.ConfigList
                ' Only IndataValue is zeroed; the defaults and the other values of each entry stay
                ' as they were.
                c.IndataValue = 0
            Next
        Next
    End Sub

    Private Function Page(ByVal Key As String) As Form
        ' Selecting the node lets the window's tree open the page, and DoEvents runs that
        ' selection before Common.fr is returned.
        Window.TreeView1.SelectedNode = Window.TreeView1.Nodes.Find(Key, True)(0)
        Application.DoEvents()
        Return Common.fr
    End Function

    <Fact>
    Public Sub ReadSettingsBringsTheControllerValuesIntoTheBlocks()
        ' Register 1201 is entry 1 of the 1200 block, and entries 528 and 530 of the 1400 block
        ' are written at their own addresses.
        Register(1201, 7)
        Register(BigConfig_1400.ConfigList(528).Address, 11)
        Register(BigConfig_1400.ConfigList(530).Address, 30)
        Common.ComCmd.RConfig = True
        ' The read counts as done once RConfig is cleared and ReadWriteFlag is set.
        RunUntil(Function() Not Common.ComCmd.RConfig AndAlso Common.ReadWriteFlag)
        Assert.Equal(7, CInt(BigConfig_1200.ConfigList(1).IndataValue))
        ' A signal source outside the level page's list leaves the pump settings shown and kept.
        Assert.Equal(30, CInt(CType(Page("Oil Level"), Frm_Level).EditConfig_4.CValue))
        ' Opening another page after the level page shows that the two 1400 entries still hold
        ' what was read.
        Page("Module")
        Assert.Equal({11, 30}, {CInt(BigConfig_1400.ConfigList(528).IndataValue), CInt(BigConfig_1400.ConfigList(530).IndataValue)})
    End Sub

    <Fact>
    Public Sub WriteSettingsSendsTheBlocksOnceThePasswordMatches()
        ' With ContrPassword in register 1203 the write goes through, and register 2800 is entry 0
        ' of the 2800 block.
        Register(1203, ContrPassword)
        BigConfig_2800.ConfigList(0).IndataValue = 42
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Assert.Equal(42, Register(2800))
    End Sub

    <Fact>
    Public Sub WriteSettingsIsDroppedWhenThePasswordDialogIsRefused()
        ' When 1203 does not match, the write must bring up at least one dialog, and register 2800
        ' must not take the 43.
        Register(1203, 1)
        BigConfig_2800.ConfigList(0).IndataValue = 43
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Assert.True(Dialogs > 0)
        Assert.NotEqual(43, Register(2800))
    End Sub

    <Fact>
    Public Sub MonitorPageShowsLiveValuesAndTheAlarmLevel()
        ' The stand-in's seed holds a fuel level where APC715N reports its run state.
        Register(JianKongAddr + JianKong.发动机状态, 0)
        ' Registers 0 to 2 take 2, &HFFFF and &HFFFF. With these the page must reach alarm type
        ' Al1 with the first GensState_C text in LblV11, and then list 32 items.
        Register(0, 2)
        Register(1, &HFFFF)
        Register(2, &HFFFF)
        Dim f = CType(Page("Engine Status"), Frm_GensState)
        RunUntil(Function() Common.AlarmType = Common._AlarmType.Al1 AndAlso f.LblV11.Text = GensState_C(0))
        RunUntil(Function() f.ListBox1.Items.Count = 32)
    End Sub

    <Fact>
    Public Sub MonitorShowsTheOutputButtonsOfARemoteOutputAndSendsTheirCommand()
        Register(JianKongAddr + JianKong.发动机状态, 0)
        ' Setting output 1 at 2200 + 开关量输出口1设置 to 26 makes Btn_11 show. Its click queues remote
        ' command 21, the next pass sends and clears it, and ComData_Err stays clear.
        Register(2200 + Config_2200.开关量输出口1设置, 26)
        Dim f = CType(Page("Engine Status"), Frm_GensState)
        RunUntil(Function() f.Btn_11.Visible)
        f.Btn_11.PerformClick()
        Assert.Equal(21, Common.ComCmd.RemoteControl)
        RunUntil(Function() Common.ComCmd.RemoteControl = 0)
        Assert.False(Common.ComData_Err)
    End Sub

    <Fact>
    Public Sub PanelKeySendsItsRemoteCommand()
        Register(JianKongAddr + JianKong.发动机状态, 0)
        Dim f = CType(Page("Remote Control"), Frm_Panel)
        ' Label4_Click is private, so reflection calls it with Label1 as the sender, and it queues
        ' remote command 2.
        GetType(Frm_Panel).GetMethod("Label4_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.Label1, EventArgs.Empty})
        Assert.Equal(2, Common.ComCmd.RemoteControl)
        RunUntil(Function() Common.ComCmd.RemoteControl = 0)
        Assert.False(Common.ComData_Err)
    End Sub

    <Fact>
    Public Sub ExpansionAndAin8StatusPagesShowTheMonitorWords()
        ' 扩展输入口1状态 is used as the register address itself, and the page's first label must then
        ' show its value 1.
        Register(JianKongBitData.扩展输入口1状态, 1)
        Dim f = Page("InAndOut Status")
        RunUntil(Function() f.Controls(0).Controls(0).Text = "扩展输入口1: 1")
        Assert.True(Page("AIN8 Status").Visible)
    End Sub

    <Fact>
    Public Sub EventLogIsReadThenClearedBehindThePassword()
        Register(1203, ContrPassword)
        ' Setting register 10000 to 1 gives the log something to read. The read ends with a
        ' dialog, and after the clear the same register reads 0.
        Register(10000, 1)
        Dim f = CType(Page("Event Log and Module Info"), Frm_Event)
        f.Button1.PerformClick()
        RunUntil(Function() Not Common.ComCmd.ReadEventLog AndAlso Dialogs > 0)
        f.Button2.PerformClick()
        RunUntil(Function() Not Common.ComCmd.ClrEventLog)
        Assert.Equal(0, Register(10000))
    End Sub

    <Fact>
    Public Sub CalibrationButtonWritesTheOffsetOfItsChannel()
        Register(1203, ContrPassword)
        Dim f = CType(Page("DataAdjust"), Frm_Calibrate_APC715)
        RunUntil(Function() f.Btn_11.Enabled)
        f.NumericUpDown11.Value = 5
        f.Btn_11.PerformClick()
        ' The entered 5 queues a write to CompanyJZAddr + 35, and the register then reads 50, ten
        ' times the entered value.
        Assert.Equal(35 + CompanyJZAddr, Common.ComCmd.WriteJZData)
        RunUntil(Function() Common.ComCmd.WriteJZData = 0)
        Assert.Equal(50, Register(35 + CompanyJZAddr))
    End Sub

    <Fact>
    Public Sub CalibrationSetAllWritesTheSensorWordsAndMarksTheOneOutOfRange()
        Register(1203, ContrPassword)
        ' Sensors 9 and 10 are ratio channels: a reading of 10.00 on coefficient 1000.
        For Each n In {8, 9}
            ' For n = 8 and 9 the reading goes to 传感器9电阻 and to the word two above it, and the
            ' coefficient goes to CompanyJZAddr + 9 and CompanyJZAddr + 10.
            Register(JianKongAddr + JianKong.传感器9电阻 + 2 * (n - 8), 1000)
            Register(CompanyJZAddr + 1 + n, 1000)
        Next
        Dim f = CType(Page("DataAdjust"), Frm_Calibrate_APC715)
        ' Waits until the page shows 10.00 for sensor 10 and JZSJData(10) holds the coefficient.
        RunUntil(Function() f.Btn_All_1.Enabled AndAlso f.LblV_110.Text = "10.00" AndAlso JZSJData(10) = 1000)
        Dim Values = {f.NumericUpDown11, f.NumericUpDown12, f.NumericUpDown13, f.NumericUpDown14, f.NumericUpDown15, f.NumericUpDown16, f.NumericUpDown17, f.NumericUpDown18}
        For n = 0 To 7
            Values(n).Value = n + 1
        Next
        ' The third box is set to 30 after the loop, which replaces its 3.
        f.NumericUpDown13.Value = 30
        f.Btn_All_1.PerformClick()
        RunUntil(Function() Common.ComCmd.WriteJZData = 0)
        Assert.Equal(65535, CInt(JZDataBuf(36)))
        ' Words(k) is register CompanyJZAddr + 1 + k. Words 8 and 9 become 1200 for the two ratio
        ' channels. Words 34 to 41 are ten times the boxes, except the third, whose 30 gives 0 and
        ' an error mark while the fourth box gets no mark.
        Dim Words = Enumerable.Range(CompanyJZAddr + 1, 44).Select(Function(a) Register(a)).ToArray()
        Assert.Equal({1200, 1200}, Words.Skip(8).Take(2))
        Assert.Equal({10, 20, 0, 40, 50, 60, 70, 80}, Words.Skip(34).Take(8))
        Assert.NotEmpty(f.ErrorProvider1.GetError(f.NumericUpDown13))
        Assert.Empty(f.ErrorProvider1.GetError(f.NumericUpDown14))
    End Sub

    <Fact>
    Public Sub ClockPageSetButtonWritesTheClockToTheController()
        Register(1203, ContrPassword)
        Dim Rows = Page("TimeAdjust").Controls(0).Controls
        ' Rows 0 and 6 take the year 27 and the second 45, row 7 is the set button, and both
        ' values must land in the controller's clock registers.
        CType(Rows(0), UserControl.EditConfig_).CValue = 27
        CType(Rows(6), UserControl.EditConfig_).CValue = 45
        CType(Rows(7), Button).PerformClick()
        RunUntil(Function() Common.ComCmd.WriteJZData = 0)
        Assert.Equal(27, Register(JianKongAddr + JianKong.控制器时间年))
        Assert.Equal(45, Register(JianKongAddr + JianKong.控制器时间秒))
    End Sub

    <Fact>
    Public Sub SpeedPageCommandWritesItsRegister()
        Register(1203, ContrPassword)
        Dim f = CType(Page("AdjSpend"), Frm_SpeedAdjust)
        ' Command index 4 with 5 in EditConfig_19 must write 5 into the 同步跟踪脉冲 entry of the 2400
        ' block.
        f.ComboBox1.SelectedIndex = 4
        f.EditConfig_19.CValue = 5
        f.Button17.PerformClick()
        RunUntil(Function() Common.ComCmd.WriteJZData = 0)
        Assert.Equal(5, Register(BigConfig_2400.ConfigList(CV_BigConfig.同步跟踪脉冲).Address))
    End Sub

    <Fact>
    Public Sub PlcPageWritesItsRowsWithTheSettingsAndReadsThemBack()
        Register(1203, ContrPassword)
        Dim f = CType(Page("PLC"), Frm_PLC)
        InitPLC()
        ' One logic row with first byte 9 is written with the settings. Zeroing that byte before
        ' BtnRead makes the listed 09 come from the controller.
        PLC_Count = 1
        PLC_Logic_Data(0, 0) = 9
        ' A function label past its 20 bytes leaves the next function's bytes alone.
        Config_string.函数1显示字符串 = New String("F"c, 25)
        Unchanged()
        f.BtnWrite.PerformClick()
        RunUntil(Function() Not Common.ComCmd.WConfig)
        PLC_Logic_Data(0, 0) = 0
        f.BtnRead.PerformClick()
        Assert.StartsWith("001: 09", f.ListBox2.Items(0))
        Assert.Equal(0, CInt(PLC_Function_Data(30)))
    End Sub

    <Fact>
    Public Sub UserPageRowDeletedOnThePageIsWrittenWithTheSettings()
        Register(1203, ContrPassword)
        ' Row1 is the register of entry 14 of the 1200 block. The first two rows hold &H600 and
        ' &H700, and entry 20 holds &HFE00.
        Dim Row1 As Integer = BigConfig_1200.ConfigList(14).Address
        Register(Row1, &H600)
        Register(Row1 + 1, &H700)
        Register(BigConfig_1200.ConfigList(20).Address, &HFE00)
        Dim f = CType(Page("UserPage"), Frm_UserPage_HGM6100N)
        Common.ComCmd.RConfig = True
        RunUntil(Function() Not Common.ComCmd.RConfig)
        Dim Pages = f.FlowLayoutPanel2.Controls
        ' The second page is a full user page, and the page under the pointer shows its move and
        ' close icons, also when the pointer comes back from another page.
        Assert.True(CType(Pages(1), DefinePage_HGM6100N).PnlUserpage.Visible)
        For Each i In {0, 1, 0}
            CType(Pages(i), DefinePage_HGM6100N).MouseEnter_Define()
        Next
        Assert.True(CType(Pages(0), DefinePage_HGM6100N).PictureBox3.Visible)
        Dim Rows = CType(Pages(0), DefinePage_HGM6100N).TableLayoutPanel1
        ' Deleting the first row of page 0 and answering Yes to the write dialog sends the
        ' settings, so Row1 becomes 0 and Row1 + 1 keeps &H700.
        CType(Rows.GetControlFromPosition(0, 0), DefineRow_HGM6100N).DeleteMe()
        Answer = DialogResult.Yes
        Window.Menu_WriteConfig.PerformClick()
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Assert.Equal(0, Register(Row1))
        Assert.Equal(&H700, Register(Row1 + 1))
    End Sub

    <Fact>
    Public Sub UserPageEditorLeftAndReopenedKeepsTheLayoutRead()
        ' Three rows are read; leaving for Module and coming back must leave entries 14 to 16 as
        ' they were read.
        Dim Row1 As Integer = BigConfig_1200.ConfigList(14).Address
        Register(Row1, &H600)
        Register(Row1 + 1, &H700)
        Register(Row1 + 2, &H800)
        Page("UserPage")
        Common.ComCmd.RConfig = True
        RunUntil(Function() Not Common.ComCmd.RConfig)
        Page("Module")
        Page("UserPage")
        Assert.Equal({&H600, &H700, &H800}, {CInt(BigConfig_1200.ConfigList(14).IndataValue), CInt(BigConfig_1200.ConfigList(15).IndataValue), CInt(BigConfig_1200.ConfigList(16).IndataValue)})
    End Sub

    <Fact>
    Public Sub CustomDisplayRowIsKeptInThePlcImage()
        PLC_CustomDis_Data(0) = 0
        ' Checking the first row's box and pressing Button1 must store 1 in byte 0 of the custom
        ' display table, and Using closes the form afterwards.
        Using f As New Frm_PLC_CustomDis
            f.Show()
            f.UC_PLC_CustomDis1.CheckBox1.Checked = True
            f.Button1.PerformClick()
        End Using
        Assert.Equal(1, CInt(PLC_CustomDis_Data(0)))
    End Sub

    <Fact>
    Public Sub CustomLabelIsWrittenAndReadBack()
        Register(1203, ContrPassword)
        ' The sensor 3 label is cleared before the read, so the read must restore it. The sensor 2
        ' label carries a non-ASCII letter, which must come back unchanged.
        Config_string.传感器3字符串 = "Tank"
        Config_string.传感器2字符串 = "Tönk"
        Unchanged()
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Config_string.传感器3字符串 = ""
        Common.ComCmd.RConfig = True
        RunUntil(Function() Not Common.ComCmd.RConfig)
        Assert.Equal("Tank", Config_string.传感器3字符串)
        Assert.Equal("Tönk", Config_string.传感器2字符串)
    End Sub

    <Fact>
    Public Sub LanguagePackLandsInTheControllerFlash()
        ' MenuString holds hex pairs, and after the write the four bytes 01 02 A0 FF must read
        ' back from &H8037000 with function 11.
        ZK.MenuString = "0102A0FF"
        Common.ComCmd.WriteLangString = True
        RunUntil(Function() Not Common.ComCmd.WriteLangString)
        ' The timer is stopped so that no pass shares the link with the direct read.
        Window.Timer1.Stop()
        readzkList.Clear()
        Assert.True(ReadWriteZiKu(0, 11, &H8037000, 8))
        Assert.Equal(New Byte() {1, 2, &HA0, &HFF}, readzkList.ToArray())
        ' A serial port that throws ends the transfer as a failure and frees the link.
        Dim Style As Integer = Common.ComStyle
        Common.ComStyle = 1
        Try
            Assert.False(ReadWriteZiKu(0, 11, &H8037000, 8))
        Finally
            Common.ComStyle = Style
        End Try
        Assert.False(Common.Com_Hold)
    End Sub

    <Fact>
    Public Sub LanguagePackPageWritesTwice()
        Window.Menu_Translate.PerformClick()
        Dim f = CType(Common.fr, Frm_Translate)
        ' Each line is sent, and the test waits for the button to come back and WriteLangString to
        ' clear, so the second write starts only after the first has ended.
        For Each Line In {"A", "B"}
            f.TextBox1.Text = Line
            f.Button2.PerformClick()
            RunUntil(Function() f.Button2.Enabled AndAlso Not Common.ComCmd.WriteLangString)
        Next
        Window.Timer1.Stop()
        readzkList.Clear()
        Assert.True(ReadWriteZiKu(0, 11, &H8037000, 2))
        ' The first byte read back must equal the first hex pair of the MenuString left after both
        ' writes.
        Assert.Equal(CByte("&H" & ZK.MenuString.Substring(0, 2)), readzkList(0))
    End Sub

    <Fact>
    Public Sub BootPictureFromTheModulePageIsSentWithTheSettings()
        Register(1203, ContrPassword)
        ' The picture button must show on the Module page. The 240 × 128 bitmap is white except
        ' for one black pixel at (0, 1).
        Assert.True(CType(Page("Module"), Frm_Module).BtnPicture.Visible)
        Using Pic As New Bitmap(240, 128)
            Using g = Graphics.FromImage(Pic)
                g.Clear(Color.White)
            End Using
            Pic.SetPixel(0, 1, Color.Black)
            PicDefine.LoadPicture(Pic, PicDefine.PicData)
        End Using
        Unchanged()
        ' WritePicture goes out with the settings write, so the test waits only on WConfig, and
        ' the bytes at &H8040000 must then read back as 2, 0.
        Common.ComCmd.WritePicture = True
        Common.ComCmd.WConfig = True
        RunUntil(Function() Not Common.ComCmd.WConfig)
        Window.Timer1.Stop()
        readzkList.Clear()
        Assert.True(ReadWriteZiKu(0, 11, &H8040000, 4))
        Assert.Equal(New Byte() {2, 0}, readzkList.ToArray())
    End Sub

    <Fact>
    Public Sub SettingsReadWithEmptyLabelsAreSavedAndOpenedAgain()
        Common.ComCmd.RConfig = True
        RunUntil(Function() Not Common.ComCmd.RConfig)
        Dim File As String = IO.Path.GetTempFileName() & ".hgm"
        Assert.True(Window.Controller.SaveFile(File))
        Assert.True(Window.Controller.LoadFile(File))
        Assert.Equal("", Config_string.传感器3字符串)
        ' A file without the PLC label section keeps the labels, and saves and opens again.
        Dim Doc As New System.Xml.XmlDocument()
        Doc.Load(File)
        ' Removing the PLCString section checks that a file without it still loads, saves and
        ' loads again.
        Dim Labels As System.Xml.XmlNode = Doc.SelectSingleNode("//PLCString")
        Labels.ParentNode.RemoveChild(Labels)
        Doc.Save(File)
        Assert.True(Window.Controller.LoadFile(File))
        Assert.True(Window.Controller.SaveFile(File))
        Assert.True(Window.Controller.LoadFile(File))
        Assert.Equal("", Config_string.函数1显示字符串)
    End Sub

    <Fact>
    Public Sub PrintWritesTheSettingsTextAndShowsItsPreview()
        Dim Temp As String = Application.StartupPath & "\PrintConfigTemp.hgm"
        ' The file is deleted first, so its presence afterwards shows that Print wrote it, and the
        ' preview is counted by Dialogs.
        If IO.File.Exists(Temp) Then IO.File.Delete(Temp)
        Window.Menu_Print.PerformClick()
        Assert.True(IO.File.Exists(Temp))
        Assert.True(Dialogs > 0)
    End Sub
End Class
