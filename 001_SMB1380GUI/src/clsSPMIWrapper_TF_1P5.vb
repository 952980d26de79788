' Offers the same register and indirect-memory calls as the dongle wrapper, but sends every
' transfer through ViLib.ViFpga's extended-long SPMI read and write commands. Each call packs the
' slave and peripheral into one Long with GetSIDPID and passes the register separately. Data is
' written as text: each value becomes "0x" followed by its hex digits, and bursts join values with
' commas. Reads come back as Integer arrays and are copied into Byte arrays. A single shared
' instance comes from GetSPMIWrapper, and DongleConnected reports True without checking anything.
Imports SMB1380GUI.PmicViLib

Public Class clsSPMIWrapper_TF_1P5
    ''' <summary>
    ''' Set on the first GetSPMIWrapper call and returned by every later one.
    ''' </summary>
    Private Shared objSPMIWrapper As clsSPMIWrapper_TF_1P5

    ''' <summary>
    ''' ORed into each slave id inside GetSIDPID, so slave 0 goes out as 2.
    ''' </summary>
    Private Const SLAVEIDMASK As Integer = 2

    ''' <summary>
    ''' Private, so GetSPMIWrapper is the only way to get an instance. No hardware object is created
    ''' here.
    ''' </summary>
    Private Sub New()
    End Sub

    Public Shared Function GetSPMIWrapper() As clsSPMIWrapper_TF_1P5
        If IsNothing(objSPMIWrapper) Then
            objSPMIWrapper = New clsSPMIWrapper_TF_1P5
        Else

        End If
        Return objSPMIWrapper
    End Function
    Public Function DongleConnected() As Boolean
        ' Always True, so any check on this method passes for this transport.
        Return True
    End Function
    ''' <summary>
    ''' Holds the I2C slave address its callers set and compare; SPMI transfers do not use it.
    ''' </summary>
    Public Property SlaveAddress As Integer
    ''' <summary>
    ''' Builds the slave/peripheral word that the ViFpga calls take: the slave ORed with
    ''' SLAVEIDMASK, then the peripheral, then a zero low byte. Shifts bind tighter than Or, so the
    ''' peripheral is ORed in after the first shift. For slave 0 and peripheral &amp;H41, (2
    ''' &lt;&lt; 8) Or &amp;H41 gives &amp;H241, and the final &lt;&lt; 8 gives &amp;H24100.
    ''' </summary>
    Private Function GetSIDPID(ByVal intSID As Integer, ByVal intPID As Integer) As Long
        Return ((intSID Or SLAVEIDMASK) << 8 Or intPID) << 8
    End Function
    ''' <summary>
    ''' Reads one byte at a BadgerRegister's address. On any exception it returns the array built so
    ''' far, which is empty if the failure came before the read.
    ''' </summary>
    Public Function ReadI2C(ByVal br As BadgerRegister) As Byte()
        Dim btData() As Byte = {}
        Dim intPeripheralId As Integer
        Dim intSlaveId As Integer
        Dim intRegisterAddress As Integer
        Dim intDataArray() As Integer = {}
        Dim lngSidPid As Long

        Try
            Dim lngAddress As Long
            lngAddress = br.FullAddress
            lngAddress = lngAddress And 131071

            intSlaveId = br.FullAddress >> 16
            intPeripheralId = (br.FullAddress >> 8) And &HFF
            intRegisterAddress = br.FullAddress And &HFF

            lngSidPid = GetSIDPID(intSlaveId, intPeripheralId)

            intDataArray = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSidPid, intRegisterAddress, 1)
            ReDim btData(intDataArray.Length - 1)

            ' Each Integer is narrowed to a Byte. For indexes below 256, intIndex And &HFF equals
            ' intIndex, so elements are copied in order.
            For intIndex = 0 To intDataArray.Length - 1
                btData(intIndex) = intDataArray(intIndex And &HFF)
            Next
        Catch ex As Exception

        End Try

        Return btData
    End Function
    ''' <summary>
    ''' Works like the single-byte read but takes a packed Long address and a count. Counts above
    ''' eight are cut to eight.
    ''' </summary>
    Public Function ReadI2C(ByVal lngFullAddress As Long, ByVal intCount As Integer) As Byte()
        Dim btData() As Byte = {}
        Dim intDataArray() As Integer = {}
        Dim intPeripheralId As Integer
        Dim intSlaveId As Integer
        Dim intRegisterAddress As Integer
        Dim lngSidPid As Long

        Try
            If intCount > 8 Then intCount = 8
            intSlaveId = lngFullAddress >> 16
            intPeripheralId = (lngFullAddress >> 8) And &HFF
            intRegisterAddress = lngFullAddress And &HFF

            lngSidPid = GetSIDPID(intSlaveId, intPeripheralId)

            intDataArray = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSidPid, intRegisterAddress, intCount)
            ReDim btData(intDataArray.Length - 1)

            For intIndex = 0 To intDataArray.Length - 1
                btData(intIndex) = intDataArray(intIndex And &HFF)
            Next
        Catch ex As Exception
        End Try

        Return btData
    End Function
    ''' <summary>
    ''' Writes one register value and returns the same BadgerRegister it was given. When
    ''' Sec_Lock_Access is 1, it first sends "0xA5" to register &amp;HD0. The value itself is sent
    ''' as text, so 165 goes out as "0xA5".
    ''' </summary>
    Public Function WriteI2C(ByVal br As BadgerRegister) As BadgerRegister
        Try
            Dim intDataArray(0) As Integer
            Dim intSlaveId As Integer
            Dim intPeripheralId As Integer
            Dim intRegisterAddress As Integer
            Dim lngSidPid As Long
            Dim strHexString As String

            Dim lngAddress As Long
            lngAddress = br.FullAddress
            lngAddress = lngAddress And 131071

            intSlaveId = br.FullAddress >> 16
            intPeripheralId = (br.FullAddress >> 8) And &HFF
            intRegisterAddress = br.FullAddress And &HFF

            lngSidPid = GetSIDPID(intSlaveId, intPeripheralId)

            If br.Sec_Lock_Access = 1 Then
                intDataArray(0) = &HA5
                strHexString = "0x" + Hex(intDataArray(0))
                ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, &HD0, strHexString)
            End If

            intDataArray(0) = br.RegisterValue
            strHexString = "0x" + Hex(intDataArray(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, intRegisterAddress, strHexString)
        Catch ex As Exception
        End Try
        Return br
    End Function
    ''' <summary>
    ''' Sends every value in one burst command as a comma-separated hex string. Arrays longer than
    ''' eight elements are dropped silently. There is no Try here, so ViFpga exceptions reach the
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

        Dim lngSidPid As Long
        Dim strHexString As String = ""

        lngSidPid = GetSIDPID(intSlaveId, intPeripheralId)

        For intIndex = 0 To intDataArray.Length - 1
            strHexString = strHexString + "0x" + Hex(intDataArray(intIndex)) + ","
        Next
        ' Trims the trailing comma: {1, &H1F} builds "0x1,0x1F," and is sent as "0x1,0x1F". At
        ' least one value is needed, because an empty array leaves the string empty and Substring
        ' then gets length -1 and throws.
        strHexString = strHexString.Substring(0, strHexString.Length - 1)

        ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, intRegisterAddress, strHexString)
    End Sub
    ''' <summary>
    ''' Sends br's and br1's values together as one string such as "0x12,0x34" to br's register.
    ''' Only br's address and lock flag are used.
    ''' </summary>
    Public Sub WriteI2C2Bytes(ByVal br As BadgerRegister _
                            , ByVal br1 As BadgerRegister)
        Try
            Dim intDataArray(0) As Integer
            Dim intDataArrayWithCntWrite(1) As Integer

            Dim intSlaveId As Integer
            Dim intPeripheralId As Integer
            Dim intRegisterAddress As Integer
            Dim lngSidPid As Long
            Dim strHexString As String

            Dim lngAddress As Long
            lngAddress = br.FullAddress
            lngAddress = lngAddress And 131071

            intSlaveId = br.FullAddress >> 16
            intPeripheralId = (br.FullAddress >> 8) And &HFF
            intRegisterAddress = br.FullAddress And &HFF

            lngSidPid = GetSIDPID(intSlaveId, intPeripheralId)

            If br.Sec_Lock_Access = 1 Then
                intDataArray(0) = &HA5
                strHexString = "0x" + Hex(intDataArray(0))
                ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, &HD0, strHexString)
            End If

            intDataArrayWithCntWrite(0) = br.RegisterValue
            intDataArrayWithCntWrite(1) = br1.RegisterValue
            strHexString = "0x" + Hex(intDataArrayWithCntWrite(0)) + ",0x" + Hex(intDataArrayWithCntWrite(1))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, intRegisterAddress, strHexString)

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sends the literal "0xA5" to register &amp;HD0 through the packed slave/peripheral word, and
    ''' swallows any exception.
    ''' </summary>
    Public Sub SEC_ACCESS_UNLOCK(ByVal intSlaveId As Integer _
                            , ByVal intPeripheralId As Integer)
        Try
            Dim intDataArray(0) As Integer

            intDataArray(0) = &HA5
            Dim lngSidPid As Long
            lngSidPid = GetSIDPID(intSlaveId, intPeripheralId)

            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, &HD0, "0xA5")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Sets the indirect address, then sends intData(0) through intData(3) one at a time to the
    ''' four MEM_INTF_WR_DATA registers, sleeping 10 ms after each one. intData needs at least four
    ''' elements, and nothing is caught here.
    ''' </summary>
    Public Sub Write_Indirect_Single_PBS(ByVal intAddress As Integer, ByVal intData() As Integer)
        With New IndirectAddressing()
            Dim iData() As Integer
            ReDim iData(0)

            Dim lngSidPid As Long
            ' IndirectAddressing's SLAVE_ID goes through GetSIDPID, so it also gets SLAVEIDMASK
            ' ORed in.
            lngSidPid = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            Dim strString As String = ""
            SetupIndirectAddress_PBS(intAddress)

            'load the write data bytes
            iData(0) = intData(0)
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_WR_DATA0, strString)
            System.Threading.Thread.Sleep(10)

            iData(0) = intData(1)
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_WR_DATA1, strString)
            System.Threading.Thread.Sleep(10)

            iData(0) = intData(2)
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_WR_DATA2, strString)
            System.Threading.Thread.Sleep(10)

            iData(0) = intData(3)
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_WR_DATA3, strString)
            System.Threading.Thread.Sleep(10)
        End With
    End Sub
    ''' <summary>
    ''' Sends &amp;H8 to register &amp;HE2, then &amp;H80 to MEM_INTF_CFG, then &amp;H0 to
    ''' MEM_INTF_CTL, each as a one-value hex string such as "0x80". It returns True whenever no
    ''' exception is thrown.
    ''' </summary>
    Public Function InitializeIndirectAddressing_Read_PBS() As Boolean
        With New IndirectAddressing
            Dim iData() As Integer
            Dim mem_src_sel As Integer = &H80 '0x80: MEM_SRC_OTP 0x00 MEM_SRC_SRAM
            Dim mem_access_read_mode As Integer = &H0
            Dim lngSidPid As Long
            Dim strString As String = ""

            ReDim iData(0)
            lngSidPid = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            strString = ""

            'Select OTP Address Space   >> MEM_SRC_SEL
            iData(0) = &H8

            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, &HE2, strString)

            'RDWR will select read or write
            '0 selects read mode
            '1 selects write mode
            iData(0) = mem_src_sel
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_CFG, strString)

            ' MEM_ACCESS_READ_MODE
            ' 00: fast single reads
            ' 01: continuous reads (need to write new address for more data)
            ' 10: seq reads (address increments on its own)
            ' 11: fast single reads
            iData(0) = mem_access_read_mode
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_CTL, strString)

            Return True
        End With
    End Function
    ''' <summary>
    ''' Returns the four bytes for one indirect address as Integers. If ViFpga returns fewer than
    ''' four values, the copy throws IndexOutOfRangeException to the caller.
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
    ''' Writes the address registers, then reads four values from MEM_INTF_RD_DATA0 onward in one
    ''' command. bytes is resized to the number of values actually returned.
    ''' </summary>
    Private Function Read_Indirect_Single_PBS(ByVal intAddress As Integer) As Byte()
        Dim bytes() As Byte
        Dim intDataArray() As Integer
        With New IndirectAddressing
            ReDim bytes(-1)
            ReDim bytes(3)
            SetupIndirectAddress_PBS(intAddress)

            Dim lngSidPid As Long
            lngSidPid = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)

            intDataArray = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSidPid, .MEM_INTF_RD_DATA0, 4)
            ReDim bytes(intDataArray.Length - 1)

            For intIndex = 0 To intDataArray.Length - 1
                bytes(intIndex) = intDataArray(intIndex And &HFF)
            Next

            Return bytes
        End With
    End Function
    ''' <summary>
    ''' Sends the low address byte and then the high byte, each as its own command. For example,
    ''' &amp;H1234 gives "0x34" then "0x12". Bits above 16 are dropped.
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
            Dim lngSidPid As Long
            lngSidPid = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            Dim strString As String = ""

            'set the address
            iData(0) = intLSB
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_ADDR_LSB, strString)

            iData(0) = intMSB
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_ADDR_MSB, strString)
        End With
    End Sub
    ''' <summary>
    ''' Sends "0x0" to register &amp;HE2, which InitializeIndirectAddressing_Read_PBS sets to
    ''' &amp;H8.
    ''' </summary>
    Public Sub TerminateOTPReads_PBS()
        'Terminate OTP Reads
        Dim iData(0) As Integer
        With New IndirectAddressing
            Dim lngSidPid As Long
            lngSidPid = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            Dim strString As String = ""

            iData(0) = 0
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, &HE2, strString)
        End With
    End Sub
    ''' <summary>
    ''' Sends "0x0" to MEM_INTF_CFG, which InitializeIndirectAddressing_Read_PBS sets to &amp;H80.
    ''' </summary>
    Public Sub Disable_Mem_Access_PBS()
        'Disable Mem access
        Dim mem_src_sel As Integer = &H0
        Dim iData(0) As Integer
        With New IndirectAddressing
            Dim lngSidPid As Long
            lngSidPid = GetSIDPID(.SLAVE_ID, .PBS_PERIPHERAL_ID)
            Dim strString As String = ""

            iData(0) = mem_src_sel
            strString = "0x" + Hex(iData(0))
            ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSidPid, .MEM_INTF_CFG, strString)
        End With
    End Sub
End Class
