' Provides the logic behind a general-purpose register GUI form that talks to a device over SPMI
' or I2C, keeping the form and the chosen protocol as shared state for every call. LoadUI builds
' the columns of the form's four grids, and InitModule then adapts the controls and the grdData
' rows to the protocol. Single and grid reads and writes pack slave id and upper address into one
' SID/PID value before calling the FPGA library. CSV scripts are loaded into grdLoadFile, then
' replayed row by row by WriteFile, which decodes each 20-bit address into slave id, peripheral id
' and offset.
Imports SMB1380GUI.clsProjectGlobals
''' <summary>
''' Most bus operations act only for TF_SPMI and return at once for other types; ReadLoop and the
''' ack probes are the I2C paths.
''' </summary>
Public Class clsGPController_TF1P5

    ''' <summary>
    ''' Typed as frmGP, so every method can reach that form's named controls directly.
    ''' </summary>
    Private _frm As frmGP
    Private _TF_Version As clsProjectGlobals.I2CType = I2CType.TF1P5
    ''' <summary>
    ''' Fixed at construction; methods that take no protocol argument branch on this value.
    ''' </summary>
    Private _ProtocolType As ProtocolType

    ''' <summary>
    ''' GetTypeSelected and the Select Case blocks compare against these members; their numeric
    ''' values are not used in arithmetic here.
    ''' </summary>
    Public Enum ProtocolType
        TF_I2C = 4
        TF_SPMI = 3
    End Enum

    ''' <summary>
    ''' The Form argument is narrowed to frmGP on assignment, so passing any other form raises
    ''' InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal frm As Form, ByVal PType As ProtocolType)
        _frm = frm
        _ProtocolType = PType
    End Sub

    ''' <summary>
    ''' Delegates to GetTypeSelected, so it never returns anything but TF_I2C or TF_SPMI.
    ''' </summary>
    Public ReadOnly Property SelectedType() As ProtocolType
        Get
            Return GetTypeSelected()
        End Get
    End Property

    ''' <summary>
    ''' Any stored value other than TF_I2C, such as a ProtocolType cast from 0, comes back as
    ''' TF_SPMI.
    ''' </summary>
    Public Function GetTypeSelected() As ProtocolType

        Select Case _ProtocolType
            Case ProtocolType.TF_I2C
                Return ProtocolType.TF_I2C
            Case ProtocolType.TF_SPMI
                Return ProtocolType.TF_SPMI
            Case Else
                Return ProtocolType.TF_SPMI
        End Select

    End Function

    ''' <summary>
    ''' Turns the first intByteCount entries of intData into a comma-separated hex list and sends it
    ''' as one extended-long SPMI write to the offset intAddressLower of the peripheral addressed by
    ''' GetSIDPID.
    ''' </summary>
    Private Sub WriteExtendedLong(ByVal intSlaveId As Integer, _
                        ByVal intAddressUpper As Integer, _
                        ByVal intAddressLower As Integer, _
                        ByVal intByteCount As Integer, _
                        ByVal intData() As Integer)
        Dim strbytes As String = ""
        ' Hex adds no padding, so data {&HA5, 3} becomes "0xA5,0x3," before the trailing comma is
        ' cut.
        For i = 0 To intByteCount - 1
            strbytes += "0x" & Hex(intData(i)) & ","
        Next

        ' Drops the last comma; with intByteCount of 0 the string is empty and Substring gets a
        ' length of -1, which throws ArgumentOutOfRangeException.
        strbytes = strbytes.Substring(0, strbytes.Length - 1)
        Dim SIDPID As Long = GetSIDPID(intSlaveId, intAddressUpper)

        PmicViLib.ViLib.ViFpga.SpmiSendWriteCmdExtLong(SIDPID, intAddressLower, strbytes)
    End Sub

    ''' <summary>
    ''' Counterpart of WriteExtendedLong: the library returns the bytes read starting at
    ''' intAddressLower; ReadGridHelper treats -1 in the first element as a failed read.
    ''' </summary>
    Private Function ReadExtendedLong(ByVal intSlaveId As Integer, _
                    ByVal intAddressUpper As Integer, _
                    ByVal intAddressLower As Integer, _
                    ByVal intByteCount As Integer) As Integer()

        Dim SIDPID As Long = GetSIDPID(intSlaveId, intAddressUpper)

        Dim data() As Integer = PmicViLib.ViLib.ViFpga.SpmiSendReadCmdExtLong(SIDPID, intAddressLower, intByteCount)

        Return data

    End Function

    ''' <summary>
    ''' Packs slave id above peripheral id and leaves the low byte zero: SID 2 and PID &amp;H1A give
    ''' ((&amp;H200 Or &amp;H1A) &lt;&lt; 8) = &amp;H21A00.
    ''' </summary>
    Private Function GetSIDPID(ByVal intSID As Integer, _
                               ByVal intPID As Integer) As Long
        GetSIDPID = ((intSID << 8) Or intPID) << 8
    End Function

    ''' <summary>
    ''' Rebuilds grdData rows for the protocol, 8 for SPMI and 16 otherwise, so it must run after
    ''' LoadUI has created the columns.
    ''' </summary>
    Private Sub InitGrid()
        With _frm.grdData
            Select Case _ProtocolType
                Case ProtocolType.TF_SPMI
                    .RowCount = 8
                    .Height = 202
                Case Else
                    .RowCount = 16
                    .Height = 380
            End Select

            For I As Integer = 0 To .RowCount - 1
                ' Hex converts the numeric string, so row 10 shows "0A" and row 15 "0F"; every
                ' value cell is reset to "00".
                .Rows(I).Cells(0).Value = Hex(I.ToString).PadLeft(2, "0")
                .Rows(I).Cells(1).Value = Hex(0.ToString).PadLeft(2, "0")
            Next
        End With
    End Sub

    ''' <summary>
    ''' Must run before InitModule, Read or Write, because those index columns that exist only after
    ''' this method inserts them.
    ''' </summary>
    Public Sub LoadUI()

        With _frm
            ' The title carries the running application's major, minor and minor-revision numbers.
            .Text = "SPMI/I2C General Purpose GUI v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.MinorRevision
        End With

#Region "Direct Register Control Tab"
        'setup grid properties
        With _frm.grdData
            ' Columns are inserted by hand, so indices here are the ones the other methods read: 0
            ' address, 1 hex value, 2 to 9 bits 7 down to 0.
            .AutoGenerateColumns = False

            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            'ADDRESS COLUMN
            Dim colAddress As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            colAddress.HeaderText = "Address"
            colAddress.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            colAddress.Width = 60
            colAddress.ReadOnly = True
            colAddress.DefaultCellStyle.ForeColor = Color.Maroon
            colAddress.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(0, colAddress)

            'HEX VALUE COLUMN
            Dim colHex As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            colHex.HeaderText = "Value"
            colHex.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            colHex.Width = 50
            colHex.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(1, colHex)

            ' Eight check-box columns follow, one per bit, with the most significant bit leftmost
            ' at index 2.
            Dim col7 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col7.HeaderText = "7"
            col7.Width = 20
            col7.ReadOnly = False
            .Columns.Insert(2, col7)

            Dim col6 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col6.HeaderText = "6"
            col6.Width = 20
            col6.ReadOnly = False
            .Columns.Insert(3, col6)

            Dim col5 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col5.HeaderText = "5"
            col5.Width = 20
            col5.ReadOnly = False
            .Columns.Insert(4, col5)

            Dim col4 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col4.HeaderText = "4"
            col4.Width = 20
            col4.ReadOnly = False
            .Columns.Insert(5, col4)

            Dim col3 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col3.HeaderText = "3"
            col3.Width = 20
            col3.ReadOnly = False
            .Columns.Insert(6, col3)

            Dim col2 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col2.HeaderText = "2"
            col2.Width = 20
            col2.ReadOnly = False
            .Columns.Insert(7, col2)

            Dim col1 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col1.HeaderText = "1"
            col1.Width = 20
            col1.ReadOnly = False
            .Columns.Insert(8, col1)

            Dim col0 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col0.HeaderText = "0"
            col0.Width = 20
            col0.ReadOnly = False
            .Columns.Insert(9, col0)

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' Fills in the rows now that all ten columns exist.
            InitGrid()

        End With

#End Region 'Register Tab

#Region "Read Multiple Registers"
        'setup grid properties
        With _frm.grdReadMultiple
            .AutoGenerateColumns = False
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            'ADDRESS COLUMN
            Dim col1 As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            col1.HeaderText = "Address"
            col1.ReadOnly = True
            col1.Width = 90
            col1.SortMode = DataGridViewColumnSortMode.Automatic
            .Columns.Insert(0, col1)

            'DATA COLUMNS
            Dim col2 As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            col2.HeaderText = "Data (Hex)"
            col2.Width = 95
            .Columns.Insert(1, col2)

            Dim colWrite As DataGridViewButtonColumn = New DataGridViewButtonColumn
            colWrite.HeaderText = "Write 1 Byte"
            colWrite.Text = "Write"
            colWrite.UseColumnTextForButtonValue = True
            colWrite.Width = 85
            .Columns.Insert(2, colWrite)

            Dim col7 As DataGridViewCheckBoxColumn = New DataGridViewCheckBoxColumn
            col7.HeaderText = "Select"
            col7.Width = 45
            .Columns.Insert(3, col7)

            'hidden column to store memory address labels
            Dim colMemoryAddress As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            ' Column 4 is hidden and has no header; its width has no visible effect.
            colMemoryAddress.Width = 25
            colMemoryAddress.Visible = False
            .Columns.Insert(4, colMemoryAddress)

            ' Creates rows and address labels from txtBytes before the shared cell alignment is
            ' applied.
            LoadMultipleGrid()

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        End With

#End Region 'Read Multiple Registers

#Region "Arb Info"

        'setup grid properties
        With _frm.grdArb
            .AutoGenerateColumns = False
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            'ADDRESS COLUMN
            Dim colAddress As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            colAddress.HeaderText = "Address"
            colAddress.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            colAddress.Width = 95
            colAddress.ReadOnly = True
            colAddress.DefaultCellStyle.ForeColor = Color.Maroon
            colAddress.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(0, colAddress)

            'HEX VALUE COLUMN
            Dim colHex As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            colHex.HeaderText = "Value"
            colHex.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            colHex.Width = 92
            colHex.ReadOnly = True
            colHex.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(1, colHex)

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            'Build Grid
            .RowCount = 10
            ' Ten fixed rows: labels in column 0, values initialised to "00".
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

#End Region 'Arb Info

#Region "File Tab"

        'setup grid properties
        With _frm.grdLoadFile
            .AutoGenerateColumns = False

            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue

            'ADDRESS COLUMN
            Dim colAddress As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            colAddress.HeaderText = "Address"
            colAddress.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            colAddress.Width = 65
            colAddress.DefaultCellStyle.ForeColor = Color.Maroon
            colAddress.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(0, colAddress)

            'DATA COLUMN
            Dim col1 As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn
            col1.HeaderText = "Data"
            col1.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            col1.Width = 92
            col1.SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns.Insert(1, col1)

            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

        End With

#End Region 'File Tab

    End Sub

    ''' <summary>
    ''' Asks before closing; answering No sets e.Cancel so the form stays open.
    ''' </summary>
    Public Sub UnloadUI(ByVal e As System.Windows.Forms.FormClosingEventArgs)

        If MsgBox("Exit program?", vbYesNo) = vbYes Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Sets the row count of grdReadMultiple to txtBytes and writes an address label per row; a
    ''' count of 0 leaves the grid empty.
    ''' </summary>
    Public Sub LoadMultipleGrid()

        Dim mem_size As Integer = Convert.ToInt32(_frm.txtBytes.Value)

        With _frm.grdReadMultiple
            .RowCount = mem_size

            For I As Integer = 0 To .RowCount - 1
                Select Case _ProtocolType
                    Case ProtocolType.TF_SPMI
                        ' SPMI labels join upper and lower bytes: upper &H1A, lower &HF0 and row 3
                        ' give "1AF3"; past &HFF the lower part grows to three digits, e.g.
                        ' "1A100".
                        .Rows(I).Cells(0).Value = Hex(_frm.txtUpperAddress.Value).PadLeft(2, "0") & Hex(_frm.txtLowerAddress.Value + I).PadLeft(2, "0")
                    Case Else
                        ' I2C labels count up from the register address: &H10 at row 2 gives "12".
                        .Rows(I).Cells(0).Value = Hex(_frm.txtUpperAddress.Value + I).PadLeft(2, "0")
                End Select
            Next

        End With

    End Sub

    ''' <summary>
    ''' Only SPMI sends a bus park, using a new clsSPMI instance on each call.
    ''' </summary>
    Public Sub SendBusPark(ByVal intType As ProtocolType)
        With _frm
            Select Case intType
                Case ProtocolType.TF_SPMI
                    Dim spmi As New SPMIDongle.clsSPMI
                    spmi.SendSPMIBusPark()
                Case Else
                    Exit Sub
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Sends txtByteCount bytes taken from grdData column 1 as one SPMI write; it needs at least
    ''' that many grid rows, or Rows(i) throws.
    ''' </summary>
    Public Sub Write(ByVal intType As ProtocolType)

        With _frm
            Select Case intType
                Case ProtocolType.TF_SPMI
                    Dim mem_size As Integer = Convert.ToInt32(.txtByteCount.Value)
                    Dim strbytes As String = ""
                    For i = 0 To mem_size - 1
                        ' Cell text is already hex from the key filter, so it is only prefixed
                        ' with "0x".
                        strbytes += "0x" & .grdData.Rows(i).Cells(1).Value.ToString & ","
                    Next
                    strbytes = strbytes.Substring(0, strbytes.Length - 1)

                    ' Slave id and upper address go into the SID/PID value; the lower address is
                    ' sent as the start offset.
                    Dim SIDPID As Long = GetSIDPID(Convert.ToInt32(.txtSlaveId.Value), Convert.ToInt32(.txtUpperAddress.Value))
                    PmicViLib.ViLib.ViFpga.SpmiSendWriteCmdExtLong(SIDPID, Convert.ToInt32(.txtLowerAddress.Value), strbytes)

                Case Else
                    Exit Sub
            End Select
        End With

    End Sub


    ''' <summary>
    ''' Writes the single byte &amp;HA5 to offset &amp;HD0 of the peripheral in txtUpperAddress on
    ''' the current slave, and only when the controller is in SPMI mode.
    ''' </summary>
    Public Sub WriteSEC_ENABLE()
        With _frm
            Select Case _ProtocolType
                Case ProtocolType.TF_SPMI
                    Dim data(0) As Integer
                    data(0) = &HA5
                    ' Reuses WriteExtendedLong with a byte count of 1, so only data(0) is sent.
                    WriteExtendedLong(Convert.ToInt32(.txtSlaveId.Value), Convert.ToInt32(.txtUpperAddress.Value), &HD0, 1, data)
                Case Else
                    Exit Sub
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Reads txtByteCount bytes in one SPMI call and shows each with its full address in grdData;
    ''' the returned array must hold at least that many entries.
    ''' </summary>
    Public Sub Read(ByVal intType As ProtocolType)
        With _frm
            Select Case intType
                Case ProtocolType.TF_SPMI
                    Dim data() As Integer

                    data = ReadExtendedLong(Convert.ToInt32(.txtSlaveId.Value), Convert.ToInt32(.txtUpperAddress.Value), Convert.ToInt32(.txtLowerAddress.Value), Convert.ToInt32(.txtByteCount.Value))
                    For i = 0 To .txtByteCount.Value - 1
                        ' Address text is upper byte then lower byte plus i, matching the labels
                        ' built by LoadMultipleGrid.
                        .grdData.Rows(i).Cells(0).Value = Hex(.txtUpperAddress.Value).PadLeft(2, "0") & Hex(.txtLowerAddress.Value + i).PadLeft(2, "0")
                        .grdData.Rows(i).Cells(1).Value = Hex(data(i)).PadLeft(2, "0")
                    Next

                Case Else
                    Exit Sub
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Relabels grdReadMultiple and then fills it one byte per row, showing a wait cursor while the
    ''' reads run.
    ''' </summary>
    Public Sub ReadGrid(ByVal intType As SPMIDongle.clsGlobals.ProtocolType)
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        LoadMultipleGrid()

        Dim intByteCount As Integer = 1

        ' With a count of 1 each row gets its own read, so a failure stops the fill at that row.
        ReadGridHelper(intByteCount)
        System.Windows.Forms.Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Fills column 1 of grdReadMultiple by reading intByteCount bytes per step, and does nothing
    ''' outside SPMI.
    ''' </summary>
    Private Sub ReadGridHelper(ByVal intByteCount As Integer)
        Dim intLowerAddr, intUpperAddr As Integer
        Dim longSIDPID As Long
        Dim data() As Integer

        With _frm.grdReadMultiple
            Select Case _ProtocolType
                Case ProtocolType.TF_SPMI
                    intLowerAddr = _frm.txtLowerAddress.Value
                    intUpperAddr = _frm.txtUpperAddress.Value
                    longSIDPID = GetSIDPID(_frm.txtSlaveId.Value, intUpperAddr)

                    ' A grid with at least gintPeripheralSize rows is read from offset 0, covering
                    ' the whole peripheral instead of starting at txtLowerAddress.
                    If .RowCount >= gintPeripheralSize Then intLowerAddr = 0

                    For i = 0 To .RowCount - 1 Step intByteCount
                        ' Reading stops at the end of the peripheral: with size 256 and start
                        ' &HF0, only 16 rows are read.
                        If intLowerAddr + i >= gintPeripheralSize Then Exit For

                        data = ReadExtendedLong(_frm.txtSlaveId.Value, intUpperAddr, intLowerAddr + i, intByteCount)
                        ' -1 in the first element marks a failed read; the rest of the grid keeps
                        ' its previous values.
                        If data(0) <> -1 Then
                            .Rows(i).Cells(1).Value = Hex(data(0)).PadLeft(2, "0")
                        Else
                            Exit For
                        End If

                    Next

                Case Else
            End Select
        End With

    End Sub

    ''' <summary>
    ''' Adapts labels, limits and visible buttons to the protocol, then rebuilds grdData rows; SPMI
    ''' limits the slave id to 15, I2C to 255 with at most 16 bytes.
    ''' </summary>
    Public Sub InitModule()

        Dim tfSlaveId, tfClockMultiplier As Integer
        tfSlaveId = SelectedType
        tfClockMultiplier = Convert.ToInt32(_frm.txtClockMultiplier.Value)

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
                    .txtByteCount.Maximum = 16
                    .txtSlaveId.Maximum = 255
                    .lblUpperAddress.Text = "Register Address"
                    .lblLowerAddress.Text = ""
                    .txtLowerAddress.Visible = False
                    .lblLowerAddress.Visible = False
                    .cmdEnableSecAccess.Visible = False
                    .cmdCheckForAck.Visible = True
                    .cmdFindNextSlaveAddress.Visible = True
                    .grpMain.Height = 420
            End Select

            ' Runs after the control changes so the row count matches the protocol just applied.
            InitGrid()

        End With
    End Sub

    ''' <summary>
    ''' Loads a CSV script into grdLoadFile; cancelling the dialog returns without touching the
    ''' grid.
    ''' </summary>
    Public Sub LoadCSVFile()

        Dim filename As String = ""
        Try

            ' The dialog is taken from frmMain, not from the controlled form.
            With frmMain.OpenFileDialog1
                .FileName = filename
                .Filter = "CSV files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    filename = .FileName
                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally

            'this code always runs whether or not and exception occurs

        End Try

        ' An empty or blank path means no file was chosen.
        If Len(Trim(filename)) = 0 Then Exit Sub

        'open the file using a stream reader for an easy way to read
        Dim sReader As IO.StreamReader = Nothing

        Try
            sReader = IO.File.OpenText(filename)

            If Not Len(Trim(filename)) = 0 Then

                If IO.File.Exists(filename) Then
                    Dim strbytes As String
                    Dim intLine As Integer
                    Dim arrFileLines As New ArrayList
                    Dim intResults As Integer
                    With _frm.grdLoadFile
                        ' Resets the grid before rows are appended, so a load replaces the
                        ' previous script.
                        .RowCount = 1

                        'begin reading
                        Do While sReader.Peek >= 0
                            strbytes = sReader.ReadLine

                            'load file row by row in to grid
                            If strbytes.Length <> 0 Then
                                intLine += 1
                                ' The first non-blank line is skipped as the header, which matches
                                ' the "Address,Data" header that SaveCSVFile writes.
                                Select Case intLine
                                    Case 1
                                        Continue Do
                                    Case Else

                                        Dim strData() As String

                                        strData = strbytes.Split(",")

                                        'check to see if it is a messagebox input
                                        strData(0) = strData(0).Trim
                                        ' MESSAGEBOX and // lines are kept as text with an empty
                                        ' data cell for WriteFile to interpret.
                                        If strData(0).ToUpper.StartsWith("MESSAGEBOX") Then
                                            intResults = .Rows.Add(strData(0), "")
                                        ElseIf strData(0).ToUpper.StartsWith("//") Then
                                            intResults = .Rows.Add(strData(0), "")
                                        Else
                                            strData(1) = strData(1).Trim

                                            ' Addresses are cut to 20 bits and padded to five hex
                                            ' digits: "1a03" becomes "01A03", and bits above
                                            ' &HFFFFF are dropped.
                                            strData(0) = Hex(CLng("&h" & strData(0)) And 1048575).PadLeft(5, "0")
                                            ' Data is cut to one byte: "1ff" becomes "FF"; a line
                                            ' with no comma makes strData(1) throw, and the
                                            ' message box ends the load at that line.
                                            strData(1) = Hex(CLng("&h" & strData(1)) And 255).PadLeft(2, "0")

                                            intResults = .Rows.Add(strData(0), strData(1))
                                        End If


                                End Select
                            End If
                        Loop

                        .AutoResizeColumns()
                    End With

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' The reader is closed here on both the normal and the exception path.
            If sReader IsNot Nothing Then sReader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Walks grdLoadFile with the same parsing as WriteFile, showing MESSAGEBOX text and reporting
    ''' unparsable cells, but issues no bus writes.
    ''' </summary>
    Public Sub CheckGridData()

        Try
            With _frm

                Dim datavalue(0) As Integer
                Dim longAddress As Long
                Dim slaveID As Integer
                Dim address As Integer
                Dim data As Integer

                For Each row As DataGridViewRow In .grdLoadFile.Rows
                    If row.IsNewRow Then Exit For

                    ' A MESSAGEBOX row shows its data cell, or, when that is empty, the column 0
                    ' text upper-cased with the keyword removed.
                    If row.Cells(0).Value.ToString.ToUpper.StartsWith("MESSAGEBOX") Then
                        'check for possible exception
                        If IsNothing(row.Cells(1).Value) = True OrElse row.Cells(1).Value.ToString.Length = 0 Then
                            MsgBox(row.Cells(0).Value.ToString.ToUpper.Replace("MESSAGEBOX", ""))
                        Else
                            MsgBox(row.Cells(1).Value.ToString)
                        End If

                        Continue For
                    ElseIf row.Cells(0).Value.ToString.ToUpper.StartsWith("//") Then
                        Continue For
                    End If

                    ' Prefixing "&h" makes CLng parse the cell as hex; non-hex text raises
                    ' InvalidCastException, caught below.
                    longAddress = CLng("&h" & row.Cells(0).Value.ToString)

                    datavalue(0) = CLng("&h" & row.Cells(1).Value.ToString)

                    ' Decodes the 20-bit address: &H21A05 gives slave 2, peripheral &H1A and
                    ' offset 5, the last held in the variable named data.
                    slaveID = (longAddress >> 16)
                    address = ((longAddress >> 8) And 255)
                    data = ((longAddress) And 255)

                Next
            End With

        Catch ex2 As InvalidCastException
            ' The first bad row ends the pass; later rows are not checked.
            MsgBox("Invalid Address/Data")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Replays grdLoadFile in order, pausing on each MESSAGEBOX row until it is dismissed and
    ''' writing one byte per data row.
    ''' </summary>
    Public Sub WriteFile()

        Try
            With _frm

                Dim datavalue(0) As Integer
                Dim longAddress As Long
                Dim slaveID As Integer
                Dim address As Integer
                Dim data As Integer

                For Each row As DataGridViewRow In .grdLoadFile.Rows
                    If row.IsNewRow Then Exit For

                    ' MsgBox is modal, so the script waits here before the next row is sent.
                    If row.Cells(0).Value.ToString.ToUpper.StartsWith("MESSAGEBOX") Then
                        'check for possible exception
                        If IsNothing(row.Cells(1).Value) = True OrElse row.Cells(1).Value.ToString.Length = 0 Then
                            MsgBox(row.Cells(0).Value.ToString.ToUpper.Replace("MESSAGEBOX", ""))
                        Else
                            MsgBox(row.Cells(1).Value.ToString)
                        End If

                        Continue For
                    ElseIf row.Cells(0).Value.ToString.ToUpper.StartsWith("//") Then
                        Continue For
                    End If

                    longAddress = CLng("&h" & row.Cells(0).Value.ToString)

                    datavalue(0) = CLng("&h" & row.Cells(1).Value.ToString)

                    ' Same 20-bit layout as LoadCSVFile produces: bits 16 and up are the slave,
                    ' bits 8 to 15 the peripheral, bits 0 to 7 the offset.
                    slaveID = (longAddress >> 16)
                    address = ((longAddress >> 8) And 255)
                    data = ((longAddress) And 255)

                    ' Only SPMI rows are written; under I2C the rows are parsed and then skipped.
                    Select Case _ProtocolType
                        Case ProtocolType.TF_SPMI

                            Dim strbytes As String = "0x" & Hex(datavalue(0))

                            ' Sends the single byte in datavalue(0) to the decoded offset; an
                            ' exception aborts all remaining rows.
                            WriteExtendedLong(slaveID, address, data, 1, datavalue)

                    End Select

                Next
            End With

        Catch ex2 As InvalidCastException
            MsgBox("Invalid Address/Data")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Pads edited hex cells to two digits when the editing text box loses focus.
    ''' </summary>
    Public Sub TextBoxLostFocus(ByVal sender As Object, _
                                ByVal blnTrim As Boolean)
        ' The editing text box sits in an editing panel whose parent is the DataGridView, hence
        ' two Parent steps.
        Dim grd As DataGridView = sender.parent.parent

        ' And binds tighter than Or, so this passes for grdData column 1, grdPBS column 0, or
        ' column 1, 2 or 3 of any grid.
        If grd.Name = "grdData" And grd.CurrentCell.ColumnIndex = 1 Or _
          (grd.Name = "grdPBS" And grd.CurrentCell.ColumnIndex = 0 Or grd.CurrentCell.ColumnIndex = 1 Or grd.CurrentCell.ColumnIndex = 2 Or grd.CurrentCell.ColumnIndex = 3) Then

            Dim str As String = CType(sender, TextBox).Text.Trim
            ' "5" is stored as "05", while longer text is left as typed.
            str = str.PadLeft(2, "0")

            grd.CurrentRow.Cells(grd.CurrentCell.ColumnIndex).Value = str
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Filters keys in the same cells as TextBoxLostFocus so only hex digits reach them.
    ''' </summary>
    Public Sub TextBoxKeyPress(ByVal sender As Object, _
                               ByVal e As KeyPressEventArgs)
        Dim grd As DataGridView = sender.parent.parent

        ' Upper-casing first lets lower-case a to f pass the hex test and keeps stored values in
        ' capitals.
        e.KeyChar = Char.ToUpper(e.KeyChar)

        If grd.Name = "grdData" And grd.CurrentCell.ColumnIndex = 1 Or _
          (grd.Name = "grdPBS" And grd.CurrentCell.ColumnIndex = 0 Or grd.CurrentCell.ColumnIndex = 1 Or grd.CurrentCell.ColumnIndex = 2 Or grd.CurrentCell.ColumnIndex = 3) Then
            ' Codes 26 and below, such as backspace (8), are let through so editing still works.
            If Asc(e.KeyChar) > 26 Then
                ' InStr returns the position or 0, so any of the sixteen hex characters is
                ' accepted and all other printable keys are discarded.
                If InStr("1234567890ABCDEF", e.KeyChar) Then
                    e.Handled = False
                Else
                    e.Handled = True

                End If
            Else
                e.Handled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes grdLoadFile to CSV: a header of column titles, then one line per row, overwriting any
    ''' existing file.
    ''' </summary>
    Public Sub SaveCSVFile()

        Dim filename As String = ""
        Try
            With _frm.SaveFileDialog1
                .FileName = filename
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    filename = .FileName
                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' A dialog failure ends the save before any file is opened.
            Exit Sub

        Finally

        End Try

        If Len(Trim(filename)) = 0 Then Exit Sub

        Dim strbuilder As Text.StringBuilder
        Dim strValue As String = ""
        Dim i As Integer

        strbuilder = New Text.StringBuilder
        Dim sw As IO.StreamWriter

        With _frm

            ' The last header has no trailing comma, giving "Address,Data" for the two file-tab
            ' columns.
            For x As Integer = 0 To .grdLoadFile.Columns.Count - 1
                If x = .grdLoadFile.Columns.Count - 1 Then
                    strbuilder.Append(.grdLoadFile.Columns(x).HeaderText)
                Else
                    strbuilder.Append(.grdLoadFile.Columns(x).HeaderText & ",")
                End If
            Next

        End With

        strbuilder.AppendLine()

        ' The grid's new-row entry has only empty cells and yields a blank line, which LoadCSVFile
        ' skips.
        For Each row As DataGridViewRow In _frm.grdLoadFile.Rows

            For c As Integer = 0 To _frm.grdLoadFile.Columns.Count - 1
                ' Line breaks and commas inside a value become spaces so each row stays one CSV
                ' line with the same column count.
                If IsDBNull(row.Cells(c).Value) Then
                    strValue = ""
                Else
                    strValue = row.Cells(c).Value
                    If Not IsNothing(strValue) Then
                        strValue = strValue.Replace(vbCr, " ")
                        strValue = strValue.Replace(vbLf, " ")
                        strValue = strValue.Replace(",", " ")
                    End If
                End If

                ' A cell whose value is Nothing is left out entirely, without its separating
                ' comma.
                If Not IsNothing(strValue) Then
                    Select Case c
                        Case _frm.grdLoadFile.Columns.Count - 1
                            strbuilder.Append(strValue)
                        Case Else
                            strbuilder.Append(strValue & ",")
                    End Select
                End If
            Next
            strbuilder.AppendLine()
            i += 1
        Next

        ' The whole text is built first and written in one step, so the file is only opened once
        ' every row is formatted.
        sw = New IO.StreamWriter(filename, False)
        sw.Write(strbuilder.ToString)

        sw.Close()

    End Sub

    ''' <summary>
    ''' Flattens the first intPBSSize rows of the grdPBS data source into 4 bytes each and returns
    ''' their SemiCRC as at least four hex digits.
    ''' </summary>
    Public Function FindPBSChecksum(ByVal grd As DataGridView, _
                               ByVal intPBSSize As Integer) As String

        Dim arrAll As ArrayList
        Dim intdatabytes As Integer = 3
        Dim i As Integer

        arrAll = frmGP.grdPBS.DataSource
        ' Sized for exactly intPBSSize rows of 4 bytes; with fewer rows the remaining entries stay
        ' 0 and still enter the checksum.
        Dim arrPBS(intPBSSize * (intdatabytes + 1) - 1) As Integer


        ' Rows are read from frmGP.grdPBS.DataSource; the grd argument is not consulted.
        For Each r As clsPBS_GP_TF1P5.PBSDATA In arrAll
            Dim tmp(intdatabytes) As Integer

            tmp(0) = Val("&h" & r.Byte0)
            tmp(1) = Val("&h" & r.Byte1)
            tmp(2) = Val("&h" & r.Byte2)
            tmp(3) = Val("&h" & r.Byte3)

            For j = 0 To intdatabytes

                ' Bytes are laid out row after row: with 4 bytes per row, Byte2 of row 1 lands at
                ' index 6.
                arrPBS(i * (intdatabytes + 1) + j) = tmp(j)
            Next

            i += 1

            ' Stops once intPBSSize rows are taken, so extra rows never reach the array.
            If i = intPBSSize Then Exit For

        Next

        Dim strValue As String = SemiCRC(arrPBS)

        ' Pads to four digits, so a checksum of &H11 returns "0011".
        Return strValue.PadLeft(4, "0")

    End Function

    ''' <summary>
    ''' Computes a 16-bit checksum by rotating the running value left one bit and XORing in each
    ''' element in order.
    ''' </summary>
    Public Function SemiCRC(ByRef Source() As Integer) As String
        Dim Checksum As Integer, SumHighBit As Integer
        Dim j As Long

        j = UBound(Source)
        Checksum = 0
        For X = 0 To j
            SumHighBit = 0
            ' Integer division by 32768 is nonzero exactly when bit 15 is set, which becomes the
            ' bit carried round.
            If Checksum \ 32768 Then SumHighBit = 1
            ' Addition binds tighter than Xor: &H8001 then &H12 gives (&H0002 + 1) Xor &H12 =
            ' &H0011.
            Checksum = (Checksum * 2 And 65535&) + SumHighBit Xor Source(X)
        Next
        SemiCRC = Hex(Checksum)
    End Function

    ''' <summary>
    ''' Repeatedly reads every grdReadMultiple row over the hardware I2C dongle while cmdTest reads
    ''' "Stop", updating the grid every half second.
    ''' </summary>
    Public Sub ReadLoop()

        Dim x As Long
        Dim d() As Byte

        Dim hwi2c As New SPMIDongle.clsHWI2C

        Dim intByteCount As Integer = 1

        ' Only I2C runs the loop; every other protocol returns at once.
        Select Case _ProtocolType
            Case ProtocolType.TF_I2C

            Case Else
                Exit Sub
        End Select

        Dim GridReadMultiple As DataGridView = frmGP.grdReadMultiple

        ' The loop ends when a handler elsewhere changes the button text, which DoEvents below
        ' gives a chance to happen.
        Do While _frm.cmdTest.Text = "Stop"
            With GridReadMultiple

                For j As Integer = 0 To .RowCount - 1 Step intByteCount

                    ' Row j reads register txtUpperAddress plus j on the slave in txtSlaveId,
                    ' matching the I2C labels from LoadMultipleGrid.
                    d = hwi2c.Read_Byte(_frm.txtSlaveId.Value, _frm.txtUpperAddress.Value + j)

                    If d(0) <> -1 Then
                        .Rows(j).Cells(1).Value = Hex(d(0)).PadLeft(2, "0")
                    Else
                        Exit For
                    End If

                    ' Losing the dongle resets the button to "Test" and leaves both loops at once.
                    If hwi2c.DongleFound = False Then
                        _frm.cmdTest.Text = "Test"
                        GoTo end_of_test
                    End If

                Next

                ' The pass count is shown as the form title, replacing the version text set in
                ' LoadUI.
                x += 1
                _frm.Text = x
                Application.DoEvents()

                System.Threading.Thread.Sleep(500)

            End With

        Loop

end_of_test:

    End Sub

    ''' <summary>
    ''' Writes one byte to an SPMI address packed as slave, peripheral and offset in one integer,
    ''' and does nothing under other protocols.
    ''' </summary>
    Public Sub WriteByteGrid(ByVal intType As SPMIDongle.clsGlobals.ProtocolType, _
                             ByVal intAddress As Integer, _
                             ByVal intDataValue As Integer)

        Dim intByteCount As Integer = 1
        Dim intData(0) As Integer
        Dim intSlaveId, intAddressUpper, intAddressLower As Integer

        intData(0) = intDataValue
        With _frm
            Select Case _ProtocolType

                Case ProtocolType.TF_SPMI

                    ' &H21A05 splits into slave 2, upper &H1A and lower 5, the layout used by the
                    ' CSV address column.
                    intSlaveId = (intAddress >> 16)
                    intAddressUpper = ((intAddress >> 8) And 255)
                    intAddressLower = ((intAddress) And 255)

                    WriteExtendedLong(intSlaveId, _
                        intAddressUpper, _
                        intAddressLower, _
                        intByteCount, _
                        intData)

                Case Else
                    Exit Sub

            End Select
        End With
    End Sub

    ''' <summary>
    ''' Probes txtSlaveId16 on the fixture I2C bus chosen in the user settings (TF_DIO_Select).
    ''' </summary>
    Public Sub CheckForAck(ByVal intType As SPMIDongle.clsGlobals.ProtocolType)
        ' Any reply other than all &HFF counts as an ack.
        If AckReceived(Convert.ToInt32(_frm.txtSlaveId16.Value)) Then
            MsgBox("Ack")
        Else
            MsgBox("No Ack")
        End If
    End Sub

    ''' <summary>
    ''' Scans the even slave addresses above txtSlaveId16 and shows the first that answers.
    ''' </summary>
    Public Sub FindNextAddress(ByVal intType As SPMIDongle.clsGlobals.ProtocolType)
        ' The next even address is taken with the low bit cleared: &H41 starts at &H42, and &HFE
        ' wraps to 0 because &H100 And &HFE is 0.
        For intSlaveId As Integer = (Convert.ToInt32(_frm.txtSlaveId16.Value) + 2) And &HFE To &HFE Step 2
            If AckReceived(intSlaveId) Then
                _frm.txtSlaveId16.Value = intSlaveId
                MsgBox("Found " & Hex(intSlaveId).PadLeft(2, "0"))
                Exit Sub
            End If
        Next
        MsgBox("Not found")
    End Sub

    ''' <summary>
    ''' Reads five bytes from register 0 of the slave; an absent slave reads all &amp;HFF.
    ''' </summary>
    Private Function AckReceived(ByVal intSlaveId As Integer) As Boolean
        ' Returns True at the first byte that is not &HFF; gintTFDIOSelect picks which fixture I2C
        ' bus is read.
        For Each intData As Integer In PmicViLib.ViLib.ViFpga.I2CExtCtrlReadArray(intSlaveId, 0, 5, gintTFDIOSelect)
            If intData <> &HFF Then Return True
        Next
        Return False
    End Function

End Class
