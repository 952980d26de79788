' Windows Forms front end for register, grid, file and PBS work: at load it picks a controller
' class from the application title and keeps it in an untyped field, and nearly every button then
' hands the controller's current type selection to one of its methods. PBS buttons build a fresh
' PBS helper per click, chosen by the same title rules, so PBS traffic uses the same protocol
' family as the controller. In grdData, column 1 holds a hex byte and checkbox columns 2 to 9 hold
' its bits; two handlers keep them in step, and blnUpdatingBits stops each direction from feeding
' back into the other. Load must run first, because the other handlers dereference GPController.
Partial Public Class frmGP

    ''' <summary>
    ''' Declared without a type, so it is Object and every call on it is late-bound; whichever
    ''' controller class Load assigns must expose each member called in this form.
    ''' </summary>
    Dim GPController
    ''' <summary>
    ''' Set only while the column 1 branch writes the eight bit cells, so the checkbox branch
    ''' ignores those writes instead of rebuilding column 1 from a half-updated row.
    ''' </summary>
    Dim blnUpdatingBits As Boolean  'suppress botton check event when fill in the slave id/periphral ID value object


    Private Sub frmGP_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Passing e through lets the controller inspect the close request and, through e.Cancel,
        ' keep the form open.
        GPController.UnloadUI(e)

    End Sub

    Private Sub frmGP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Open controller module depending on whether this is standalone application or if it is being accessed from a library by another UI
        Select Case My.Application.Info.Title.ToString.ToUpper
            Case "SMB1380" & "GUI".ToUpper
                GPController = New clsGPController(Me)
                ' Integer 1 and 0 convert implicitly to True and False. GroupBox2 is enabled only
                ' for the default clsGPController, and Case Else gives the same result as the
                ' first case.
                GroupBox2.Enabled = 1
            Case "PmicViGUI".ToUpper, "FSI.exe".ToUpper
                GPController = New clsGPController_TF3P0(Me, clsGPController_TF3P0.ProtocolType.TF_I2C_16)
                GroupBox2.Enabled = 0
            Case "PMIC_VI_Lab_Bench_Scripter".ToUpper, "PmicViLib".ToUpper
                GPController = New clsGPController_TF1P5(Me, clsGPController_TF1P5.ProtocolType.TF_I2C)
                GroupBox2.Enabled = 0
            Case Else
                GPController = New clsGPController(Me)
                GroupBox2.Enabled = 1
        End Select

        ' The controller's UI is loaded before the module is initialised; the Init button later
        ' repeats only InitModule.
        GPController.LoadUI()
        GPController.InitModule()

    End Sub

    Private Sub cmdRead_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRead.Click
        ' GetTypeSelected is read at click time, so each operation uses whatever type is selected
        ' at that moment.
        GPController.Read(GPController.GetTypeSelected)
    End Sub

    Private Sub cmdUpdateGridRows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateGridRows.Click

        GPController.LoadMultipleGrid()

    End Sub
    Private Sub cmdReadGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadGrid.Click
        GPController.ReadGrid(GPController.GetTypeSelected)
    End Sub
    Private Sub cmdInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInit.Click
        GPController.InitModule()
    End Sub

    Private Sub cmdWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrite.Click
        GPController.Write(GPController.GetTypeSelected)
    End Sub
    Private Sub cmdSendSPMIBusPark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendSPMIBusPark.Click
        GPController.SendBusPark(GPController.GetTypeSelected)
    End Sub
    Private Sub cmdEnableSecAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnableSecAccess.Click
        GPController.WriteSEC_ENABLE(GPController.GetTypeSelected)
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GPController.OTPSetupWritesIndirect()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GPController.OTPSetupWriteAddressIndirect()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GPController.OTPWriteDataIndirect()
    End Sub
    Private Sub cmdSetupOTPRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GPController.OTPSetupReadsIndirect()
    End Sub

    Private Sub cmdReadOTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GPController.OTPReadIndirect()
    End Sub

    Private Sub cmdSetupOTPReadAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GPController.OTPSetupReadAddressIndirect()
    End Sub

    Private Sub cmdLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadFile.Click

        GPController.LoadCSVFile()

    End Sub

    Private Sub cmdWriteCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteCSV.Click

        GPController.WriteFile()

    End Sub

    Private Sub lblUpperAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUpperAddress.Click

    End Sub

    Private Sub cmdCheckForAck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckForAck.Click
        GPController.CheckForAck(GPController.GetTypeSelected)
    End Sub

    Private Sub cmdFindNextSlaveAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFindNextSlaveAddress.Click
        GPController.FindNextAddress(GPController.GetTypeSelected)
    End Sub

    Private Sub cmdLoadPBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoadPBS.Click

        Dim retArrayList As ArrayList
        Dim PBSSize As Integer
        Dim pbs

        ' The size comes from two radio buttons. If neither is checked, the user is prompted and
        ' no PBS object is created.
        If optSize0.Checked Then
            PBSSize = 128
        ElseIf optSize1.Checked Then
            PBSSize = 256
        Else
            MsgBox("Select PBS Size")
            Exit Sub
        End If

        ' The PBS class follows the same title mapping as the controller in Load, and takes the
        ' slave id from txtSlaveId.
        Select Case My.Application.Info.Title.ToString.ToUpper
            Case "SMB1380" & "GUI".ToUpper
                pbs = New clsPBS_GP(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case "PmicViGUI".ToUpper, "FSI.exe".ToUpper
                pbs = New clsPBS_GP_TF3P0(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case "PMIC_VI_Lab_Bench_Scripter".ToUpper, "PmicViLib".ToUpper
                pbs = New clsPBS_GP_TF1P5(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case Else
                pbs = New clsPBS_GP(Convert.ToInt32(txtSlaveId.Value), PBSSize)
        End Select

        ' The ArrayList returned by the helper is bound straight to grdPBS, replacing whatever
        ' rows the grid showed before.
        retArrayList = pbs.LoadPBSFile()
        grdPBS.DataSource = retArrayList
        grdPBS.AutoResizeColumns()

    End Sub

    Private Sub cmdReadPBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadPBS.Click

        Dim retArrayList As ArrayList
        Dim ACCESSMODE As clsPBS_GP.ACCESSMODE
        Dim READMODE As clsPBS_GP.READMODE
        Dim VPPSEL As clsPBS_GP.VPPSEL
        Dim PBSReadInputMask As Integer
        Dim OTP_MR_Offset As Integer
        Dim pbs

        Dim PBSSize As Integer
        If optSize0.Checked Then
            PBSSize = 128
        ElseIf optSize1.Checked Then
            PBSSize = 256
        Else
            MsgBox("Select PBS Size")
            Exit Sub
        End If

        ' Only optAccessMode0 selects single mode; every other state means burst.
        If optAccessMode0.Checked = True Then
            ACCESSMODE = clsPBS_GP.ACCESSMODE.SINGLEMODE
        Else
            ACCESSMODE = clsPBS_GP.ACCESSMODE.BURSTMODE
        End If

        ' optReadMode0 gives NORMAL and optReadMode2 gives MARGIN1. Any other state, including
        ' optReadMode1 or nothing checked, falls through to MARGIN2.
        If optReadMode0.Checked Then
            READMODE = clsPBS_GP.READMODE.NORMAL
        ElseIf optReadMode2.Checked Then
            READMODE = clsPBS_GP.READMODE.MARGIN1
        Else
            READMODE = clsPBS_GP.READMODE.MARGIN2
        End If

        If optVPPSEL0.Checked Then
            VPPSEL = clsPBS_GP.VPPSEL.DVDD
        Else
            VPPSEL = clsPBS_GP.VPPSEL.VPPEXT
        End If

        OTP_MR_Offset = 0

        PBSReadInputMask = 0
        ' The mask is a bitwise OR of the supply and read-mode enum values, so each combination
        ' stays distinct only while those values occupy separate bits. OTP_MR_Offset is always 0
        ' here and adds nothing.
        PBSReadInputMask = VPPSEL Or OTP_MR_Offset Or READMODE

        Select Case My.Application.Info.Title.ToString.ToUpper
            Case "SMB1380" & "GUI".ToUpper
                pbs = New clsPBS_GP(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case "PmicViGUI".ToUpper, "FSI.exe".ToUpper
                pbs = New clsPBS_GP_TF3P0(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case "PMIC_VI_Lab_Bench_Scripter".ToUpper, "PmicViLib".ToUpper
                pbs = New clsPBS_GP_TF1P5(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case Else
                pbs = New clsPBS_GP(Convert.ToInt32(txtSlaveId.Value), PBSSize)
        End Select

        ' ReadPBS receives the access mode and the combined mask, and its ArrayList result
        ' replaces the grid contents.
        retArrayList = pbs.ReadPBS(ACCESSMODE, PBSReadInputMask)
        grdPBS.DataSource = retArrayList
        grdPBS.AutoResizeColumns()

    End Sub

    Private Sub cmdWritePBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWritePBS.Click

        Dim ACCESSMODE As clsPBS_GP.ACCESSMODE
        Dim pbs
        Dim PBSSize As Integer

        If optSize0.Checked Then
            PBSSize = 128
        ElseIf optSize1.Checked Then
            PBSSize = 256
        Else
            MsgBox("Select PBS Size")
            Exit Sub
        End If

        If optAccessMode0.Checked = True Then
            ACCESSMODE = clsPBS_GP.ACCESSMODE.SINGLEMODE
        Else
            ACCESSMODE = clsPBS_GP.ACCESSMODE.BURSTMODE
        End If

        Select Case My.Application.Info.Title.ToString.ToUpper
            Case "SMB1380" & "GUI".ToUpper
                pbs = New clsPBS_GP(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case "PmicViGUI".ToUpper, "FSI.exe".ToUpper
                pbs = New clsPBS_GP_TF3P0(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case "PMIC_VI_Lab_Bench_Scripter".ToUpper, "PmicViLib".ToUpper
                pbs = New clsPBS_GP_TF1P5(Convert.ToInt32(txtSlaveId.Value), PBSSize)
            Case Else
                pbs = New clsPBS_GP(Convert.ToInt32(txtSlaveId.Value), PBSSize)
        End Select

        ' Unlike the read, the burn gets only the access mode; read mode and supply selection are
        ' not passed.
        pbs.BurnPBS(ACCESSMODE)

    End Sub

    Private Sub grdData_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdData.CellValueChanged
        Dim gs As DataGridView
        Dim temp As Integer
        Dim i As Integer
        Dim chkBox As DataGridViewCheckBoxCell
        Dim bitValue As Integer


        gs = grdData
        ' Column 0 is ignored. Column 1 is a hex byte mirrored into bit columns 2 to 9, with the
        ' most significant bit in column 2.
        Select Case e.ColumnIndex
            Case 0
            Case 1
                ' Val with an "&h" prefix parses the cell as hex. For i from 7 down to 0, bit i
                ' goes to column 9 - i. Example: "A5" is 165, binary 10100101, which sets columns
                ' 2 to 9 to 1,0,1,0,0,1,0,1.
                temp = Val("&h" & gs.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
                ' Each checkbox write raises CellValueChanged again, so the flag makes those
                ' nested calls skip the 2 To 9 branch.
                blnUpdatingBits = True
                For i = 7 To 0 Step -1
                    If (temp And (2 ^ i)) = (2 ^ i) Then
                        gs.Rows(e.RowIndex).Cells(9 - i).Value = 1
                    Else
                        gs.Rows(e.RowIndex).Cells(9 - i).Value = 0
                    End If
                Next
                blnUpdatingBits = False
            Case 2 To 9
                If blnUpdatingBits = False Then
                    chkBox = gs.Rows(e.RowIndex).Cells(e.ColumnIndex)
                    ' Rebuilds the byte from column 1 and sets or clears only bit 9 - column.
                    ' Example: ticking column 4 sets bit 5 (32), turning "05" into 37, written as
                    ' "25".
                    bitValue = Val("&h" & gs.Rows(e.RowIndex).Cells(1).Value)
                    If chkBox.Value = True Then
                        bitValue = bitValue Or (2 ^ (9 - e.ColumnIndex))
                    Else
                        ' Masking with 255 minus the bit clears that bit and also drops anything
                        ' above the low eight bits.
                        bitValue = bitValue And (255 - (2 ^ (9 - e.ColumnIndex)))
                    End If
                    ' Writing column 1 re-enters this handler in the Case 1 branch, which rewrites
                    ' all eight checkboxes under the flag, so both views end up matching.
                    gs.Rows(e.RowIndex).Cells(1).Value = Hex(bitValue).ToString.PadLeft(2, "0")
                End If

        End Select

        gs = Nothing

    End Sub

    Private Sub grdData_CurrentCellDirtyStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdData.CurrentCellDirtyStateChanged

        ' A checkbox toggle normally raises CellValueChanged only when the cell loses focus.
        ' Committing the edit as soon as the cell is dirty makes the bit-sync code run on each
        ' click.
        If grdData.IsCurrentCellDirty Then
            grdData.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If

    End Sub

    Private Sub grdData_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdData.EditingControlShowing
        Dim tb As DataGridView
        Dim temp As TextBox

        tb = grdData
        temp = CType(e.Control, TextBox)

        ' The grid reuses its editing TextBox across cells, so each handler is removed before it
        ' is added to keep exactly one subscription and avoid repeated key or focus processing.
        RemoveHandler temp.KeyPress, AddressOf TextBox_KeyPress
        AddHandler temp.KeyPress, AddressOf TextBox_KeyPress
        RemoveHandler temp.LostFocus, AddressOf Textbox_LostFocus
        AddHandler temp.LostFocus, AddressOf Textbox_LostFocus

        ' Column 1 is limited to two characters, one hex byte. A MaxLength of 0 removes the
        ' TextBox limit for other columns.
        Select Case tb.CurrentCell.ColumnIndex
            Case 1
                temp.MaxLength = 2
            Case Else
                temp.MaxLength = 0
        End Select


        tb = Nothing
    End Sub

    Private Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Key filtering for both grids' editing boxes is done entirely by the controller.
        GPController.TextBoxKeyPress(sender, e)

    End Sub

    Private Sub Textbox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

        GPController.TextBoxLostFocus(sender, False)

    End Sub
    Private Sub cmdSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveFile.Click

        GPController.SaveCSVFile()

    End Sub

    Private Sub grdPBS_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPBS.CellContentClick
        Dim tb As DataGridView


        tb = grdPBS

        ' Clicking any of columns 0 to 3 fills an empty column 1 with 0, whichever of those four
        ' columns was clicked.
        Select Case tb.CurrentCell.ColumnIndex
            Case 0, 1, 2, 3
                If tb.CurrentRow.Cells(1).Value Is Nothing Then
                    tb.CurrentRow.Cells(1).Value = 0
                End If
        End Select

        tb = Nothing

    End Sub

    Private Sub grdPBS_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdPBS.CellEnter
        Dim PBSSize As Integer

        ' The row index is the word number, and four times it is the byte address, both in hex
        ' padded to three digits. Example: row 10 shows "00A" and address "028".
        lblPBSOffset.Text = "Word #: " & Hex(e.RowIndex).ToString.PadLeft(3, "0") & ", Word Address: " & Hex(e.RowIndex * 4).ToString.PadLeft(3, "0")

        If optSize0.Checked Then
            PBSSize = 128
        ElseIf optSize1.Checked Then
            PBSSize = 256
        Else
            MsgBox("Select PBS Size")
            Exit Sub
        End If

        ' The checksum is recomputed from the whole grid on every cell entry, using the selected
        ' size. With no size chosen, a prompt appears on each entry and the old checksum text
        ' stays.
        lblPBSChecksum.Text = "Checksum: " & GPController.FindPBSChecksum(grdPBS, PBSSize)

    End Sub

    Private Sub grdPBS_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdPBS.EditingControlShowing
        Dim tb As DataGridView
        Dim temp As TextBox

        tb = grdPBS
        temp = CType(e.Control, TextBox)

        RemoveHandler temp.KeyPress, AddressOf TextBox_KeyPress
        AddHandler temp.KeyPress, AddressOf TextBox_KeyPress
        RemoveHandler temp.LostFocus, AddressOf Textbox_LostFocus
        AddHandler temp.LostFocus, AddressOf Textbox_LostFocus

        ' Columns 0 to 3 accept at most two characters each, one hex byte per cell.
        Select Case tb.CurrentCell.ColumnIndex
            Case 0, 1, 2, 3
                temp.MaxLength = 2
            Case Else
                temp.MaxLength = 0
        End Select


        tb = Nothing

    End Sub

    Private Sub cmdSavePBS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSavePBS.Click

        Dim pbs

        ' Slave id and size are both passed as 0, since only SavePBSToFile is called on this
        ' object. The confirmation appears once that call returns.
        Select Case My.Application.Info.Title.ToString.ToUpper
            Case "SMB1380" & "GUI".ToUpper
                pbs = New clsPBS_GP(0, 0)
            Case "PmicViGUI".ToUpper, "FSI.exe".ToUpper
                pbs = New clsPBS_GP_TF3P0(0, 0)
            Case "PMIC_VI_Lab_Bench_Scripter".ToUpper, "PmicViLib".ToUpper
                pbs = New clsPBS_GP_TF1P5(0, 0)
            Case Else
                pbs = New clsPBS_GP(0, 0)
        End Select
        pbs.SavePBSToFile()
        MsgBox("PBS Saved To File")

    End Sub

    Private Sub cmdTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTest.Click

        ' The button caption serves as the state. "Test" switches it to "Stop" and then calls
        ' ReadLoop on the UI thread; clicking while it shows "Stop" only restores the caption.
        If cmdTest.Text = "Test" Then
            cmdTest.Text = "Stop"
            GPController.ReadLoop()
        Else
            cmdTest.Text = "Test"

        End If
    End Sub

    Private Sub grdReadMultiple_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReadMultiple.CellContentClick
        Dim gs As DataGridView
        Dim intArg3 As Integer
        Dim lngArg2 As Long

        Try

            gs = grdReadMultiple
            ' Only clicks in column 2 write. The row's column 0 is parsed as a hex address and
            ' column 1 as a hex data byte, both through ToInt32, so the address is limited to the
            ' Int32 range despite the Long variable. An empty or non-hex cell ends in the generic
            ' "Error" box.
            Select Case gs.CurrentCell.ColumnIndex
                Case 2
                    intArg3 = Convert.ToInt32(gs.CurrentRow.Cells(1).Value.ToString.Trim, 16)
                    lngArg2 = Convert.ToInt32(gs.CurrentRow.Cells(0).Value.ToString.Trim, 16)
                    GPController.WriteByteGrid(GPController.GetTypeSelected, lngArg2, intArg3)
                Case Else
            End Select

            gs = Nothing

        Catch ex As Exception
            MsgBox("Error")
        End Try
    End Sub

    Private Sub cmdGridWriteSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGridWriteSelected.Click
        Dim gs As DataGridViewRow
        Dim intArg3 As Integer
        Dim lngArg2 As Long

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Rows are written one at a time in grid order, but only those whose column 3 checkbox is
        ' True, using the same hex parsing of columns 0 and 1 as the single-row write.
        For Each gs In grdReadMultiple.Rows
            If CType(gs.Cells(3), DataGridViewCheckBoxCell).Value = True Then
                intArg3 = Convert.ToInt32(gs.Cells(1).Value, 16)
                lngArg2 = Convert.ToInt32(gs.Cells(0).Value, 16)
                GPController.WriteByteGrid(GPController.GetTypeSelected, lngArg2, intArg3)
            End If
        Next
        Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    ''' <summary>
    ''' The 16-bit buttons call the same controller methods with the same argument as cmdRead,
    ''' cmdWrite and cmdReadGrid. Nothing passed from these handlers tells the two addressing widths
    ''' apart.
    ''' </summary>
    Private Sub cmdRead16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRead16.Click
        GPController.Read(GPController.GetTypeSelected) '16 bit addressing

    End Sub

    Private Sub cmdWrite16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWrite16.Click
        GPController.Write(GPController.GetTypeSelected) '16 bit addressing
    End Sub

    Private Sub cmdReadGrid16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadGrid16.Click
        GPController.ReadGrid(GPController.GetTypeSelected) '16 bit addressing
    End Sub
End Class
