Imports APC715N

Public Class APC715NSupportTests
    <Fact>
    Public Sub SetInitvalueBuildsTheFourteenBlocksAtTheirAddresses()
        InitValue_APC715N.SetInitvalue()
        Dim blocks = {BigConfig_1000, BigConfig_1100, BigConfig_1200, BigConfig_1300, BigConfig_1400, BigConfig_2000, BigConfig_2200,
                      BigConfig_2400, BigConfig_2500, BigConfig_2600, BigConfig_2800, BigConfig_5000, BigConfig_6000, BigConfig_7000}
        Dim bases = {1000, 1100, 1200, 1300, 1400, 2000, 2200, 2400, 2500, 2600, 2800, 5000, 6000, 7000}
        Dim counts = {15, 71, 40, 30, 580, 135, 86, 40, 50, 100, 50, 242, 34, 402}
        For i = 0 To 13
            Assert.Equal("Config_" & bases(i), blocks(i).Name)
            Assert.Equal(counts(i), blocks(i).ConfigList.Count)
            Assert.Equal(bases(i), CInt(blocks(i).ConfigList.First().Address))
            Assert.Equal(bases(i) + counts(i) - 1, CInt(blocks(i).ConfigList.Last().Address))
        Next
    End Sub
End Class
