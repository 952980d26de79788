' Reads, programs and exchanges the contents of a PBS one-time-programmable memory over SPMI, one
' 32-bit word at a time through the memory interface registers of peripheral &H70. ReadPBS and
' WritePBS share one pattern: they set up the interface, set the word address (every word in
' single mode, only the first in burst mode), move four bytes per word, then run a matching
' teardown. Words are carried as PBSDATA rows of hex strings, which is the form the grid,
' LoadPBSFile and SavePBSToFile use. Writing pauses for operator prompts between register steps,
' so the steps must run in that order.
Imports System.IO
Imports System.Text
Imports SPMIDongle

Public Class clsPBS_GP
    Public Enum ACCESSMODE
        SINGLEMODE
        BURSTMODE
    End Enum

    Public Enum READMODE
        NORMAL = &H0
        MARGIN1 = &H2
        MARGIN2 = &H3
    End Enum

    Public Enum VPPSEL
        DVDD = &H0
        VPPEXT = &H8
    End Enum

#Region "class definitions"
    ''' <summary>
    ''' Register offsets below are addresses inside the peripheral given by _PBS_PERIPHERAL_ID, and
    ''' each WriteExtendedLong call passes them alongside the slave id and that peripheral id.
    ''' </summary>
    Const _PBSMEM_IF_ADDRESS As Integer = &H7000 'PS_BIST_MEMIF_BASE_ADDR
    Const _PBS_PERIPHERAL_ID As Integer = &H70

    Const _MEM_INTF_ADDR_LSB As Integer = &H42 'reg address LSB
    Const _MEM_INTF_ADDR_MSB As Integer = &H43 'reg address MSB

    Const _MEM_INTF_WR_DATA0 As Integer = &H48 'reg address LSB
    Const _MEM_INTF_WR_DATA1 As Integer = &H49 'reg address LSB
    Const _MEM_INTF_WR_DATA2 As Integer = &H4A 'reg address MSB
    Const _MEM_INTF_WR_DATA3 As Integer = &H4B 'reg address MSB

    Const _MEM_INTF_RD_DATA0 As Integer = &H4C 'reg address LSB
    Const _MEM_INTF_RD_DATA1 As Integer = &H4D 'reg address LSB
    Const _MEM_INTF_RD_DATA2 As Integer = &H4E 'reg address MSB
    Const _MEM_INTF_RD_DATA3 As Integer = &H4F 'reg address MSB

    Const _MEM_INTF_CFG As Integer = &H40 'MEM_INTF_CFG
    Const _MEM_INTF_CTL As Integer = &H41 'MEM_INTF_CTL

    Dim oSPMI As New clsSPMI
    ''' <summary>
    ''' Number of 32-bit words handled per read or write pass, so the byte address range is 0 to 4 *
    ''' _PBSSize - 4.
    ''' </summary>
    Dim _PBSSize
    Dim _intSlaveId As Integer
#End Region

#Region "External Class methods"
    ''' <summary>
    ''' Stores the SPMI slave id and word count used by every later register access; nothing is sent
    ''' to the part here.
    ''' </summary>
    Sub New(ByVal intSlaveId As Integer, ByVal intPBSSize As Integer)
        _intSlaveId = intSlaveId
        _PBSSize = intPBSSize
    End Sub

    ''' <summary>
    ''' One memory word as four two-digit uppercase hex strings, Byte3 most significant; e.g. word
    ''' &amp;H12345678 gives Byte3 "12" and Byte0 "78".
    ''' </summary>
    Public Class PBSDATA
        Public Property Byte3 As String
        Public Property Byte2 As String
        Public Property Byte1 As String
        Public Property Byte0 As String
    End Class

    ''' <summary>
    ''' Returns one PBSDATA per word, _PBSSize in all, or an empty list if setup fails; intE2 is
    ''' written unchanged to register &amp;HE2 before reading starts.
    ''' </summary>
    Public Function ReadPBS(ByVal aMode As ACCESSMODE, ByVal intE2 As Integer) As ArrayList
        Dim bOK As Boolean
        Dim outData(3) As Integer
        Dim alData As New ArrayList

        ' InitializeIndirectAddressing_Read_PBS always returns True, so the loop below always
        ' runs.
        bOK = InitializeIndirectAddressing_Read_PBS(aMode, intE2)

        'loop for all registers on PBS
        If bOK Then
            Cursor.Current = Cursors.WaitCursor
            For i = 0 To (_PBSSize - 1)
                ' In burst mode only word 0 gets an address, and later words are read without
                ' rewriting it, relying on the burst bit set in MEM_INTF_CTL during
                ' initialization.
                If aMode = ACCESSMODE.SINGLEMODE Then
                    SetupIndirectAddress_PBS(i * 4)
                ElseIf i = 0 Then
                    SetupIndirectAddress_PBS(i * 4) 'set address for start of burst
                End If

                outData = ReadIndirectPage_PBS()
                Dim oPBS As New PBSDATA
                ' PadLeft keeps two digits per byte, e.g. 5 becomes "05" rather than "5".
                oPBS.Byte3 = Hex(outData(3)).PadLeft(2, "0")
                oPBS.Byte2 = Hex(outData(2)).PadLeft(2, "0")
                oPBS.Byte1 = Hex(outData(1)).PadLeft(2, "0")
                oPBS.Byte0 = Hex(outData(0)).PadLeft(2, "0")
                alData.Add(oPBS)
                System.Threading.Thread.Sleep(10)
            Next i
            ' Teardown order is &HE2 cleared first, then the interface disabled, each followed by
            ' a 50 ms pause.
            TerminateOTPReads_PBS()
            System.Threading.Thread.Sleep(50)
            Disable_Mem_Access_PBS()
            System.Threading.Thread.Sleep(50)
            Cursor.Current = Cursors.Default
        End If


        Return alData
    End Function

    ''' <summary>
    ''' Programs whatever list is bound to the PBS grid; returns 0 after writing, or -1 when the
    ''' grid has no data source.
    ''' </summary>
    Public Function BurnPBS(ByVal aMode As ACCESSMODE) As Integer
        Dim alData As ArrayList = frmGP.grdPBS.DataSource
        If Not IsNothing(alData) Then
            MsgBox(alData.Count)
            WritePBS(alData, aMode)
            Return 0
        End If
        Return -1
    End Function

    ''' <summary>
    ''' Writes at most _PBSSize words; a shorter list writes only its own rows, starting at address
    ''' 0.
    ''' </summary>
    Private Sub WritePBS(ByVal alData As ArrayList, aMode As ACCESSMODE)
        Dim iCount As Integer
        MsgBox("Ensure the part is powered up and SPMI communication is working")
        ' SetupPBSWrites must run before the VPP prompt and the data loop, because it unlocks the
        ' part and starts the write sequence in MEM_INTF_CTL.
        SetupPBSWrites(aMode)
        MsgBox("Gradually ramp up 7.5V VPP_OTP")

        Cursor.Current = Cursors.WaitCursor
        For Each oData As PBSDATA In alData
            Dim outData(3) As Integer
            ' Val with an "&h" prefix parses the grid's hex text, e.g. "0A" becomes 10.
            outData(0) = Val("&h" & oData.Byte0)
            outData(1) = Val("&h" & oData.Byte1)
            outData(2) = Val("&h" & oData.Byte2)
            outData(3) = Val("&h" & oData.Byte3)
            If aMode = ACCESSMODE.SINGLEMODE Then
                ' Address is iCount * 4, so the third row (iCount 2) goes to byte address 8.
                SetupIndirectAddress_PBS(iCount * 4)
            ElseIf iCount = 0 Then
                SetupIndirectAddress_PBS(iCount * 4) 'set address for start of burst
            End If

            Write_Indirect_Single_PBS(outData)
            iCount = iCount + 1
            System.Threading.Thread.Sleep(100)
            ' Stops once _PBSSize words are written even if the list holds more rows.
            If iCount = _PBSSize Then
                Exit For
            End If
        Next
        Cursor.Current = Cursors.Default
        System.Threading.Thread.Sleep(1000)
        MsgBox("Ramp VPP_OTP down to 0V")
        ' EndPBSWrites runs only after the operator is told to remove VPP, keeping the interface
        ' enabled until programming voltage is gone.
        EndPBSWrites()
        MsgBox("PBS write complete" & vbCrLf & "Remove voltage from TEST_EN")
    End Sub

    ''' <summary>
    ''' Returns Nothing on cancel, a list of PBSDATA on success, or a one-element list holding an
    ''' Integer(3) error marker: -2000 when the file does not exist and -1000 when reading or
    ''' parsing throws.
    ''' </summary>
    Public Function LoadPBSFile() As ArrayList
        Dim sFileName As String = ""

        Try
            With frmMain.OpenFileDialog1
                ' If the dialog throws, sFileName stays empty, File.Exists fails and the -2000
                ' marker is returned.
                .FileName = sFileName
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = DialogResult.OK Then
                    sFileName = .FileName
                Else
                    Return Nothing
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        Dim objReader As StreamReader = Nothing
        Try
            If File.Exists(sFileName) Then
                objReader = System.IO.File.OpenText(sFileName)

                Dim alTemp As New ArrayList
                Do While objReader.Peek() >= 0
                    Dim sBuf As String
                    sBuf = objReader.ReadLine()
                    ' Only lines containing Reg_Write_ExtL4 count; the data word is the third
                    ' comma-separated field, so a matching line with fewer fields throws and
                    ' yields -1000.
                    If sBuf.Contains("Reg_Write_ExtL4") Then
                        Dim sData() As String = sBuf.Split(",")
                        Dim sValue As String = sData(2)
                        sValue = sValue.Replace("0x", "")
                        ' Longer values keep their first eight hex digits and shorter ones are
                        ' zero-padded, e.g. "0xAB" becomes "000000AB".
                        If sValue.Length > 8 Then
                            sValue = sValue.Substring(0, 8)
                        End If
                        sValue = sValue.PadLeft(8, "0")
                        Dim iData(3) As Integer
                        For i = 0 To 3
                            ' Splits into bytes from least significant: for "12345678", i = 0
                            ' reads offset 6 giving &H78 and i = 3 reads offset 0 giving &H12.
                            iData(i) = CLng("&h" & sValue.Substring((3 - i) * 2, 2))
                        Next
                        alTemp.Add(iData)
                    End If
                Loop
                objReader.Close()

                Dim alPbsData As New ArrayList
                ' Converts parsed bytes back to two-digit hex strings so the result matches what
                ' ReadPBS returns.
                For Each oData In alTemp
                    Dim pbsData As New PBSDATA
                    pbsData.Byte3 = Hex(oData(3)).PadLeft(2, "0")
                    pbsData.Byte2 = Hex(oData(2)).PadLeft(2, "0")
                    pbsData.Byte1 = Hex(oData(1)).PadLeft(2, "0")
                    pbsData.Byte0 = Hex(oData(0)).PadLeft(2, "0")
                    alPbsData.Add(pbsData)
                Next
                Return alPbsData
            Else
                Dim alErr(3) As Integer
                alErr(0) = -2000
                Dim alReturn As New ArrayList
                alReturn.Add(alErr)
                Return alReturn
            End If
        Catch ex As Exception
            If objReader IsNot Nothing Then objReader.Close()
            MsgBox(ex.Message)
            Dim alErr(3) As Integer
            alErr(0) = -1000
            Dim alReturn As New ArrayList
            alReturn.Add(alErr)
            Return alReturn
        End Try
    End Function

#End Region

#Region "Support Methods"
    ''' <summary>
    ''' Writes one word to WR_DATA0..3 with Byte0 first; DATA3 goes last because its write is noted
    ''' as starting the write, so all other bytes must already be loaded.
    ''' </summary>
    Friend Sub Write_Indirect_Single_PBS(ByVal intData() As Integer)
        Dim outRWData(0) As Integer

        outRWData(0) = intData(0)
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA0, 1, outRWData) 'SPMI write  , DATA0
        System.Threading.Thread.Sleep(10)

        outRWData(0) = intData(1)
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA1, 1, outRWData) 'SPMI write , DATA1
        System.Threading.Thread.Sleep(10)

        outRWData(0) = intData(2)
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA2, 1, outRWData)  'SPMI write, DATA2
        System.Threading.Thread.Sleep(10)

        outRWData(0) = intData(3)
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_WR_DATA3, 1, outRWData)  'SPMI write, DATA3, start writevar
        System.Threading.Thread.Sleep(10)
    End Sub

    ''' <summary>
    ''' Readback setup: &amp;HE2 gets the caller's value, MEM_INTF_CFG gets &amp;H80, and
    ''' MEM_INTF_CTL gets &amp;H80 in burst mode or 0 in single mode.
    ''' </summary>
    Friend Function InitializeIndirectAddressing_Read_PBS(ByVal aMode As ACCESSMODE, ByVal intE2 As Integer) As Boolean
        Dim outRWData(0) As Integer
        Dim outregenable As Integer = &H80
        Dim outregdisable As Integer = &H0

        outRWData(0) = intE2
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, outRWData)

        outRWData(0) = outregenable
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, outRWData) 'SPMI write, MEM_INTF_CFG
        'enable read mode on the memory interface

        If aMode = ACCESSMODE.BURSTMODE Then
            outregdisable = &H80
        End If
        outRWData(0) = outregdisable
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, 1, outRWData) 'SPMI write, MEM_INTF_CTL

        Return True
    End Function

    ''' <summary>
    ''' Copies the four read bytes into Integers so index 0 holds RD_DATA0 and index 3 holds
    ''' RD_DATA3.
    ''' </summary>
    Friend Function ReadIndirectPage_PBS() As Integer()
        Dim outPBSData(3) As Integer
        Dim bin() As Byte

        bin = Read_Indirect_Single_PBS()
        For i = 0 To 3
            outPBSData(i) = bin(i)
        Next
        Return outPBSData
    End Function

    Private Function Read_Indirect_Single_PBS() As Byte()
        Dim binData(3) As Byte
        ' A four-byte read starting at RD_DATA0 covers registers &H4C through &H4F in one
        ' transfer.
        binData = oSPMI.ReadExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_RD_DATA0, 4)
        Return binData
    End Function

    ''' <summary>
    ''' Splits a byte address into two register bytes, e.g. 1200 (&amp;H4B0) writes &amp;HB0 to
    ''' ADDR_LSB and &amp;H04 to ADDR_MSB; bits above 16 are dropped.
    ''' </summary>
    Friend Sub SetupIndirectAddress_PBS(ByVal intAddress As Integer)
        Dim outPBSAddress As Integer
        Dim ladd As Integer 'LSB address byte
        Dim hadd As Integer 'MSB address byte
        Dim outRWData(0) As Integer

        outPBSAddress = intAddress
        ladd = outPBSAddress And &HFF    'Compute LSB address byte
        hadd = (outPBSAddress >> 8) And &HFF    'Compute MSB address byte

        outRWData(0) = ladd
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_LSB, 1, outRWData) 'SPMI write OTP_ADDR_LSB
        outRWData(0) = hadd
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_MSB, 1, outRWData) 'SPMI write OTP_ADDR_MSB
    End Sub

    ''' <summary>
    ''' Clears the same &amp;HE2 register that read initialization set from the caller's value.
    ''' </summary>
    Private Sub TerminateOTPReads_PBS()
        Dim outRWData(0) As Integer

        outRWData(0) = &H0
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, outRWData) 'SPMI write 0x0, to terminate reads
    End Sub

    Private Sub Disable_Mem_Access_PBS()
        Dim outregenable As Integer = &H0
        Dim outRWData(0) As Integer

        outRWData(0) = outregenable
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, outRWData) 'SPMI write MEM_INTF_CFG, disable read mode on the memory interface
    End Sub

    ''' <summary>
    ''' Setup runs in a fixed order: registers in peripherals &amp;H8, &amp;H59 and &amp;H9, then
    ''' the TEST_EN prompt, then PBS peripheral writes, and finally the interface enable and write
    ''' start.
    ''' </summary>
    Friend Sub SetupPBSWrites(ByVal aMode As ACCESSMODE)
#Region "Allow writes to OTP"
        Dim outRWData(0) As Integer

        outRWData(0) = &H0
        oSPMI.WriteExtendedLong(_intSlaveId, &H8, &H80, 1, outRWData) 'OTP_STATIC_DATA_RESET /enable one time program state machine 3C by default

        outRWData(0) = &H81
        oSPMI.WriteExtendedLong(_intSlaveId, &H59, &H46, 1, outRWData) 'OTP_STATIC_CONF[1],[0], put VPPSEL=VPP_EXT, VPP_EN=1
        outRWData(0) = &HA5
        oSPMI.WriteExtendedLong(_intSlaveId, &H9, &HD0, 1, outRWData) 'free up the secure registers, PS_SECURITY_CTL

        outRWData(0) = &H80
        oSPMI.WriteExtendedLong(_intSlaveId, &H9, &HE0, 1, outRWData) ':= $80 , PS_SCRT_PRTCT
#End Region

        ' Blocks until the operator confirms, so the following PBS peripheral writes happen only
        ' after this step.
        MsgBox("Apply 1.8V on TEST_EN Pin")

#Region "open reset relative to PBS_OTP peripheral, allow write access to OTP data array, OTP : One Time Programmable"
        ' &HA5 goes to &HD0 directly before each &HE2 write, so every &HE2 change here is preceded
        ' by its own &HD0 write.
        outRWData(0) = &HA5
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, outRWData) 'PS_SECURITY_CTL := $A5, allow writes to OTP when not in secure mode

        outRWData(0) = &H4
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, outRWData) ':= $04 ; OTP_PIN_CTL, VPP_EN=1

        outRWData(0) = &HA5
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, outRWData) 'PS_SECURITY_CTL := $A5  allow writes to OTP when not in secure mode

        outRWData(0) = &HC
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, outRWData) ':= $0C, OTP_PIN_CTL
#End Region

        'enable indirect write
        outRWData(0) = &H80
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, outRWData) 'MEM_INTF_CFG

        ' &HC0 is &H40 with bit &H80 added, the same bit that selects burst mode in the read
        ' setup.
        If aMode = ACCESSMODE.SINGLEMODE Then
            outRWData(0) = &H40
        Else
            outRWData(0) = &HC0
        End If
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, 1, outRWData) 'MEM_INTF_CTL, start write sequence
    End Sub

    ''' <summary>
    ''' Reverses write setup: interface config, control and address are zeroed, then &amp;HE2 is
    ''' stepped to &amp;H04 and then to 0, each step preceded by &amp;HA5 to &amp;HD0.
    ''' </summary>
    Private Sub EndPBSWrites()
        Dim outRWData(0) As Integer

        outRWData(0) = &H0
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CFG, 1, outRWData) 'PS_BIST_MEMIF_CFG := $0 ; MEM_INTF_CFG


        outRWData(0) = &H0
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_CTL, 1, outRWData) ':= $00 , MEM_INTF_CTL

        outRWData(0) = &H0
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_LSB, 1, outRWData)  'MEM_INTF_ADDR_LSB

        outRWData(0) = &H0
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, _MEM_INTF_ADDR_MSB, 1, outRWData) 'MEM_INTF_ADDR_MSB

        outRWData(0) = &HA5
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, outRWData) 'PS_SECURITY_CTL := $A5  allow writes to OTP when not in secure mode

        outRWData(0) = &H4
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, outRWData) ':= $04 ; OTP_PIN_CTL, VPP_EN=1

        outRWData(0) = &HA5
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HD0, 1, outRWData) 'PS_SECURITY_CTL := $A5  allow writes to OTP when not in secure mode

        outRWData(0) = &H0
        oSPMI.WriteExtendedLong(_intSlaveId, _PBS_PERIPHERAL_ID, &HE2, 1, outRWData) ':= $00, OTP_PIN_CTL

    End Sub

    ''' <summary>
    ''' Writes the PBS grid as CSV: a header row of column header texts, then one line per grid row,
    ''' overwriting any existing file.
    ''' </summary>
    Public Sub SavePBSToFile()
        Dim sDetFile As String = ""

        Try
            With frmMain.SaveFileDialog1
                .FileName = sDetFile
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = DialogResult.OK Then
                    sDetFile = .FileName
                Else
                    ' Cancel, or an exception while showing the dialog, leaves without creating a
                    ' file.
                    Exit Sub
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        Dim icount As Integer
        Dim sb As New StringBuilder
        Dim sVal As String = ""
        With frmGP
            For i = 0 To .grdPBS.Columns.Count - 1
                If i = .grdPBS.Columns.Count - 1 Then
                    sb.Append(.grdPBS.Columns(i).HeaderText)
                Else
                    sb.Append(.grdPBS.Columns(i).HeaderText & ",")
                End If
            Next
        End With
        sb.AppendLine()

        For Each rw As DataGridViewRow In frmGP.grdPBS.Rows
            For j As Integer = 0 To frmGP.grdPBS.Columns.Count - 1
                ' DBNull cells become empty fields; carriage returns, line feeds and commas inside
                ' a value become spaces so each row stays on one CSV line with the same number of
                ' fields.
                If IsDBNull(rw.Cells(j).Value) Then
                    sVal = ""
                Else
                    sVal = rw.Cells(j).Value
                    If Not IsNothing(sVal) Then
                        sVal = sVal.Replace(vbCr, " ")
                        sVal = sVal.Replace(vbLf, " ")
                        sVal = sVal.Replace(",", " ")
                    End If
                End If
                If Not IsNothing(sVal) Then
                    Select Case j
                        ' The last column gets no trailing comma, matching the header row.
                        Case frmGP.grdPBS.Columns.Count - 1
                            sb.Append(sVal)
                        Case Else
                            sb.Append(sVal & ",")
                    End Select
                End If
            Next
            sb.AppendLine()
            icount = icount + 1
        Next

        ' Opens with append set to False, so an existing file of that name is replaced.
        Dim sr As New StreamWriter(sDetFile, False)
        sr.Write(sb.ToString())
        sr.Close()

    End Sub
#End Region
End Class
