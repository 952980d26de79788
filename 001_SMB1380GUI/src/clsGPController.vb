' Drives a frmGP form that reads and writes device registers over SPMI or I2C through the dongle
' classes, and keeps the form's grids in step with each transfer. LoadUI builds the columns of the
' data, read-multiple, arbitration and load-file grids. InitModule then sets up the dongle for the
' bus picked by the option buttons and reshapes the controls. Read, Write, ReadGrid, WriteByteGrid
' and the OTP helpers move bytes between the numeric boxes, the grids and the bus objects. The
' protocol is read afresh from the option buttons on each call, and the software I2C path goes
' through a shared oI2C object whose slave address is set just before use. The CSV routines fill
' grdLoadFile from a file, save it back, and replay its address/data rows as single-byte SPMI
' writes.
Imports SPMIDongle

Public Class clsGPController

    ''' <summary>
    ''' The form every method reads its inputs from and writes its results to; the CType in New
    ''' throws InvalidCastException if the form passed in is not a frmGP.
    ''' </summary>
    Private _frm As frmGP
    Sub New(ByVal frm As Form)
        _frm = CType(frm, frmGP)
    End Sub

    ''' <summary>
    ''' Delegates to GetTypeSelected, so each read reflects the option buttons at that moment rather
    ''' than a stored value.
    ''' </summary>
    Public ReadOnly Property SelectedType() As clsGlobals.ProtocolType
        Get
            Return GetTypeSelected()
        End Get
    End Property

    ''' <summary>
    ''' Tests the option buttons in the order SPMI, software I2C, hardware I2C and returns the first
    ''' one checked; with none checked the function ends without a Return and yields the enum's zero
    ''' value.
    ''' </summary>
    Public Function GetTypeSelected() As clsGlobals.ProtocolType
        With _frm
            If .optSPMI.Checked = True Then
                Return clsGlobals.ProtocolType.SPMI
            ElseIf .optI2CSW.Checked = True Then
                Return clsGlobals.ProtocolType.I2CSW
            ElseIf .optI2CHW.Checked = True Then
                Return clsGlobals.ProtocolType.I2CHW
            End If
        End With

    End Function

    ''' <summary>
    ''' Resizes grdData for the bus: 8 rows for SPMI, 16 for both I2C types, with the control height
    ''' scaled to match so every row shows without scrolling.
    ''' </summary>
    Private Sub InitGrid(ByVal intType As clsGlobals.ProtocolType)
        With _frm.grdData
            Select Case intType
                Case clsGlobals.ProtocolType.SPMI
                    .RowCount = 8
                    .Height = 202
                Case Else
                    .RowCount = 16
                    .Height = 380
            End Select

            ' Every row is rewritten, so a change of bus clears any values left from the previous
            ' bus.
            For i = 0 To .RowCount - 1
                ' The address column shows the row index in two-digit hex, so row 10 reads "0A"
                ' and row 15 reads "0F"; the value column is reset to "00".
                .Rows(i).Cells(0).Value = Hex(i.ToString).PadLeft(2, "0"c)
                .Rows(i).Cells(1).Value = Hex(0.ToString).PadLeft(2, "0"c)
            Next
        End With

    End Sub
    ''' <summary>
    ''' Builds the columns of all four grids and must run once before any other method touches them,
    ''' because InitGrid, LoadMultipleGrid and the read and write methods index Cells(0) and
    ''' Cells(1) directly; each call inserts a fresh set of columns.
    ''' </summary>
    Public Sub LoadUI()


        With _frm
            .Text = "SPMI/I2C General Purpose GUI v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.MinorRevision
        End With


        '********************************************************************
        '* Main grid for reading/writing
        '********************************************************************
        With _frm.grdData

            ' With AutoGenerateColumns off, the grid holds only the columns inserted below, at the
            ' fixed indexes the rest of the class relies on.
            .AutoGenerateColumns = False
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            Dim AddressColumn As New DataGridViewTextBoxColumn()
            AddressColumn.HeaderText = "Address"
            AddressColumn.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            AddressColumn.Width = 60
            AddressColumn.ReadOnly = True
            AddressColumn.DefaultCellStyle.ForeColor = Color.Maroon
            AddressColumn.SortMode = DataGridViewColumnSortMode.NotSortable
            ' Column 0 is read-only, holding labels written by InitGrid and Read rather than user
            ' input.
            .Columns.Insert(0, AddressColumn)

            Dim DataGrid As New DataGridViewTextBoxColumn
            DataGrid.HeaderText = "Value"
            DataGrid.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGrid.Width = 50
            DataGrid.SortMode = DataGridViewColumnSortMode.NotSortable
            ' Column 1 holds each register value as hex text; Write and the OTP write step parse
            ' it by prefixing "&h", and the editing handlers below limit typing to hex digits.
            .Columns.Insert(1, DataGrid)

            ' The eight bit columns run from bit 7 at index 2 down to bit 0 at index 9, so a bit's
            ' column index is 9 minus the bit number.
            Dim bit7 As New DataGridViewCheckBoxColumn
            bit7.HeaderText = "7"
            bit7.Width = 20
            bit7.ReadOnly = False
            .Columns.Insert(2, bit7)

            Dim bit6 As New DataGridViewCheckBoxColumn
            bit6.HeaderText = "6"
            bit6.Width = 20
            bit6.ReadOnly = False
            .Columns.Insert(3, bit6)

            Dim bit5 As New DataGridViewCheckBoxColumn
            bit5.HeaderText = "5"
            bit5.Width = 20
            bit5.ReadOnly = False
            .Columns.Insert(4, bit5)

            Dim bit4 As New DataGridViewCheckBoxColumn
            bit4.HeaderText = "4"
            bit4.Width = 20
            bit4.ReadOnly = False
            .Columns.Insert(5, bit4)

            Dim bit3 As New DataGridViewCheckBoxColumn
            bit3.HeaderText = "3"
            bit3.Width = 20
            bit3.ReadOnly = False
            .Columns.Insert(6, bit3)

            Dim bit2 As New DataGridViewCheckBoxColumn
            bit2.HeaderText = "2"
            bit2.Width = 20
            bit2.ReadOnly = False
            .Columns.Insert(7, bit2)

            Dim bit1 As New DataGridViewCheckBoxColumn
            bit1.HeaderText = "1"
            bit1.Width = 20
            bit1.ReadOnly = False
            .Columns.Insert(8, bit1)

            Dim bit0 As New DataGridViewCheckBoxColumn
            bit0.HeaderText = "0"
            bit0.Width = 20
            bit0.ReadOnly = False
            .Columns.Insert(9, bit0)

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' Gives the grid its SPMI shape at start-up; InitModule calls InitGrid again once the
            ' bus is chosen.
            InitGrid(clsGlobals.ProtocolType.SPMI)

        End With

        '********************************************************************
        '* Read Multiple grid for reading I2C/SPMI
        '********************************************************************
        With _frm.grdReadMultiple

            ' Read-multiple grid: column 0 holds the register address, 1 the data byte, 2 a
            ' per-row write button, 3 a selection box and 4 a hidden text column.
            .AutoGenerateColumns = False
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            Dim intAddress As New DataGridViewTextBoxColumn()
            intAddress.HeaderText = "Address"
            intAddress.ReadOnly = True
            intAddress.Width = 90
            ' Only the address column sorts on a header click; the rest keep their default sort
            ' mode.
            intAddress.SortMode = DataGridViewColumnSortMode.Automatic
            .Columns.Insert(0, intAddress)

            Dim intValue As New DataGridViewTextBoxColumn()
            intValue.HeaderText = "Data (Hex)"
            intValue.Width = 95
            .Columns.Insert(1, intValue)

            Dim intWrite As New DataGridViewButtonColumn
            intWrite.HeaderText = "Write 1 Byte"
            intWrite.Text = "Write"
            ' UseColumnTextForButtonValue shows "Write" on every row's button regardless of the
            ' cell's own value.
            intWrite.UseColumnTextForButtonValue = True
            intWrite.Width = 85
            .Columns.Insert(2, intWrite)

            Dim blnCheckBox As New DataGridViewCheckBoxColumn()
            blnCheckBox.HeaderText = "Select"
            blnCheckBox.Width = 45
            .Columns.Insert(3, blnCheckBox)

            Dim intHex As New DataGridViewTextBoxColumn()
            intHex.Width = 25
            intHex.Visible = False
            .Columns.Insert(4, intHex)

            ' Runs after the columns exist because it writes address labels into Cells(0) of each
            ' row.
            LoadMultipleGrid()

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        End With

        '********************************************************************
        '* Arbitration grid
        '********************************************************************
        With _frm.grdArb

            ' Arbitration grid: ten fixed read-only rows whose values Write, Read and
            ' WriteByteGrid overwrite from the reply bytes; those methods fill rows 0 to 7, and
            ' rows 8 and 9 keep the "00" set here.
            .AutoGenerateColumns = False
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            Dim AddressColumn As New DataGridViewTextBoxColumn()
            AddressColumn.HeaderText = "Address"
            AddressColumn.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            AddressColumn.Width = 95
            AddressColumn.ReadOnly = True
            AddressColumn.DefaultCellStyle.ForeColor = Color.Maroon
            AddressColumn.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(0, AddressColumn)

            Dim DataGrid As New DataGridViewTextBoxColumn
            DataGrid.HeaderText = "Value"
            DataGrid.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGrid.Width = 92
            DataGrid.ReadOnly = True
            DataGrid.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(1, DataGrid)

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' RowCount must be set before the Rows(0) to Rows(9) assignments below, which would
            ' otherwise index rows that do not exist.
            .RowCount = 10

            ' The first three rows are labelled with fixed hex byte strings and the rest with
            ' field names; every value starts at "00".
            .Rows(0).Cells(0).Value = "AA"
            .Rows(0).Cells(1).Value = "00"

            .Rows(1).Cells(0).Value = "55"
            .Rows(1).Cells(1).Value = "00"

            .Rows(2).Cells(0).Value = "AF"
            .Rows(2).Cells(1).Value = "00"

            .Rows(3).Cells(0).Value = "arbType"
            .Rows(3).Cells(1).Value = "00"


            .Rows(4).Cells(0).Value = "arbSlaveAddress"
            .Rows(4).Cells(1).Value = "00"

            .Rows(5).Cells(0).Value = "MasterID"
            .Rows(5).Cells(1).Value = "00"

            .Rows(6).Cells(0).Value = "CommandID"
            .Rows(6).Cells(1).Value = "00"

            .Rows(7).Cells(0).Value = "Address"
            .Rows(7).Cells(1).Value = "00"

            .Rows(8).Cells(0).Value = "arbData"
            .Rows(8).Cells(1).Value = "00"

            .Rows(9).Cells(0).Value = "Parity"
            .Rows(9).Cells(1).Value = "00"

        End With


        '********************************************************************
        '* Load File Grid
        '********************************************************************
        With _frm.grdLoadFile

            ' Load-file grid: column 0 holds a five-digit hex address or a MESSAGEBOX or "//" text
            ' line, column 1 the data byte; unlike the data grid, the address column here stays
            ' editable.
            .AutoGenerateColumns = False
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            Dim AddressColumn As New DataGridViewTextBoxColumn()
            AddressColumn.HeaderText = "Address"
            AddressColumn.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            AddressColumn.Width = 65
            AddressColumn.DefaultCellStyle.ForeColor = Color.Maroon
            AddressColumn.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(0, AddressColumn)

            Dim DataGrid As New DataGridViewTextBoxColumn
            DataGrid.HeaderText = "Data"
            DataGrid.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGrid.Width = 92
            DataGrid.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(1, DataGrid)

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter


        End With
        ' Removing the pages from TabPages, rather than hiding them, takes them out of the tab
        ' strip entirely for this session.
        With _frm
            .TabControl1.TabPages.Remove(.TabPage4)
            .TabControl1.TabPages.Remove(.TabPage3)
            .TabControl1.TabPages.Remove(.TabPage2)
        End With

    End Sub

    ''' <summary>
    ''' Called from the form's closing event; setting Cancel to True keeps the form open when the
    ''' user answers No.
    ''' </summary>
    Public Sub UnloadUI(ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If MsgBox("Exit program?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the address column of grdReadMultiple with txtBytes rows, each labelled with the
    ''' upper address byte followed by the lower byte plus the row index.
    ''' </summary>
    Public Sub LoadMultipleGrid()
        Dim intRows As Integer
        Dim intType As clsGlobals.ProtocolType

        ' txtBytes is a numeric box whose Decimal value is converted to the row count; zero leaves
        ' the grid empty.
        intRows = CInt(_frm.txtBytes.Value)

        With _frm.grdReadMultiple

            .RowCount = intRows

            For intRow = 0 To .RowCount - 1
                intType = GetTypeSelected()

                If intType = clsGlobals.ProtocolType.SPMI Then
                    ' SPMI labels come from the 8-bit address boxes: upper 0x12 and lower 0x05
                    ' give "1205" for row 0 and "1208" for row 3.
                    .Rows(intRow).Cells(0).Value = Hex(_frm.txtUpperAddress.Value).PadLeft(2, "0"c) & Hex(_frm.txtLowerAddress.Value + intRow).PadLeft(2, "0"c)
                Else
                    ' Both I2C types take the label from the 16-bit register address boxes
                    ' instead, in the same upper-then-lower form.
                    .Rows(intRow).Cells(0).Value = Hex(_frm.txtUpperAddress16.Value).PadLeft(2, "0"c) & Hex(_frm.txtLowerAddress16.Value + intRow).PadLeft(2, "0"c)

                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' Joins the two I2C address boxes into one 16-bit register address, upper byte high: upper
    ''' 0x12 and lower 0x34 give 0x1234, and the mask keeps the result within 16 bits.
    ''' </summary>
    Private Function GetRegisterAddress16() As Long
        Return ((CLng(_frm.txtUpperAddress16.Value) << 8) Or CLng(_frm.txtLowerAddress16.Value)) And &HFFFF&
    End Function


    ''' <summary>
    ''' Only SPMI has a bus-park step; for either I2C type the Select falls through and nothing is
    ''' sent.
    ''' </summary>
    Public Sub SendBusPark(ByVal intType As clsGlobals.ProtocolType)
        Dim oSPMI As clsSPMI

        With _frm
            Select Case intType
                Case clsGlobals.ProtocolType.SPMI
                    oSPMI = New clsSPMI
                    oSPMI.SendSPMIBusPark()
                Case Else

            End Select
        End With

    End Sub

    ''' <summary>
    ''' Sends the grid's value column to the device: for SPMI as one extended-long write of
    ''' txtByteCount bytes, for software I2C as one write of txtByteCount16 bytes starting at the
    ''' 16-bit register address; the Select has no hardware I2C branch, so that choice sends
    ''' nothing.
    ''' </summary>
    Public Sub Write(ByVal intType As clsGlobals.ProtocolType)

        Dim oSPMI As clsSPMI
        Dim intByteCount As Integer
        Dim intDataVal() As Integer
        Dim bytResult() As Byte
        Dim intByteCount16 As Integer
        Dim intDataVal16() As Integer
        Dim lngI2CAddress As Long


        With _frm
            Select Case intType
                Case clsGlobals.ProtocolType.SPMI
                    intByteCount = CInt(.txtByteCount.Value)
                    ReDim intDataVal(intByteCount)

                    For intRow = 0 To CInt(intByteCount - 1)
                        ' Each of the first intByteCount rows must hold hex text; an empty or
                        ' non-hex cell makes CInt throw and the write is never sent.
                        intDataVal(intRow) = CInt("&h" & .grdData.Rows(intRow).Cells(1).Value.ToString)
                    Next

                    oSPMI = New clsSPMI
                    ' The reply's first byte set to &HFF marks a failed transfer; otherwise bytes
                    ' 0 to 7 are copied into grdArb rows 0 to 7.
                    bytResult = oSPMI.WriteExtendedLong(CInt(.txtSlaveId.Value), CInt(.txtUpperAddress.Value), CInt(.txtLowerAddress.Value), CInt(.txtByteCount.Value), intDataVal)

                    'Update Arb Grid
                    '********************************************************************************************
                    If bytResult(0) <> &HFF Then
                        For i = 0 To 7
                            .grdArb.Rows(i).Cells(1).Value = Hex(bytResult(i)).PadLeft(2, "0"c)
                        Next
                    End If

                Case clsGlobals.ProtocolType.I2CSW
                    intByteCount16 = CInt(.txtByteCount16.Value)
                    ' Sized to exactly the byte count, so a count of 3 gives elements 0 to 2.
                    ReDim intDataVal16(intByteCount16 - 1)


                    'Start Protocol
                    oI2C.SlaveAddress = .txtSlaveId16.Value
                    ' The slave address on oI2C must be set before the register address is used,
                    ' since WriteI2C takes only the register and the data.
                    lngI2CAddress = GetRegisterAddress16()

                    'Write Data
                    If intByteCount16 > 1 Then
                        ' Both branches call WriteI2C the same way; the single-byte branch reads
                        ' only row 0.
                        For intRow = 0 To CInt(intByteCount16 - 1)
                            intDataVal16(intRow) = CInt("&h" & .grdData.Rows(intRow).Cells(1).Value.ToString)
                        Next
                        oI2C.WriteI2C(lngI2CAddress, intDataVal16)
                    Else
                        intDataVal16(0) = CInt("&h" & .grdData.Rows(0).Cells(1).Value.ToString)
                        oI2C.WriteI2C(lngI2CAddress, intDataVal16)
                    End If

            End Select
        End With
    End Sub

    ''' <summary>
    ''' Writes the fixed byte &amp;HA5 to offset &amp;HD0 under the current upper address; for
    ''' software I2C the register becomes upper &lt;&lt; 8 Or &amp;HD0, so upper 0x12 gives register
    ''' 0x12D0.
    ''' </summary>
    Public Sub WriteSEC_ENABLE(ByVal intType As clsGlobals.ProtocolType)

        Dim intDataVal() As Integer = {&HA5}
        Dim oSPMI As clsSPMI

        With _frm
            Select Case intType
                Case clsGlobals.ProtocolType.SPMI

                    oSPMI = New clsSPMI
                    ' The reply is not checked, so a failed SPMI write leaves no trace in grdArb.
                    oSPMI.WriteExtendedLong(CInt(.txtSlaveId.Value), CInt(.txtUpperAddress.Value), &HD0, 1, intDataVal)

                Case clsGlobals.ProtocolType.I2CSW
                    oI2C.SlaveAddress = .txtSlaveId16.Value
                    Dim lngI2CAdd As Long
                    lngI2CAdd = ((CLng(_frm.txtUpperAddress16.Value) << 8) Or &HD0) And &HFFFF&
                    oI2C.WriteI2C(lngI2CAdd, intDataVal)


            End Select
        End With

    End Sub

    ''' <summary>
    ''' Probes the slave in txtSlaveId16 on the chosen I2C path; a result of 1 is reported as "No
    ''' Ack" and any other value as "Ack", and for SPMI intRes stays 0 and shows "Ack".
    ''' </summary>
    Public Sub CheckForAck(ByVal intType As clsGlobals.ProtocolType)
        Dim intRes As Integer
        Dim intAddress As Integer

        intAddress = CInt(_frm.txtSlaveId16.Value)

        If intType = clsGlobals.ProtocolType.I2CSW Then
            intRes = oI2C.CheckForAck(intAddress)
        ElseIf intType = clsGlobals.ProtocolType.I2CHW Then
            intRes = New clsHWI2C().CheckForAck(intAddress)
        End If

        If intRes = 1 Then
            MsgBox("No Ack")
        Else
            MsgBox("Ack")
        End If

    End Sub

    ''' <summary>
    ''' Searches upward for the next slave that answers, starting one above the current id; -1 means
    ''' none was found.
    ''' </summary>
    Public Sub FindNextAddress(ByVal intType As clsGlobals.ProtocolType)
        Dim intRes As Integer
        Dim intAddress As Integer

        ' An id of 0x20 starts the software search at 0x21, while the hardware search below starts
        ' at 0x22.
        intAddress = CInt(_frm.txtSlaveId16.Value + 1)
        intRes = -1
        If intType = clsGlobals.ProtocolType.I2CSW Then
            intRes = oI2C.FindNextSlaveAddress(intAddress)
        ElseIf intType = clsGlobals.ProtocolType.I2CHW Then
            ' The hardware scan probes even addresses only, so it starts two above the current id.
            intRes = New clsHWI2C().FindNextSlaveAddress(intAddress + 1)
        End If

        If intRes <> -1 Then
            ' The found address is stored back in the box, so a repeated call continues from the
            ' slave just found.
            _frm.txtSlaveId16.Value = intRes
            MsgBox("Found " & Hex(intRes).ToString.PadLeft(2, "0"c))
        Else
            MsgBox("Not found")
        End If

    End Sub
    ''' <summary>
    ''' Reads registers into grdData: SPMI through one extended-long read, software I2C through one
    ''' ReadI2C of txtByteCount16 bytes at the 16-bit register address.
    ''' </summary>
    Public Sub Read(ByVal intType As clsGlobals.ProtocolType)

        Dim oSPMI As clsSPMI
        Dim intByteCount As Integer
        Dim bytResult() As Byte
        Dim intAddress As Long

        With _frm
            Select Case intType
                Case clsGlobals.ProtocolType.SPMI
                    oSPMI = New clsSPMI
                    bytResult = oSPMI.ReadExtendedLong(CInt(.txtSlaveId.Value), CInt(.txtUpperAddress.Value), CInt(.txtLowerAddress.Value), CInt(.txtByteCount.Value))

                    'Read Arb
                    If bytResult(0) <> &HFF Then
                        For i = 0 To 7
                            ' Upper 0x12, lower 0x40 and i = 2 label the row "1242"; eight rows
                            ' match the SPMI shape set by InitGrid.
                            .grdData.Rows(i).Cells(0).Value = Hex(.txtUpperAddress.Value).PadLeft(2, "0"c) & Hex(.txtLowerAddress.Value + i).PadLeft(2, "0"c)
                            .grdData.Rows(i).Cells(1).Value = Hex(bytResult(i)).PadLeft(2, "0"c)
                        Next

                        For i = 0 To 7
                            .grdArb.Rows(i).Cells(1).Value = Hex(bytResult(i + 8)).PadLeft(2, "0"c)
                        Next

                    End If


                Case clsGlobals.ProtocolType.I2CSW
                    intByteCount = CInt(.txtByteCount16.Value)

                    'Start Protocol
                    oI2C.SlaveAddress = .txtSlaveId16.Value
                    intAddress = GetRegisterAddress16()
                    ' The slave address is set on oI2C first; the count passed to ReadI2C is the
                    ' raw box value, and the grid loop below uses the same count.
                    bytResult = oI2C.ReadI2C(intAddress, .txtByteCount16.Value)

                    'Update grid
                    For intRow = 0 To intByteCount - 1
                        ' Labels show the full 16-bit address, so 0x1234 plus row 1 reads "1235";
                        ' PadLeft only matters below 0x10.
                        .grdData.Rows(intRow).Cells(0).Value = Hex(intAddress + intRow).PadLeft(2, "0"c)
                        .grdData.Rows(intRow).Cells(1).Value = Hex(bytResult(intRow)).PadLeft(2, "0"c)

                    Next

            End Select
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the read-multiple address labels, then reads one register per row with the wait
    ''' cursor showing; the protocol actually used is the one selected on the form.
    ''' </summary>
    Public Sub ReadGrid(ByVal intType As clsGlobals.ProtocolType)
        Cursor.Current = Cursors.WaitCursor

        LoadMultipleGrid()

        Dim intByteCount As Integer

        intByteCount = 1
        ' A step of 1 makes ReadGridHelper read one byte for every grid row.
        ReadGridHelper(intByteCount)

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Reads one value per row into column 1 of grdReadMultiple, starting at the lower address box,
    ''' or at offset 0 when the grid has at least gintPeripheralSize rows so that the whole
    ''' peripheral is covered.
    ''' </summary>
    Private Sub ReadGridHelper(ByVal intByteCount As Integer)
        Dim bytResult() As Byte
        Dim oSPMI As clsSPMI
        Dim intLowerAddress As Integer
        Dim intUpperAddress As Integer

        With _frm.grdReadMultiple
            Select Case GetTypeSelected()
                Case clsGlobals.ProtocolType.SPMI
                    'Read Slave Address
                    oSPMI = New clsSPMI
                    intLowerAddress = CInt(_frm.txtLowerAddress.Value)
                    intUpperAddress = CInt(_frm.txtUpperAddress.Value)
                    If .RowCount >= gintPeripheralSize Then
                        intLowerAddress = 0
                    End If

                    ' The loop advances intByteCount rows at a time but stores only bytResult(0)
                    ' in each visited row.
                    For intRow = 0 To .RowCount - 1 Step intByteCount

                        ' Stops at the end of the peripheral, so a start near the top of the range
                        ' fills only the rows that map to real offsets.
                        If intLowerAddress + intRow >= gintPeripheralSize Then
                            Exit For
                        End If
                        bytResult = oSPMI.ReadExtendedLong(CInt(_frm.txtSlaveId.Value), intUpperAddress, intLowerAddress + intRow, intByteCount)

                        ' A reply byte of &HFF ends the scan, whether it means no acknowledge or a
                        ' register that really holds FF; rows below keep their old values.
                        If bytResult(0) <> &HFF Then
                            'Update Grids
                            .Rows(intRow).Cells(1).Value = Hex(bytResult(0)).PadLeft(2, "0"c)

                        Else
                            'No Ack
                            'Exit; we've reached the end of the slave's registers
                            Exit For
                        End If

                    Next

                Case clsGlobals.ProtocolType.I2CSW
                    ' The software I2C path uses the same bounds as SPMI but addresses each byte
                    ' through the 16-bit register boxes.
                    oI2C.SlaveAddress = _frm.txtSlaveId16.Value
                    intLowerAddress = (CInt(_frm.txtLowerAddress16.Value))
                    intUpperAddress = (CInt(_frm.txtUpperAddress16.Value))
                    If .RowCount >= gintPeripheralSize Then
                        intLowerAddress = 0
                    End If
                    For intRow = 0 To .RowCount - 1 Step intByteCount
                        If intLowerAddress + intRow >= gintPeripheralSize Then
                            Exit For
                        End If
                        'Update grid
                        Dim lngAddress As Long
                        ' Shift binds tighter than Or and the mask is applied last: upper 0x12,
                        ' lower 0x30 and row 2 give 0x1232.
                        lngAddress = (intUpperAddress << 8 Or (intLowerAddress + intRow)) And &HFFFF
                        bytResult = oI2C.ReadI2C(lngAddress, 1)
                        If bytResult(0) <> &HFF Then
                            .Rows(intRow).Cells(1).Value = Hex(bytResult(0)).PadLeft(2, "0"c)
                        Else
                            Exit For
                        End If
                    Next

            End Select
        End With

    End Sub


    ''' <summary>
    ''' Sets up the dongle for the selected bus and clock multiplier, then retargets the address
    ''' boxes, buttons and data grid; run it again after changing the bus so that grdData matches
    ''' it.
    ''' </summary>
    Public Sub InitModule()

        Dim intType As Integer
        Dim intClockSpeed As Integer

        intType = SelectedType
        intClockSpeed = CInt(_frm.txtClockMultiplier.Value)
        ' Sets the dongle up for the chosen bus and clock multiplier.
        Dim oDongleInit As New clsDongleInit
        ' The third argument is True only when the global I2C level equals I2CLevel._5P0.
        oDongleInit.InitModule(intType, intClockSpeed, gintI2CLevel = I2CLevel._5P0)

        ''Setup grids
        ''*******************************************************************************************************
        With _frm
            Select Case SelectedType
                Case clsGlobals.ProtocolType.SPMI
                    ' SPMI slave ids are 4-bit, hence the range 0 to 15; the lower box carries the
                    ' offset within the peripheral.
                    .txtSlaveId.Maximum = 15
                    .lblUpperAddress.Text = "Address Upper Byte (Peripheral Id)"
                    .lblLowerAddress.Text = "Address Lower Byte (Address Offset)"
                    .txtLowerAddress.Visible = True

                    .lblLowerAddress.Visible = True
                    .cmdEnableSecAccess.Visible = True
                    .cmdCheckForAck.Visible = False
                    .cmdFindNextSlaveAddress.Visible = False

                    ' The group height follows the grid heights set by InitGrid: 8 rows for SPMI,
                    ' 16 for I2C.
                    .grpMain.Height = 240

                ' For both I2C types a single box names the register, so the lower-address box and
                ' label are hidden and the ack and scan buttons appear.
                Case clsGlobals.ProtocolType.I2CSW, clsGlobals.ProtocolType.I2CHW
                    .txtByteCount.Maximum = 16
                    .txtSlaveId.Maximum = 255
                    .lblUpperAddress.Text = "Register Address"
                    .lblLowerAddress.Text = ""
                    .txtLowerAddress.Visible = False
                    .lblLowerAddress.Visible = False

                    .cmdCheckForAck.Visible = True
                    .cmdFindNextSlaveAddress.Visible = True
                    .grpMain.Height = 420

            End Select

            ' intType holds the same enum value as an Integer, and InitGrid resets grdData's rows
            ' and clears their values for the new bus.
            InitGrid(intType)
        End With
    End Sub

    ''' <summary>
    ''' Indirect OTP access one step at a time, through the clsPBS_GP steps that ReadPBS and
    ''' BurnPBS run: slave id from txtSlaveId, OTP address from the 16-bit address boxes, the four
    ''' data bytes (byte 0 first) in grdData rows 0 to 3.
    ''' </summary>
    Public Sub OTPSetupWritesIndirect()
        ' OTPAccess builds a new clsPBS_GP on every call, so this class keeps no state between
        ' steps and anything carried from one step to the next lives in the device.
        OTPAccess().SetupPBSWrites(clsPBS_GP.ACCESSMODE.SINGLEMODE)
    End Sub

    Public Sub OTPSetupWriteAddressIndirect()
        ' The OTP address is the same 16-bit value the I2C paths use, upper box in the high byte.
        OTPAccess().SetupIndirectAddress_PBS(CInt(GetRegisterAddress16()))
    End Sub

    Public Sub OTPWriteDataIndirect()
        ' intData(3) gives four elements, 0 to 3; each of rows 0 to 3 must hold hex text or CInt
        ' throws before anything is written.
        Dim intData(3) As Integer
        For intRow = 0 To 3
            intData(intRow) = CInt("&h" & _frm.grdData.Rows(intRow).Cells(1).Value.ToString)
        Next
        OTPAccess().Write_Indirect_Single_PBS(intData)
    End Sub

    Public Sub OTPSetupReadsIndirect()
        ' The second argument ORs the DVDD supply selection with the normal read mode into one
        ' settings value.
        OTPAccess().InitializeIndirectAddressing_Read_PBS(clsPBS_GP.ACCESSMODE.SINGLEMODE, clsPBS_GP.VPPSEL.DVDD Or clsPBS_GP.READMODE.NORMAL)
    End Sub

    Public Sub OTPSetupReadAddressIndirect()
        OTPAccess().SetupIndirectAddress_PBS(CInt(GetRegisterAddress16()))
    End Sub

    Public Sub OTPReadIndirect()
        ' The page read must return at least four values; the first four go into rows 0 to 3 as
        ' two-digit hex.
        Dim intData() As Integer = OTPAccess().ReadIndirectPage_PBS()
        For intRow = 0 To 3
            _frm.grdData.Rows(intRow).Cells(1).Value = Hex(intData(intRow)).PadLeft(2, "0"c)
        Next
    End Sub

    Private Function OTPAccess() As clsPBS_GP
        ' Takes the slave id from the SPMI slave box and passes 0 as the second constructor
        ' argument.
        Return New clsPBS_GP(CInt(_frm.txtSlaveId.Value), 0)
    End Function

    ''' <summary>
    ''' Fills grdLoadFile from a CSV file chosen through frmMain's open dialog; cancelling leaves
    ''' the path empty and the method returns without touching the grid.
    ''' </summary>
    Public Sub LoadCSVFile()
        Dim sr As System.IO.StreamReader
        Dim strPath As String = ""

        Try
            With My.Forms.frmMain.OpenFileDialog1
                .FileName = strPath
                .Filter = "CSV files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    strPath = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try

        ' Trim makes a path of spaces count as empty.
        If Len(Trim(strPath)) = 0 Then Exit Sub

        Try
            sr = System.IO.File.OpenText(strPath)

            'If textbox is not blank
            If Len(Trim(strPath)) <> 0 Then
                'If FileName exists
                If IO.File.Exists(strPath) Then

                    Dim intRow As Integer
                    Dim intRowIndex As Integer
                    Dim lstArray As New ArrayList
                    Dim strValue As String
                    Dim strData() As String

                    'Set the grid view autosize
                    With _frm.grdLoadFile

                        ' Drops earlier file rows; the rows read below are appended after this
                        ' reset.
                        .RowCount = 1
                        'Loop through the CSV file and putting them into the gridview
                        Do While sr.Peek >= 0
                            strValue = sr.ReadLine

                            If strValue.Length <> 0 Then
                                ' intRow counts only non-empty lines, so blank lines before the
                                ' header do not shift it and the first non-empty line is always
                                ' skipped as the header.
                                intRow += 1

                                Select Case intRow
                                    Case 1
                                        'Header
                                    Case Else
                                        strData = strValue.Split(","c)
                                        strData(0) = strData(0).Trim
                                        ' MESSAGEBOX and "//" lines keep their whole first field
                                        ' as text with an empty data cell, for WriteFile and
                                        ' CheckGridData to recognise later.
                                        If strData(0).ToUpper.StartsWith("MESSAGEBOX") Then
                                            intRowIndex = .Rows.Add(strData(0), "")
                                        ElseIf strData(0).ToUpper.StartsWith("//") Then
                                            intRowIndex = .Rows.Add(strData(0), "")
                                        Else

                                            ' A data row needs a second field; a line with no
                                            ' comma throws IndexOutOfRangeException, which the
                                            ' Catch reports, and rows already added stay in the
                                            ' grid.
                                            strData(1) = strData(1).Trim
                                            ' The address is parsed as hex, cut to 20 bits and
                                            ' padded to five digits: " 1a2b " becomes "01A2B"; the
                                            ' data byte is cut to 8 bits, so "3" becomes "03" and
                                            ' "1FF" becomes "FF".
                                            strData(0) = Hex(CLng("&h" & strData(0)) And &HFFFFF).PadLeft(5, "0"c)
                                            strData(1) = Hex(CLng("&h" & strData(1)) And &HFF).PadLeft(2, "0"c)
                                            intRowIndex = .Rows.Add(strData(0), strData(1))
                                        End If
                                End Select

                            End If

                        Loop

                        .AutoResizeColumns()

                    End With

                End If
            End If

            ' Exit Sub inside Try still runs Finally, so the reader is closed on both the normal
            ' and the error path.
            Exit Sub

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ''Close the reader
            If sr IsNot Nothing Then sr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Performs WriteFile's parsing and message steps without any bus write, so a bad address or
    ''' data cell is reported as "Invalid Address/Data" before the rows are replayed; parsing stops
    ''' at the first such row.
    ''' </summary>
    Public Sub CheckGridData()
        Dim lngAddress As Long
        Dim intData() As Integer
        Dim oSPMI As clsSPMI
        Dim intUpperAddress As Integer
        Dim intMidAddress As Integer
        Dim intLowerAddress As Integer

        Try
            With _frm
                ReDim intData(0)
                oSPMI = New clsSPMI()

                For Each grdRow As DataGridViewRow In .grdLoadFile.Rows
                    ' The new-row placeholder at the bottom has no values, and exiting here keeps
                    ' its Nothing cells from being read.
                    If grdRow.IsNewRow Then Exit For
                    If grdRow.Cells(0).Value.ToString.ToUpper.StartsWith("MESSAGEBOX") Then
                        If IsNothing(grdRow.Cells(1).Value) OrElse grdRow.Cells(1).Value.ToString.Length = 0 Then
                            ' With an empty data cell, the text after the keyword is shown in
                            ' upper case: "MessageBox power on" shows " POWER ON".
                            MsgBox(grdRow.Cells(0).Value.ToString.ToUpper.Replace("MESSAGEBOX", ""))
                        Else
                            MsgBox(grdRow.Cells(1).Value.ToString)
                        End If
                    Else
                        If grdRow.Cells(0).Value.ToString.ToUpper.StartsWith("//") Then Continue For
                        lngAddress = CLng("&h" & grdRow.Cells(0).Value.ToString)
                        intData(0) = CInt(CLng("&h" & grdRow.Cells(1).Value.ToString))

                        ' The 20-bit address splits into slave, upper and lower parts: 0x3A0D5
                        ' gives 3, 0xA0 and 0xD5.
                        intUpperAddress = CInt(((lngAddress >> 16)))
                        intMidAddress = CInt(((lngAddress >> 8) And &HFF))
                        intLowerAddress = CInt((lngAddress And &HFF))
                    End If
                Next
            End With
        Catch ex As InvalidCastException
            MsgBox("Invalid Address/Data")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' sender is the grid's editing TextBox, reached late-bound; for the data grid's value column
    ''' and the other listed columns, the trimmed text is padded to two characters, so "5" is stored
    ''' as "05" and longer text is kept whole.
    ''' </summary>
    Public Sub TextBoxLostFocus(ByVal sender As Object, ByVal blnTrim As Boolean)
        Dim grdParent As DataGridView

        ' The editing TextBox names the DataGridView it edits, wherever the grid places it (in an
        ' editing panel, or under Mono in the grid itself).
        grdParent = sender.EditingControlDataGridView
        If (grdParent.Name = "grdData" And grdParent.CurrentCell.ColumnIndex = 1) Or _
                (grdParent.Name = "grdPBS" And grdParent.CurrentCell.ColumnIndex = 0 Or grdParent.CurrentCell.ColumnIndex = 1 Or grdParent.CurrentCell.ColumnIndex = 2 Or grdParent.CurrentCell.ColumnIndex = 3) Then
            Dim strText As String
            strText = CType(sender, TextBox).Text.Trim
            strText = strText.PadLeft(2, "0"c)
            grdParent.CurrentRow.Cells(grdParent.CurrentCell.ColumnIndex).Value = strText
        Else

        End If
    End Sub

    ''' <summary>
    ''' Upper-cases each typed character and, for the grid columns listed, lets through only hex
    ''' digits and control codes up to 26 (Backspace is 8); "a" becomes "A" and is kept, while "g"
    ''' becomes "G" and is dropped.
    ''' </summary>
    Public Sub TextBoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim grdParent As DataGridView
        grdParent = sender.EditingControlDataGridView
        e.KeyChar = Char.ToUpper(e.KeyChar)


        If (grdParent.Name = "grdData" And grdParent.CurrentCell.ColumnIndex = 1) Or _
                (grdParent.Name = "grdPBS" And grdParent.CurrentCell.ColumnIndex = 0 Or grdParent.CurrentCell.ColumnIndex = 1 Or grdParent.CurrentCell.ColumnIndex = 2 Or grdParent.CurrentCell.ColumnIndex = 3) Then
            ' Setting Handled to True swallows the key, so the cell never receives it.
            If Asc(e.KeyChar) <= 26 Then
                e.Handled = False
            Else
                If InStr("1234567890ABCDEF", e.KeyChar) <> 0 Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If

            End If
        End If

    End Sub


    ''' <summary>
    ''' Writes grdLoadFile to a chosen CSV file: a header line of column titles, then one line per
    ''' grid row, in the layout LoadCSVFile reads back with its first line skipped.
    ''' </summary>
    Public Sub SaveCSVFile()
        Dim strPath As String = ""
        Dim swFile As System.IO.StreamWriter
        Dim stbStringBuilder As New System.Text.StringBuilder
        Dim intI As Integer
        Dim intID As Integer
        Dim strData As String = ""

        Try
            With _frm.SaveFileDialog1
                .FileName = strPath
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    strPath = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' Returning here stops the save when the dialog itself fails; a cancelled dialog
            ' leaves the path empty and is caught by the next check.
            Return
        Finally
        End Try

        If strPath.Length = 0 Then Return

        'Add header from dataGridView to StringBuilder  
        With _frm
            ' Titles are joined with commas and no comma follows the last one, so two columns give
            ' "Address,Data".
            For intI = 0 To .grdLoadFile.Columns.Count - 1
                If intI = (.grdLoadFile.Columns.Count - 1) Then
                    stbStringBuilder.Append(.grdLoadFile.Columns(intI).HeaderText)
                Else

                    stbStringBuilder.Append(.grdLoadFile.Columns(intI).HeaderText & ",")
                End If
            Next
        End With

        stbStringBuilder.AppendLine()

        'Add data from dataGridView to StringBuilder    
        For Each grdRow As DataGridViewRow In _frm.grdLoadFile.Rows

            For intI = 0 To _frm.grdLoadFile.Columns.Count - 1
                If IsDBNull(grdRow.Cells(intI).Value) Then
                    strData = ""
                Else
                    strData = CStr(grdRow.Cells(intI).Value)
                    If Not IsNothing(strData) Then
                        ' CR, LF and commas inside a cell become spaces so each cell stays one
                        ' field and each grid row stays one line.
                        strData = strData.Replace(vbCr, " ")
                        strData = strData.Replace(vbLf, " ")
                        strData = strData.Replace(",", " ")
                    End If
                End If

                If Not IsNothing(strData) Then
                    Select Case intI

                        Case _frm.grdLoadFile.Columns.Count - 1
                            stbStringBuilder.Append(strData)
                        Case Else
                            stbStringBuilder.Append(strData & ",")

                    End Select
                End If
            Next
            stbStringBuilder.AppendLine()

            intID += 1
        Next

        'Create StreamWriter to write data to the csv file  
        swFile = New System.IO.StreamWriter(strPath, False)
        ' The StreamWriter is opened with append set to False, so an existing file is replaced,
        ' not extended.
        swFile.Write(stbStringBuilder.ToString)
        swFile.Close()

    End Sub

    ''' <summary>
    ''' Checksums the first intPBSSize rows of grdPBS's ArrayList source: each PBSDATA row gives
    ''' four hex byte strings, Byte0 first, laid out in row order, and the SemiCRC result is padded
    ''' to four hex digits.
    ''' </summary>
    Public Function FindPBSChecksum(ByVal grd As DataGridView, ByVal intPBSSize As Integer) As String

        Dim intRow As Integer
        Dim lst As ArrayList

        lst = CType(frmGP.grdPBS.DataSource, ArrayList)

        ' Holds four values per row; if the list has fewer rows than intPBSSize, the unused tail
        ' stays 0 and still enters the checksum.
        Dim intData(intPBSSize * 4 - 1) As Integer

        For Each grdRow As clsPBS_GP.PBSDATA In lst

            Dim intPBS() As Integer = _
            {Val("&h" & grdRow.Byte0), Val("&h" & grdRow.Byte1), _
             Val("&h" & grdRow.Byte2), Val("&h" & grdRow.Byte3)}


            For intCol = 0 To 3
                ' Row r, column c lands at index r*4+c, so row 1's Byte2 goes to index 6.
                intData(intRow * 4 + intCol) = intPBS(intCol)
            Next

            intRow += 1

            If intRow = intPBSSize Then Exit For

        Next

        Dim strCheckSum As String
        strCheckSum = SemiCRC(intData)

        Return strCheckSum.PadLeft(4, "0"c)

    End Function

    ''' <summary>
    ''' A 16-bit rotate-and-XOR checksum over Source, returned as hex without padding; an empty
    ''' array skips the loop and returns "0".
    ''' </summary>
    Public Function SemiCRC(ByRef Source As Integer()) As String
        Dim crc_s As Integer
        Dim intA As Integer
        Dim N As Long = 0
        Dim I As Long
        Dim end_index As Long
        end_index = UBound(Source)

        For I = N To end_index
            intA = 0
            ' Tests bit 15 of the running value, which the rotation below carries round into bit
            ' 0.
            If (crc_s \ 32768) <> 0 Then
                intA = 1
            End If

            ' Shifts left one bit within 16 bits, adds the carried bit, then XORs the next value:
            ' from 0x8001 the shift gives 0x0002, plus the carry 0x0003, and Source {1, &H80}
            ' yields 0x01 then 0x82.
            crc_s = (((crc_s * 2) And &HFFFF&) + intA) Xor Source(I)
        Next

        Return Hex(crc_s)

    End Function

    ''' <summary>
    ''' Replays grdLoadFile top to bottom as single-byte SPMI writes; MESSAGEBOX rows pause with a
    ''' modal message, "//" rows are skipped, and the first bad row stops the replay after earlier
    ''' rows were already written.
    ''' </summary>
    Public Sub WriteFile()
        Dim lngAddress As Long
        Dim intData() As Integer
        Dim oSPMI As clsSPMI
        Dim intUpperAddress As Integer
        Dim intMidAddress As Integer
        Dim intLowerAddress As Integer


        Try
            With _frm
                ReDim intData(0)
                oSPMI = New clsSPMI()

                For Each grdRow As DataGridViewRow In .grdLoadFile.Rows
                    If grdRow.IsNewRow Then Exit For
                    If grdRow.Cells(0).Value.ToString.ToUpper.StartsWith("MESSAGEBOX") Then
                        If IsNothing(grdRow.Cells(1).Value) OrElse grdRow.Cells(1).Value.ToString.Length = 0 Then
                            MsgBox(grdRow.Cells(0).Value.ToString.ToUpper.Replace("MESSAGEBOX", ""))
                        Else
                            MsgBox(grdRow.Cells(1).Value.ToString)
                        End If
                    Else
                        If grdRow.Cells(0).Value.ToString.ToUpper.StartsWith("//") Then Continue For
                        ' Address and data cells are parsed as hex; a non-hex cell throws
                        ' InvalidCastException, caught below as "Invalid Address/Data".
                        lngAddress = CLng("&h" & grdRow.Cells(0).Value.ToString)
                        intData(0) = CInt(CLng("&h" & grdRow.Cells(1).Value.ToString))

                        intUpperAddress = CInt(((lngAddress >> 16)))
                        intMidAddress = CInt(((lngAddress >> 8) And &HFF))
                        intLowerAddress = CInt((lngAddress And &HFF))
                        Dim lstAck As Byte()
                        ' The 20-bit address gives slave id, upper address and offset: 0x3A0D5
                        ' writes to slave 3, upper 0xA0, offset 0xD5. LoadCSVFile's 20-bit mask
                        ' keeps the slave part within 0 to 15.
                        lstAck = oSPMI.WriteExtendedLong(intUpperAddress, intMidAddress, intLowerAddress, 1, intData)

                    End If
                Next

            End With
        Catch ex As InvalidCastException
            MsgBox("Invalid Address/Data")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For hardware I2C only, re-reads every row of grdReadMultiple every half second while
    ''' cmdTest's caption is "Stop", using the caption as the run flag.
    ''' </summary>
    Public Sub ReadLoop()
        Dim lngCount As Long

        Dim oHWI2C As New clsHWI2C
        Dim intByteCount As Integer
        Dim bytResult() As Byte

        intByteCount = 1

        Select Case GetTypeSelected()
            Case clsGlobals.ProtocolType.I2CHW

                With My.Forms.frmGP.grdReadMultiple

                    Do While (_frm.cmdTest.Text = "Stop")
                        For intRow = 0 To .RowCount - 1 Step intByteCount
                            'Read Slave Address

                            bytResult = oHWI2C.Read_Byte(CInt(_frm.txtSlaveId.Value), CInt(_frm.txtUpperAddress.Value + intRow))

                            ' A reply of &HFF ends the current pass but not the loop; the next
                            ' pass starts again at row 0.
                            If bytResult(0) <> &HFF Then
                                'Update Grids
                                .Rows(intRow).Cells(1).Value = Hex(bytResult(0)).PadLeft(2, "0"c)

                            Else
                                'No Ack
                                'Exit; we've reached the end of the slave's registers
                                Exit For
                            End If

                            ' If the dongle is lost, the caption goes back to "Test" so the loop
                            ' condition is also false and the loop ends.
                            If oHWI2C.DongleFound = False Then
                                _frm.cmdTest.Text = "Test"
                                Exit Do
                            End If

                        Next

                        lngCount = lngCount + 1
                        ' The form title shows the number of passes completed.
                        _frm.Text = lngCount

                        ' DoEvents lets the form repaint and handle the button click that changes
                        ' the caption; without it the loop could never see "Stop" change and would
                        ' never end.
                        Application.DoEvents()

                        ' Sleep blocks the UI thread, so the form answers clicks only between
                        ' passes.
                        System.Threading.Thread.Sleep(500)

                    Loop
                End With

        End Select

    End Sub
    ''' <summary>
    ''' Writes one byte to lngAddress on the given bus and, for SPMI, refreshes grdArb from the
    ''' reply as Write does.
    ''' </summary>
    Public Sub WriteByteGrid(ByVal intType As clsGlobals.ProtocolType, ByVal lngAddress As Long, ByVal intDataValue As Integer)


        Dim intDataVal() As Integer = {intDataValue}
        Dim bytResult() As Byte

        Dim intSlaveAddress As Integer
        Dim intLowerAddress As Integer

        Dim oSPMI As clsSPMI
        Dim oHWI2C As clsHWI2C

        With _frm
            Select Case intType

                Case clsGlobals.ProtocolType.SPMI
                    ' Shift binds tighter than And, so 0x1234 gives upper 0x12 and offset 0x34;
                    ' the slave comes from txtSlaveId.
                    intSlaveAddress = CInt(lngAddress >> 8 And &HFF)
                    intLowerAddress = CInt(lngAddress And &HFF)
                    oSPMI = New clsSPMI
                    bytResult = oSPMI.WriteExtendedLong(CInt(.txtSlaveId.Value), intSlaveAddress, intLowerAddress, 1, intDataVal)
                    If bytResult(0) <> &HFF Then
                        For i = 0 To 7
                            .grdArb.Rows(i).Cells(1).Value = Hex(bytResult(i)).PadLeft(2, "0"c)
                        Next
                    End If
                Case clsGlobals.ProtocolType.I2CSW
                    ' lngAddress is used whole as the register address, and the slave is whatever
                    ' oI2C.SlaveAddress was last set to, since this branch does not set it.
                    oI2C.WriteI2C(lngAddress, intDataVal)

                Case clsGlobals.ProtocolType.I2CHW

                    oHWI2C = New clsHWI2C
                    ' Hardware I2C takes the slave from txtSlaveId and the register as an Integer,
                    ' writing only the single value.
                    oHWI2C.WriteByte(CInt(.txtSlaveId.Value), CInt(lngAddress), intDataVal(0))

            End Select
        End With

    End Sub

End Class
