Imports SPMIDongle

' The dongle is one per process (clsTalk, clsIO and the stand-in are singletons), so no two tests
' may talk to it at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' SPMIDongle's own classes against the dongle stand-in (stubs/dongle), which sees a bus with one
''' I2C slave at 8-bit address &amp;H10 and SPMI slave id 2, as the register file below says.
''' </summary>
Public Class DongleStubTests
    Implements IDisposable

    Private Const SLAVE As Integer = &H10
    Private Const ABSENT As Integer = &H20
    Private ReadOnly _strRegisterFile As String = Path.GetTempFileName()

    Public Sub New()
        File.WriteAllText(_strRegisterFile, "# test bus" & vbLf & "i2c 10 0104 51 17" & vbLf & "spmi 2 0105 2A" & vbLf)
        Environment.SetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE", _strRegisterFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("SPMIDONGLE_REGISTER_FILE", Nothing)
        File.Delete(_strRegisterFile)
    End Sub

    Private Shared Function NewI2C(ByVal blnHW As Boolean) As Object
        Dim oInit As New clsDongleInit
        Assert.True(oInit.InitModule(If(blnHW, clsGlobals.ProtocolType.I2CHW, clsGlobals.ProtocolType.I2CSW), 1, False))
        ' clsHWI2C and clsSWI2C have the same members; the tests call them late bound.
        If blnHW Then Return New clsHWI2C
        Return New clsSWI2C
    End Function

    <Fact>
    Public Sub InitModuleConnectsForEachProtocol()
        For Each intType As clsGlobals.ProtocolType In [Enum].GetValues(GetType(clsGlobals.ProtocolType))
            Dim oInit As New clsDongleInit
            Assert.True(oInit.InitModule(intType, 3, True))
            Assert.True(oInit.DongleConnected)
            Assert.Equal(intType, oInit.ProtocolType)
            Assert.NotEqual("", oInit.FirmwareVersion(0))
        Next
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub I2CWritesThenReadsBack(ByVal blnHW As Boolean)
        Dim oI2C As Object = NewI2C(blnHW)

        oI2C.WriteByte(SLAVE, &H12, &HA5)
        Assert.False(oI2C.I2CError)
        Assert.Equal(CByte(&HA5), CByte(oI2C.ReadByte(SLAVE, &H12)))
        oI2C.WriteByte_16Bit(SLAVE, &H2E0, &H5A)
        Assert.Equal(New Byte() {&H5A, 0}, CType(oI2C.Read_Byte_16Bit(SLAVE, &H2E0), Byte()))

        Assert.Equal(New Byte() {3, 0}, CType(oI2C.WritePage(SLAVE, &H40, 3, New Integer() {1, 2, 3}), Byte()))
        Assert.Equal(New Integer() {1, 2, 3}, CType(oI2C.ReadBytePage(SLAVE, &H40, 3), Integer()))
        If blnHW Then
            ' Past the dongle's 16-byte page, the first 16 values are written.
            Assert.Equal(New Byte() {16, 0}, CType(oI2C.WritePage(SLAVE, &H50, 20, Enumerable.Range(1, 20).ToArray()), Byte()))
            Assert.False(oI2C.I2CError)
            Assert.Equal(Enumerable.Range(1, 16).ToArray(), CType(oI2C.ReadBytePage(SLAVE, &H50, 16), Integer()))
        End If
        Assert.Equal(New Byte() {4, 0}, CType(oI2C.WritePage_16Bit(SLAVE, &H1230, 4, New Integer() {9, 8, 7, 6}), Byte()))
        Assert.Equal(New Byte() {9, 8, 7, 6}, CType(oI2C.ReadPage_16Bit(SLAVE, &H1230, 4), Byte()))
        Assert.False(oI2C.I2CError)
        ' Values the register file set, and a register never written.
        Assert.Equal(New Byte() {&H51, &H17, 0}, CType(oI2C.ReadPage_16Bit(SLAVE, &H104, 3), Byte()))

        ' A slave that is not on the bus NACKs.
        oI2C.WriteByte_16Bit(ABSENT, &H2E0, &H5A)
        Assert.True(oI2C.I2CError)
        Assert.NotEqual(CByte(0), CType(oI2C.Read_Byte(ABSENT, &H12), Byte())(1))
        oI2C.ReadPage_16Bit(ABSENT, &H104, 2)
        Assert.True(oI2C.I2CError)
        Assert.True(oI2C.DongleFound)
    End Sub

    <Theory, InlineData(True), InlineData(False)>
    Public Sub I2CFindsThePresentSlave(ByVal blnHW As Boolean)
        Dim oI2C As Object = NewI2C(blnHW)

        Assert.Equal(0, CInt(oI2C.CheckForAck(SLAVE)))
        Assert.Equal(1, CInt(oI2C.CheckForAck(ABSENT)))
        Assert.Equal(SLAVE, CInt(oI2C.FindNextSlaveAddress(0)))
        Assert.Equal(-1, CInt(oI2C.FindNextSlaveAddress(SLAVE + 2)))
    End Sub

    <Fact>
    Public Sub SPMIWritesThenReadsBackAndParksTheBus()
        Assert.True(New clsDongleInit().InitModule(clsGlobals.ProtocolType.SPMI, 1, False))
        Dim oSPMI As New clsSPMI

        oSPMI.WriteExtendedLong(2, &H1C, &H40, 3, New Integer() {&H11, &H22, &H33})
        Assert.Equal(New Byte() {&H11, &H22, &H33}, oSPMI.ReadExtendedLong(2, &H1C, &H40, 3).Take(3))
        Assert.Equal(CByte(&H2A), oSPMI.ReadExtendedLong(2, 1, 5, 1)(0))   ' set by the register file
        Assert.Equal(CByte(0), oSPMI.ReadExtendedLong(3, &H1C, &H40, 1)(0))
        Assert.Equal(New Byte() {0}, oSPMI.SendSPMIBusPark())
        Assert.True(oSPMI.DongleFound)
    End Sub

End Class
