''' <summary>APC1700.Common_APC1700.ReadWriteData over the TCP link, against the controller stand-in.</summary>
Public Class StandInTests
    ''' <summary>
    ''' Register 1234 is written to address 0 and read back from ModAddr with count 1, so InData(0)
    ''' must hold 4321.
    ''' </summary>
    <Fact>
    Public Sub WrittenRegisterReadsBack()
        Using New StandIn()
            Assert.True(APC1700.Common_APC1700.ReadWriteData(0, 6, 1234, 4321))
            Assert.True(APC1700.Common_APC1700.ReadWriteData(DALDARA.Common.ModAddr, 3, 1234, 1))
            Assert.Equal(4321US, APC1700.Define_APC1700.InData(0))
        End Using
    End Sub

    ''' <summary>
    ''' Words at 3000 and 3125 are set, then 130 are read from 3000. InData must be joined whole:
    ''' index 0 gives 11, and index 125 (3125 - 3000) gives 22.
    ''' </summary>
    <Fact>
    Public Sub ReadLongerThanOneFrameComesBackWhole()
        Using New StandIn()
            Assert.True(APC1700.Common_APC1700.ReadWriteData(0, 6, 3000, 11))
            Assert.True(APC1700.Common_APC1700.ReadWriteData(0, 6, 3125, 22))
            Assert.True(APC1700.Common_APC1700.ReadWriteData(DALDARA.Common.ModAddr, 3, 3000, 130))
            Assert.Equal(130, APC1700.Define_APC1700.InData.Length)
            Assert.Equal(11US, APC1700.Define_APC1700.InData(0))
            Assert.Equal(22US, APC1700.Define_APC1700.InData(125))
        End Using
    End Sub

    ''' <summary>
    ''' Stop ends the controller process but leaves the link, so the read fails and must set
    ''' ComData_Err.
    ''' </summary>
    <Fact>
    Public Sub StoppedStandInFailsWithinTheRetryBudget()
        Using s As New StandIn()
            s.Stop()
            Dim t = Stopwatch.StartNew()
            Assert.False(APC1700.Common_APC1700.ReadWriteData(DALDARA.Common.ModAddr, 3, 217, 1))
            ' Three attempts of at most 5 s each.
            Assert.InRange(t.ElapsedMilliseconds, 0, 16000)
            Assert.True(DALDARA.Common.ComData_Err)
        End Using
    End Sub
End Class
