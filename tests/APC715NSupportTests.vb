Imports APC715N

''' <summary>The APC715N part's settings blocks and PLC image, against the controller stand-in where they talk to it.</summary>
Public Class APC715NSupportTests
    ''' <summary>
    ''' xUnit runs the constructor once per test, so each test starts from blocks rebuilt with their
    ''' defaults and a new progress bar.
    ''' </summary>
    Public Sub New()
        DALDARA.Common.ProgressBar = New ToolStripProgressBar
        InitValue_APC715N.SetInitvalue()
    End Sub

    <Fact>
    Public Sub SetInitvalueBuildsTheFourteenBlocksAtTheirAddresses()
        Dim blocks = {BigConfig_1000, BigConfig_1100, BigConfig_1200, BigConfig_1300, BigConfig_1400, BigConfig_2000, BigConfig_2200,
                      BigConfig_2400, BigConfig_2500, BigConfig_2600, BigConfig_2800, BigConfig_5000, BigConfig_6000, BigConfig_7000}
        Dim bases = {1000, 1100, 1200, 1300, 1400, 2000, 2200, 2400, 2500, 2600, 2800, 5000, 6000, 7000}
        Dim counts = {15, 71, 40, 30, 580, 135, 86, 40, 50, 100, 50, 242, 34, 402}
        ' Each block is named Config_ plus its base, and its entries run from the base to base +
        ' count − 1. For example, the 1400 block covers 1400 to 1979.
        For i = 0 To 13
            Assert.Equal("Config_" & bases(i), blocks(i).Name)
            Assert.Equal(counts(i), blocks(i).ConfigList.Count)
            Assert.Equal(bases(i), CInt(blocks(i).ConfigList.First().Address))
            Assert.Equal(bases(i) + counts(i) - 1, CInt(blocks(i).ConfigList.Last().Address))
        Next
    End Sub

    <Fact>
    Public Sub WriteConfigWritesOnlyTheChangedRegisters()
        Using New StandIn()
            ' Entries 0 and 1 hold their default 1 on both sides, so the device keeps its 0.
            BigConfig_1000.ConfigList(2).IndataValue = 77
            Assert.True(BigConfig_1000.WriteConfig(0, 10))
            ' A read of three words from 1000 must then show the device's 0 and 0 followed by the
            ' written 77.
            Assert.True(ReadWriteData(DALDARA.Common.ModAddr, 3, 1000, 3))
            Assert.Equal(New UShort() {0, 0, 77}, InData)
        End Using
    End Sub

    <Fact>
    Public Sub WriteConfigWritesThePasswordOnlyWhenAsked()
        Using New StandIn()
            ' The password entry sits at register 1203. Without the flag WriteConfig leaves it at
            ' 0; with the flag the 1234 goes out.
            BigConfig_1200.ConfigList(Config_1200.密码设置).IndataValue = 1234
            IFWriteContrPassword = False
            Assert.True(BigConfig_1200.WriteConfig(0, 10))
            Assert.True(ReadWriteData(DALDARA.Common.ModAddr, 3, 1203, 1))
            Assert.Equal(0US, InData(0))
            IFWriteContrPassword = True
            Assert.True(BigConfig_1200.WriteConfig(0, 10))
            Assert.True(ReadWriteData(DALDARA.Common.ModAddr, 3, 1203, 1))
            Assert.Equal(1234US, InData(0))
            ' Set back because the flag is module state that later tests read.
            IFWriteContrPassword = False
        End Using
    End Sub

    <Fact>
    Public Sub MainWorkPollsTheMonitorBlock()
        Using New StandIn()
            WorkNum = 1
            MainWork_APC715N()
            Assert.Equal(1500US, RealTimeData(0))
            Assert.Equal(CUShort(NewFontVer), RealTimeData(JianKong.控制器软件版本))
        End Using
    End Sub

    <Fact>
    Public Sub PLCImageWrittenIsReadBack()
        Using New StandIn()
            RealTimeData(JianKong.控制器软件版本) = NewFontVer
            InitPLC()
            PLC_Count = 3
            ' The three rows hold the bytes 1 to 48 at row i \ 16 and column i Mod 16, so the
            ' value 17 lands in row 1, column 0.
            For i = 0 To 47
                PLC_Logic_Data(i \ 16, i Mod 16) = i + 1
            Next
            Dim tables = {PLC_Timer_Data, PLC_Counter_Data, PLC_Function_Data, PLC_CycleTimer_Data, PLC_CommRT_Data, PLC_CustomDis_Data}
            For t = 0 To tables.Length - 1
                For i = 0 To tables(t).Length - 1
                    ' Each table gets (i × 7 + t) Mod 256, which differs between tables and wraps
                    ' around. For example, table 2 at index 40 holds (280 + 2) Mod 256 = 26.
                    tables(t)(i) = (i * 7 + t) Mod 256
                Next
            Next
            Assert.True(WritePLCData())

            InitPLC()
            ' InitPLC and a new 690 × 16 logic array clear what was written, so the comparisons
            ' below depend on the data ReadPLCData brought back.
            PLC_Logic_Data = New Byte(689, 15) {}
            Assert.True(ReadPLCData())
            Assert.Equal(3, PLC_Count)
            Assert.Equal(Enumerable.Range(1, 48).Select(Function(n) CByte(n)), TwoToOneArray(PLC_Logic_Data, 3))
            Dim read = {PLC_Timer_Data, PLC_Counter_Data, PLC_Function_Data, PLC_CycleTimer_Data, PLC_CommRT_Data, PLC_CustomDis_Data}
            For t = 0 To read.Length - 1
                Assert.Equal(tables(t), read(t))
            Next
        End Using
    End Sub
End Class
