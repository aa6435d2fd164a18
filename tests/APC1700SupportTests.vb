Imports APC1700
Imports DALDARA

Public Class APC1700SupportTests
    <Fact>
    Public Sub SetInitvalueBuildsTheSevenBlocksAtTheirAddressesWithTheirDefaults()
        InitValue_APC1700.SetInitvalue()
        ' Each of the seven blocks must start at its base address, hold the given number of
        ' entries and end at base + count − 1. For example, the last address of the 1300 block is
        ' 1300 + 375 − 1 = 1674.
        Dim blocks = {BigConfig_1000, BigConfig_1100, BigConfig_1200, BigConfig_1300, BigConfig_1700, BigConfig_1900, BigConfig_2300}
        Dim bases = {1000, 1100, 1200, 1300, 1700, 1900, 2300}
        Dim counts = {30, 95, 39, 375, 75, 86, 215}
        For i = 0 To 6
            Assert.Equal(CUInt(bases(i)), blocks(i).Addr)
            Assert.Equal(counts(i), blocks(i).ConfigList.Count)
            Assert.Equal(bases(i) + counts(i) - 1, CInt(blocks(i).ConfigList.Last.Address))
        Next
        ' Spot checks of the defaults SetInitvalue fills in, one per block, spread over InitValue,
        ' IndataValue and ModValue.
        Assert.Equal(8, CInt(BigConfig_1000.ConfigList(4).InitValue))
        Assert.Equal(904, CInt(BigConfig_1100.ConfigList(2).IndataValue))
        Assert.Equal(1234, CInt(BigConfig_1200.ConfigList(9).ModValue))
        Assert.Equal(8224, CInt(BigConfig_1300.ConfigList(235).InitValue))
        Assert.Equal(27, CInt(BigConfig_1700.ConfigList(30).InitValue))
        Assert.Equal(42, CInt(BigConfig_1900.ConfigList(3).InitValue))
        Assert.Equal(30, CInt(BigConfig_2300.ConfigList(214).InitValue))
    End Sub

    <Fact>
    Public Sub WriteConfigWritesOnlyChangedRegistersAndThePasswordOnlyWhenAsked()
        Using New StandIn()
            Common.ProgressBar = New ToolStripProgressBar
            InitValue_APC1700.SetInitvalue()
            ' Entry 4 holds its default 1 on both sides, so the device keeps its 0.
            BigConfig_1200.ConfigList(3).IndataValue = 999
            BigConfig_1200.ConfigList(5).IndataValue = 7
            IFWriteContrPassword = False
            ' With the password flag off, register 1203 keeps its 0 while 1205 takes the 7.
            ' Setting the flag and writing again puts the 999 into 1203.
            Assert.True(BigConfig_1200.WriteConfig(0, 10))
            Assert.True(Common_APC1700.ReadWriteData(Common.ModAddr, 3, 1203, 3))
            Assert.Equal(New UShort() {0, 0, 7}, InData)
            IFWriteContrPassword = True
            Assert.True(BigConfig_1200.WriteConfig(0, 10))
            Assert.True(Common_APC1700.ReadWriteData(Common.ModAddr, 3, 1203, 1))
            Assert.Equal(999US, InData(0))
            ' The flag is module state that later tests read, so it is set back.
            IFWriteContrPassword = False
        End Using
    End Sub

    <Fact>
    Public Sub CrcOfTheCheckStringIs4B37()
        ' CRCH and CRCL both start at &HFF, which makes the &HFFFF start value, and Calc_CRC folds
        ' in one byte per call. &H4B37 is the well-known Modbus CRC check value for the ASCII
        ' digits 1 to 9.
        CRCH = &HFF
        CRCL = &HFF
        For Each b In Text.Encoding.ASCII.GetBytes("123456789")
            Common_APC1700.Calc_CRC(b)
        Next
        Assert.Equal(&H4B37, CInt(CRCH) * 256 + CRCL)
    End Sub

    <Fact>
    Public Sub ControllerFillsStrListFromTheXmlResource()
        ' Building the controller fills StrList, and the length of info_Text_C must equal the
        ' value of the 总数 member.
        Dim c As New APC1700Controller("APC1700", "APC1700")
        Assert.Equal({"m³/h", "L/s"}, ParaSet_APC1700.StrList.FlowUnit)
        Assert.Equal("星期六", ParaSet_APC1700.StrList.WeekList(6))
        Assert.Equal(ParaSet_APC1700.info_Text.总数, CType(ParaSet_APC1700.StrList.info_Text_C.Length, ParaSet_APC1700.info_Text))
    End Sub

    <Fact>
    Public Sub ReadNameNamesTheModelFromRegister217()
        Using New StandIn()
            Assert.Equal("APC1700", New APC1700Controller().ReadName())
        End Using
    End Sub
End Class
