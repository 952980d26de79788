' Reads and programs a block of PBS memory words on an SPMI slave through an indirect memory
' interface in peripheral 0x70, and moves those words between the device, a grid and CSV files.
' Every register access goes through WriteExtendedLong or ReadExtendedLong, which combine the
' slave id and peripheral id with GetSIDPID and call the FPGA library's extended-long SPMI
' commands. A read configures the interface, sets an address, pulls four bytes per word and then
' closes the interface. A write runs an unlock and configuration sequence, pushes four data bytes
' per word and then clears that configuration. Words are held as PBSDATA objects of two-digit hex
' strings, the form the grid binds to and the CSV loader produces, and message boxes pause the
' write so the operator can apply external voltages in order.
Imports System.Text

Public Class clsPBS_GP_TF3P0

#Region "ENUMS"
    Public Enum ACCESSMODE
        SINGLEMODE = 0
        BURSTMODE = 1
    End Enum

    Public Enum VPPSEL
        DVDD = 0
        VPPEXT = &H8
    End Enum

    Public Enum READMODE
        NORMAL = &H0
        MARGIN1 = &H2
        MARGIN2 = &H3
    End Enum

#End Region

#Region "PRIVATE MEMBERS"
    ''' <summary>
    ''' Number of 32-bit words to transfer; ReadPBS reads exactly this many and WritePBS stops after
    ''' this many, even if the grid holds more rows.
    ''' </summary>
    Private _PBSSize
    ''' <summary>
    ''' SPMI slave id used for every register access made by this instance.
    ''' </summary>
    Private _intSlaveId As Integer
    Private _TF_Version As clsProjectGlobals.I2CType = clsProjectGlobals.I2CType.TF3P0

    Private Const _PBSMEM_IF_ADDRESS As Integer = &H7000
    Private Const _PBS_PERIPHERAL_ID As Integer = &H70
    ''' <summary>
    ''' Register offsets inside peripheral 0x70; each is sent as the lower address byte, with the
    ''' peripheral id packed into the upper address by GetSIDPID.
    ''' </summary>
    Private Const _MEM_INTF_ADDR_LSB As Integer = &H42
    Private Const _MEM_INTF_ADDR_MSB As Integer = &H43
    Private Const _MEM_INTF_WR_DATA0 As Integer = &H48
    Private Const _MEM_INTF_WR_DATA1 As Integer = &H49
    Private Const _MEM_INTF_WR_DATA2 As Integer = &H4A
    Private Const _MEM_INTF_WR_DATA3 As Integer = &H4B
    Private Const _MEM_INTF_RD_DATA0 As Integer = &H4C
    Private Const _MEM_INTF_RD_DATA1 As Integer = &H4D
    Private Const _MEM_INTF_RD_DATA2 As Integer = &H4E
    Private Const _MEM_INTF_RD_DATA3 As Integer = &H4F

    Private Const _MEM_INTF_CFG As Integer = &H40
    Private Const _MEM_INTF_CTL As Integer = &H41

    ''' <summary>
    ''' Packs the slave id into the most significant byte, the peripheral id into the next byte and
    ''' leaves the low byte zero, e.g. SID 1 and PID 0x70 give ((0x100 Or 0x70) &lt;&lt; 8) =
    ''' 0x17000.
    ''' </summary>
    Private Function GetSIDPID(ByVal intSID As Integer, ByVal intPID As Integer) As Long
        ''''  msbyte is SID. Pid is up 3rd byte. then filling byte zero
        GetSIDPID = ((intSID << 8) Or intPID) << 8
    End Function

#End Region

#Region "PUBLIC METHODS"

    ''' <summary>
    ''' Both values are fixed for the life of the object; the size must be set before ReadPBS or
    ''' WritePBS, since their loops use it as a bound.
    ''' </summary>
    Public Sub New(ByVal intSlaveId As Integer, ByVal intPBSSize As Integer)
        _intSlaveId = intSlaveId
        _PBSSize = intPBSSize
    End Sub

    ''' <summary>
    ''' Formats the data as a "0xNN" token, cuts the trailing comma and hands it to the library with
    ''' the packed SID/PID and the register offset. Every caller passes one byte, e.g. 0xA5 becomes
    ''' "0xA5," and then "0xA5".
    ''' </summary>
    Private Sub WriteExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer, ByVal intData() As Integer)
        Dim i As Integer
        Dim lngSIDPID As Long
        Dim strData As String = ""
        For i = 0 To intByteCount - 1
            strData = "0x" & Hex(intData(i)) & ","
        Next
        strData = strData.Substring(0, strData.Length - 1)

        lngSIDPID = GetSIDPID(intSlaveId, intAddressUpper)

        PmicViLibBase.ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, intAddressLower, strData)
    End Sub


    ''' <summary>
    ''' Returns the library's array unchanged; callers index into it and assume it holds at least
    ''' intByteCount entries.
    ''' </summary>
    Private Function ReadExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer) As Integer()
        Dim intData() As Integer
        Dim lngSIDPID As Long

        lngSIDPID = GetSIDPID(intSlaveId, intAddressUpper)


        intData = PmicViLibBase.ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSIDPID, intAddressLower, intByteCount)

        Return intData


    End Function


    ''' <summary>
    ''' Returns one PBSDATA per word, with the address byte pair written to the interface before the
    ''' reads. The list comes back empty only when initialization reports failure, and the
    ''' initializer shown always returns True.
    ''' </summary>
    Public Function ReadPBS(ByVal aMode As ACCESSMODE, ByVal intE2 As Integer) As ArrayList
        '**********************READ PBS*************************
        '**********************READ PBS*************************
        Dim intData(3) As Integer
        Dim alData = New ArrayList

        Dim blnRet As Boolean = InitializeIndirectAddressing_Read_PBS(aMode, intE2)
        If blnRet Then
            Cursor.Current = Cursors.WaitCursor
            For i = 0 To _PBSSize - 1

                ' Single mode rewrites the address before every word; burst mode writes it once
                ' before word 0 and never again during the loop.
                If aMode = ACCESSMODE.SINGLEMODE Then
                    ' Byte address is word index times four, e.g. word 70 is address 280 (0x118).
                    SetupIndirectAddress_PBS(i * 4)
                ElseIf i = 0 Then
                    SetupIndirectAddress_PBS(i * 4)
                End If

                intData = ReadIndirectPage_PBS()
                Dim p As New PBSDATA

                ' Hex gives uppercase digits without padding, so PadLeft keeps every field two
                ' characters, e.g. 0xA becomes "0A".
                p.Byte3 = Hex(intData(3)).PadLeft(2, "0")
                p.Byte2 = Hex(intData(2)).PadLeft(2, "0")
                p.Byte1 = Hex(intData(1)).PadLeft(2, "0")
                p.Byte0 = Hex(intData(0)).PadLeft(2, "0")

                alData.Add(p)

                Threading.Thread.Sleep(10)
            Next
            ' Shutdown order: clear register 0xE2, then the interface config, with pauses between
            ' the steps.
            TerminateOTPReads_PBS()
            Threading.Thread.Sleep(50)
            Disable_Mem_Access_PBS()
            Threading.Thread.Sleep(50)
            Cursor.Current = Cursors.Default
        End If
        Return alData

    End Function

    ''' <summary>
    ''' Writes whatever ArrayList is bound to the grid; returns 0 after the write sequence and -1
    ''' when the grid has no data source. A data source of another type makes CType throw instead.
    ''' </summary>
    Public Function BurnPBS(ByVal aMode As ACCESSMODE) As Integer
        '**********************WRITE PBS*************************
        '**********************WRITE PBS*************************
        Dim alData As ArrayList

        alData = CType(frmGP.grdPBS.DataSource, ArrayList)
        If Not IsNothing(alData) Then
            MsgBox(alData.Count)
            WritePBS(alData, aMode)
            Return 0
        Else
            Return -1
        End If


    End Function

    ''' <summary>
    ''' The message boxes are modal, so each one halts the sequence until the operator confirms; the
    ''' order is power check, interface setup, VPP ramp up, word writes, VPP ramp down, then
    ''' interface teardown.
    ''' </summary>
    Private Sub WritePBS(ByVal alData As ArrayList, ByVal aMode As ACCESSMODE)
        Dim intIndex As Integer
        Dim p As PBSDATA
        MsgBox("Ensure the part is powered up and SPMI communication is working")

        SetupPBSWrites(aMode)

        MsgBox("Gradually ramp up 7.5V VPP_OTP")

        Cursor.Current = Cursors.WaitCursor
        For Each p In alData
            Dim intData(3) As Integer
            ' Val with the "&h" prefix parses each two-digit hex string back into its byte value,
            ' e.g. "0A" gives 10.
            intData(0) = Val("&h" & p.Byte0)
            intData(1) = Val("&h" & p.Byte1)
            intData(2) = Val("&h" & p.Byte2)
            intData(3) = Val("&h" & p.Byte3)
            ' Same address rule as ReadPBS: single mode addresses every word, burst mode only the
            ' first.
            If aMode = ACCESSMODE.SINGLEMODE Then
                SetupIndirectAddress_PBS(intIndex * 4)
            ElseIf intIndex = 0 Then
                SetupIndirectAddress_PBS(intIndex * 4)
            End If
            Write_Indirect_Single_PBS(intData)
            ' The index counts words taken from the list, so at most _PBSSize entries are written
            ' even if the list is longer.
            intIndex += 1
            Threading.Thread.Sleep(100)
            If intIndex = _PBSSize Then
                Exit For
            End If
        Next
        Cursor.Current = Cursors.Default
        ' One-second pause after the last word before the operator is told to ramp VPP down.
        Threading.Thread.Sleep(1000)

        MsgBox("Ramp VPP_OTP down to 0V")
        EndPBSWrites()
        MsgBox("PBS write complete" & vbCrLf & "Remove voltage from TEST_EN")


    End Sub

    ''' <summary>
    ''' Returns Nothing if the dialog is cancelled. On an error it returns a one-element list
    ''' holding an Integer array instead of PBSDATA: first entry -2000 when the file doesn't exist,
    ''' -1000 when reading or parsing throws. If the dialog itself throws, the name stays empty and
    ''' the -2000 path follows.
    ''' </summary>
    Public Function LoadPBSFile() As ArrayList
        Dim strFileName As String = ""
        Try
            With frmMain.OpenFileDialog1
                .FileName = strFileName

                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    strFileName = .FileName
                Else
                    Return Nothing
                End If
            End With
        Catch exp As Exception
            MessageBox.Show(exp.Message)

        End Try

        Dim fileReader As IO.StreamReader = Nothing
        Try
            If IO.File.Exists(strFileName) Then
                fileReader = IO.File.OpenText(strFileName)
                Dim alIntFromFile As New ArrayList
                Dim intBytes() As Integer
                While fileReader.Peek >= 0
                    Dim strLine As String = fileReader.ReadLine
                    ' Only lines containing "Reg_Write_ExtL4" are used; the third comma-separated
                    ' field holds the 32-bit word.
                    If strLine.Contains("Reg_Write_ExtL4") Then
                        Dim s() As String = strLine.Split(",")
                        Dim straddress As String = s(2)
                        straddress = straddress.Replace("0x", "").Trim()
                        ' Values longer than 8 hex digits keep only their first eight characters
                        ' before padding. For example, "123456789" becomes "12345678".
                        If straddress.Length > 8 Then
                            straddress = straddress.Substring(0, 8)
                        End If
                        ' After truncation, shorter values are zero-filled on the left so four
                        ' byte pairs always exist, e.g. "A5" becomes "000000A5".
                        straddress = straddress.PadLeft(8, "0")
                        ReDim intBytes(3)
                        For i = 0 To 3
                            ' Byte i comes from character offset 6 - 2i, so byte 0 is the last
                            ' pair, e.g. "1A2B3C4D" gives byte0 0x4D, byte1 0x3C, byte2 0x2B and
                            ' byte3 0x1A. A non-hex pair makes CLng throw, which leads to the
                            ' -1000 result.
                            intBytes(i) = CLng("&h" & straddress.Substring((6 - (i * 2)), 2))
                        Next
                        alIntFromFile.Add(intBytes)
                    End If
                End While
                fileReader.Close()
                Dim alPBSData As New ArrayList
                ' Converts the parsed bytes into padded hex strings, the same form ReadPBS
                ' produces, so loaded and read data bind to the grid alike.
                For Each i In alIntFromFile
                    Dim p As New PBSDATA
                    p.Byte3 = Hex(i(3)).PadLeft(2, "0")
                    p.Byte2 = Hex(i(2)).PadLeft(2, "0")
                    p.Byte1 = Hex(i(1)).PadLeft(2, "0")
                    p.Byte0 = Hex(i(0)).PadLeft(2, "0")
                    alPBSData.Add(p)
                Next
                Return alPBSData
            End If
            Dim alErr = New ArrayList
            Dim intErr(3) As Integer
            intErr(0) = -2000
            alErr.Add(intErr)
            Return alErr
        Catch exp As Exception
            If fileReader IsNot Nothing Then fileReader.Close()
            MsgBox(exp.Message)
            Dim alErr = New ArrayList
            Dim intErr(3) As Integer
            intErr(0) = -1000
            alErr.Add(intErr)
            Return alErr


        End Try

    End Function

#Region "WRITE INDIRECT ACCESS"
    ''' <summary>
    ''' Sends the word's four bytes to WR_DATA0 through WR_DATA3 in that order, byte 0 first, as
    ''' four single-byte writes with a 10 ms pause after each.
    ''' </summary>
    Private Sub Write_Indirect_Single_PBS(ByVal intData() As Integer)

        Dim intDataRet(0) As Integer
        Dim lngSIDPID As Long
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        Dim strData As String = ""


        intDataRet(0) = intData(0)
        strData = "0x" & Hex(intDataRet(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA0, 1, intDataRet)
        System.Threading.Thread.Sleep(10)
        intDataRet(0) = intData(1)
        strData = "0x" & Hex(intDataRet(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA1, 1, intDataRet)
        System.Threading.Thread.Sleep(10)
        intDataRet(0) = intData(2)
        strData = "0x" & Hex(intDataRet(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA2, 1, intDataRet)
        System.Threading.Thread.Sleep(10)
        intDataRet(0) = intData(3)
        strData = "0x" & Hex(intDataRet(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA3, 1, intDataRet)
        System.Threading.Thread.Sleep(10)

    End Sub
#End Region

#Region "READ INDIRECT ACCESS"

    ''' <summary>
    ''' Writes intE2 to register 0xE2, 0x80 to the config register, then the mode to the control
    ''' register: 0x80 for burst, 0 for single. Always returns True.
    ''' </summary>
    Private Function InitializeIndirectAddressing_Read_PBS(ByVal aMode As ACCESSMODE, ByVal intE2 As Integer) As Boolean
        Dim intCanc As Integer = &H80
        Dim intMode As Integer = 0

        If aMode = ACCESSMODE.BURSTMODE Then
            intMode = &H80
        End If

        Dim intDataRet(0) As Integer
        Dim lngSIDPID As Long
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        Dim strData As String = ""


        intDataRet(0) = intE2
        strData = "0x" & Hex(intDataRet(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, intDataRet)

        intDataRet(0) = intCanc
        strData = "0x" & Hex(intDataRet(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, intDataRet)


        intDataRet(0) = intMode
        strData = "0x" & Hex(intDataRet(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, 1, intDataRet)

        Return True
    End Function




    ''' <summary>
    ''' Widens the four bytes of one word into an Integer array; the read must return at least four
    ''' bytes or indexing fails.
    ''' </summary>
    Private Function ReadIndirectPage_PBS() As Integer()
        Dim intDataRet() As Byte = Read_Indirect_Single_PBS()

        Dim intData(3) As Integer
        For i = 0 To 3
            intData(i) = intDataRet(i)
        Next

        Return intData
    End Function

    ''' <summary>
    ''' A single extended-long read of four bytes starting at RD_DATA0 covers RD_DATA0 through
    ''' RD_DATA3.
    ''' </summary>
    Private Function Read_Indirect_Single_PBS() As Byte()
        Dim lngSIDPID As Long
        Dim intDataRet() As Byte
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Dim intDataResult() As Integer
        intDataResult = ReadExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_RD_DATA0, 4)

        ReDim intDataRet(intDataResult.Length - 1)
        For i = 0 To intDataResult.Length - 1
            intDataRet(i) = CByte(intDataResult(i And &HFF))
        Next


        Return intDataRet
    End Function

#End Region

    ''' <summary>
    ''' Splits the byte address into two register writes, e.g. 0x118 gives LSB 0x18 and MSB 0x01.
    ''' Bits above 15 are dropped, so only addresses below 0x10000 are reachable.
    ''' </summary>
    Private Sub SetupIndirectAddress_PBS(ByVal intAddress As Integer)
        Dim intData(0) As Integer

        Dim lngSIDPID As Long


        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Dim strData As String = ""
        Dim intAddr As Integer = intAddress
        Dim intAddrLSB As Integer = intAddr And &HFF
        Dim intAddrMSB As Integer = (intAddr >> 8) And &HFF

        intData(0) = intAddrLSB
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_LSB, 1, intData)

        intData(0) = intAddrMSB
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_MSB, 1, intData)
    End Sub

    ''' <summary>
    ''' Writes 0 to register 0xE2, the same register InitializeIndirectAddressing_Read_PBS loaded
    ''' with intE2.
    ''' </summary>
    Private Sub TerminateOTPReads_PBS()


        Dim intData(0) As Integer
        Dim lngSIDPID As Long

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)


        intData(0) = &H0
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, intData)

    End Sub

    ''' <summary>
    ''' Writes 0 to the config register, reversing the 0x80 written during read initialization.
    ''' </summary>
    Private Sub Disable_Mem_Access_PBS()

        Dim intData(0) As Integer
        Dim lngSIDPID As Long
        Dim intCanc As Integer = &H0

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)


        Dim strData As String = ""

        intCanc = &H0
        intData(0) = intCanc
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, intData)
    End Sub

    ''' <summary>
    ''' Puts the device into write mode before any data write. The steps run in order through
    ''' slaves' peripherals 0x08, 0x59 and 0x09, then pause for TEST_EN. After that, each write to
    ''' register 0xE2 follows a write of the unlock code 0xA5 to 0xD0.
    ''' </summary>
    Private Sub SetupPBSWrites(ByVal aMode As ACCESSMODE)

        Dim intData(0) As Integer
        Dim lngSIDPID As Long = 0

        Dim strData As String = ""
        'Set SLEEP_CTL1 = 0x00
        intData(0) = &H0
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, &H8)
        WriteExtendedLong(_intSlaveId, &H8, &H80, 1, intData)

        'SBL_CTL2 = 0x81 //en vdd and freeze
        intData(0) = &H81
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, &H59)
        WriteExtendedLong(_intSlaveId, &H59, &H46, 1, intData)

        'PMIC_ANC_CTRL1=0xA5
        intData(0) = &HA5
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, &H9)
        WriteExtendedLong(_intSlaveId, &H9, &HD0, 1, intData)

        'PMIC_ANC_CTRL2=0x80   //1.8V shunt REG on
        intData(0) = &H80
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, &H9)
        WriteExtendedLong(_intSlaveId, &H9, &HE0, 1, intData)
        ' Blocks until the operator confirms TEST_EN is applied, so the unlock and config writes
        ' below happen only after that.
        MsgBox("Apply 1.8V on TEST_EN Pin")
        'INTERFACE_UNLOCK_CODE=0xA5
        intData(0) = &HA5
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, intData)

        'INT_E2=0x04
        intData(0) = &H4
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, intData)

        'INTERFACE_UNLOCK_CODE=0xA5
        intData(0) = &HA5
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, intData)


        'INTERRUPT_E2=0x0C
        intData(0) = &HC
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, intData)

        intData(0) = &H80
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, intData)

        ' The control value is the number 0x40 in single mode, taken from the _MEM_INTF_CFG
        ' constant rather than a register address, and 0xC0 in burst mode.
        If aMode = ACCESSMODE.SINGLEMODE Then
            intData(0) = _MEM_INTF_CFG
        Else
            intData(0) = &HC0
        End If
        strData = "0x" & Hex(intData(0))
        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, 1, intData)

    End Sub

    ''' <summary>
    ''' Reverses SetupPBSWrites: clears config, control and both address registers, then uses the
    ''' same unlock-before-0xE2 pattern to write 0x04 and then 0 to register 0xE2.
    ''' </summary>
    Private Sub EndPBSWrites()
        Dim intData(0) As Integer
        Dim lngSIDPID As Long = 0

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Dim strData As String = ""

        intData(0) = &H0
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, intData)

        intData(0) = &H0
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, 1, intData)

        intData(0) = &H0
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_LSB, 1, intData)

        intData(0) = &H0
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_MSB, 1, intData)

        'INTERFACE_UNLOCK_CODE=0xA5
        intData(0) = &HA5
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, intData)

        'INT_E2=0x04
        intData(0) = &H4
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, intData)

        'INTERFACE_UNLOCK_CODE=0xA5
        intData(0) = &HA5
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, intData)

        'INTERRUPT_E2=0x0
        intData(0) = &H0
        strData = "0x" & Hex(intData(0))
        WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, intData)

    End Sub


    ''' <summary>
    ''' Exports the grid as CSV: one header row from the column headers, then one row per grid row.
    ''' Cancelling the dialog or an error from it exits without writing.
    ''' </summary>
    Public Sub SavePBSToFile()
        Dim strFileName As String = ""

        Try
            With frmMain.SaveFileDialog1
                .FileName = strFileName
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    strFileName = .FileName
                Else
                    Exit Sub
                End If
            End With
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Exit Sub
        End Try

        Dim csv As StringBuilder = New StringBuilder()
        Dim strData As String = ""

        With frmGP
            For iCol = 0 To .grdPBS.Columns.Count - 1
                If iCol = .grdPBS.Columns.Count - 1 Then ' Last Column

                    csv.Append(.grdPBS.Columns(iCol).HeaderText)
                Else
                    csv.Append(.grdPBS.Columns(iCol).HeaderText & ",")
                End If
            Next

        End With
        csv.AppendLine()


        Dim iRow As Integer

        For Each r As DataGridViewRow In frmGP.grdPBS.Rows
            For iCol = 0 To frmGP.grdPBS.Columns.Count - 1
                ' DBNull cells become empty fields.
                If IsDBNull(r.Cells(iCol).Value) Then
                    strData = ""
                Else
                    strData = r.Cells(iCol).Value
                    If Not IsNothing(strData) Then

                        ' CR, LF and commas become spaces so a cell's text can't split a row or
                        ' shift columns.
                        strData = strData.Replace(vbCr, " ")
                        strData = strData.Replace(vbLf, " ")
                        strData = strData.Replace(",", " ")
                    End If
                End If
                If Not IsNothing(strData) Then
                    If iCol = frmGP.grdPBS.Columns.Count - 1 Then  'Last Column
                        csv.Append(strData)
                    Else
                        csv.Append(strData & ",")
                    End If

                End If
            Next
            csv.AppendLine()
            iRow += 1
        Next


        Dim file As System.IO.StreamWriter
        ' False opens the file for overwrite, so any existing content is replaced.
        file = New System.IO.StreamWriter(strFileName, False)
        file.Write(csv.ToString())

        file.Close()

    End Sub

#End Region

    ''' <summary>
    ''' Holds one 32-bit word as four two-digit hex strings; Byte0 is the least significant byte, as
    ''' the CSV loader assigns it and as WritePBS sends it first.
    ''' </summary>
    Public Class PBSDATA
        Private _data3 As String

        Public Property Byte3() As String
            Get
                Return _data3
            End Get
            Set(ByVal value As String)
                _data3 = value
            End Set
        End Property
        Private _data2 As String

        Public Property Byte2() As String
            Get
                Return _data2
            End Get
            Set(ByVal value As String)
                _data2 = value
            End Set
        End Property
        Private _data1 As String

        Public Property Byte1() As String
            Get
                Return _data1
            End Get
            Set(ByVal value As String)
                _data1 = value
            End Set
        End Property
        Private _data0 As String

        Public Property Byte0() As String
            Get
                Return _data0
            End Get
            Set(ByVal value As String)
                _data0 = value
            End Set
        End Property
    End Class
End Class
