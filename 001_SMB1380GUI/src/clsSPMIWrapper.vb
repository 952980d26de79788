''' <summary>
''' Wraps one SPMIDongle.clsSPMI object behind a single shared instance and turns register requests
''' into its ReadExtendedLong and WriteExtendedLong calls. Direct reads and writes take a packed
''' full address, either from a BadgerRegister or as a Long. They split it into slave, peripheral
''' and register bytes and OR the slave id with SLAVEIDMASK before every transfer. The _PBS methods
''' drive an indirect memory interface on the peripheral and registers named by IndirectAddressing.
''' InitializeIndirectAddressing_Read_PBS sets three configuration registers, and
''' TerminateOTPReads_PBS and Disable_Mem_Access_PBS write zero back to two of them. Most direct
''' calls swallow exceptions, so a failed read shows up only as an empty array.
''' </summary>
Public Class clsSPMIWrapper
    ''' <summary>
    ''' Created on the first GetSPMIWrapper call. The private constructor keeps it the only
    ''' instance, so all callers share one dongle object.
    ''' </summary>
    Private Shared objSPMIWrapper As clsSPMIWrapper
    Private objSPMI As SPMIDongle.clsSPMI

    ''' <summary>
    ''' ORed into every slave id before it reaches the dongle. For example, slave 0 goes out as 2
    ''' and slave 1 as 3, while ids that already have this bit set are unchanged.
    ''' </summary>
    Private Const SLAVEIDMASK As Integer = 2

    ''' <summary>
    ''' Private, so instances come only from GetSPMIWrapper. The dongle object created here lives as
    ''' long as the wrapper.
    ''' </summary>
    Private Sub New()
        objSPMI = New SPMIDongle.clsSPMI
    End Sub

    ''' <summary>
    ''' The first call builds the instance, and every later call returns that same object.
    ''' </summary>
    Public Shared Function GetSPMIWrapper() As clsSPMIWrapper
        If IsNothing(objSPMIWrapper) Then
            objSPMIWrapper = New clsSPMIWrapper
        Else

        End If
        Return objSPMIWrapper
    End Function
    ''' <summary>
    ''' Reports the dongle object's DongleFound value without attempting a transfer.
    ''' </summary>
    Public Function DongleConnected() As Boolean
        Return objSPMI.DongleFound
    End Function
    ''' <summary>
    ''' Reads one byte at the register a BadgerRegister names and returns the dongle's array. If any
    ''' step throws, it returns the empty array it started with.
    ''' </summary>
    Public Function ReadI2C(ByVal br As BadgerRegister) As Byte()
        Dim btData() As Byte = {}
        Dim intSlaveId As Integer
        Dim intPeripheralId As Integer
        Dim intRegisterAddress As Integer

        Try
            Dim lngAddress As Long
            lngAddress = br.FullAddress
            lngAddress = lngAddress And 131071

            ' FullAddress packs the slave, peripheral and register bytes from high to low. For
            ' example, &H24144 gives slave 2, peripheral &H41 and register &H44.
            intSlaveId = br.FullAddress >> 16
            intPeripheralId = (br.FullAddress >> 8) And &HFF
            intRegisterAddress = br.FullAddress And &HFF

            intSlaveId = intSlaveId Or SLAVEIDMASK
            btData = objSPMI.ReadExtendedLong(intSlaveId, intPeripheralId, intRegisterAddress, 1)
        Catch ex As Exception
        End Try

        Return btData
    End Function
    ''' <summary>
    ''' Reads consecutive bytes starting at a packed address. Counts above eight are cut to eight
    ''' rather than rejected, and other counts pass to the dongle unchanged.
    ''' </summary>
    Public Function ReadI2C(ByVal lngFullAddress As Long, ByVal intCount As Integer) As Byte()
        Dim btData() As Byte = {}
        Dim intSlaveId As Integer
        Dim intPeripheralId As Integer
        Dim intRegisterAddress As Integer

        Try
            If intCount > 8 Then intCount = 8
            intSlaveId = lngFullAddress >> 16
            intPeripheralId = (lngFullAddress >> 8) And &HFF
            intRegisterAddress = lngFullAddress And &HFF

            intSlaveId = intSlaveId Or SLAVEIDMASK
            btData = objSPMI.ReadExtendedLong(intSlaveId, intPeripheralId, intRegisterAddress, intCount)
        Catch ex As Exception
        End Try

        Return btData
    End Function
    ''' <summary>
    ''' Writes a BadgerRegister's value as one byte to its register. When Sec_Lock_Access is 1, it
    ''' first makes the same &amp;HA5 write to register &amp;HD0 of that peripheral that
    ''' SEC_ACCESS_UNLOCK makes, and the value write follows it.
    ''' </summary>
    Public Sub WriteI2C(ByVal br As BadgerRegister)
        Try
            Dim intDataArray(0) As Integer
            Dim intSlaveId As Integer
            Dim intPeripheralId As Integer
            Dim intRegisterAddress As Integer

            Dim lngAddress As Long
            lngAddress = br.FullAddress
            lngAddress = lngAddress And 131071

            intSlaveId = br.FullAddress >> 16
            intPeripheralId = (br.FullAddress >> 8) And &HFF
            intRegisterAddress = br.FullAddress And &HFF

            If br.Sec_Lock_Access = 1 Then
                intDataArray(0) = &HA5
                objSPMI.WriteExtendedLong(intSlaveId Or SLAVEIDMASK, intPeripheralId, &HD0, 1, intDataArray)
            End If

            intDataArray(0) = br.RegisterValue
            objSPMI.WriteExtendedLong(intSlaveId Or SLAVEIDMASK, intPeripheralId, intRegisterAddress, 1, intDataArray)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Writes all values as one burst starting at the register. Arrays longer than eight elements
    ''' are dropped with no write and no error. There is no Try here, so dongle exceptions reach the
    ''' caller.
    ''' </summary>
    Public Sub WriteI2C(ByVal lngFullAddress As Long, ByVal intDataArray() As Integer)
        Dim intCount As Integer = intDataArray.Length
        If intCount > 8 Then
            Exit Sub
        End If
        Dim intSlaveId As Integer
        Dim intPeripheralId As Integer
        Dim intRegisterAddress As Integer

        intSlaveId = lngFullAddress >> 16
        intPeripheralId = (lngFullAddress >> 8) And &HFF
        intRegisterAddress = lngFullAddress And &HFF

        objSPMI.WriteExtendedLong(intSlaveId Or SLAVEIDMASK, intPeripheralId, intRegisterAddress, intCount, intDataArray)
    End Sub
    ''' <summary>
    ''' Writes br's value and then br1's value as a two-byte burst starting at br's register. br1
    ''' supplies only its value, while the address, slave id and lock flag all come from br.
    ''' </summary>
    Public Sub WriteI2C2Bytes(ByVal br As BadgerRegister _
                            , ByVal br1 As BadgerRegister)
        Try
            Dim intDataArray(0) As Integer
            Dim intDataArrayWithCntWrite(1) As Integer

            Dim intSlaveId As Integer
            Dim intPeripheralId As Integer
            Dim intRegisterAddress As Integer

            Dim lngAddress As Long
            lngAddress = br.FullAddress
            lngAddress = lngAddress And 131071

            intSlaveId = br.FullAddress >> 16
            intPeripheralId = (br.FullAddress >> 8) And &HFF
            intRegisterAddress = br.FullAddress And &HFF

            If br.Sec_Lock_Access = 1 Then
                intDataArray(0) = &HA5
                objSPMI.WriteExtendedLong(intSlaveId Or SLAVEIDMASK, intPeripheralId, &HD0, 1, intDataArray)
            End If

            intDataArrayWithCntWrite(0) = br.RegisterValue
            intDataArrayWithCntWrite(1) = br1.RegisterValue
            objSPMI.WriteExtendedLong(intSlaveId Or SLAVEIDMASK, intPeripheralId, intRegisterAddress, 2, intDataArrayWithCntWrite)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sends &amp;HA5 to register &amp;HD0 of the given slave and peripheral, with the slave id
    ''' ORed with SLAVEIDMASK like every other transfer. Errors are swallowed.
    ''' </summary>
    Public Sub SEC_ACCESS_UNLOCK(ByVal intSlaveId As Integer _
                            , ByVal intPeripheralId As Integer)
        Try
            Dim intDataArray(0) As Integer

            intDataArray(0) = &HA5
            objSPMI.WriteExtendedLong(intSlaveId Or SLAVEIDMASK, intPeripheralId, &HD0, 1, intDataArray)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads the indirect address, then writes intData(0) through intData(3) to the four write-data
    ''' registers in order, pausing 10 ms after each one. intData needs at least four elements, and
    ''' any extra elements are ignored. No exceptions are caught here.
    ''' </summary>
    Public Sub Write_Indirect_Single_PBS(ByVal intAddress As Integer, ByVal intData() As Integer)
        With New IndirectAddressing()
            Dim iData() As Integer
            ReDim iData(0)

            SetupIndirectAddress_PBS(intAddress)

            'load the write data bytes
            iData(0) = intData(0)
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_WR_DATA0, 1, iData)
            System.Threading.Thread.Sleep(10)

            iData(0) = intData(1)
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_WR_DATA1, 1, iData)
            System.Threading.Thread.Sleep(10)

            iData(0) = intData(2)
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_WR_DATA2, 1, iData)
            System.Threading.Thread.Sleep(10)

            iData(0) = intData(3)
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_WR_DATA3, 1, iData)
            System.Threading.Thread.Sleep(10)
        End With
    End Sub
    ''' <summary>
    ''' Writes three PBS configuration registers in a fixed order: &amp;H8 to &amp;HE2, then the
    ''' source select to the config register, then the read mode to the control register. It returns
    ''' True whenever none of the writes throws.
    ''' </summary>
    Public Function InitializeIndirectAddressing_Read_PBS() As Boolean
        With New IndirectAddressing
            Dim iData() As Integer
            Dim mem_src_sel As Integer = &H80 '0x80: MEM_SRC_OTP 0x00 MEM_SRC_SRAM
            Dim mem_access_read_mode As Integer = &H0

            ReDim iData(0)

            'Select OTP Address Space   >> MEM_SRC_SEL
            iData(0) = &H8
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, &HE2, 1, iData)

            'RDWR will select read or write
            '0 selects read mode
            '1 selects write mode
            iData(0) = mem_src_sel
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_CFG, 1, iData)

            ' MEM_ACCESS_READ_MODE
            ' 00: fast single reads
            ' 01: continuous reads (need to write new address for more data)
            ' 10: seq reads (address increments on its own)
            ' 11: fast single reads
            iData(0) = mem_access_read_mode
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_CTL, 1, iData)

            Return True
        End With
    End Function
    ''' <summary>
    ''' Reads the four data bytes for one indirect address and widens them to Integers. If the
    ''' dongle returns fewer than four bytes, the copy raises IndexOutOfRangeException to the
    ''' caller.
    ''' </summary>
    Public Function ReadIndirectPage_PBS(ByVal intAddress As Integer) As Integer()
        Dim iData() As Integer
        Dim bytes() As Byte

        bytes = Read_Indirect_Single_PBS(intAddress)

        'load the read data byte0
        ReDim iData(3)
        For intBytes As Integer = 0 To 3 Step 1
            iData(intBytes) = bytes(intBytes)
        Next
        Return iData
    End Function
    ''' <summary>
    ''' Sets the address registers, then reads four bytes in one transfer starting at the first
    ''' read-data register.
    ''' </summary>
    Private Function Read_Indirect_Single_PBS(ByVal intAddress As Integer) As Byte()
        Dim bytes() As Byte
        With New IndirectAddressing
            ReDim bytes(3)
            SetupIndirectAddress_PBS(intAddress)
            bytes = objSPMI.ReadExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_RD_DATA0, 4)
            Return bytes
        End With
    End Function
    ''' <summary>
    ''' Splits intAddress into two bytes and writes the low byte before the high byte. For example,
    ''' &amp;H1234 sends &amp;H34 to the LSB register and then &amp;H12 to the MSB register. Bits
    ''' above 16 are dropped.
    ''' </summary>
    Private Sub SetupIndirectAddress_PBS(ByVal intAddress As Integer)
        Dim intLSB As Integer
        Dim intMSB As Integer
        Dim iData() As Integer
        With New IndirectAddressing
            intLSB = intAddress
            intMSB = (intLSB >> 8) And &HFF
            intLSB = intLSB And &HFF

            ReDim iData(0)

            'set the address
            iData(0) = intLSB
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_ADDR_LSB, 1, iData)
            iData(0) = intMSB
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_ADDR_MSB, 1, iData)
        End With
    End Sub
    ''' <summary>
    ''' Writes 0 to register &amp;HE2, the register that InitializeIndirectAddressing_Read_PBS sets
    ''' to &amp;H8.
    ''' </summary>
    Public Sub TerminateOTPReads_PBS()
        'Terminate OTP Reads
        Dim iData(0) As Integer
        With New IndirectAddressing
            iData(0) = 0
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, &HE2, 1, iData)
        End With
    End Sub
    ''' <summary>
    ''' Writes 0 to the config register that InitializeIndirectAddressing_Read_PBS sets to
    ''' mem_src_sel, &amp;H80.
    ''' </summary>
    Public Sub Disable_Mem_Access_PBS()
        'Disable Mem access
        Dim mem_src_sel As Integer = &H0
        Dim iData(0) As Integer
        With New IndirectAddressing
            iData(0) = mem_src_sel
            objSPMI.WriteExtendedLong(.SLAVE_ID Or SLAVEIDMASK, .PBS_PERIPHERAL_ID, .PBS_MEM_INTF_CFG, 1, iData)
        End With
    End Sub
End Class
