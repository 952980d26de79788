' Loads register scripts from CSV, XML, TXT or PDM files into one of two grids, lets the user edit
' them, and then plays the checked rows against the device through the global oI2C object, either
' as writes or as read-backs. The PDM option switches to a second grid with Command, Address, Data
' and Read columns and multi-byte Reg_Write_ExtL1 to ExtL8 commands. The other formats use a
' simpler grid of Address, Data and Read. Column layouts built at form load are addressed by fixed
' index in the write, read and save handlers, so they must stay in step. Values in the grids are
' hex text turned into numbers through the "&h" prefix, and delays, comment rows and breakpoints
' are handled inline while rows are walked.
Imports System.Exception
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Public Class frmLoadDataFile

    ''' <summary>
    ''' Chooses a file through the main form's shared open dialog, with a filter that matches the
    ''' selected format option, then hands it to clsLoadDataFile.GetData_LoadGrid to fill the grid
    ''' that matches that format. Cancelling the dialog returns before anything is loaded. Any
    ''' failure in either stage shows only "Error loading file".
    ''' </summary>
    Private Sub cmdLoadFile_Click(sender As System.Object, e As System.EventArgs) Handles cmdLoadFile.Click
        ' Starts empty, so the dialog opens with no file name preselected.
        Dim strFile As String = ""
        ' CSV is the default, and it is only replaced when one of the four format options is
        ' checked.
        Dim tFileType As clsLoadDataFile.FileType = clsLoadDataFile.FileType.CSV

        'this logic handles file types that are as simple as a table
        'does not show source of data or assumes actual value
        Me.Width = 560
        grdLoadDataPDM.Left = grdLoadFile.Left
        grdLoadDataPDM.Top = grdLoadFile.Top
        ' Sets the layout for the simple grid first, so a PDM layout left from an earlier load is
        ' undone unless the PDM branch below switches it back.
        grdLoadFile.Visible = True
        grdLoadDataPDM.Visible = False
        grpSplitSelect.Visible = False
        lblNotes.Visible = True

        Try
            ' The dialog belongs to frmMain, so its FileName and Filter are set again on every
            ' call rather than kept between calls.
            With frmMain.OpenFileDialog1
                .FileName = strFile
                If optFormatCSV.Checked Then
                    .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                    .Title = "Select CSV File"
                    tFileType = clsLoadDataFile.FileType.CSV
                ElseIf optFormatXML.Checked Then
                    .Filter = "XML Files (*.xml)|*.xml|All files|*.*"
                    .Title = "Select XML File"
                    tFileType = clsLoadDataFile.FileType.XML
                ElseIf optFormatTXT.Checked Then
                    .Filter = "TXT Files (*.txt)|*.txt|All files|*.*"
                    .Title = "Select TXT File"
                    tFileType = clsLoadDataFile.FileType.TXT
                ElseIf optFormatPDM.Checked Then
                    ' PDM files are picked with the CSV filter, but they are shown in the PDM
                    ' grid, placed over the simple grid, with the split-option group visible and
                    ' the notes label hidden.
                    Me.Width = 560
                    grdLoadDataPDM.Left = grdLoadFile.Left
                    grdLoadDataPDM.Top = grdLoadFile.Top

                    grdLoadFile.Visible = False
                    grdLoadDataPDM.Visible = True
                    grpSplitSelect.Visible = True
                    lblNotes.Visible = False

                    .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                    .Title = "Select CSV File"
                    tFileType = clsLoadDataFile.FileType.PDM
                End If
                ' The selected path is only taken on OK; any other result leaves this handler
                ' without touching either grid.
                If .ShowDialog = DialogResult.OK Then
                    strFile = .FileName
                Else
                    Return
                End If
            End With
        Catch exp As Exception
            ' An exception while the dialog is set up or shown ends the handler here, so the
            ' loading stage below is never reached.
            MsgBox("Error loading file")
            Return

        End Try

        ' The wait cursor is restored in Finally, so it comes back whether the load succeeds or
        ' throws.
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim lo As New clsLoadDataFile

            If optFormatPDM.Checked Then

                ' Builds a bit mask from the split check boxes, with chkSplit2 to chkSplit8
                ' setting bits 1 to 7 (values 2 to 128); bit 0 is never set. For example, checking
                ' chkSplit2 and chkSplit4 gives 2 Or 8 = 10.
                Dim tSplitOptions As Integer = 0
                If chkSplit2.Checked Then tSplitOptions = tSplitOptions Or 2
                If chkSplit3.Checked Then tSplitOptions = tSplitOptions Or 4
                If chkSplit4.Checked Then tSplitOptions = tSplitOptions Or 8
                If chkSplit5.Checked Then tSplitOptions = tSplitOptions Or 16
                If chkSplit6.Checked Then tSplitOptions = tSplitOptions Or 32
                If chkSplit7.Checked Then tSplitOptions = tSplitOptions Or 64
                If chkSplit8.Checked Then tSplitOptions = tSplitOptions Or 128

                ' The mask is only passed for PDM files.
                lo.GetData_LoadGrid(strFile, grdLoadDataPDM, tFileType, tSplitOptions)
            Else
                ' Non-PDM formats always pass 0 as the split mask.
                lo.GetData_LoadGrid(strFile, grdLoadFile, tFileType, 0)
            End If
            MsgBox("File loaded")

        Catch exp As Exception
            MsgBox("Error loading file")
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Builds the columns of both grids in code at a fixed index. The handlers below read cells by
    ''' these positions: grdLoadFile is Index 0, Select 1, Address 2, Data 3, Read 4. grdLoadDataPDM
    ''' is Index 0, Select 1, Command 2, Address 3, Data 4, Read 5. Reordering or inserting a column
    ''' here means changing every Cells(n) use as well.
    ''' </summary>
    Private Sub frmLoadDataFile_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Index As DataGridViewTextBoxColumn
        Dim att As DataGridViewTextBoxColumn
        Dim dg2 As DataGridViewTextBoxColumn
        Dim FailReason As DataGridViewTextBoxColumn
        Dim chkbox As DataGridViewCheckBoxColumn
        Dim pdmAddress As DataGridViewTextBoxColumn
        Dim pdmData As DataGridViewTextBoxColumn
        Dim pdmRead As DataGridViewTextBoxColumn
        Dim pdmCommand As DataGridViewTextBoxColumn
        Dim pdmIndex As DataGridViewTextBoxColumn
        Dim pdmChkbox As DataGridViewCheckBoxColumn


        With grdLoadFile
            ' With AutoGenerateColumns off, binding a data source does not add columns beside the
            ' hand-built ones.
            .AutoGenerateColumns = False
            'set rows alternating colors
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue
            'add some columns for data display
            'add Index Column, itemize the test cases
            Index = New DataGridViewTextBoxColumn()
            With Index
                .HeaderText = "Index"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 35
                .ReadOnly = True
                .DefaultCellStyle.ForeColor = Color.Maroon
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            .Columns.Insert(0, Index)

            'this column is a checkbox with a column name
            chkbox = New DataGridViewCheckBoxColumn()
            With chkbox
                .HeaderText = "Select"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 50
                .DefaultCellStyle.ForeColor = Color.Maroon
                .SortMode = DataGridViewColumnSortMode.NotSortable

            End With
            ' Column 1 is the check box that the write and read loops test, so only rows ticked
            ' here are sent to or read from the device.
            .Columns.Insert(1, chkbox)

            att = New DataGridViewTextBoxColumn()
            With att
                .HeaderText = "Address"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 50
                .DefaultCellStyle.ForeColor = Color.Maroon
                .SortMode = DataGridViewColumnSortMode.NotSortable

            End With
            .Columns.Insert(2, att)
            dg2 = New DataGridViewTextBoxColumn()
            With dg2
                .HeaderText = "Data"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 80

                .SortMode = DataGridViewColumnSortMode.NotSortable

            End With
            .Columns.Insert(3, dg2)

            FailReason = New DataGridViewTextBoxColumn()
            With FailReason
                .HeaderText = "Read"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 80
                .ReadOnly = True

                .SortMode = DataGridViewColumnSortMode.NotSortable

            End With
            ' Column 4 is read-only because the read loop fills it with the value read back from
            ' the device.
            .Columns.Insert(4, FailReason)
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            ' The notes label is shown or hidden by the global gblnSambaMode flag.
            lblNotes.Visible = gblnSambaMode
        End With

        With grdLoadDataPDM
            ' The PDM grid has one more column than the simple grid, so Address, Data and Read are
            ' shifted one place to the right.
            .AutoGenerateColumns = False
            'set rows alternating colors
            .RowsDefaultCellStyle.BackColor = Color.White
            .AlternatingRowsDefaultCellStyle.BackColor = Color.LightSkyBlue
            'add Index Column
            pdmIndex = New DataGridViewTextBoxColumn()
            With pdmIndex
                .HeaderText = "Index"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 35
                .ReadOnly = True
                .DefaultCellStyle.ForeColor = Color.Maroon
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            .Columns.Insert(0, pdmIndex)

            'this column is a checkbox with a column name
            pdmChkbox = New DataGridViewCheckBoxColumn()
            With pdmChkbox
                .HeaderText = "Select"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 50
                .DefaultCellStyle.ForeColor = Color.Maroon
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            .Columns.Insert(1, pdmChkbox)

            pdmCommand = New DataGridViewTextBoxColumn()
            With pdmCommand
                .HeaderText = "Command"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 150
                .DefaultCellStyle.ForeColor = Color.Maroon
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            ' Column 2 holds the command name that the write and read Select Case statements
            ' match, compared in upper case.
            .Columns.Insert(2, pdmCommand)

            pdmAddress = New DataGridViewTextBoxColumn()
            With pdmAddress
                .HeaderText = "Address"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 50
                .DefaultCellStyle.ForeColor = Color.Maroon
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            .Columns.Insert(3, pdmAddress)

            pdmData = New DataGridViewTextBoxColumn()
            With pdmData
                .HeaderText = "Data"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 80
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            .Columns.Insert(4, pdmData)

            pdmRead = New DataGridViewTextBoxColumn()
            With pdmRead
                .HeaderText = "Read"
                .HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleCenter
                .Width = 80
                .ReadOnly = True
                .SortMode = DataGridViewColumnSortMode.NotSortable
            End With
            ' Column 5 is where the PDM read loop writes the hex string it reads back.
            .Columns.Insert(5, pdmRead)
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            lblNotes.Visible = gblnSambaMode
        End With

    End Sub

    ''' <summary>
    ''' Walks the active grid from top to bottom and sends each checked row to the device through
    ''' oI2C.WriteI2C. It also runs delay rows and stops at a BreakPoint row if the user answers No.
    ''' A hex address or data cell that cannot be converted raises InvalidCastException, which ends
    ''' the whole run with "Invalid Address/Data"; rows already sent stay written.
    ''' </summary>
    Private Sub cmdWriteCSV_Click(sender As System.Object, e As System.EventArgs) Handles cmdWriteCSV.Click
        ' PowerDelivery format is:
        '       ; optional comment
        '       c, address, data, readback       ; c = delay flag
        Try

            With Me
                ' The single element is a scratch slot for the converted data value of one-byte
                ' writes.
                Dim tPeriod(0) As Integer

                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                If optFormatPDM.Checked Then
                    'process PDM file
                    'initialize progress bar properties
                    .ProgressBar1.Maximum = .grdLoadDataPDM.RowCount()
                    ' The progress bar follows the row index, and it is reset to 0 after the loop
                    ' ends, whether the loop finished or was stopped early.
                    For Each row As System.Windows.Forms.DataGridViewRow In .grdLoadDataPDM.Rows
                        ' The progress bar follows the row's position in the grid. Maximum is the
                        ' grid's row count, which includes the new-row placeholder.
                        .ProgressBar1.Value = row.Index
                        ' Rows whose Command starts with ";" or "#" are skipped at once, without
                        ' the 75 ms pause at the end of the loop.
                        If Not IsNothing(row.Cells(2).Value) Then
                            If row.Cells(2).Value.ToString.ToUpper.StartsWith(";") Or row.Cells(2).Value.ToString.ToUpper.StartsWith("#") Then
                                Continue For
                            End If
                        End If
                        ' An unticked box is skipped here, and so is a box never touched, whose
                        ' value is Nothing.
                        If row.Cells(1).Value = True Then


                            ' Command names are compared in upper case, so "reg_write_extl8" and
                            ' "REG_WRITE_EXTL8" both match; an unknown command falls through to
                            ' Case Else and does nothing.
                            Select Case row.Cells(2).Value.ToString.ToUpper
                                Case "Delay_uS".ToUpper 'do a delay here
                                    ' Takes the value from the Data column and sleeps for a tenth
                                    ' of it in milliseconds, so 500 pauses about 50 ms. DoEvents
                                    ' around the sleep keeps the form painting.
                                    Dim lval As Integer = CLng(row.Cells(4).Value.ToString)
                                    Application.DoEvents()
                                    Thread.Sleep(Val(lval / 10))
                                    Application.DoEvents()

                                Case "Reg_Write_ExtL8".ToUpper

                                    ' Prefixing "&h" makes the string-to-Long conversion read the
                                    ' Address cell as hex, so "1A" becomes 26.
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' Pads the Data text to 16 hex digits, one pair per byte, with
                                    ' leading zeros, so a short value fills the high bytes with 0.
                                    Dim sVal As String = row.Cells(4).Value.ToString.PadLeft(16, "0")
                                    Dim b15 As String = sVal.Substring(14, 2)
                                    Dim b14 As String = sVal.Substring(12, 2)
                                    Dim b13 As String = sVal.Substring(10, 2)
                                    Dim b12 As String = sVal.Substring(8, 2)
                                    Dim b11 As String = sVal.Substring(6, 2)
                                    Dim b10 As String = sVal.Substring(4, 2)
                                    Dim b9 As String = sVal.Substring(2, 2)
                                    Dim b8 As String = sVal.Substring(0, 2)
                                    Dim lval(7) As Integer
                                    ' Bytes are stored least significant first: "1122334455667788"
                                    ' gives lval(0)=&h88 up to lval(7)=&h11, and this whole array
                                    ' goes out in one WriteI2C call.
                                    lval(0) = "&h" & b15
                                    lval(1) = "&h" & b14
                                    lval(2) = "&h" & b13
                                    lval(3) = "&h" & b12
                                    lval(4) = "&h" & b11
                                    lval(5) = "&h" & b10
                                    lval(6) = "&h" & b9
                                    lval(7) = "&h" & b8
                                    oI2C.WriteI2C(iAddress, lval)

                                Case "Reg_Write_ExtL7".ToUpper

                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' Same as the eight-byte case with 14 hex digits and seven
                                    ' bytes, again with the last pair in lval(0).
                                    Dim sVal As String = row.Cells(4).Value.ToString.PadLeft(14, "0")
                                    Dim b14 As String = sVal.Substring(12, 2)
                                    Dim b13 As String = sVal.Substring(10, 2)
                                    Dim b12 As String = sVal.Substring(8, 2)
                                    Dim b11 As String = sVal.Substring(6, 2)
                                    Dim b10 As String = sVal.Substring(4, 2)
                                    Dim b9 As String = sVal.Substring(2, 2)
                                    Dim b8 As String = sVal.Substring(0, 2)
                                    Dim lval(6) As Integer
                                    lval(0) = "&h" & b14
                                    lval(1) = "&h" & b13
                                    lval(2) = "&h" & b12
                                    lval(3) = "&h" & b11
                                    lval(4) = "&h" & b10
                                    lval(5) = "&h" & b9
                                    lval(6) = "&h" & b8
                                    oI2C.WriteI2C(iAddress, lval)
                                Case "Reg_Write_ExtL6".ToUpper

                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' Six-byte form, with 12 hex digits and the least significant
                                    ' pair first.
                                    Dim sVal As String = row.Cells(4).Value.ToString.PadLeft(12, "0")
                                    Dim b13 As String = sVal.Substring(10, 2)
                                    Dim b12 As String = sVal.Substring(8, 2)
                                    Dim b11 As String = sVal.Substring(6, 2)
                                    Dim b10 As String = sVal.Substring(4, 2)
                                    Dim b9 As String = sVal.Substring(2, 2)
                                    Dim b8 As String = sVal.Substring(0, 2)
                                    Dim lval(5) As Integer
                                    lval(0) = "&h" & b13
                                    lval(1) = "&h" & b12
                                    lval(2) = "&h" & b11
                                    lval(3) = "&h" & b10
                                    lval(4) = "&h" & b9
                                    lval(5) = "&h" & b8
                                    oI2C.WriteI2C(iAddress, lval)

                                Case "Reg_Write_ExtL5".ToUpper

                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' Five-byte form, with 10 hex digits; the b13 to b9 names only
                                    ' mark position here.
                                    Dim sVal As String = row.Cells(4).Value.ToString.PadLeft(10, "0")
                                    Dim b13 As String = sVal.Substring(8, 2)
                                    Dim b12 As String = sVal.Substring(6, 2)
                                    Dim b11 As String = sVal.Substring(4, 2)
                                    Dim b10 As String = sVal.Substring(2, 2)
                                    Dim b9 As String = sVal.Substring(0, 2)
                                    Dim lval(4) As Integer
                                    lval(0) = "&h" & b13
                                    lval(1) = "&h" & b12
                                    lval(2) = "&h" & b11
                                    lval(3) = "&h" & b10
                                    lval(4) = "&h" & b9
                                    oI2C.WriteI2C(iAddress, lval)

                                Case "Reg_Write_ExtL4".ToUpper

                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' Four-byte form, with 8 hex digits, so "ABCD" pads to
                                    ' "0000ABCD" and gives {&hCD, &hAB, 0, 0}.
                                    Dim sVal As String = row.Cells(4).Value.ToString.PadLeft(8, "0")
                                    Dim b12 As String = sVal.Substring(6, 2)
                                    Dim b11 As String = sVal.Substring(4, 2)
                                    Dim b10 As String = sVal.Substring(2, 2)
                                    Dim b9 As String = sVal.Substring(0, 2)
                                    Dim lval(3) As Integer
                                    lval(0) = "&h" & b12
                                    lval(1) = "&h" & b11
                                    lval(2) = "&h" & b10
                                    lval(3) = "&h" & b9
                                    oI2C.WriteI2C(iAddress, lval)

                                Case "Reg_Write_ExtL3".ToUpper

                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' Three-byte form, with 6 hex digits.
                                    Dim sVal As String = row.Cells(4).Value.ToString.PadLeft(6, "0")
                                    Dim b11 As String = sVal.Substring(4, 2)
                                    Dim b10 As String = sVal.Substring(2, 2)
                                    Dim b9 As String = sVal.Substring(0, 2)
                                    Dim lval(2) As Integer
                                    lval(0) = "&h" & b11
                                    lval(1) = "&h" & b10
                                    lval(2) = "&h" & b9
                                    oI2C.WriteI2C(iAddress, lval)

                                Case "Reg_Write_ExtL2".ToUpper

                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' Two-byte form: "ABC" pads to "0ABC" and gives lval(0)=&hBC,
                                    ' lval(1)=&h0A.
                                    Dim sVal As String = row.Cells(4).Value.ToString.PadLeft(4, "0")
                                    Dim b10 As String = sVal.Substring(2, 2)
                                    Dim b9 As String = sVal.Substring(0, 2)
                                    Dim lval(1) As Integer
                                    lval(0) = "&h" & b10
                                    lval(1) = "&h" & b9
                                    oI2C.WriteI2C(iAddress, lval)

                                Case "Reg_Write_ExtL1".ToUpper

                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    ' The one-byte form does not pad; the hex data goes into a
                                    ' BadgerRegister together with the address, and is written
                                    ' through the register overload of WriteI2C.
                                    tPeriod(0) = CLng("&h" & row.Cells(4).Value.ToString)
                                    Dim breg As New BadgerRegister
                                    breg.FullAddress = iAddress
                                    breg.RegisterValue = tPeriod(0)
                                    oI2C.WriteI2C(breg)

                                ' Answering No leaves the loop, but the completion message below
                                ' is still shown; Yes goes on with the next row.
                                Case "BreakPoint".ToUpper
                                    If (MsgBox("Continue?", MsgBoxStyle.YesNo) = MsgBoxResult.No) Then
                                        Exit For
                                    End If

                                Case Else

                            End Select
                        End If
                        ' Every row that gets here is followed by a 75 ms pause, whether or not it
                        ' was ticked.
                        System.Threading.Thread.Sleep(75)
                    Next
                Else
                    'process CSV file
                    'initialize progress bar properties
                    .ProgressBar1.Maximum = .grdLoadFile.RowCount()

                    ' The simple-format write uses column 2 as the hex address and column 3 as the
                    ' hex data, one byte per row, with no pause between rows.
                    For Each row As System.Windows.Forms.DataGridViewRow In .grdLoadFile.Rows
                        .ProgressBar1.Value = row.Index
                        If Not IsNothing(row.Cells(2).Value) Then
                            ' The new-row placeholder is the last row, so reaching it ends the
                            ' loop; it is only tested when its Address cell has a value.
                            If row.IsNewRow Then
                                Exit For
                            Else
                                ' Rows whose Address text starts with "//" are treated as comments
                                ' and skipped.
                                If row.Cells(2).Value.ToString.ToUpper.StartsWith("//") Then
                                    Continue For
                                End If
                            End If
                            ' A row with an empty Address cell never reaches this check, so it is
                            ' skipped whatever its tick box holds.
                            If row.Cells(1).Value = True Then
                                ' Delay_S must be tested before Delay, because "DELAY_S" also
                                ' starts with "DELAY". The Data value is in seconds here, so 2
                                ' sleeps 2000 ms.
                                If row.Cells(2).Value.ToString.ToUpper.StartsWith("Delay_S".ToUpper) Then
                                    Dim lval As Integer = CLng(row.Cells(3).Value.ToString)
                                    Thread.Sleep(lval * 1000)
                                    Application.DoEvents()
                                ElseIf row.Cells(2).Value.ToString.ToUpper.StartsWith("Delay".ToUpper) Then
                                    ' Any other command starting with Delay takes the Data value
                                    ' as milliseconds.
                                    Dim lval As Integer = CLng(row.Cells(3).Value.ToString)
                                    System.Threading.Thread.Sleep(lval)
                                    Application.DoEvents()
                                Else
                                    ' Anything that is not a delay is treated as a register
                                    ' address; text that is not hex throws InvalidCastException,
                                    ' which is caught at the end of the handler.
                                    Dim iAddress As Long = "&h" & row.Cells(2).Value.ToString
                                    tPeriod(0) = CLng("&h" & row.Cells(3).Value.ToString)
                                    Dim breg As New BadgerRegister
                                    breg.FullAddress = iAddress
                                    breg.RegisterValue = tPeriod(0)
                                    oI2C.WriteI2C(breg)
                                End If
                            End If
                        End If
                    Next
                End If
                ' Clears the bar and restores the cursor only when the run reaches its end; each
                ' catch below restores the cursor on its own.
                .ProgressBar1.Value = 0
                System.Windows.Forms.Cursor.Current = Cursors.Default
                MsgBox("Write operation complete")
            End With
        Catch exp As InvalidCastException
            ' Conversion errors from bad hex text in any row end up here.
            MsgBox("Invalid Address/Data")
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Catch exp As Exception
            MsgBox(exp.Message)
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Mirrors the write handler, but reads each checked register back and puts the result in the
    ''' grid's Read column as upper-case hex text. Delays and breakpoints act as they do in the
    ''' write run, so one script can be replayed in either direction. Cells are changed in place,
    ''' and DoEvents after each read lets the grid show the new values during the run.
    ''' </summary>
    Private Sub cmdReadFromPart_Click(sender As System.Object, e As System.EventArgs) Handles cmdReadFromPart.Click
        Try
            With Me
                System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
                If optFormatPDM.Checked Then
                    .ProgressBar1.Maximum = .grdLoadDataPDM.RowCount()
                    For Each row As System.Windows.Forms.DataGridViewRow In .grdLoadDataPDM.Rows
                        ' As in the write run, comment rows starting with ";" or "#" are skipped,
                        ' and every other row gets a 75 ms pause only in the simple format; this
                        ' PDM loop has none.
                        .ProgressBar1.Value = row.Index
                        If Not IsNothing(row.Cells(2).Value) Then
                            If row.Cells(2).Value.ToString.ToUpper.StartsWith(";") Or row.Cells(2).Value.ToString.ToUpper.StartsWith("#") Then
                                Continue For
                            End If
                        End If

                        ' A checked row with an empty Command cell would reach the ToString call
                        ' below, so only rows with a command are expected to be ticked.
                        If row.Cells(1).Value = True Then

                            Select Case row.Cells(2).Value.ToString.ToUpper
                                Case "Delay_uS".ToUpper 'do a delay here
                                    Dim lval As Integer = CLng(row.Cells(4).Value.ToString)
                                    Application.DoEvents()
                                    Thread.Sleep(Val(lval / 10))
                                    Application.DoEvents()

                                ' Every Reg_Write_ExtLn command is matched here as a read of n
                                ' bytes at the row's address; the BadgerRegister only records the
                                ' address and is not passed to ReadI2C.
                                Case "Reg_Write_ExtL8".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    ' Asks for eight bytes at the address and gets back a byte
                                    ' array indexed from 0.
                                    data = oI2C.ReadI2C(iAddress, 8)
                                    Dim sVal As String = ""
                                    ' Builds the text from the highest index down, so it matches
                                    ' the write layout: bytes {&h88,&h77,...,&h11} become
                                    ' "1122334455667788". Each byte is padded to two digits, so 5
                                    ' shows as "05".
                                    For k As Integer = 7 To 0 Step -1
                                        sVal = sVal + Hex(data(k)).ToString.PadLeft(2, "0")
                                    Next
                                    ' The result goes to column 5 (Read), leaving the Data column
                                    ' as loaded.
                                    row.Cells(5).Value = sVal
                                    Application.DoEvents()

                                Case "Reg_Write_ExtL7".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    data = oI2C.ReadI2C(iAddress, 7)
                                    Dim sVal As String = ""
                                    For k As Integer = 6 To 0 Step -1
                                        sVal = sVal + Hex(data(k)).ToString.PadLeft(2, "0")
                                    Next
                                    row.Cells(5).Value = sVal
                                    Application.DoEvents()

                                Case "Reg_Write_ExtL6".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    data = oI2C.ReadI2C(iAddress, 6)
                                    Dim sVal As String = ""
                                    For k As Integer = 5 To 0 Step -1
                                        sVal = sVal + Hex(data(k)).ToString.PadLeft(2, "0")
                                    Next
                                    row.Cells(5).Value = sVal
                                    Application.DoEvents()

                                Case "Reg_Write_ExtL5".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    data = oI2C.ReadI2C(iAddress, 5)
                                    Dim sVal As String = ""
                                    For k As Integer = 4 To 0 Step -1
                                        sVal = sVal + Hex(data(k)).ToString.PadLeft(2, "0")
                                    Next
                                    row.Cells(5).Value = sVal
                                    Application.DoEvents()

                                Case "Reg_Write_ExtL4".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    data = oI2C.ReadI2C(iAddress, 4)
                                    Dim sVal As String = ""
                                    For k As Integer = 3 To 0 Step -1
                                        sVal = sVal + Hex(data(k)).ToString.PadLeft(2, "0")
                                    Next
                                    row.Cells(5).Value = sVal
                                    Application.DoEvents()

                                Case "Reg_Write_ExtL3".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    ' Four bytes are requested, but only data(0) to data(2) are
                                    ' turned into the six-digit string.
                                    data = oI2C.ReadI2C(iAddress, 4)
                                    Dim sVal As String = ""
                                    For k As Integer = 2 To 0 Step -1
                                        sVal = sVal + Hex(data(k)).ToString.PadLeft(2, "0")
                                    Next
                                    row.Cells(5).Value = sVal
                                    Application.DoEvents()

                                Case "Reg_Write_ExtL2".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    ' Four bytes are requested, but only data(0) and data(1) make
                                    ' up the four-digit result.
                                    data = oI2C.ReadI2C(iAddress, 4)
                                    Dim sVal As String = ""
                                    For k As Integer = 1 To 0 Step -1
                                        sVal = sVal + Hex(data(k)).ToString.PadLeft(2, "0")
                                    Next
                                    row.Cells(5).Value = sVal
                                    Application.DoEvents()

                                ' The single-byte read goes through the register overload of
                                ' ReadI2C, and only data(0) is shown.
                                Case "Reg_Write_ExtL1".ToUpper
                                    Dim iAddress As Long = "&h" & row.Cells(3).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    data = oI2C.ReadI2C(b)
                                    row.Cells(5).Value = Hex(data(0)).ToString.PadLeft(2, "0")
                                    Application.DoEvents()
                                Case "BreakPoint".ToUpper
                                    If (MsgBox("Continue?", MsgBoxStyle.YesNo) = MsgBoxResult.No) Then
                                        Exit For
                                    End If
                                Case Else
                            End Select
                        End If
                    Next
                    ' Widens the columns after the run so the longer read-back strings fit.
                    .grdLoadDataPDM.AutoResizeColumns()

                Else
                    ' The simple-format read uses column 2 as the address and writes the byte read
                    ' into column 4 (Read).
                    .ProgressBar1.Maximum = .grdLoadFile.RowCount()
                    For Each row As System.Windows.Forms.DataGridViewRow In .grdLoadFile.Rows

                        .ProgressBar1.Value = row.Index

                        ' Rows with an empty Address cell, the new-row placeholder included, skip
                        ' all processing but still get the 75 ms pause.
                        If Not IsNothing(row.Cells(2).Value) Then
                            If row.Cells(2).Value.ToString.ToUpper.StartsWith("//") Then
                                Continue For
                            End If
                            If row.Cells(1).Value = True Then
                                ' Any command starting with Delay sleeps its value as milliseconds
                                ' here, except Delay_S, which sleeps it as seconds.
                                If row.Cells(2).Value.ToString.ToUpper.StartsWith("Delay".ToUpper) Then
                                    Dim lval As Integer = CLng(row.Cells(3).Value.ToString)
                                    Application.DoEvents()
                                    Thread.Sleep(If(row.Cells(2).Value.ToString.ToUpper.StartsWith("Delay_S".ToUpper), lval * 1000, lval))
                                    Application.DoEvents()
                                Else
                                    ' The address is turned from hex text as in the write run; bad
                                    ' text raises InvalidCastException, which ends the read with
                                    ' "Invalid Address/Data".
                                    Dim iAddress As Long = "&h" & row.Cells(2).Value.ToString
                                    Dim b As BadgerRegister = New BadgerRegister
                                    b.FullAddress = iAddress
                                    Dim data() As Byte
                                    data = oI2C.ReadI2C(b)
                                    ' Only the first byte returned is shown, as two upper-case hex
                                    ' digits.
                                    row.Cells(4).Value = Hex(data(0)).ToString.PadLeft(2, "0")
                                    Application.DoEvents()
                                End If
                            End If
                        End If
                        ' The pause is skipped only for "//" comment rows, because Continue For
                        ' jumps past it.
                        Thread.Sleep(75)
                    Next

                End If
                .ProgressBar1.Value = 0
                System.Windows.Forms.Cursor.Current = Cursors.Default
                MsgBox("Read done")

            End With
        Catch exp As InvalidCastException
            MsgBox("Invalid Address/Data")
            System.Windows.Forms.Cursor.Current = Cursors.Default
        Catch exp As Exception
            MsgBox(exp.Message)
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Inserts one blank row at the current row's index, so the new row appears above the selected
    ''' one. Nothing happens when no row is current.
    ''' </summary>
    Private Sub cmdInsertRow_Click(sender As System.Object, e As System.EventArgs) Handles cmdInsertRow.Click
        If optFormatPDM.Checked Then
            If grdLoadDataPDM.CurrentRow IsNot Nothing Then grdLoadDataPDM.Rows.Insert(grdLoadDataPDM.CurrentRow.Index, 1)
        Else
            If grdLoadFile.CurrentRow IsNot Nothing Then grdLoadFile.Rows.Insert(grdLoadFile.CurrentRow.Index, 1)
        End If
    End Sub

    ''' <summary>
    ''' The uncommitted new-row placeholder cannot be removed from a DataGridView, so it is excluded
    ''' along with the case where no row is current.
    ''' </summary>
    Private Sub cmdDeleteRow_Click(sender As System.Object, e As System.EventArgs) Handles cmdDeleteRow.Click
        If optFormatPDM.Checked Then
            If grdLoadDataPDM.CurrentRow IsNot Nothing AndAlso Not grdLoadDataPDM.CurrentRow.IsNewRow Then grdLoadDataPDM.Rows.Remove(grdLoadDataPDM.CurrentRow)
        Else
            If grdLoadFile.CurrentRow IsNot Nothing AndAlso Not grdLoadFile.CurrentRow.IsNewRow Then grdLoadFile.Rows.Remove(grdLoadFile.CurrentRow)
        End If

    End Sub

    ''' <summary>
    ''' Asks for a target path and writes the simple grid's Address and Data columns to it as
    ''' comma-separated text, with a header line. The rows always come from grdLoadFile, whichever
    ''' format option is checked. Cancelling the dialog returns without writing.
    ''' </summary>
    Private Sub cmdSaveFile_Click(sender As System.Object, e As System.EventArgs) Handles cmdSaveFile.Click

        'This sub writes the Data Grid View to a user selected file

        Dim iIndex As Integer
        Dim sFileContents As String = ""

        Try
            ' sFileContents holds the chosen path from here on, not file text.
            With SaveFileDialog1
                .FileName = sFileContents
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog <> DialogResult.OK Then
                    Return
                Else
                    sFileContents = .FileName

                End If
            End With
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Return
        Finally

        End Try

        Dim builder As New StringBuilder
        Dim sVal As String = ""

        ' Writes the header from the column titles of columns 2 and 3, with a comma only after the
        ' first, giving "Address,Data".
        For ir As Integer = 2 To 3
            If ir = 3 Then

                builder.Append(Me.grdLoadFile.Columns(ir).HeaderText)

            Else
                builder.Append(Me.grdLoadFile.Columns(ir).HeaderText + ",")
            End If
        Next

        'append a new line character
        builder.AppendLine()

        ' Every row is written, the new-row placeholder included, which adds a final line whose
        ' cells have no value.
        For Each row As System.Windows.Forms.DataGridViewRow In grdLoadFile.Rows
            For ir As Integer = 2 To 3
                ' A cell with no value at all converts to Nothing through CStr, so it is neither
                ' cleaned nor appended below, and its trailing comma is also left out.
                If IsDBNull(row.Cells(ir).Value) Then
                    sVal = ""
                Else
                    sVal = CStr(row.Cells(ir).Value)
                    If Not IsNothing(sVal) Then
                        ' Carriage returns, line feeds and commas become spaces, so each cell
                        ' stays a single field on a single line; "1,2" is saved as "1 2".
                        sVal = sVal.Replace(Chr(13), " ")
                        sVal = sVal.Replace(Chr(10), " ")
                        sVal = sVal.Replace(",", " ")
                    End If
                End If

                ' Column 3 ends the line, so only column 2 is followed by a comma.
                If Not IsNothing(sVal) Then
                    Select Case ir
                        Case 3
                            builder.Append(sVal)
                        Case Else
                            builder.Append(sVal + ",")

                    End Select
                End If
            Next
            builder.AppendLine()
            iIndex += 1
        Next

        ' False overwrites an existing file instead of appending to it.
        ' The writer is closed inside the Try, so an error while flushing on close is caught too.
        Try
            Using oSWriter As New StreamWriter(sFileContents, False)
                oSWriter.Write(builder.ToString)
            End Using
        Catch exp As Exception
            MessageBox.Show(exp.Message)
            Return
        End Try

        ' Reached only when the write and the close both succeed; a failure has already shown its
        ' message and returned.
        MsgBox("File saved")

    End Sub

    ''' <summary>
    ''' Shared by all four format options, so it runs for both the option being cleared and the one
    ''' being set. It first resets to the narrow simple-grid layout, and then, only when PDM ends up
    ''' checked, widens the form and shows the PDM grid and split options over the same spot.
    ''' </summary>
    Private Sub optFormatCSV_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optFormatPDM.CheckedChanged, optFormatCSV.CheckedChanged, optFormatTXT.CheckedChanged, optFormatXML.CheckedChanged
        grdLoadFile.Visible = True
        grdLoadDataPDM.Visible = False
        Me.Width = 450
        grpSplitSelect.Visible = False
        If optFormatPDM.Checked Then
            Me.Width = 560
            grdLoadDataPDM.Left = grdLoadFile.Left
            grdLoadDataPDM.Top = grdLoadFile.Top

            grdLoadFile.Visible = False
            grdLoadDataPDM.Visible = True
            grpSplitSelect.Visible = True


        End If
    End Sub

End Class
