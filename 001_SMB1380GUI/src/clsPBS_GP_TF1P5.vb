' Reads, programs, loads and saves a block of 32-bit words held behind an indirect memory
' interface in SPMI peripheral &H70. Every register access goes through WriteExtendedLong or
' ReadExtendedLong, which pack the slave id and peripheral id into the SIDPID value used by the
' ViFpga extended-long commands. A read configures the interface, sets a start address and pulls
' four data bytes per word, then turns the interface off. A burn runs a fixed register sequence
' with operator prompts for the TEST_EN and VPP_OTP voltages, writes four data bytes per word,
' then clears that setup. Words move between the device, the grid frmGP.grdPBS and CSV files as
' PBSDATA objects, so all four paths share one format.
Imports SMB1380GUI.PmicViLib
Imports System.IO
Imports System.Windows.Forms

Public Class clsPBS_GP_TF1P5
    ''' <summary>
    ''' Number of 32-bit words to handle: the count read by ReadPBS and the most entries WritePBS
    ''' will program.
    ''' </summary>
    Private _PBSSize
    ''' <summary>
    ''' SPMI slave id used for every register access this instance makes, including those outside
    ''' peripheral &amp;H70 in SetupPBSWrites.
    ''' </summary>
    Private _intSlaveId As Integer
    Private _TF_Version As clsProjectGlobals.I2CType = clsProjectGlobals.I2CType.TF1P5

    Private Const _PBSMEM_IF_ADDRESS As Integer = &H7000
    Private Const _PBS_PERIPHERAL_ID As Integer = &H70
    ''' <summary>
    ''' Register offsets inside peripheral &amp;H70. The read data registers &amp;H4C to &amp;H4F
    ''' are consecutive, so one four-byte read at &amp;H4C returns the whole word, and the write
    ''' data registers &amp;H48 to &amp;H4B hold the four bytes to program.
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

    Public Enum VPPSEL
        DVDD = 0
        VPPEXT = &H8
    End Enum

    Public Enum ACCESSMODE
        SINGLEMODE = 0
        BURSTMODE = 1
    End Enum

    Public Enum READMODE
        NORMAL = 0
        MARGIN1 = 2
        MARGIN2 = 3
    End Enum
    ''' <summary>
    ''' Packs slave id and peripheral id as (SID &lt;&lt; 8 | PID) &lt;&lt; 8, leaving the low byte
    ''' zero. For example SID 2 and PID &amp;H70 give &amp;H270 shifted to &amp;H27000.
    ''' </summary>
    Private Function GetSIDPID(ByVal intSID As Integer, ByVal intPID As Integer) As Long
        Return ((((intSID << 8) Or intPID) << 8))
    End Function

    Public Sub New(ByVal intSlaveId As Integer, ByVal intPBSSize As Integer)
        _intSlaveId = intSlaveId
        _PBSSize = intPBSSize
    End Sub

    ''' <summary>
    ''' Sends intByteCount bytes to register intAddressLower of peripheral intAddressUpper as a
    ''' "0x.." text value. The trailing comma is always trimmed, so a count of at least one is
    ''' required; every caller here passes 1, which yields a single "0xNN" value.
    ''' </summary>
    Private Sub WriteExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer, ByVal intData() As Integer)
        Dim lngSIDPID As Long
        Dim strData As String = ""

        For iPtr As Integer = 0 To intByteCount - 1
            strData = "0x" & Hex(intData(iPtr)) & ","
        Next
        strData = strData.Substring(0, strData.Length - 1)
        lngSIDPID = GetSIDPID(intSlaveId, intAddressUpper)
        ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, intAddressLower, strData)
    End Sub

    ''' <summary>
    ''' Issues one extended-long read of intByteCount bytes starting at intAddressLower and returns
    ''' the values exactly as ViFpga hands them back.
    ''' </summary>
    Private Function ReadExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer) As Integer()
        Dim lngSIDPID As Long
        Dim intData() As Integer

        lngSIDPID = GetSIDPID(intSlaveId, intAddressUpper)
        intData = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSIDPID, intAddressLower, intByteCount)
        Return intData
    End Function

    ''' <summary>
    ''' Reads _PBSSize words starting at address 0. In single mode the byte address (word index
    ''' times 4) is set before every word, while in burst mode it is set only for word 0 and each
    ''' later read takes whatever address the interface is at. Returns an empty list if
    ''' initialisation reports failure, which the shown initialiser never does.
    ''' </summary>
    Public Function ReadPBS(ByVal aMode As ACCESSMODE, ByVal intE2 As Integer) As ArrayList
        Dim intResult(3) As Integer, alData As New ArrayList
        Dim blnContinueLoop As Boolean
        Dim i
        Dim oPBSData As PBSDATA

        blnContinueLoop = InitializeIndirectAddressing_Read_PBS(aMode, intE2)
        If blnContinueLoop = True Then
            Cursor.Current = Cursors.WaitCursor
            For i = 0 To _PBSSize - 1
                If aMode = ACCESSMODE.SINGLEMODE Then
                    ' Four bytes per word: word 3 is byte address 12 (LSB &H0C, MSB &H00), and
                    ' word 100 is 400, that is &H190 (LSB &H90, MSB &H01).
                    SetupIndirectAddress_PBS(i * 4)
                ElseIf i = 0 Then
                    SetupIndirectAddress_PBS(i * 4)
                End If
                intResult = ReadIndirectPage_PBS()

                oPBSData = New PBSDATA
                ' Each byte becomes a two-digit uppercase hex string, so a read value of 5 is
                ' stored as "05".
                oPBSData.Byte3 = Hex(intResult(3)).PadLeft(2, "0")
                oPBSData.Byte2 = Hex(intResult(2)).PadLeft(2, "0")
                oPBSData.Byte1 = Hex(intResult(1)).PadLeft(2, "0")
                oPBSData.Byte0 = Hex(intResult(0)).PadLeft(2, "0")
                alData.Add(oPBSData)
                System.Threading.Thread.Sleep(10)
            Next
            ' Shutdown order: register &HE2 is cleared first, then the interface config is zeroed,
            ' with 50 ms pauses around each step.
            TerminateOTPReads_PBS()
            System.Threading.Thread.Sleep(50)
            Disable_Mem_Access_PBS()
            System.Threading.Thread.Sleep(50)
            Cursor.Current = Cursors.Default
        End If
        Return alData
    End Function

    ''' <summary>
    ''' Programs the list currently bound to the grid. Returns -1 without touching the device when
    ''' the grid has no data source, otherwise shows the entry count, runs the full write sequence
    ''' and returns 0.
    ''' </summary>
    Public Function BurnPBS(ByVal aMode As ACCESSMODE) As Integer
        Dim arrPBS As ArrayList

        arrPBS = frmGP.grdPBS.DataSource
        If Not IsNothing(arrPBS) Then
            MsgBox(arrPBS.Count)
            WritePBS(arrPBS, aMode)
            Return 0
        Else
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Interactive burn. Each MsgBox halts until the operator confirms, so the register setup, the
    ''' VPP_OTP ramp and the data writes happen in the order the prompts describe. The counter i
    ''' starts at 0 and drives the same address rule as ReadPBS.
    ''' </summary>
    Private Sub WritePBS(ByVal alData As ArrayList, ByVal aMode As ACCESSMODE)
        Dim i As Integer

        MsgBox("Ensure the part is powered up and SPMI communication is working")

        SetupPBSWrites(aMode)
        MsgBox("Gradually ramp up 7.5V VPP_OTP")
        Cursor.Current = Cursors.WaitCursor
        For Each pbsData As PBSDATA In alData
            Dim intResult(3) As Integer
            ' Grid strings are parsed as hex by prefixing "&h", so "A5" becomes 165.
            intResult(0) = Val("&h" & pbsData.Byte0)
            intResult(1) = Val("&h" & pbsData.Byte1)
            intResult(2) = Val("&h" & pbsData.Byte2)
            intResult(3) = Val("&h" & pbsData.Byte3)

            If aMode = ACCESSMODE.SINGLEMODE Then
                SetupIndirectAddress_PBS(i * 4)
            ElseIf i = 0 Then
                SetupIndirectAddress_PBS(i * 4)
            End If

            Write_Indirect_Single_PBS(intResult)
            i = i + 1
            System.Threading.Thread.Sleep(100)
            ' Entries past _PBSSize are ignored; with fewer entries the loop simply ends when the
            ' list runs out.
            If i = _PBSSize Then Exit For
        Next
        Cursor.Current = Cursors.Default
        System.Threading.Thread.Sleep(1000)

        MsgBox("Ramp VPP_OTP down to 0V")

        ' EndPBSWrites runs only after the operator confirms that VPP_OTP is back at 0 V.
        EndPBSWrites()
        MsgBox("PBS write complete" & vbCrLf & "Remove voltage from TEST_EN")
    End Sub

    ''' <summary>
    ''' Lets the user pick a CSV file and turns each line containing "Reg_Write_ExtL4" into one
    ''' PBSDATA, taking the third comma-separated field as the word. Cancelling returns Nothing. A
    ''' missing file returns a list holding one Integer array whose first element is -2000, and any
    ''' exception, such as a matching line with fewer than three fields, returns one whose first
    ''' element is -1000; callers must tell these apart from a list of PBSDATA.
    ''' </summary>
    Public Function LoadPBSFile() As ArrayList
        Dim strFileName As String = ""
        Try
            With frmMain.OpenFileDialog1
                .FileName = strFileName
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = DialogResult.OK Then
                    strFileName = .FileName
                Else
                    Return Nothing
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try

        Dim sr As StreamReader = Nothing
        Try
            If File.Exists(strFileName) Then
                sr = System.IO.File.OpenText(strFileName)
                Dim alVals As New ArrayList(), alValsOut As New ArrayList
                Dim strLine As String
                Dim aLine() As String
                Dim strData As String
                Dim i As Integer
                While sr.Peek() >= 0
                    strLine = sr.ReadLine()
                    If strLine.Contains("Reg_Write_ExtL4") Then
                        aLine = strLine.Split(",")
                        strData = aLine(2)
                        strData = strData.Replace("0x", "")
                        ' The field is cut to its first 8 hex digits and left-padded, so "0xAB"
                        ' becomes "000000AB".
                        If strData.Length > 8 Then strData = strData.Substring(0, 8)
                        strData = strData.PadLeft(8, "0")
                        Dim intResult(3) As Integer
                        For i = 0 To 3
                            ' Byte i comes from characters 6-2i, so "12345678" gives Byte0 "78",
                            ' Byte1 "56", Byte2 "34" and Byte3 "12", least significant byte first.
                            intResult(i) = CLng("&h" & strData.Substring(6 - (i * 2), 2))
                        Next
                        alVals.Add(intResult)
                    End If
                End While

                sr.Close()

                Dim oPbsData As PBSDATA
                For Each objVal In alVals
                    oPbsData = New PBSDATA
                    oPbsData.Byte3 = Hex(objVal(3)).PadLeft(2, "0")
                    oPbsData.Byte2 = Hex(objVal(2)).PadLeft(2, "0")
                    oPbsData.Byte1 = Hex(objVal(1)).PadLeft(2, "0")
                    oPbsData.Byte0 = Hex(objVal(0)).PadLeft(2, "0")
                    alValsOut.Add(oPbsData)
                Next
                Return alValsOut
            Else
                Dim intVal(3) As Integer
                intVal(0) = -2000
                Dim alValsOut As New ArrayList
                alValsOut.Add(intVal)
                Return alValsOut
            End If
        Catch ex As Exception
            If sr IsNot Nothing Then sr.Close()
            MsgBox(ex.Message)
            Dim intVal(3) As Integer
            intVal(0) = -1000
            Dim alValsOut As New ArrayList
            alValsOut.Add(intVal)
            Return alValsOut
        End Try
    End Function

    ''' <summary>
    ''' Loads one word into the write data registers, byte 0 into &amp;H48 through byte 3 into
    ''' &amp;H4B in that order, one single-byte write each with a 10 ms pause. Expects an array of
    ''' at least four entries.
    ''' </summary>
    Private Sub Write_Indirect_Single_PBS(ByVal intData() As Integer)
        Dim lngSIDPID As Long
        Dim intMemIfData(0) As Integer
        Dim strData As String = ""

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        intMemIfData(0) = intData(0)
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA0, &H1, intMemIfData)
        System.Threading.Thread.Sleep(10)

        intMemIfData(0) = intData(1)
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA1, &H1, intMemIfData)
        System.Threading.Thread.Sleep(10)

        intMemIfData(0) = intData(2)
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA2, &H1, intMemIfData)
        System.Threading.Thread.Sleep(10)

        intMemIfData(0) = intData(3)
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA3, &H1, intMemIfData)
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Prepares the interface for reading: intE2 goes to register &amp;HE2, config gets &amp;H80,
    ''' and control gets 0 for single mode or &amp;H80 for burst. ReadPBS depends on this running
    ''' before any address is set. The result is always True.
    ''' </summary>
    Private Function InitializeIndirectAddressing_Read_PBS(ByVal aMode As ACCESSMODE, ByVal intE2 As Integer) As Boolean
        Dim CFG_DATA As Integer = &H80
        Dim CTL_DATA As Integer = &H0
        Dim lngSIDPID As Long
        Dim intMemIfData(0) As Integer
        Dim strData As String = ""

        If aMode = ACCESSMODE.BURSTMODE Then CTL_DATA = &H80

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        intMemIfData(0) = intE2
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, &H1, intMemIfData)

        intMemIfData(0) = CFG_DATA
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, &H1, intMemIfData)

        intMemIfData(0) = CTL_DATA
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, &H1, intMemIfData)

        Return True
    End Function

    ''' <summary>
    ''' Widens the four bytes of one read into an Integer array; the read must return at least four
    ''' bytes.
    ''' </summary>
    Private Function ReadIndirectPage_PBS() As Integer()
        Dim intData() As Byte
        Dim intPageData(3) As Integer

        intData = Read_Indirect_Single_PBS()
        For i As Integer = 0 To 3
            intPageData(i) = intData(i)
        Next

        Return intPageData
    End Function

    ''' <summary>
    ''' Reads &amp;H4C to &amp;H4F in one four-byte access and copies the values into a Byte array.
    ''' Each value must lie in 0 to 255 for the Byte conversion. Indexing with i And 255 is the same
    ''' as i for these four entries.
    ''' </summary>
    Private Function Read_Indirect_Single_PBS() As Byte()
        Dim bytReadData() As Byte = {}
        Dim lngSIDPID As Long
        Dim intData() As Integer

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        intData = ReadExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_RD_DATA0, &H4)
        ReDim bytReadData(intData.Length - 1)
        For i As Integer = 0 To intData.Length - 1
            bytReadData(i) = intData(i And 255)
        Next
        Return bytReadData
    End Function

    ''' <summary>
    ''' Splits a byte address into its low and high bytes, writing the LSB register before the MSB
    ''' register. The shift binds tighter than And, so 400 gives MSB 1 and LSB &amp;H90. Bits above
    ''' 15 are dropped.
    ''' </summary>
    Private Sub SetupIndirectAddress_PBS(ByVal intAddress As Integer)
        Dim lngSIDPID As Long
        Dim MEM_INTF_ADDR_LSB As Integer
        Dim MEM_INTF_ADDR_MSB As Integer
        Dim intMemIfData(0) As Integer
        Dim strData As String = ""

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        MEM_INTF_ADDR_LSB = intAddress And 255
        MEM_INTF_ADDR_MSB = intAddress >> 8 And 255
        intMemIfData(0) = MEM_INTF_ADDR_LSB
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_LSB, &H1, intMemIfData)
        intMemIfData(0) = MEM_INTF_ADDR_MSB
        strData = "0x" & Hex(intMemIfData(0))

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_MSB, &H1, intMemIfData)
    End Sub

    ''' <summary>
    ''' Writes 0 to register &amp;HE2, the register that InitializeIndirectAddressing_Read_PBS
    ''' loaded with the caller's intE2 value.
    ''' </summary>
    Private Sub TerminateOTPReads_PBS()
        Dim lngSIDPID As Long
        Dim intMemIfData(0) As Integer

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)
        intMemIfData(0) = &H0
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, &H1, intMemIfData)
    End Sub

    ''' <summary>
    ''' Zeroes the interface config register. ReadPBS calls this after TerminateOTPReads_PBS.
    ''' </summary>
    Private Sub Disable_Mem_Access_PBS()
        Dim lngSIDPID As Long
        Dim intMemIfData(0) As Integer

        Dim strData As String = ""
        Dim lngData As Integer

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        lngData = &H0
        ReDim intMemIfData(0)
        intMemIfData(0) = lngData
        strData = "0x" & Hex(intMemIfData(0))
        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, &H1, intMemIfData)
    End Sub

    ''' <summary>
    ''' Fixed pre-burn sequence. It writes three registers outside the PBS peripheral
    ''' (&amp;H8/&amp;H80, &amp;H59/&amp;H46, then &amp;H9/&amp;HD0 and &amp;H9/&amp;HE0), then
    ''' waits for the operator to apply TEST_EN. On peripheral &amp;H70, &amp;HA5 goes to &amp;HD0
    ''' right before each write to &amp;HE2 (&amp;H4, then &amp;HC), and that pairing must keep its
    ''' order. Last come config &amp;H80 and the control value.
    ''' </summary>
    Private Sub SetupPBSWrites(ByVal aMode As ACCESSMODE)
        Dim lngSIDPID As Long = &H0
        Dim intMemIfData(0) As Integer

        Dim strData As String = ""

        intMemIfData(0) = &H0
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, &H8)
        Call WriteExtendedLong(_intSlaveId, &H8, &H80, &H1, intMemIfData)

        intMemIfData(0) = &H81
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, &H59)
        Call WriteExtendedLong(_intSlaveId, &H59, &H46, &H1, intMemIfData)

        intMemIfData(0) = &HA5
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, &H9)

        Call WriteExtendedLong(_intSlaveId, &H9, &HD0, &H1, intMemIfData)

        intMemIfData(0) = &H80
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, &H9)

        Call WriteExtendedLong(_intSlaveId, &H9, &HE0, &H1, intMemIfData)

        MsgBox("Apply 1.8V on TEST_EN Pin")

        intMemIfData(0) = &HA5
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, &H1, intMemIfData)

        intMemIfData(0) = &H4
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, &H1, intMemIfData)

        intMemIfData(0) = &HA5
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, &H1, intMemIfData)

        intMemIfData(0) = &HC
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, &H1, intMemIfData)

        intMemIfData(0) = &H80
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, &H1, intMemIfData)

        If aMode = ACCESSMODE.SINGLEMODE Then
            ' Control becomes &H40 in single mode or &HC0 in burst mode. The two differ only in
            ' bit 7, the same &H80 bit that selects burst mode for reads.
            intMemIfData(0) = _MEM_INTF_CFG
        Else
            intMemIfData(0) = &HC0
        End If
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, &H1, intMemIfData)
    End Sub

    ''' <summary>
    ''' Reverses SetupPBSWrites: clears config, control and both address bytes, then repeats the
    ''' &amp;HA5-to-&amp;HD0 step before setting &amp;HE2 to &amp;H4 and again before setting it to
    ''' 0.
    ''' </summary>
    Private Sub EndPBSWrites()
        Dim intMemIfData(0) As Integer

        Dim strData As String = ""

        intMemIfData(0) = &H0
        strData = "0x" & Hex(intMemIfData(0))

        Dim lngSIDPID As Long

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, &H1, intMemIfData)

        intMemIfData(0) = &H0
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, &H1, intMemIfData)

        intMemIfData(0) = &H0
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_LSB, &H1, intMemIfData)

        intMemIfData(0) = &H0
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_MSB, &H1, intMemIfData)

        intMemIfData(0) = &HA5
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, &H1, intMemIfData)

        intMemIfData(0) = &H4
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, &H1, intMemIfData)

        intMemIfData(0) = &HA5
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, &H1, intMemIfData)

        intMemIfData(0) = &H0
        strData = "0x" & Hex(intMemIfData(0))

        lngSIDPID = GetSIDPID(_intSlaveId, _PBS_PERIPHERAL_ID)

        Call WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, &H1, intMemIfData)
    End Sub

    ''' <summary>
    ''' Writes the grid to a CSV file of the user's choice, overwriting any existing file.
    ''' Cancelling the dialog, or an exception while showing it, writes nothing. The first line
    ''' holds the column headers and each grid row becomes one line after it.
    ''' </summary>
    Public Sub SavePBSToFile()
        Dim strFileName As String = ""
        Try
            With frmMain.SaveFileDialog1
                .FileName = strFileName
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = DialogResult.OK Then strFileName = .FileName
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        Finally
        End Try

        If strFileName = "" Then Return

        Dim csv As New System.Text.StringBuilder()
        Dim strLine As String = ""

        For i As Integer = 0 To frmGP.grdPBS.Columns.Count - 1
            If i = frmGP.grdPBS.Columns.Count - 1 Then
                csv.Append(frmGP.grdPBS.Columns.Item(i).HeaderText)
            Else
                csv.Append(frmGP.grdPBS.Columns.Item(i).HeaderText + ",")
            End If
        Next
        csv.AppendLine()
        Dim rowCount As Integer
        For Each dr As DataGridViewRow In frmGP.grdPBS.Rows
            For j As Integer = 0 To frmGP.grdPBS.Columns.Count - 1
                ' DBNull cells become empty fields. In other cells, CR, LF and commas are replaced
                ' by spaces so every record stays on one line with its field count intact.
                If IsDBNull(dr.Cells(j).Value) Then
                    strLine = ""
                Else
                    strLine = dr.Cells(j).Value
                    If Not IsNothing(strLine) Then
                        strLine = strLine.Replace(vbCr, " ")
                        strLine = strLine.Replace(vbLf, " ")
                        strLine = strLine.Replace(",", " ")
                    End If
                End If
                ' A cell whose value is Nothing adds neither text nor a separator, so that row
                ' ends up with fewer fields.
                If Not IsNothing(strLine) Then
                    If j = frmGP.grdPBS.Columns.Count - 1 Then
                        csv.Append(strLine)
                    Else
                        csv.Append(strLine + ",")
                    End If

                End If
            Next j
            csv.AppendLine()
            rowCount += 1
        Next dr

        Dim objWriter As New System.IO.StreamWriter(strFileName, False)
        objWriter.Write(csv.ToString())
        objWriter.Close()

    End Sub

    ''' <summary>
    ''' One 32-bit word as four two-digit hex strings, Byte0 least significant. They are exposed as
    ''' properties so a grid bound to a list of these shows each byte as an editable column.
    ''' </summary>
    Public Class PBSDATA
        Private _data3 As String
        Private _data2 As String
        Private _data1 As String
        Private _data0 As String

        Public Property Byte3() As String
            Get
                Return _data3
            End Get
            Set(ByVal value As String)
                _data3 = value
            End Set
        End Property

        Public Property Byte2() As String
            Get
                Return _data2
            End Get
            Set(ByVal value As String)
                _data2 = value
            End Set
        End Property

        Public Property Byte1() As String
            Get
                Return _data1
            End Get
            Set(ByVal value As String)
                _data1 = value
            End Set
        End Property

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
