Imports SMB1380GUI.PmicViLibBase

''' <summary>
''' Thin wrapper over the ViLib.ViFpga SPMI calls. Every full address is split the same way:
''' bits 7:0 are the register offset, bits 15:8 are the peripheral ID, and everything from bit
''' 16 up is the slave ID.
''' </summary>
Public Class clsSPMIWrapper_TF_3P0
    ''' <summary>
    ''' Together with the private constructor, this field lets GetSPMIWrapper hand out one
    ''' shared instance.
    ''' </summary>
    Private Shared objSPMIWrapper As clsSPMIWrapper_TF_3P0
    ''' <summary>
    ''' GetSIDPID ORs this into every slave ID, so bit 1 of the packed slave field is always
    ''' set.
    ''' </summary>
    Private Const SLAVEIDMASK As Integer = &H2

    Private Sub New()
        ' nothing to do...
    End Sub

    Public Shared Function GetSPMIWrapper() As clsSPMIWrapper_TF_3P0
        ' The first call creates the instance and later calls return the same object.
        If IsNothing(objSPMIWrapper) Then
            objSPMIWrapper = New clsSPMIWrapper_TF_3P0
        Else
        End If
        Return objSPMIWrapper
    End Function

    Public Function DongleConnected() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Returns Slave ID and Peripheral ID Combined for sending in one command
    ''' </summary>
    ''' <param name="intSID"></param>
    ''' <param name="intPID"></param>
    ''' <returns>Combined Value of Slave and Peripheral ID</returns>
    Private Function GetSIDPID(ByVal intSID As Integer, ByVal intPID As Integer) As Long
        ' Packs the IDs in the form the SpmiSend calls take: slave from bit 16 up with bit 1
        ' forced, peripheral in bits 15:8, low byte zero. Example: SID 0 and PID &H70 give ((0
        ' Or 2) << 8 Or &H70) << 8 = &H27000. SID 0 and SID 2 therefore pack to the same
        ' value.
        Return (((intSID Or SLAVEIDMASK) << 8) Or intPID) << 8
    End Function

    ''' <summary>
    ''' Read I2C 1-byte
    ''' </summary>
    ''' <param name="br"></param>
    ''' <returns>a 1-byte array </returns>
    Public Function ReadI2C(ByVal br As BadgerRegister) As Byte()
        ' Starts empty. Any failure caught below is passed on to the caller.
        Dim bytRegisters() As Byte = {}
        Dim intRawData() As Integer = {}
        Dim intSID As Integer
        Dim intPID As Integer
        Dim lngFullAddress As Long
        Dim lngSIDPID As Long
        Dim intAddress As Integer

        Try

            'grab address from badger register
            lngFullAddress = br.FullAddress

            'Strip out the first 3 hex digits
            lngFullAddress = lngFullAddress And &H1FFFF

            'Strip off the SID and PID
            intSID = CInt((br.FullAddress >> 16))
            ' Example: FullAddress &H27044 gives SID 2, PID &H70 and offset &H44. SID is not
            ' masked, so any bits above 19 go into GetSIDPID as well.
            intPID = CInt((br.FullAddress >> 8) And &HFF)
            intAddress = CInt(br.FullAddress And &HFF) 'get 1-byte address

            'combine SID and PID for shorter sending
            lngSIDPID = GetSIDPID(intSID, intPID)

            'send read command using sid/pid, addr, 1-
            intRawData = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSIDPID, intAddress, 1)

            'make a byte array
            ReDim bytRegisters(0 To intRawData.Length - 1)
            For i = 0 To intRawData.Length - 1
                ' Each Integer is narrowed into a Byte. A value outside 0 to 255 throws
                ' OverflowException, which reaches the caller.
                bytRegisters(i) = CInt(intRawData(i))
            Next

        Catch ex As Exception
            Throw
        End Try

        'done
        Return bytRegisters
    End Function

    ''' <summary>
    ''' Read I2C
    ''' </summary>
    ''' <param name="lngFullAddress">Address to read from (SID+PID+ADDR)</param>
    ''' <param name="intCount">number of addresses to read from (maximum 8)</param>
    ''' <returns>a byte array containting the values read from addresses</returns>
    ''' <remarks>correct order of bytes?</remarks>
    Public Function ReadI2C(ByVal lngFullAddress As Long, ByVal intCount As Integer) As Byte()
        Dim bytRegisters() As Byte = {}
        Dim intRawData() As Integer = {}
        Dim intSID As Integer
        Dim intPID As Integer
        Dim intAddress As Integer
        Dim lngSIDPID As Long

        Try
            ' Counts above 8 are cut to 8 without notice. Zero or negative counts reach the
            ' bus call unchanged.
            If (intCount > 8) Then
                intCount = 8
            End If

            'Strip off the SID and PID
            intSID = CInt((lngFullAddress >> 16))
            intPID = CInt((lngFullAddress >> 8) And &HFF)
            intAddress = CInt(lngFullAddress And &HFF) 'get 1-byte address

            'combine SID and PID for shorter sending
            lngSIDPID = GetSIDPID(intSID, intPID)

            'send read command using sid/pid, addr, 1-
            intRawData = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSIDPID, intAddress, intCount)

            ' The array is sized from what the bus call returned, not from intCount.
            ReDim bytRegisters(0 To intRawData.Length - 1)
            For i = 0 To bytRegisters.Length - 1
                bytRegisters(i) = CInt(intRawData(i))
            Next

        Catch ex As Exception
            Throw
        End Try

        'done
        Return bytRegisters
    End Function

    ''' <summary>
    ''' Write to SPMI using 5 parameters: SID,PID,LSB,size and data
    ''' </summary>
    ''' <param name="br">Example: DCS_CTL_REG_BASE for DCS_CTL_REG_BASE altered with data</param>
    Public Sub WriteI2C(ByVal br As BadgerRegister)
        ' Any exception, including one from either bus write, is passed on to the caller.
        Try
            Dim intDataArray(0) As Integer
            Dim lngFullAddress As Long

            'Strip out the first 3 hex digits
            lngFullAddress = br.FullAddress

            lngFullAddress = lngFullAddress And &H1FFFF

            'Strip off the SID and PID
            Dim intSID As Integer
            Dim intPID As Integer
            Dim intAddress As Integer

            intSID = CInt((br.FullAddress >> 16))
            intPID = CInt((br.FullAddress >> 8) And &HFF)
            intAddress = CInt(br.FullAddress And &HFF)

            Dim lngSIDPID As Long
            lngSIDPID = GetSIDPID(intSID, intPID)

            Dim strData As String
            ' A protected register gets the unlock write (&HA5 to offset &HD0 of the same
            ' SID/PID) first. This must stay ahead of the data write below.
            If br.Sec_Lock_Access = 1 Then
                intDataArray(0) = &HA5 'sec lock unlock data
                strData = "0x" & Hex(intDataArray(0))
                ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, &HD0, strData)
            End If

            intDataArray(0) = br.RegisterValue

            ' Hex gives uppercase digits with no padding. For example, 5 becomes "0x5" and 171
            ' becomes "0xAB".
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, intAddress, strData)

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Write to SPMI using 3-param version
    ''' </summary>
    ''' <param name="lngFullAddress"></param>
    ''' <param name="intDataArray"></param>
    Public Sub WriteI2C(ByVal lngFullAddress As Long, ByVal intDataArray() As Integer)

        ' This overload has no Try, so a Nothing array or an exception from the bus call
        ' reaches the caller.
        Dim intDataSize As Integer = intDataArray.Length
        Dim intSID As Integer
        Dim intPID As Integer
        Dim intAddress As Integer

        ' With more than 8 bytes, the method returns without writing anything and without
        ' reporting it.
        If intDataSize > 8 Then
            Exit Sub
        End If

        intSID = CInt((lngFullAddress >> 16))
        intPID = CInt((lngFullAddress >> 8) And &HFF)
        intAddress = CInt(lngFullAddress And &HFF)

        Dim lngSIDPID As Long

        Dim strWriteToExecute As String = ""
        lngSIDPID = GetSIDPID(intSID, intPID)

        'build a command string containing all the bytes for this write
        For i As Integer = 0 To intDataArray.Length - 1
            ' Example: {&H12, 5} builds "0x12,0x5," before the trailing comma is cut. An empty
            ' array leaves the string empty, and the Substring below then throws
            ' ArgumentOutOfRangeException.
            strWriteToExecute = strWriteToExecute & "0x" & Hex(intDataArray(i)) & ","
        Next

        'remove the last ","
        strWriteToExecute = strWriteToExecute.Substring(0, strWriteToExecute.Length - 1)

        'execute the write
        ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, intAddress, strWriteToExecute)

    End Sub

    ''' <summary>
    ''' Write to SPMI using 6 parameters consecutively
    ''' </summary>
    Public Sub WriteI2C2Bytes(ByVal br As BadgerRegister, ByVal br1 As BadgerRegister)
        ' Follows the same unlock-then-write order as WriteI2C, but both values go out in one
        ' write starting at br's offset. Only br's address and lock flag are used; br1
        ' contributes only its RegisterValue.
        Try
            Dim intDataArray(0) As Integer
            Dim intDataArray2(1) As Integer
            Dim lngFullAddress As Long

            'Strip out the first 3 hex digits
            lngFullAddress = br.FullAddress

            lngFullAddress = lngFullAddress And &H1FFFF

            'Strip off the SID and PID
            Dim intSID As Integer
            Dim intPID As Integer
            Dim intAddress As Integer

            intSID = CInt((br.FullAddress >> 16))
            intPID = CInt((br.FullAddress >> 8) And &HFF)
            intAddress = CInt(br.FullAddress And &HFF)

            Dim lngSIDPID As Long

            lngSIDPID = GetSIDPID(intSID, intPID)

            Dim strData As String
            If br.Sec_Lock_Access = 1 Then
                intDataArray(0) = &HA5 'sec lock unlock data
                strData = "0x" & Hex(intDataArray(0))
                ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, &HD0, strData)
            End If

            intDataArray2(0) = br.RegisterValue
            intDataArray2(1) = br1.RegisterValue

            ' Example: the values &H1F and 3 give "0x1F,0x3".
            strData = "0x" & Hex(intDataArray2(0)) & "," & "0x" & Hex(intDataArray2(1))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, intAddress, strData)

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' I2C Security Access Unlock
    ''' </summary>
    ''' <param name="intSlaveId"></param>
    ''' <param name="intPeripheralId"></param>
    Public Sub SEC_ACCESS_UNLOCK(ByVal intSlaveId As Integer, ByVal intPeripheralId As Integer)
        ' This is the same unlock write that WriteI2C issues when Sec_Lock_Access is 1, so
        ' call it before the write it should precede. Exceptions are swallowed.
        Try
            Dim intDataArray(0) As Integer
            intDataArray(0) = &HA5 'sec lock unlock data
            Dim lngSIDPID As Long = GetSIDPID(intSlaveId, intPeripheralId)
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, &HD0, "0xA5")

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Write to PBS RAM.  intData must have 4 elements in the array.
    ''' </summary>
    ''' <param name="intAddress"></param>
    ''' <param name="intData"></param>
    Public Sub Write_Indirect_Single_PBS(ByVal intAddress As Integer, ByVal intData() As Integer)
        ' intData needs at least four elements. Nothing here catches exceptions, so a shorter
        ' array throws IndexOutOfRangeException after the address and the earlier bytes have
        ' already been written.
        Dim objIndirect As New IndirectAddressing
        Dim intDataArray(0) As Integer

        With objIndirect

            'setup for write
            Dim lngSIDPID As Long = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            Dim strData As String = ""

            ' The memory address goes out before any data byte.
            SetupIndirectAddress_PBS(intAddress)

            intDataArray(0) = intData(0)
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, .MEM_INTF_WR_DATA0, strData)
            ' Each byte is its own bus write followed by a 10 ms pause, so one call takes at
            ' least 40 ms.
            Threading.Thread.Sleep(10)

            intDataArray(0) = intData(1)
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, .MEM_INTF_WR_DATA1, strData)
            Threading.Thread.Sleep(10)

            intDataArray(0) = intData(2)
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, .MEM_INTF_WR_DATA2, strData)
            Threading.Thread.Sleep(10)

            intDataArray(0) = intData(3)
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, .MEM_INTF_WR_DATA3, strData)
            Threading.Thread.Sleep(10)

        End With

    End Sub

    ''' <summary>
    ''' Initialize the memory Interface for indirect addressing to Account Manager RAM only
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Function InitializeIndirectAddressing_Read_PBS() As Boolean
        ' Writes three registers under PBS_PERIPHERAL_ID in a fixed order: 8 to offset &HE2,
        ' &H80 to MEM_INTF_CFG, then 0 to MEM_INTF_CTL. TerminateOTPReads_PBS writes 0 back to
        ' &HE2, and Disable_Mem_Access_PBS writes 0 back to MEM_INTF_CFG.
        Dim objIndirect As New IndirectAddressing

        With objIndirect
            Dim intVal As Integer = &H80
            Dim intNumCPU As Integer = 0
            Dim intDataArray(0) As Integer

            Dim lngSIDPID As Long = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID) 'create alias for PBS_RAM aka AccountManagerRAM 

            Dim strData As String = ""
            intDataArray(0) = 8
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, &HE2, strData)

            intDataArray(0) = intVal
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, .MEM_INTF_CFG, strData)


            'write to CTRL register
            intDataArray(0) = intNumCPU
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, .MEM_INTF_CTL, strData)

            ' Always returns True. There is no Try, so a failed write surfaces as an exception
            ' instead of False.
            Return True
        End With
    End Function

    ''' <summary>
    ''' Read 4-bytes from Account Manager RAM
    ''' </summary>
    ''' <param name="intAddress"></param>
    ''' <returns>integer array containing 4 values</returns>
    Public Function ReadIndirectPage_PBS(ByVal intAddress As Integer) As Integer()
        Dim bytRegisters() As Byte = Read_Indirect_Single_PBS(intAddress)
        Dim intReturnValue(3) As Integer

        For i As Integer = 0 To 3
            intReturnValue(i) = bytRegisters(i)
        Next

        Return intReturnValue
    End Function

    ''' <summary>
    ''' Read 4 bytes at full address from PBS RAM
    ''' </summary>
    ''' <param name="intAddress"></param>
    ''' <returns>a 4-byte array</returns>
    Private Function Read_Indirect_Single_PBS(ByVal intAddress As Integer) As Byte()
        Dim objIndirect As New IndirectAddressing
        Dim intRawData() As Integer
        Dim bytDataArray() As Byte = {}

        'setup addresses for reading
        SetupIndirectAddress_PBS(intAddress)

        'read mem_intf_rd_data0
        With objIndirect
            Dim lngSIDPID As Long = GetSIDPID(CInt(.SLAVE_ID), CInt(.PBS_PERIPHERAL_ID))

            intRawData = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSIDPID, CInt(.MEM_INTF_RD_DATA0), 4)

            'make a byte array
            ReDim bytDataArray(0 To intRawData.Length - 1)
            For i = 0 To intRawData.Length - 1
                bytDataArray(i) = CInt(intRawData(i))
            Next

        End With

        'done, return 4-byte array
        Return bytDataArray
    End Function

    ''' <summary>
    ''' Writes the Peripheral Byte Select and Mem Interface Address Address LSB and Address MSB
    ''' Registers to set the address for subsequent Indirect Reads and/or Writes.  Address
    ''' bytes are parsed from FULL_ADDRESS which shouldn't include the SID (bits 19:16).
    ''' e.g. 0B9440 is a valid address, 2B9440 is not.
    ''' </summary>
    ''' <param name="intAddress"></param>
    Private Sub SetupIndirectAddress_PBS(ByVal intAddress As Integer)
        Dim objIndirect As New IndirectAddressing
        Dim intDataArray(0) As Integer

        With objIndirect
            Dim i As Integer = intAddress
            Dim lngSIDPBSPID As Long = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            Dim strData As String = ""
            ' Only bits 15:0 of intAddress are used and anything higher is dropped. Example:
            ' &H0B9440 gives LSB &H40 and MSB &H94.
            Dim intMemAddrLSB As Integer = (i And &HFF)
            Dim intMemAddrMSB As Integer = (i >> 8) And &HFF

            intDataArray(0) = intMemAddrLSB
            strData = "0x" & Hex(intDataArray(0))
            ' LSB is written before MSB on every call.
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPBSPID, CInt(.MEM_INTF_ADDR_LSB), strData)

            intDataArray(0) = intMemAddrMSB
            strData = "0x" & Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPBSPID, CInt(.MEM_INTF_ADDR_MSB), strData)

        End With
    End Sub

    ''' <summary>
    ''' Terminating OTP Reads
    ''' </summary>
    ''' <remarks>This method worked in smb1380</remarks>
    Public Sub TerminateOTPReads_PBS()
        Dim intDataArray(0) As Integer
        Dim objIndirect As New IndirectAddressing

        With objIndirect
            Dim lngSIDPID As Long = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            Dim strData As String = ""

            intDataArray(0) = 0

            'From MSM 0x70E2
            'MEMINTF_CTL - MEM_READ (Bit 0) - 0
            strData = "0x" & Hex(intDataArray(0))
            ' Undoes the 8 that InitializeIndirectAddressing_Read_PBS wrote to &HE2.
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, &HE2, strData)

        End With
    End Sub

    ''' <summary>
    ''' Sets MEM_INTF_CFG back to 0, reversing the &amp;H80 written by
    ''' InitializeIndirectAddressing_Read_PBS.
    ''' </summary>
    Public Sub Disable_Mem_Access_PBS()
        Dim objIndirect As New IndirectAddressing

        With objIndirect
            Dim intVal As Integer = 0
            Dim intDataArray(0) As Integer
            Dim lngSIDPID As Long = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)

            Dim strData As String = ""
            intDataArray(0) = intVal
            strData = "0x" & Hex(intDataArray(0))

            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, .MEM_INTF_CFG, strData)

        End With
    End Sub

End Class
