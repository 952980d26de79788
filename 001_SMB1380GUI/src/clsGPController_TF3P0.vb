' Drives a general-purpose register read/write form over one of three bus modes fixed at
' construction: SPMI, I2C with a one-byte register address, and I2C with a two-byte register
' address. Most methods take the slave ID, address bytes and byte count straight from the form's
' numeric fields at call time. They build the bus address and send it through ViLib.ViFpga SPMI
' extended-long commands or the shared clsProjectGlobals.oI2C object, then put results back into
' grids as two-digit hex text. LoadUI has to run before any grid-filling method because it creates
' the columns those methods index, and InitModule then fits the controls and grdData's row count
' to the protocol. A file-loader part parses address/data CSV lines into grdLoadFile, checks them,
' writes them over SPMI and saves the grid back to CSV, while FindPBSChecksum folds PBS byte rows
' through SemiCRC.
Imports System.Text
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Threading
Imports System.IO
Imports System.Drawing.Color
Imports SMB1380GUI.PmicViLibBase


''' <summary>
''' Keeps the owning frmGP and the protocol given at construction; the form's controls act as the
''' input state most methods share, so what the user has typed at the moment of a call decides what
''' is sent.
''' </summary>
Public Class clsGPController_TF3P0
    Private _frm As frmGP
    Private _TF_Version As clsProjectGlobals.I2CType = SMB1380GUI.clsProjectGlobals.I2CType.TF3P0
    ''' <summary>
    ''' Methods such as InitGrid, LoadMultipleGrid, ReadGridHelper, InitModule, CheckForAck and
    ''' FindNextAddress branch on this field, while Write, Read, WriteSEC_ENABLE and SendBusPark
    ''' branch on their ProtocolType argument, so a caller passing a different value sees the two
    ''' disagree.
    ''' </summary>
    Private _ProtocolType As ProtocolType
    ''' <summary>
    ''' DirectCast throws InvalidCastException if the form passed in is not a frmGP, so a wrong form
    ''' fails here rather than at the first control access.
    ''' </summary>
    Public Sub New(ByVal frm As Form, ByVal PType As ProtocolType)
        _frm = DirectCast(frm, frmGP)
        _ProtocolType = PType
    End Sub
    Public ReadOnly Property SelectedType As ProtocolType
        Get
            Return Me.GetTypeSelected()
        End Get
    End Property

    ''' <summary>
    ''' Maps each of the three known members to itself; any other value, for example an integer 0
    ''' cast to ProtocolType, falls through to TF_I2C_16.
    ''' </summary>
    Public Function GetTypeSelected() As SMB1380GUI.clsGPController_TF3P0.ProtocolType
        Select Case _ProtocolType
            Case ProtocolType.TF_SPMI : Return ProtocolType.TF_SPMI
            Case ProtocolType.TF_I2C : Return ProtocolType.TF_I2C
            Case ProtocolType.TF_I2C_16 : Return ProtocolType.TF_I2C_16
            Case Else : Return ProtocolType.TF_I2C_16
        End Select
    End Function

#Region "General Purpose"
    Private Function GetRegisterAddress16() As Long
        ' Upper 0x12 and lower 0x34 give (0x12 << 8) Or 0x34 = 0x1234; the And &HFFFF mask drops
        ' anything above 16 bits, so an upper value of 0x1FF would come out as 0xFF34.
        Return ((Convert.ToInt64(_frm.txtUpperAddress16.Value) << 8) Or (Convert.ToInt64(_frm.txtLowerAddress16.Value))) And &HFFFF  '2 byte address
    End Function

    Private Function GetRegisterAddress() As Long
        ' In TF_I2C mode InitModule relabels this field "Register Address" and hides the lower
        ' one, so the one-byte register address lives here alone.
        Return Convert.ToInt64(_frm.txtUpperAddress.Value) '1 byte address
    End Function

    ''' <summary>
    ''' Five Arguments
    ''' </summary>
    Private Sub WriteExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer, ByVal intData() As Integer)
        ' Builds the comma-separated data string the SPMI extended-long write takes, each byte as
        ' unpadded "0x" hex, so {&HA5, 3} becomes "0xA5,0x3"; intData must hold at least
        ' intByteCount elements.
        Dim strData As String = "" 'Data string
        Dim i As Integer = 0

        For i = 0 To intByteCount - 1   'ByteCount = 1 to 128
            strData &= "0x" & Hex(intData(i)) & ","
        Next i

        ' Drops the trailing comma; with a byte count of 0 the string is empty and Substring(0,
        ' -1) throws ArgumentOutOfRangeException, so callers must send at least one byte.
        strData = strData.Substring(0, strData.Length - 1)
        Dim lngSIDPID As Long = Me.GetSIDPID(intSlaveId, intAddressUpper)
        ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, intAddressLower, strData)
    End Sub
    Private Function ReadExtendedLong(ByVal intSlaveId As Integer, ByVal intAddressUpper As Integer, ByVal intAddressLower As Integer, ByVal intByteCount As Integer) As Integer()
        Dim lngSIDPID As Long = Me.GetSIDPID(intSlaveId, intAddressUpper)
        ' ReadGridHelper treats a first element of -1 as no acknowledge, so that value is how
        ' callers detect a failed read.
        Dim intData() As Integer = ViLib.ViFpga.SpmiSendReadCmdExtLong(lngSIDPID, intAddressLower, intByteCount) 'SID and 8 bit register address, uses Address Demux HW
        Return intData
    End Function
    ''' <returns>Slave ID + Address</returns>
    Private Function GetSIDPID(ByVal intSID As Integer, ByVal intPID As Integer) As Long
        ' Puts the slave ID in bits 16 and up and the peripheral ID in bits 15-8, leaving the low
        ' byte zero because the offset travels as a separate argument: SID 2 with PID 0x10 gives
        ' ((0x200 Or 0x10) << 8) = 0x21000.
        Return (intSID << 8 Or intPID) << 8
    End Function
    ''' <summary>
    ''' Sizes grdData to 8 rows for SPMI and 16 for the I2C modes, resizing the control to match,
    ''' and labels each row with its index and a value of 00; Read later overwrites those labels
    ''' with real register addresses.
    ''' </summary>
    Private Sub InitGrid()
        With _frm.grdData
            If _ProtocolType = ProtocolType.TF_SPMI Then
                .RowCount = 8
                .Height = 202
            Else
                .RowCount = 16
                .Height = 380
            End If

            For i As Integer = 0 To .RowCount - 1
                ' Hex receives the decimal text of i and converts it back to a number, so row 10
                ' is labelled "0A".
                .Rows(i).Cells(0).Value = Hex(Convert.ToString(i)).PadLeft(2, "0")
                .Rows(i).Cells(1).Value = Hex(Convert.ToString(0)).PadLeft(2, "0")
            Next
        End With
    End Sub
    ''' <summary>
    ''' Builds every grid's columns by hand with AutoGenerateColumns off and fills their starting
    ''' rows; it must come before InitGrid, LoadMultipleGrid or any read, since those write into
    ''' Cells(0) and Cells(1) of these columns.
    ''' </summary>
    Public Sub LoadUI()
        With _frm
            .Text = "SPMI/I2C General Purpose GUI v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.MinorRevision
            With _frm.grdData
                .AutoGenerateColumns = False
                .RowsDefaultCellStyle.BackColor = Color.White
                .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue
                'Address
                Dim cAddress As New DataGridViewTextBoxColumn()
                cAddress.HeaderText = "Address"
                cAddress.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                cAddress.Width = 60
                cAddress.ReadOnly = True
                cAddress.DefaultCellStyle.ForeColor = Maroon
                cAddress.SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Insert(0, cAddress)

                'Data
                Dim cData As New DataGridViewTextBoxColumn()
                cData.HeaderText = "Value"
                cData.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                cData.Width = 50
                cData.SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Insert(1, cData)

                'Bit 7, Bit 6, Bit 5, Bit 4, Bit 3, Bit 2, Bit 1, Bit 0
                For i As Integer = 2 To 9
                    Dim cBit As New DataGridViewCheckBoxColumn
                    ' Columns 2 to 9 get headers 7 down to 0, so the checkbox in column c stands
                    ' for bit 9 - c of the row's value and column 2 is the most significant bit.
                    cBit.HeaderText = CStr(9 - i)
                    cBit.Width = 20
                    cBit.ReadOnly = False
                    .Columns.Insert(i, cBit)
                Next

                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                ' Called only after the Address and Value columns exist, because InitGrid writes
                ' into both.
                Me.InitGrid()
            End With

            With _frm.grdReadMultiple
                .AutoGenerateColumns = False
                .RowsDefaultCellStyle.BackColor = White
                .AlternatingRowsDefaultCellStyle.BackColor = LightSkyBlue
                'Address
                Dim cAddress As New DataGridViewTextBoxColumn()
                cAddress.HeaderText = "Address"
                cAddress.ReadOnly = True
                cAddress.Width = 90
                cAddress.SortMode = DataGridViewColumnSortMode.Automatic
                .Columns.Insert(0, cAddress)

                Dim cData As New DataGridViewTextBoxColumn()
                cData.HeaderText = "Data (Hex)"
                cData.Width = 95
                .Columns.Insert(1, cData)

                Dim cWrite As New DataGridViewButtonColumn
                cWrite.HeaderText = "Write 1 Byte"
                cWrite.Text = "Write"
                cWrite.UseColumnTextForButtonValue = True
                cWrite.Width = 85
                .Columns.Insert(2, cWrite)

                Dim cCheckbox As New DataGridViewCheckBoxColumn
                cCheckbox.HeaderText = "Select"
                cCheckbox.Width = 45
                .Columns.Insert(3, cCheckbox)

                Dim cOffset As New DataGridViewTextBoxColumn
                cOffset.Width = 25
                cOffset.Visible = False
                .Columns.Insert(4, cOffset)
                ' Row count and address labels come from txtBytes and the address fields as they
                ' stand at this moment.
                Me.LoadMultipleGrid()
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            'Arbiter
            With _frm.grdArb
                .AutoGenerateColumns = False
                .RowsDefaultCellStyle.BackColor = White
                .AlternatingRowsDefaultCellStyle.BackColor = LightSkyBlue
                'Address
                Dim cAddress As New DataGridViewTextBoxColumn()
                cAddress.HeaderText = "Address"
                cAddress.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                cAddress.Width = 95
                cAddress.ReadOnly = True
                cAddress.DefaultCellStyle.ForeColor = Maroon
                cAddress.SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Insert(0, cAddress)

                'Data
                Dim cData As New DataGridViewTextBoxColumn()
                cData.HeaderText = "Value"
                cData.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                cData.Width = 92
                cData.ReadOnly = True
                cData.SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Insert(1, cData)

                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

                ' Ten fixed rows, three with hex labels and seven named fields, each starting at
                ' 00; both columns are read-only, so the user cannot edit them.
                .RowCount = 10
                .Rows(0).Cells(0).Value = "AA" : .Rows(0).Cells(1).Value = "00"
                .Rows(1).Cells(0).Value = "55" : .Rows(1).Cells(1).Value = "00"
                .Rows(2).Cells(0).Value = "AF" : .Rows(2).Cells(1).Value = "00"

                .Rows(3).Cells(0).Value = "arbType" : .Rows(3).Cells(1).Value = "00"
                .Rows(4).Cells(0).Value = "arbSlaveAddress" : .Rows(4).Cells(1).Value = "00"
                .Rows(5).Cells(0).Value = "MasterID" : .Rows(5).Cells(1).Value = "00"
                .Rows(6).Cells(0).Value = "CommandID" : .Rows(6).Cells(1).Value = "00"

                .Rows(7).Cells(0).Value = "Address" : .Rows(7).Cells(1).Value = "00"
                .Rows(8).Cells(0).Value = "arbData" : .Rows(8).Cells(1).Value = "00"
                .Rows(9).Cells(0).Value = "Parity" : .Rows(9).Cells(1).Value = "00"

            End With

            'Loader
            With _frm.grdLoadFile
                .AutoGenerateColumns = False
                .RowsDefaultCellStyle.BackColor = White
                .AlternatingRowsDefaultCellStyle.BackColor = LightSkyBlue
                'Address
                Dim cAddress As New DataGridViewTextBoxColumn()
                cAddress.HeaderText = "Address"
                cAddress.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                cAddress.Width = 65
                cAddress.DefaultCellStyle.ForeColor = Maroon
                cAddress.SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Insert(0, cAddress)

                'Data
                Dim cData As New DataGridViewTextBoxColumn()
                cData.HeaderText = "Data"
                cData.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                cData.Width = 92
                cData.SortMode = DataGridViewColumnSortMode.NotSortable
                .Columns.Insert(1, cData)

                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            End With

            'tabs vs grid type
            _frm.TabControl1.TabPages.Remove(_frm.TabPage4) 'File Loader 1
            _frm.TabControl1.TabPages.Remove(_frm.TabPage3) 'Arbiter tab
            _frm.TabControl1.TabPages.Remove(_frm.TabPage2) 'PBS

        End With
    End Sub

    Public Sub UnloadUI(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' Answering No sets Cancel, which keeps the form open.
        If MsgBox("Exit program?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds grdReadMultiple's rows from txtBytes and labels each with the register it stands
    ''' for, leaving column 1 for ReadGridHelper or ReadLoop to fill.
    ''' </summary>
    Public Sub LoadMultipleGrid()
        Dim intCount As Integer = Convert.ToInt32(_frm.txtBytes.Value)
        With _frm.grdReadMultiple
            .RowCount = intCount

            For i As Integer = 0 To .RowCount - 1   'Checks
                ' SPMI and two-byte I2C labels join the upper byte and lower + i as two hex digits
                ' each, so upper 0x12, lower 0x30 and i = 2 give "1232"; one-byte I2C uses only
                ' upper + i, so 0x40 and i = 1 give "41". Any other protocol value leaves the
                ' label empty.
                Select Case _ProtocolType
                    Case ProtocolType.TF_SPMI : .Rows(i).Cells(0).Value = (Hex(_frm.txtUpperAddress.Value).PadLeft(2, "0") & Hex(_frm.txtLowerAddress.Value + i).PadLeft(2, "0"))
                    Case ProtocolType.TF_I2C_16 : .Rows(i).Cells(0).Value = (Hex(_frm.txtUpperAddress16.Value).PadLeft(2, "0") & Hex(_frm.txtLowerAddress16.Value + i).PadLeft(2, "0"))
                    Case ProtocolType.TF_I2C : .Rows(i).Cells(0).Value = (Hex(_frm.txtUpperAddress.Value + i).PadLeft(2, "0"))
                End Select
            Next
        End With
    End Sub
    Public Sub SendBusPark(ByVal intType As ProtocolType)
        With _frm
            ' Only TF_SPMI sends anything, through a new SPMIDongle.clsSPMI made on each call;
            ' TF_I2C_16 has an empty branch and TF_I2C matches no case.
            Select Case intType
                Case ProtocolType.TF_SPMI
                    Dim spmi As New SPMIDongle.clsSPMI
                    spmi.SendSPMIBusPark()
                Case ProtocolType.TF_I2C_16
            End Select

        End With
    End Sub
    ''' <summary>
    ''' Write Known Byte
    ''' </summary>
    Public Sub Write(ByVal intType As ProtocolType)
        ' In each branch the bytes come from grdData's Value column, rows 0 to byte count - 1, so
        ' the byte count must not exceed the grid's row count (8 for SPMI, 16 otherwise) or
        ' Rows(i) throws.
        With _frm
            Select Case intType
                Case ProtocolType.TF_SPMI
                    Dim intByteCount As Integer = Convert.ToInt32(.txtByteCount.Value)
                    Dim strData As String = ""

                    For i As Integer = 0 To intByteCount - 1
                        ' Cell text is already hex, so only "0x" is prefixed: a cell holding "A5"
                        ' becomes "0xA5", and a byte count of 0 makes the Substring below throw.
                        strData &= "0x" & .grdData.Rows(i).Cells(1).Value.ToString & ","
                    Next
                    strData = strData.Substring(0, strData.Length - 1)

                    ' Slave ID and upper byte are packed as in WriteExtendedLong, and the
                    ' lower-address field is sent separately as the offset.
                    Dim lngSIDPID As Long = Me.GetSIDPID(Convert.ToInt32(.txtSlaveId.Value), Convert.ToInt32(.txtUpperAddress.Value)) 'SID and 8 bit register address
                    ViLib.ViFpga.SpmiSendWriteCmdExtLong(lngSIDPID, Convert.ToInt32(.txtLowerAddress.Value), strData)

                Case ProtocolType.TF_I2C_16
                    Dim intByteCount As Integer = Convert.ToInt32(.txtByteCount16.Value)
                    Dim intData(intByteCount - 1) As Integer
                    For i As Integer = 0 To intByteCount - 1
                        ' Cells are parsed as base 16, so "A5" gives 165; text that is not hex
                        ' throws FormatException, which this method does not catch.
                        intData(i) = Convert.ToInt32(.grdData.Rows(i).Cells(1).Value.ToString, 16)
                    Next

                    ' The slave address is a property of the shared oI2C object rather than a call
                    ' argument, so it is set before each transfer.
                    clsProjectGlobals.oI2C.SlaveAddress = .txtSlaveId16.Value
                    Dim lngLowAddress As Long = GetRegisterAddress16()
                    clsProjectGlobals.oI2C.WriteI2C(lngLowAddress, intData)

                Case ProtocolType.TF_I2C
                    Dim intByteCount As Integer = Convert.ToInt32(.txtByteCount.Value)
                    Dim intData(intByteCount - 1) As Integer
                    For i As Integer = 0 To intByteCount - 1
                        intData(i) = Convert.ToInt32(.grdData.Rows(i).Cells(1).Value.ToString, 16)
                    Next

                    ' One-byte mode takes slave ID and byte count from the non-16 fields and the
                    ' register address from the upper-address field alone.
                    clsProjectGlobals.oI2C.SlaveAddress = .txtSlaveId.Value
                    Dim lngLowAddress As Long = GetRegisterAddress()
                    clsProjectGlobals.oI2C.WriteI2C(lngLowAddress, intData)

            End Select
        End With

    End Sub
    ''' <summary>
    ''' Sends the single byte &amp;HA5 to offset &amp;HD0: SPMI writes it in the peripheral named by
    ''' txtUpperAddress, two-byte I2C joins the upper byte with &amp;HD0 (upper 0x12 gives 0x12D0),
    ''' and one-byte I2C writes to &amp;HD0 directly without reading any address field.
    ''' </summary>
    Public Sub WriteSEC_ENABLE(ByVal intType As ProtocolType)
        Dim intData() As Integer = {&HA5} 'Unlock Security SPMI Register Access
        With _frm
            Select Case intType
                Case ProtocolType.TF_SPMI : WriteExtendedLong(Convert.ToInt32(.txtSlaveId.Value), Convert.ToInt32(.txtUpperAddress.Value), &HD0, 1, intData) 'SID and 8 bit register address, uses Address Demux HW
                Case ProtocolType.TF_I2C_16
                    clsProjectGlobals.oI2C.SlaveAddress = .txtSlaveId16.Value
                    Dim lngLowAddress16 As Long = ((Convert.ToInt64(_frm.txtUpperAddress16.Value) << 8) Or &HD0) And &HFFFF  '2 byte address
                    clsProjectGlobals.oI2C.WriteI2C(lngLowAddress16, intData)

                Case ProtocolType.TF_I2C
                    clsProjectGlobals.oI2C.SlaveAddress = .txtSlaveId.Value
                    clsProjectGlobals.oI2C.WriteI2C(&HD0, intData)
            End Select

        End With
    End Sub

    ''' <summary>
    ''' Reads the byte count's worth of bytes from the chosen start address in one transaction and
    ''' lays them into grdData, one row per byte with its address label, so the grid must have at
    ''' least that many rows.
    ''' </summary>
    Public Sub Read(ByVal intType As ProtocolType)
        With _frm
            Select Case intType
                Case ProtocolType.TF_SPMI
                    Dim intReadBack() As Integer = ReadExtendedLong(Convert.ToInt32(.txtSlaveId.Value), Convert.ToInt32(.txtUpperAddress.Value), Convert.ToInt32(.txtLowerAddress.Value), Convert.ToInt32(.txtByteCount.Value))

                    For j = 0 To .txtByteCount.Value - 1
                        ' Label is the upper byte then lower + j, two hex digits each: upper 0x10,
                        ' lower 0x40 and j = 3 give "1043".
                        .grdData.Rows(j).Cells(0).Value = (Hex(.txtUpperAddress.Value).PadLeft(2, "0") & Hex(.txtLowerAddress.Value + j).PadLeft(2, "0"))
                        .grdData.Rows(j).Cells(1).Value = Hex(intReadBack(j)).PadLeft(2, "0")
                    Next

                Case ProtocolType.TF_I2C_16
                    clsProjectGlobals.oI2C.SlaveAddress = .txtSlaveId16.Value
                    Dim lngLowAddress16 As Long = GetRegisterAddress16()
                    ' The returned array is indexed from 0 in step with the rows, so it must hold
                    ' at least txtByteCount16 elements.
                    Dim bytReadBack() As Byte = clsProjectGlobals.oI2C.ReadI2C(lngLowAddress16, .txtByteCount16.Value)

                    For j = 0 To .txtByteCount16.Value - 1
                        .grdData.Rows(j).Cells(0).Value = (Hex(.txtUpperAddress16.Value).PadLeft(2, "0") & Hex(.txtLowerAddress16.Value + j).PadLeft(2, "0"))
                        .grdData.Rows(j).Cells(1).Value = Hex(bytReadBack(j)).PadLeft(2, "0")
                    Next

                Case ProtocolType.TF_I2C
                    clsProjectGlobals.oI2C.SlaveAddress = .txtSlaveId.Value
                    Dim lngLowAddress As Long = GetRegisterAddress()
                    Dim bytReadBack() As Byte = clsProjectGlobals.oI2C.ReadI2C(lngLowAddress, .txtByteCount.Value)

                    For j = 0 To .txtByteCount.Value - 1
                        .grdData.Rows(j).Cells(0).Value = (Hex(.txtUpperAddress.Value).PadLeft(2, "0") & Hex(.txtLowerAddress.Value + j).PadLeft(2, "0"))
                        .grdData.Rows(j).Cells(1).Value = Hex(bytReadBack(j)).PadLeft(2, "0")
                    Next
            End Select
        End With
    End Sub

    Public Sub ReadGrid(ByVal intType As SPMIDongle.clsGlobals.ProtocolType)
        ' Rebuilds the row labels from the current fields before reading, so the read covers
        ' exactly the range those labels show; a count of 1 makes ReadGridHelper step one row and
        ' one byte per pass.
        Cursor.Current = Cursors.WaitCursor
        LoadMultipleGrid()  'Load grid for multiple read back

        Dim intByteCount As Integer = 1  'Initialize ByteCount
        ReadGridHelper(intByteCount)
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' For Multiple Address Reads
    ''' </summary>
    Private Sub ReadGridHelper(ByVal intByteCount As Integer)
        ' Row i stands for lower offset + i, so lower 0x10 with 8 rows reads offsets 0x10 to 0x17.
        ' Each loop ends early when the offset reaches gintPeripheralSize or the first returned
        ' element is -1, and later rows keep what they held.
        With _frm.grdReadMultiple
            Select Case _ProtocolType
                Case ProtocolType.TF_SPMI
                    Dim intAddressLower As Integer = Convert.ToInt32(_frm.txtLowerAddress.Value)    'Lower 8 bits
                    Dim intAddressUpper As Integer = Convert.ToInt32(_frm.txtUpperAddress.Value)    'Upper 8 bits
                    ' With at least a full peripheral's worth of rows, the start offset is forced
                    ' to 0 so the scan begins at the first register and the check below stops it
                    ' at the last.
                    If .RowCount >= gintPeripheralSize Then intAddressLower = 0 'Assuming all offsets read
                    For i As Integer = 0 To .RowCount - 1 Step intByteCount   'Checks
                        If ((intAddressLower + i) >= gintPeripheralSize) Then Exit For 'Completed 256 reads

                        ' intByteCount bytes are requested but only element 0 is shown; with the
                        ' count of 1 from ReadGrid that is the whole read.
                        Dim intData() As Integer = ReadExtendedLong(Convert.ToInt32(_frm.txtSlaveId.Value), intAddressUpper, intAddressLower + i, intByteCount) 'SID and 8 bit register address, uses Address Demux HW
                        If intData(0) <> -1 Then
                            .Rows(i).Cells(1).Value = Hex(intData(0)).PadLeft(2, "0")
                        Else    'No ACK
                            Exit For
                        End If
                    Next

                Case ProtocolType.TF_I2C_16
                    clsProjectGlobals.oI2C.SlaveAddress = _frm.txtSlaveId16.Value
                    Dim lngLowAddress16 As Long = GetRegisterAddress16()
                    Dim intAddressLower As Integer = Convert.ToInt32(_frm.txtLowerAddress16.Value)    'Lower 8 bits
                    Dim intAddressUpper As Integer = Convert.ToInt32(_frm.txtUpperAddress16.Value)    'Upper 8 bits

                    If .RowCount >= gintPeripheralSize Then intAddressLower = 0 'Assuming all offsets read
                    For i As Integer = 0 To .RowCount - 1 Step intByteCount   'Checks
                        If ((intAddressLower + i) >= gintPeripheralSize) Then Exit For 'Completed 256 reads

                        ' Rebuilt on every pass from the upper field shifted left 8 and lower + i,
                        ' replacing the GetRegisterAddress16 value taken above.
                        lngLowAddress16 = ((intAddressUpper << 8) Or (intAddressLower + i)) And &HFFFF  '2 byte address
                        Dim bytReadBack() As Byte = clsProjectGlobals.oI2C.ReadI2C(lngLowAddress16, intByteCount)
                        If bytReadBack(0) <> -1 Then
                            .Rows(i).Cells(1).Value = Hex(bytReadBack(0)).PadLeft(2, "0")
                        Else 'No ACK
                            Exit For
                        End If
                    Next

                Case ProtocolType.TF_I2C
                    clsProjectGlobals.oI2C.SlaveAddress = _frm.txtSlaveId.Value
                    Dim lngLowAddress As Long = GetRegisterAddress()

                    Dim intAddressLower As Integer = Convert.ToInt32(_frm.txtLowerAddress.Value)    'Lower 8 bits
                    Dim intAddressUpper As Integer = Convert.ToInt32(_frm.txtUpperAddress.Value)    'Upper 8 bits
                    If .RowCount >= gintPeripheralSize Then intAddressLower = 0 'Only for assuming every address is scanned
                    For i As Integer = 0 To .RowCount - 1 Step intByteCount
                        If ((intAddressLower + i) >= gintPeripheralSize) Then Exit For 'Completed 256 reads
                        ' Combines the upper field << 8 with lower + i, replacing the
                        ' GetRegisterAddress result on each pass: upper 0x01, lower 0x05 and i = 2
                        ' give 0x0107.
                        lngLowAddress = ((intAddressUpper << 8) Or (intAddressLower + i)) And &HFFFF  '2 byte address
                        Dim intData() As Integer = clsProjectGlobals.oI2C.ReadI2C(lngLowAddress, intByteCount)
                        If intData(0) <> -1 Then
                            .Rows(i).Cells(1).Value = Hex(intData(0)).PadLeft(2, "0")
                        Else 'No ACK
                            Exit For
                        End If
                    Next
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Fits the controls to _ProtocolType, then calls InitGrid so grdData's row count follows. SPMI
    ''' limits the slave ID to 0-15, shows the security button and hides the ack and search buttons,
    ''' one-byte I2C caps byte count at 16 and slave ID at 255 and hides the lower-address field,
    ''' and two-byte I2C only sets the group height.
    ''' </summary>
    Public Sub InitModule()
        Dim intClockMultiplier As Integer = Convert.ToInt32(_frm.txtClockMultiplier.Value)
        With _frm
            Select Case _ProtocolType
                Case ProtocolType.TF_SPMI
                    .txtSlaveId.Maximum = 15
                    .lblUpperAddress.Text = "Address Upper Byte (Peripheral Id)"
                    .lblLowerAddress.Text = "Address Lower Byte (Address Offset)"
                    .txtLowerAddress.Visible = True
                    .lblLowerAddress.Visible = True
                    .cmdEnableSecAccess.Visible = True
                    .cmdCheckForAck.Visible = False
                    .cmdFindNextSlaveAddress.Visible = False
                    .grpMain.Height = 240

                Case ProtocolType.TF_I2C
                    ' 16 matches the rows InitGrid gives grdData in the I2C modes, which Write and
                    ' Read index by byte count.
                    .txtByteCount.Maximum = 16
                    .txtSlaveId.Maximum = 255

                    .lblUpperAddress.Text = "Register Address"
                    .lblLowerAddress.Text = ""
                    .txtLowerAddress.Visible = False
                    .lblLowerAddress.Visible = False
                    .cmdCheckForAck.Visible = True
                    .cmdFindNextSlaveAddress.Visible = True
                    .grpMain.Height = 420

                Case ProtocolType.TF_I2C_16
                    .grpMain.Height = 420
            End Select
            InitGrid()

        End With
    End Sub


    Enum ProtocolType
        TF_SPMI = 3
        TF_I2C = 4
        TF_I2C_16 = 5
    End Enum
#End Region

#Region "File Loader"

    ''' <summary>
    ''' Refills grdLoadFile from a CSV chosen through frmMain's open dialog: the first non-blank
    ''' line is taken as a header and dropped, lines starting with MessageBox or // are kept as text
    ''' rows, and every other line is read as hex address,hex data.
    ''' </summary>
    Public Sub LoadCSVFile()
        Dim strFileName As String = ""
        Try
            With frmMain.OpenFileDialog1
                .FileName = strFileName
                .Filter = "CSV files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = DialogResult.OK Then
                    strFileName = .FileName
                End If
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try

        ' A cancelled or failed dialog leaves the name empty, so the method ends here before any
        ' file access.
        If Len(Trim(strFileName)) = 0 Then Exit Sub

        Dim reader As StreamReader = Nothing

        Try
            ' OpenText throws if the file is missing or unreadable; the handler below shows it as
            ' a message, so the File.Exists check is reached only for a file already opened.
            reader = File.OpenText(strFileName)
            If Len(Trim(strFileName)) <> 0 Then
                If File.Exists(strFileName) Then
                    'Data read back

                    '<MessageBox:Msg>
                    '//<Comments> 
                    '<ADDRESS:Address>,<DATA:Data>
                    Dim lineTemp As String
                    Dim counter As Integer = 0
                    Dim listLine() As String       'Ex. 122,22,23,24 
                    Dim arrList As Integer

                    With _frm.grdLoadFile
                        ' Resets the grid to one row before appending, so earlier loaded content
                        ' is discarded.
                        .RowCount = 1

                        'Load memory map list and display it on the order
                        While reader.Peek >= 0
                            lineTemp = reader.ReadLine()
                            ' Blank lines are neither counted nor loaded, so the header skip
                            ' applies to the first line with text even if blank lines come before
                            ' it.
                            If lineTemp.Length <> 0 Then
                                counter += 1
                                Select Case counter
                                    Case 1       'Skips the first line
                                        Continue While
                                End Select

                                'Load Data Grid 
                                listLine = lineTemp.Split(","c)
                                listLine(0) = listLine(0).Trim
                                ' Only the first comma-separated field is kept for text rows, so
                                ' "MessageBox:Power on, then check" is stored as "MessageBox:Power
                                ' on"; the data cell stays empty, which is the case CheckGridData
                                ' and WriteFile handle by showing column 0.
                                If listLine(0).ToUpper.StartsWith("MESSAGEBOX") Then
                                    arrList = .Rows.Add(listLine(0), "")
                                ElseIf listLine(0).ToUpper.StartsWith("//") Then
                                    arrList = .Rows.Add(listLine(0), "")
                                Else
                                    'Remove Whitespaces
                                    listLine(1) = listLine(1).Trim
                                    ' Address is read as hex, masked to 20 bits and padded to five
                                    ' digits ("1A0" gives "001A0", "123456" gives "23456"); data
                                    ' is masked to one byte and padded to two ("5" gives "05",
                                    ' "1FF" gives "FF"). A line without a comma or with non-hex
                                    ' text throws, which stops loading and keeps the rows added so
                                    ' far.
                                    listLine(0) = Hex(CLng("&h" & listLine(0)) And &HFFFFF).PadLeft(5, "0")
                                    listLine(1) = Hex(CLng("&h" & listLine(1)) And &HFF).PadLeft(2, "0")
                                    arrList = .Rows.Add(listLine(0), listLine(1))
                                End If
                            End If
                        End While
                        .AutoResizeColumns()
                    End With
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If reader IsNot Nothing Then reader.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Walks grdLoadFile as WriteFile does but sends nothing: message rows are shown, comment rows
    ''' skipped, and data rows only converted, so bad hex shows "Invalid Address/Data" and ends the
    ''' walk before any real write.
    ''' </summary>
    Public Sub CheckGridData()
        Try
            'Will check for address values here
            With _frm
                Dim intData(0) As Integer
                For Each row As DataGridViewRow In .grdLoadFile.Rows
                    ' The uncommitted new row, when present, is last, so leaving the loop there
                    ' still covers every real row.
                    If row.IsNewRow Then Exit For
                    If row.Cells(0).Value.ToString.ToUpper.StartsWith("MESSAGEBOX") Then
                        If IsNothing(row.Cells(1).Value) OrElse row.Cells(1).Value.ToString.Length = 0 Then
                            ' Text comes from column 0 upper-cased with the keyword removed, so
                            ' "MessageBox:Check supply" shows ":CHECK SUPPLY".
                            MsgBox(row.Cells(0).Value.ToString.ToUpper.Replace("MESSAGEBOX", ""))  'Remove keyword, column1 has message
                        Else
                            MsgBox(row.Cells(1).Value.ToString)
                        End If
                    ElseIf row.Cells(0).Value.ToString.ToUpper.StartsWith("//") Then
                        Continue For
                    Else
                        Dim lngAddress As Long = CLng("&h" & row.Cells(0).Value.ToString())   '&HFFFF
                        intData(0) = CInt(CLng("&h" & row.Cells(1).Value.ToString()))
                    End If
                Next
            End With
        Catch ex1 As System.InvalidCastException
            MsgBox("Invalid Address/Data")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Will write with slave ID so all addresses are 8 bit, Only for SPMI!
    ''' </summary>
    ''' <remarks>Any Address,Address</remarks>
    Public Sub WriteFile()
        'Will check for address values here

        Try
            ' Because MsgBox is modal, a message row pauses the sequence until dismissed, so it
            ' can sit between writes in file order.
            With _frm
                'Address,Address is the file format only
                'Data array
                Dim intData(0) As Integer
                Dim lngAddress As Long
                Dim strAddress As String
                For Each row As DataGridViewRow In .grdLoadFile.Rows
                    If row.IsNewRow Then Exit For
                    If row.Cells(0).Value.ToString.ToUpper.StartsWith("MESSAGEBOX") Then
                        If IsNothing(row.Cells(1).Value) OrElse row.Cells(1).Value.ToString.Length = 0 Then
                            MsgBox(row.Cells(0).Value.ToString.ToUpper.Replace("MESSAGEBOX", ""))  'Remove keyword, column1 has message
                        Else
                            MsgBox(row.Cells(1).Value.ToString)
                        End If
                    ElseIf row.Cells(0).Value.ToString.ToUpper.StartsWith("//") Then
                        Continue For
                    Else
                        ' The five-digit address splits into slave ID (bits 16 and up), peripheral
                        ' byte (bits 15-8) and offset (bits 7-0): "2104A" gives SID 2, upper 0x10
                        ' and lower 0x4A.
                        lngAddress = CLng("&h" & row.Cells(0).Value.ToString())   '&HFFFF
                        intData(0) = CInt(CLng("&h" & row.Cells(1).Value.ToString()))
                        Dim intSlaveId As Integer = lngAddress >> 16
                        Dim intUpperByte As Integer = (lngAddress >> 8) And &HFF    'Get upper byte of 16 address
                        Dim intLowerByte As Integer = lngAddress And &HFF      'Get lower 8 bits

                        ' Only SPMI sends the byte; in the I2C modes rows are still parsed and
                        ' messages still shown.
                        If _ProtocolType = ProtocolType.TF_SPMI Then
                            strAddress = "0x" & Hex(intData(0))
                            WriteExtendedLong(intSlaveId, intUpperByte, intLowerByte, 1, intData) 'Slave;Address (8 bit),Address,ByteCount
                        End If
                    End If
                Next
            End With
        Catch ex1 As System.InvalidCastException
            ' Bad hex in either cell lands here and ends the loop, so rows before it were already
            ' written and rows after it are not.
            MsgBox("Invalid Address/Data")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Main"

    ''' <summary>
    ''' Called from a cell editor: sender is the editing TextBox and two late-bound Parent steps
    ''' reach the owning DataGridView. On matching columns the trimmed text is left-padded to two
    ''' characters, so "A" becomes "0A" and empty becomes "00"; longer text is kept.
    ''' </summary>
    Public Sub TextBoxLostFocus(ByVal sender As Object, ByVal blnTrim As Boolean)

        Dim box As DataGridView = sender.parent.parent
        ' And binds tighter than Or, so this is true for column 1, 2 or 3 of any grid and for
        ' column 0 only on grdPBS; Or does not short-circuit, so every clause reads CurrentCell.
        If (box.Name = "grdData" And box.CurrentCell.ColumnIndex = 1) Or (box.Name = "grdPBS" And box.CurrentCell.ColumnIndex = 0 Or box.CurrentCell.ColumnIndex = 1 Or box.CurrentCell.ColumnIndex = 2 Or box.CurrentCell.ColumnIndex = 3) Then
            Dim strText As String = DirectCast(sender, TextBox).Text.Trim
            strText = strText.PadLeft(2, "0")
            box.CurrentRow.Cells(box.CurrentCell.ColumnIndex).Value = strText
        Else
        End If
    End Sub

    Public Sub TextBoxKeyPress(ByVal sender As Object, ByVal e As Windows.Forms.KeyPressEventArgs)
        Dim box As DataGridView = sender.parent.parent
        ' Upper-casing first lets lowercase hex letters pass the filter below and stores them as
        ' capitals.
        e.KeyChar = Char.ToUpper(e.KeyChar)
        'Addr or Data Cells(0),Cells(1) of grdData or grdPBS 
        If (box.Name = "grdData" And box.CurrentCell.ColumnIndex = 1) Or (box.Name = "grdPBS" And box.CurrentCell.ColumnIndex = 0 Or box.CurrentCell.ColumnIndex = 1 Or box.CurrentCell.ColumnIndex = 2 Or box.CurrentCell.ColumnIndex = 3) Then
            ' Codes up to 26, such as backspace and Ctrl+letters, pass unfiltered; above that only
            ' hex digits are accepted, so Escape (27) and space are rejected.
            If Asc(e.KeyChar) > 26 Then 'Enable Backspace and other characters
                If InStr("1234567890ABCDEF", e.KeyChar) Then e.Handled = False Else e.Handled = True
            Else
                e.Handled = False
            End If
        Else
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Writes a header line of column titles, then one line per row; LoadCSVFile drops the first
    ''' non-blank line, so that header is skipped when the file is loaded back.
    ''' </summary>
    Public Sub SaveCSVFile()
        Dim strFileName As String = ""
        Try
            With _frm.SaveFileDialog1
                .FileName = strFileName
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = DialogResult.OK Then
                    strFileName = .FileName
                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally

        End Try

        If Len(Trim(strFileName)) = 0 Then Exit Sub

        Dim sBuilder As New Text.StringBuilder()
        Dim strValue As String = ""

        'Add the Headers
        With _frm
            For i As Integer = 0 To .grdLoadFile.Columns.Count - 1
                If i = .grdLoadFile.Columns.Count - 1 Then
                    sBuilder.Append(.grdLoadFile.Columns(i).HeaderText)
                Else
                    sBuilder.Append(.grdLoadFile.Columns(i).HeaderText & ",")
                End If
            Next
        End With

        sBuilder.AppendLine()

        'Add rows
        Dim iRow As New Integer
        Dim iCol As Integer

        For Each dvrows As DataGridViewRow In _frm.grdLoadFile.Rows
            For iCol = 0 To _frm.grdLoadFile.Columns.Count - 1
                If IsDBNull(dvrows.Cells(iCol).Value) Then
                    strValue = ""
                Else
                    strValue = CStr(dvrows.Cells(iCol).Value)
                    If Not IsNothing(strValue) Then
                        ' CR, LF and commas inside a cell become spaces, so each cell stays one
                        ' field on one line.
                        strValue = strValue.Replace(vbCr, " ")
                        strValue = strValue.Replace(vbLf, " ")
                        strValue = strValue.Replace(",", " ")
                    End If
                End If

                If Not IsNothing(strValue) Then
                    If iCol = _frm.grdLoadFile.Columns.Count - 1 Then
                        sBuilder.Append(strValue)
                    Else
                        sBuilder.Append(strValue & ",")
                    End If
                End If
            Next
            sBuilder.AppendLine()
            iRow += 1
        Next

        'Write to CSV file
        Dim oStream As New StreamWriter(strFileName, False)
        oStream.Write(sBuilder.ToString)
        oStream.Close()
    End Sub

    ''' <summary>
    ''' Takes up to intPBSSize entries from frmGP.grdPBS's ArrayList, flattens each entry's Byte0 to
    ''' Byte3 in that order into intPBSSize*4 values, and returns SemiCRC of them padded to four hex
    ''' digits, so "3F" becomes "003F".
    ''' </summary>
    Public Function FindPBSChecksum(ByVal grd As DataGridView, ByVal intPBSSize As Integer) As String
        Dim alPBS As ArrayList = CType(frmGP.grdPBS.DataSource, ArrayList)

        'Update intAddress and intSid values from alPBS
        Dim intCRCList(intPBSSize * 4 - 1) As Integer

        Dim intcount As Integer = 0
        For Each PBSData As clsPBS_GP_TF3P0.PBSDATA In alPBS
            Dim intData(3) As Integer
            ' Val with the "&h" prefix reads the text as hex, so "A5" gives 165.
            intData(0) = Val("&h" & PBSData.Byte0)
            intData(1) = Val("&h" & PBSData.Byte1)
            intData(2) = Val("&h" & PBSData.Byte2)
            intData(3) = Val("&h" & PBSData.Byte3)
            For j As Integer = 0 To 3
                intCRCList(intcount * 4 + j) = intData(j)
            Next
            intcount += 1
            ' If fewer than intPBSSize entries exist, the remaining slots stay 0 and still go into
            ' the checksum.
            If intcount = intPBSSize Then Exit For
        Next

        Dim strChecksum As String = SemiCRC(intCRCList)
        Return strChecksum.PadLeft(4, "0")
    End Function

    ''' <summary>
    ''' For each value the running CRC is rotated left by one within 16 bits, bit 15 moving to bit
    ''' 0, and the value is XORed in; + binds tighter than Xor, so the XOR applies to the rotated
    ''' result. {1, 2} goes 0 to 1, then 1 rotates to 2 and XOR 2 gives 0; from &amp;H8001 with
    ''' input 0 the rotate gives &amp;H0003.
    ''' </summary>
    Public Function SemiCRC(ByRef Source() As Integer) As String
        Dim FirstBit As Integer
        Dim CRC As Integer
        For i As Long = 0 To UBound(Source)
            FirstBit = 0
            ' Integer division by 2^15 is nonzero when bit 15 is set, while CRC stays under
            ' &H10000.
            If (CRC \ CLng(2 ^ 15)) <> 0 Then FirstBit = 1
            CRC = ((CRC * 2) And &HFFFFL) + FirstBit Xor Source(i)
        Next
        Return Hex(CRC)
    End Function

    ''' <summary>
    ''' In TF_I2C mode only, re-reads grdReadMultiple's rows every 500 ms while cmdTest shows
    ''' "Stop"; that text acts as the run flag, so changing it or losing the dongle ends the loop.
    ''' </summary>
    Public Sub ReadLoop()
        Dim lngCount As Long
        Dim oHWI2C As New SPMIDongle.clsHWI2C
        Dim i As Integer = 1
        Select Case _ProtocolType
            Case ProtocolType.TF_I2C
                With frmGP.grdReadMultiple
                    While _frm.cmdTest.Text = "Stop"
                        For j As Integer = 0 To .RowCount - 1 Step i
                            ' Row j reads one byte from the slave in txtSlaveId at register upper
                            ' address + j, matching the labels LoadMultipleGrid gives one-byte I2C
                            ' rows.
                            Dim bytData() As Byte = oHWI2C.Read_Byte(_frm.txtSlaveId.Value, _frm.txtUpperAddress.Value + j)
                            If bytData(0) <> -1 Then
                                .Rows(j).Cells(1).Value = Hex(bytData(0)).PadLeft(2, "0")
                            Else 'No ACk
                                Exit For
                            End If
                            ' Resetting the text to "Test" also makes the outer condition false
                            ' before leaving.
                            If Not oHWI2C.DongleFound Then _frm.cmdTest.Text = "Test" : Exit While
                        Next
                        lngCount += 1
                        _frm.Text = lngCount
                        ' DoEvents lets the form repaint and take the Stop click between passes;
                        ' without it the loop would hold the UI thread and the flag could never
                        ' change.
                        Application.DoEvents()
                        Thread.Sleep(500)
                    End While
                End With
        End Select
    End Sub

    'Special function only
    Public Sub WriteByteGrid(ByVal intType As SPMIDongle.clsGlobals.ProtocolType, ByVal lngAddress As Long, ByVal intDataValue As Integer)
        ' Only TF_I2C_16 writes: the single byte goes to lngAddress through oI2C under whatever
        ' slave address oI2C already holds. The SPMI branch only splits the address into upper and
        ' lower bytes, and TF_I2C has no statements.
        Dim intData() As Integer = {intDataValue}

        Dim lngLowAddress16 As Integer
        Dim lngLowAddress As Integer
        With _frm
            Select Case _ProtocolType
                Case ProtocolType.TF_SPMI
                    lngLowAddress16 = (lngAddress >> 8) And &HFF    'Get upper byte of 16 address
                    lngLowAddress = lngAddress And &HFF      'Get lower 8 bits
                Case ProtocolType.TF_I2C_16
                    clsProjectGlobals.oI2C.WriteI2C(lngAddress, intData)
                Case ProtocolType.TF_I2C
            End Select
        End With

    End Sub

    Public Sub CheckForAck(ByVal intType As SPMIDongle.clsGlobals.ProtocolType)
        ' A return of 1 is shown as No Ack and anything else as Ack; in TF_SPMI no probe runs and
        ' intRetVal stays 0, so Ack is shown.
        Dim intSlaveId As Integer = Convert.ToInt32(_frm.txtSlaveId16.Value)
        Dim intRetVal As Integer
        Select Case _ProtocolType
            Case ProtocolType.TF_I2C_16
                intRetVal = clsProjectGlobals.oI2C.CheckForAck(intSlaveId)
            Case ProtocolType.TF_I2C
                intRetVal = clsProjectGlobals.oI2C.CheckForAck(Convert.ToInt32(_frm.txtSlaveId.Value))
        End Select
        If intRetVal = 1 Then
            MsgBox("No Ack")
        Else
            MsgBox("Ack")
        End If
    End Sub

    Public Sub FindNextAddress(ByVal intType As SPMIDongle.clsGlobals.ProtocolType)
        ' The search starts two above the current slave ID (oI2C probes even addresses only), so
        ' repeated clicks walk upward through addresses.
        Dim intSlaveId As Integer = Convert.ToInt32(If(_ProtocolType = ProtocolType.TF_I2C_16, _frm.txtSlaveId16.Value, _frm.txtSlaveId.Value) + 2)
        ' -1 means not found and stays in TF_SPMI, since only the two I2C modes search.
        Dim intRetVal As Integer = -1
        Select Case _ProtocolType
            Case ProtocolType.TF_I2C_16, ProtocolType.TF_I2C
                intRetVal = clsProjectGlobals.oI2C.FindNextSlaveAddress(intSlaveId)
        End Select

        If intRetVal <> -1 Then
            ' The found address goes back into the protocol's slave ID field, so the next Write or
            ' Read targets it; it is shown as two hex digits, 0x0A as "0A".
            If _ProtocolType = ProtocolType.TF_I2C_16 Then _frm.txtSlaveId16.Value = intRetVal Else _frm.txtSlaveId.Value = intRetVal
            MsgBox("Found " & Hex(intRetVal).ToString.PadLeft(2, "0"))
        Else
            MsgBox("Not found")
        End If
    End Sub
End Class
