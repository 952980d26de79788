' Moves charger register values between the shared BadgerRegister list, the device over I2C, and
' XML, hex-text and CSV files. Each device read first refreshes the part revision. It then fills
' the registers either one read at a time or by queuing reads between SeqInit and SeqDone and
' pulling the data buffer. Finally it hands the list to the controller and clsChargerUI to refresh
' controls, grid and chart. Writes walk the same list in order, with special handling and user
' prompts for the slave-address, part-select and trim registers. A die-temperature reading forces
' a limit bit, samples three ADC channels, corrects the sample with a two-point line fit, and
' restores the bit.
Imports SMB1380GUI.clsTestsModes
Imports System.Math
Imports System.Threading.Thread
Public Class clsReadWriteCharger
    ''' <summary>
    ''' Supplies the register list that every read, write and dump method walks and changes in
    ''' place, so a value stored by one method is what the next write or display uses.
    ''' </summary>
    Private objRegUpdatesCharger As clsRegisterUpdatesCharger
    Private _frmCharger As frmCharger
    ''' <summary>
    ''' Used to disable and re-enable the form's I2C controls around each transfer; the read methods
    ''' build a separate clsChargerUI for display, while LoadDumpFile displays through this one.
    ''' </summary>
    Private objUICharger As clsChargerUI

    ''' <summary>
    ''' frm is cast with CType, so anything other than a frmCharger throws InvalidCastException here
    ''' and no instance is built.
    ''' </summary>
    Public Sub New(ByVal frm As Object)
        objRegUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
        _frmCharger = CType(frm, frmCharger)
        objUICharger = New clsChargerUI(_frmCharger)
    End Sub

    ''' <summary>
    ''' Stores the radio button's bit field in its register through UpdateRegister, then reports a
    ''' two-way index to the controller.
    ''' </summary>
    Public Sub UpdateDCIN59(ByVal ctl As BadgerControls.BadgerRadioButton)
        Dim intIndex As Integer
        objRegUpdatesCharger.UpdateRegister(ctl.Register, ctl.StartingBit, ctl.NumOfBits, ctl.SettingIndex)
        Select Case ctl.Name.ToUpper
            ' Names are compared upper-cased, so letter case in control names does not matter;
            ' thresholds 0 and 1 share index 0.
            Case "optDCIN59AICLThreshold0".ToUpper, "optDCIN59AICLThreshold1".ToUpper
                intIndex = 0

            ' Thresholds 2 and 3 share index 1; a name matching neither branch leaves intIndex at
            ' its default 0.
            Case "optDCIN59AICLThreshold2".ToUpper, "optDCIN59AICLThreshold3".ToUpper
                intIndex = 1
        End Select
        ' The index is narrowed to Byte and sent with the form name and the fixed arguments 4850,
        ' 1, 1.
        clsProjectGlobals.Controller.UIControlChangeNew("frmCharger", 4850, 1, 1, CType(intIndex, Byte))
    End Sub

    ''' <summary>
    ''' Sets the one-bit field at bit 0 of register 5874 to Index.
    ''' </summary>
    Public Sub UpdateVCHGEnabled(ByVal Index As Integer)
        Dim RegAddress As Long
        RegAddress = 5874
        ' CType to Byte throws OverflowException for Index outside 0 to 255, so callers must pass
        ' a bit value.
        objRegUpdatesCharger.UpdateRegister(RegAddress, 0, 1, CType(Index, Byte))
    End Sub

    ''' <summary>
    ''' Every device read path calls this first, so the controller's part revision matches the
    ''' attached device before register values are shown.
    ''' </summary>
    Private Sub DeterminePartRevision()
        Dim RevData(1) As Byte
        ' Reads two bytes starting at &H102; the returned array replaces the one declared above.
        RevData = CType(clsProjectGlobals.oI2C.ReadI2C(&H102, 2), Byte())
        ' The bytes are passed in reverse order, byte 1 first and byte 0 second.
        clsProjectGlobals.Controller.GetSiliconRevFromRevId(RevData(1), RevData(0))
        clsProjectGlobals.Controller.UpdatePartRevision()
    End Sub

    ''' <summary>
    ''' Reads each non-I2C register with its own transfer and checks the dongle after every read. If
    ''' the dongle reports disconnected, the method marks the global dongle interface disconnected
    ''' and leaves at once. Registers read before that keep their new values, but controls, grid and
    ''' chart are not refreshed. The Finally block still restores the UI.
    ''' </summary>
    Public Sub ReadRegistersCharger()
        Dim i As Integer
        Cursor.Current = Cursors.WaitCursor

        ' Disabled before the Try so that the Finally block re-enables it on every exit path,
        ' including Exit Sub and exceptions.
        objUICharger.EnableDisableOnI2CTx(False)

        Try
            Dim lstRegs As List(Of BadgerRegister)
            Dim data() As Byte
            Dim obj As clsChargerUI

            lstRegs = objRegUpdatesCharger.Registers
            ' Maximum is the full list count and the bar is set to i before i is incremented, so
            ' it runs from 0 to Count - 1 and never exceeds Maximum.
            _frmCharger.ToolStripProgressBar1.Maximum = lstRegs.Count
            _frmCharger.ToolStripProgressBar1.Visible = True

            DeterminePartRevision()

            For Each regInfo As BadgerRegister In lstRegs
                Select Case regInfo.Type
                    ' Registers of type I2C are left untouched by device reads; the empty case
                    ' skips them but still advances the progress bar.
                    Case eRegisterType.I2C

                    Case Else
                        ' Only the first byte of each read is stored, so every register is treated
                        ' as eight bits wide.
                        data = CType(clsProjectGlobals.oI2C.ReadI2C(regInfo), Byte())
                        If clsProjectGlobals.oI2C.DongleConnected = False Then
                            clsDongleInterface.GetDongleInterface.DongleConnected = False
                            Exit Sub
                        Else
                            clsDongleInterface.GetDongleInterface.DongleConnected = True
                            regInfo.RegisterValue = data(0)
                        End If
                End Select

                _frmCharger.ToolStripProgressBar1.Value = i
                i += 1
            Next

            ' The controller updates form controls from the register values first; the grid is
            ' then filled in hexadecimal, the chart redrawn and the grid scrolled back to row 0.
            clsProjectGlobals.Controller.UpdateControlsFromRegs(_frmCharger.Name)
            obj = New clsChargerUI(_frmCharger)
            obj.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
            obj.PlotChart()
            clsProjectGlobals.Controller.ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Runs even after Exit Sub, so the dongle status shown on the form reflects the
            ' disconnect detected in the loop.
            clsProjectGlobals.Controller.UpdateDongleStatus()
            _frmCharger.ToolStripProgressBar1.Value = 0
            _frmCharger.ToolStripProgressBar1.Visible = False
            objUICharger.EnableDisableOnI2CTx(True)
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Sequenced form of ReadRegistersCharger. All reads are queued in a single sequence and their
    ''' results are collected afterwards. There is no dongle check and no per-register progress; the
    ''' Finally block resets the bar value but does not change its visibility.
    ''' </summary>
    Public Sub ReadRegistersChargerSeq()
        Dim i As Integer
        Cursor.Current = Cursors.WaitCursor

        objUICharger.EnableDisableOnI2CTx(False)

        Try
            Dim lstRegs As List(Of BadgerRegister)
            Dim lstData As List(Of UInt32)
            Dim obj As clsChargerUI
            Dim objReg As BadgerRegister

            lstRegs = objRegUpdatesCharger.Registers

            DeterminePartRevision()

            ' SeqInit must be called once before any ReadI2CSeq; gintTFSeqSelect selects which
            ' sequence the oI2C object opens.
            clsProjectGlobals.oI2C.SeqInit(clsProjectGlobals.gintTFSeqSelect) 'just calling one time
            For Each regInfo As BadgerRegister In lstRegs
                Select Case regInfo.Type
                    Case eRegisterType.I2C

                    Case Else
                        clsProjectGlobals.oI2C.ReadI2CSeq(regInfo)
                End Select
            Next

            ' SeqDone closes the sequence before GetDataBuffer is read, so the buffer holds the
            ' results of every queued read.
            clsProjectGlobals.oI2C.SeqDone()
            lstData = CType(clsProjectGlobals.oI2C.GetDataBuffer, List(Of UInt32))

            ' The buffer holds one value per queued read, in queue order. This loop must use the
            ' same type filter and list order as the queuing loop, or values land on the wrong
            ' registers. If the buffer is short, the indexer throws and the Catch ends the read
            ' with a message, with earlier registers already assigned.
            For Each objReg In lstRegs
                Select Case objReg.Type
                    Case eRegisterType.I2C

                    Case Else
                        ' CInt throws OverflowException for a buffer value above Int32.MaxValue,
                        ' which the Catch reports like any other failure.
                        objReg.RegisterValue = CInt(lstData(i))
                        i += 1
                End Select
            Next

            clsProjectGlobals.Controller.UpdateControlsFromRegs(_frmCharger.Name)
            obj = New clsChargerUI(_frmCharger)
            obj.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
            obj.PlotChart()
            clsProjectGlobals.Controller.ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            clsProjectGlobals.Controller.UpdateDongleStatus()
            _frmCharger.ToolStripProgressBar1.Value = 0
            objUICharger.EnableDisableOnI2CTx(True)
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as ReadRegistersCharger, but only Interrupt and Status registers are read; every
    ''' other register keeps its last value. The chart is not redrawn. The bar's Maximum is still
    ''' the full list count, so the bar advances once per register whether or not that register was
    ''' read.
    ''' </summary>
    Public Sub ReadStatusCharger()
        Dim i As Integer
        Cursor.Current = Cursors.WaitCursor

        objUICharger.EnableDisableOnI2CTx(False)

        Try
            Dim lstRegs As List(Of BadgerRegister)
            Dim data() As Byte
            Dim obj As clsChargerUI

            lstRegs = objRegUpdatesCharger.Registers
            _frmCharger.ToolStripProgressBar1.Maximum = lstRegs.Count
            _frmCharger.ToolStripProgressBar1.Visible = True

            DeterminePartRevision()

            For Each regInfo As BadgerRegister In lstRegs
                Select Case regInfo.Type
                    ' Only these two types go to the device; the dongle check and early exit
                    ' behave as in ReadRegistersCharger.
                    Case eRegisterType.Interrupt, eRegisterType.Status
                        data = CType(clsProjectGlobals.oI2C.ReadI2C(regInfo), Byte())
                        If clsProjectGlobals.oI2C.DongleConnected = False Then
                            clsDongleInterface.GetDongleInterface.DongleConnected = False
                            Exit Sub
                        Else
                            clsDongleInterface.GetDongleInterface.DongleConnected = True
                            regInfo.RegisterValue = data(0)
                        End If
                End Select

                _frmCharger.ToolStripProgressBar1.Value = i
                i += 1
            Next

            clsProjectGlobals.Controller.UpdateControlsFromRegs(_frmCharger.Name)
            obj = New clsChargerUI(_frmCharger)
            obj.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
            clsProjectGlobals.Controller.ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            clsProjectGlobals.Controller.UpdateDongleStatus()
            _frmCharger.ToolStripProgressBar1.Value = 0
            _frmCharger.ToolStripProgressBar1.Visible = False
            objUICharger.EnableDisableOnI2CTx(True)
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Sequenced form of ReadStatusCharger. Only Interrupt and Status reads are queued, so the type
    ''' filters in the queuing loop and the assignment loop must stay identical. The progress bar is
    ''' not touched at all here.
    ''' </summary>
    Public Sub ReadStatusChargerSeq()
        Dim i As Integer
        Cursor.Current = Cursors.WaitCursor

        objUICharger.EnableDisableOnI2CTx(False)

        Try
            Dim lstRegs As List(Of BadgerRegister)
            Dim lstData As List(Of UInt32)
            Dim obj As clsChargerUI
            Dim objReg As BadgerRegister

            lstRegs = objRegUpdatesCharger.Registers

            DeterminePartRevision()

            ' One SeqInit opens the sequence for all queued status reads.
            clsProjectGlobals.oI2C.SeqInit(clsProjectGlobals.gintTFSeqSelect) 'just calling one time
            For Each regInfo As BadgerRegister In lstRegs
                Select Case regInfo.Type
                    Case eRegisterType.Interrupt, eRegisterType.Status
                        clsProjectGlobals.oI2C.ReadI2CSeq(regInfo)
                End Select
            Next

            ' Closed before the buffer is fetched; the buffer then holds one value per Interrupt
            ' or Status register, in list order.
            clsProjectGlobals.oI2C.SeqDone()
            lstData = CType(clsProjectGlobals.oI2C.GetDataBuffer, List(Of UInt32))

            For Each objReg In lstRegs
                Select Case objReg.Type
                    Case eRegisterType.Interrupt, eRegisterType.Status
                        ' i advances only on matching registers, keeping the buffer index aligned
                        ' with the order the reads were queued.
                        objReg.RegisterValue = CInt(lstData(i))
                        i += 1
                End Select
            Next

            clsProjectGlobals.Controller.UpdateControlsFromRegs(_frmCharger.Name)
            obj = New clsChargerUI(_frmCharger)
            obj.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
            clsProjectGlobals.Controller.ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            clsProjectGlobals.Controller.UpdateDongleStatus()
            objUICharger.EnableDisableOnI2CTx(True)
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Writes the register list to the device one transfer at a time. &amp;HE45 is never written,
    ''' and &amp;HE44 needs confirmation when it would change the slave address. &amp;H16C8 keeps
    ''' the device's bit 0 unless the change is confirmed. Of all other registers only the
    ''' SummitTrim type is written. A dongle disconnect after a trim write stops the walk with the
    ''' remaining registers unwritten.
    ''' </summary>
    Public Sub WriteRegistersCharger()
        Dim intcnt As Integer
        Cursor.Current = Cursors.WaitCursor

        objUICharger.EnableDisableOnI2CTx(False)
        Try
            Dim lstRegs As List(Of BadgerRegister)
            Dim Reg As BadgerRegister
            Dim blnContinue As Boolean
            Dim intMaskedValue As Integer

            Dim data() As Byte
            Dim msgStr As String
            Dim intDesignBitMask As Integer
            Dim intNoTrimMask As Integer
            Dim intTrim As Integer
            Dim data1() As Byte

            lstRegs = objRegUpdatesCharger.Registers
            _frmCharger.ToolStripProgressBar1.Maximum = lstRegs.Count
            _frmCharger.ToolStripProgressBar1.Visible = True

            For Each Reg In lstRegs
                ' Register &HE45 is skipped entirely: it is not written and the progress bar does
                ' not advance.
                If Reg.FullAddress = &HE45 Then

                Else
                    If Reg.FullAddress = &HE44 Then
                        ' The stored value is shifted left three bits and compared to the current
                        ' slave address; for example a stored &H0C gives &H60. The "to" text masks
                        ' the shifted value with &HFF, so a stored &H25 shows as 28.
                        If (Reg.RegisterValue << 3) <> clsProjectGlobals.oI2C.SlaveAddress Then
                            'do frm change
                            'not a great way to do this check but it'll work for now
                            If MsgBox("The I2C slave address will change from " & Hex(clsProjectGlobals.oI2C.SlaveAddress).PadLeft(2, "0"c) _
                                   & " to " & Hex(Reg.RegisterValue << 3 And &HFF).PadLeft(2, "0"c) & vbCrLf & "Do you want to continue?", vbYesNo) = vbYes Then
                                ' After Yes the register continues through the normal type
                                ' handling below; the GUI's own slave address is not changed here.
                                MsgBox("Please update the slave address that the GUI uses by clicking '" & "Find Slave Address" & "' on the main GUI form", MsgBoxStyle.OkOnly)
                            Else
                                ' Continue For skips this register altogether, including the
                                ' progress update.
                                Continue For
                            End If

                        End If
                    End If

                    If Reg.FullAddress = &H16C8 Then
                        ' The current device byte is read first so that bit 0 can be kept when no
                        ' change is confirmed.
                        data = CType(clsProjectGlobals.oI2C.ReadI2C(&H16C8, 1), Byte())
                        blnContinue = False
                        ' A prompt appears only when gblnSambaMode is set and bit 0 differs
                        ' between device and list; otherwise blnContinue stays False and the
                        ' device's bit 0 is kept.
                        If clsProjectGlobals.gblnSambaMode Then
                            msgStr = ""
                            If (data(0) And &H1) <> (Reg.RegisterValue And &H1) Then
                                If (Reg.RegisterValue And &H1) = 1 Then
                                    msgStr = "You are attempting to change the part from SMB1380 to SMB1381. Continue?"
                                Else
                                    msgStr = "You are attempting to change the part from SMB1381 to SMB1380. Continue?"
                                End If

                                If MsgBox(msgStr, MsgBoxStyle.YesNo) = vbYes Then
                                    blnContinue = True
                                End If

                            End If

                        End If

                        If blnContinue Then
                            intMaskedValue = Reg.RegisterValue
                        Else
                            ' Keeps bit 0 from the device and bits 1 to 7 from the list: device
                            ' &H01 with list &H20 gives &H21.
                            intMaskedValue = (data(0) And (1 << 0)) Or (Reg.RegisterValue And &HFE)
                        End If
                        ' The merged value is stored back into the list, so the grid afterwards
                        ' shows what was written rather than what was entered. No dongle check
                        ' follows this write, and the progress bar does not advance for this
                        ' register.
                        Reg.RegisterValue = intMaskedValue
                        Reg = CType(clsProjectGlobals.oI2C.WriteI2C(Reg), BadgerRegister)

                    Else
                        Select Case Reg.Type
                            Case eRegisterType.SummitTrim
                                ' Outside gblnSambaMode, SummitTrim registers are written whole
                                ' except those flagged IsSummitTrimRegister, which are not written
                                ' at all.
                                If clsProjectGlobals.gblnSambaMode = False Then
                                    If Reg.IsSummitTrimRegister = False Then
                                        Reg = CType(clsProjectGlobals.oI2C.WriteI2C(Reg), BadgerRegister)
                                        If clsProjectGlobals.oI2C.DongleConnected = False Then
                                            clsDongleInterface.GetDongleInterface.DongleConnected = False
                                            Exit Sub
                                        Else
                                            clsDongleInterface.GetDongleInterface.DongleConnected = True
                                        End If
                                    End If
                                Else
                                    ' In gblnSambaMode, the bits under the trim mask come from the
                                    ' device and the rest from the list: mask &H0F, device &H05
                                    ' and list &HA3 give &HA5.
                                    intDesignBitMask = objRegUpdatesCharger.GetTrimMask(Reg.FullAddress)
                                    ' Not on an Integer sets all 32 bits, so And &HFF keeps the
                                    ' inverse to one byte: Not &H0F becomes &HF0.
                                    intNoTrimMask = (Not intDesignBitMask) And &HFF
                                    data1 = CType(clsProjectGlobals.oI2C.ReadI2C(Reg.FullAddress, 1), Byte())
                                    intTrim = (data1(0) And intDesignBitMask) Or (Reg.RegisterValue And intNoTrimMask)
                                    Reg.RegisterValue = intTrim

                                    Reg = CType(clsProjectGlobals.oI2C.WriteI2C(Reg), BadgerRegister)

                                    If clsProjectGlobals.oI2C.DongleConnected = False Then
                                        clsDongleInterface.GetDongleInterface.DongleConnected = False
                                        Exit Sub
                                    Else
                                        clsDongleInterface.GetDongleInterface.DongleConnected = True
                                    End If
                                End If
                        End Select
                        ' Reached for every register except &HE45, &H16C8 and an &HE44 that was
                        ' declined, whether or not the register type was written.
                        _frmCharger.ToolStripProgressBar1.Value = intcnt
                        intcnt += 1
                    End If
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            clsProjectGlobals.Controller.UpdateDongleStatus()
            _frmCharger.ToolStripProgressBar1.Value = 0
            _frmCharger.ToolStripProgressBar1.Visible = False
            objUICharger.EnableDisableOnI2CTx(True)
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Sequenced form of WriteRegistersCharger with the same address special cases and prompts.
    ''' Prompts can appear while the sequence is open. There is no progress bar and no dongle check.
    ''' In gblnSambaMode, SummitTrim registers are queued whole, with no trim-mask merge.
    ''' </summary>
    Public Sub WriteRegistersChargerSeq()
        ' Tracks whether SeqDone is still owed, so the Catch closes an open sequence exactly once.
        Dim blnSeqOpen As Boolean = False
        Cursor.Current = Cursors.WaitCursor
        objUICharger.EnableDisableOnI2CTx(False)


        Try
            Dim lstRegs As List(Of BadgerRegister)
            Dim Reg As BadgerRegister
            Dim blnContinue As Boolean
            Dim intMaskedValue As Integer

            Dim data() As Byte
            Dim msgStr As String


            lstRegs = objRegUpdatesCharger.Registers

            ' Opened once; every WriteI2CSeq below is part of this one sequence.
            clsProjectGlobals.oI2C.SeqInit(clsProjectGlobals.gintTFSeqSelect) 'just calling one time
            blnSeqOpen = True
            For Each Reg In lstRegs
                If Reg.FullAddress = &HE45 Then

                Else
                    If Reg.FullAddress = &HE44 Then
                        If (Reg.RegisterValue << 3) <> clsProjectGlobals.oI2C.SlaveAddress Then
                            'do frm change
                            'not a great way to do this check but it'll work for now
                            If MsgBox("The I2C slave address will change from " & Hex(clsProjectGlobals.oI2C.SlaveAddress).PadLeft(2, "0"c) _
                                   & " to " & Hex(Reg.RegisterValue << 3 And &HFF).PadLeft(2, "0"c) & vbCrLf & "Do you want to continue?", vbYesNo) = vbYes Then
                                MsgBox("Please update the slave address that the GUI uses by clicking '" & "Find Slave Address" & "' on the main GUI form", MsgBoxStyle.OkOnly)
                            Else
                                ' Declining the slave-address change skips only this register; the
                                ' sequence stays open for the rest.
                                Continue For
                            End If

                        End If
                    End If

                    If Reg.FullAddress = &H16C8 Then
                        data = CType(clsProjectGlobals.oI2C.ReadI2C(&H16C8, 1), Byte())
                        blnContinue = False
                        If clsProjectGlobals.gblnSambaMode Then
                            msgStr = ""
                            If (data(0) And &H1) <> (Reg.RegisterValue And &H1) Then
                                If (Reg.RegisterValue And &H1) = 1 Then
                                    msgStr = "You are attempting to change the part from SMB1380 to SMB1381. Continue?"
                                Else
                                    msgStr = "You are attempting to change the part from SMB1381 to SMB1380. Continue?"
                                End If

                                If MsgBox(msgStr, MsgBoxStyle.YesNo) = vbYes Then
                                    blnContinue = True
                                End If

                            End If

                        End If

                        If blnContinue Then
                            intMaskedValue = Reg.RegisterValue
                        Else
                            ' Same bit 0 merge as in WriteRegistersCharger: device &H01 with list
                            ' &H20 gives &H21.
                            intMaskedValue = (data(0) And (1 << 0)) Or (Reg.RegisterValue And &HFE)
                        End If
                        Reg.RegisterValue = intMaskedValue
                        Reg = CType(clsProjectGlobals.oI2C.WriteI2CSeq(Reg), BadgerRegister)

                    Else
                        Select Case Reg.Type
                            Case eRegisterType.SummitTrim
                                If clsProjectGlobals.gblnSambaMode = False Then
                                    If Reg.IsSummitTrimRegister = False Then
                                        Reg = CType(clsProjectGlobals.oI2C.WriteI2CSeq(Reg), BadgerRegister)
                                    End If
                                Else
                                    Reg = CType(clsProjectGlobals.oI2C.WriteI2CSeq(Reg), BadgerRegister)
                                    ' Traces each queued trim write to the debug output as address
                                    ' and value, for example "01234= 05, " for address &H1234 and
                                    ' value 5.
                                    Debug.Write(Hex(Reg.FullAddress).PadLeft(5, "0"c) & "= " & Hex(Reg.RegisterValue).PadLeft(2, "0"c) & ", ")
                                End If
                        End Select
                    End If
                End If
            Next

            ' Cleared before SeqDone so that, if SeqDone itself throws, the Catch does not call it
            ' a second time.
            blnSeqOpen = False
            clsProjectGlobals.oI2C.SeqDone()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' The sequence is closed after a failure inside the loop, and any error from that
            ' cleanup is swallowed so the original message is the one shown.
            If blnSeqOpen Then
                Try
                    clsProjectGlobals.oI2C.SeqDone()
                Catch
                End Try
            End If
        Finally
            objUICharger.EnableDisableOnI2CTx(True)
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Writes a single command register named by strCommand, whose digits after "CMD" are the
    ''' register address in hex. The value written is whatever the list holds for that address,
    ''' apart from CMD1042, which first recomputes bit 1. Unknown commands do nothing. Exceptions
    ''' are swallowed silently, and the Finally block still refreshes dongle status and re-enables
    ''' the UI.
    ''' </summary>
    Public Sub SendCommandsCharger(ByVal strCommand As String)
        Cursor.Current = Cursors.WaitCursor
        objUICharger.EnableDisableOnI2CTx(False)


        Try
            Dim objWrReg As BadgerRegister
            Dim iCmd As Long
            Dim intValue As Integer
            Select Case strCommand.ToUpper
                Case "CMD1646"
                    'this command is only applicable to SMB1380.
                    Dim intCheckCMD1160 As Integer
                    Dim RegStatus As BadgerRegister

                    ' Reads the part-select register from the device rather than trusting the
                    ' list; bit 0 set refuses the command.
                    RegStatus = objRegUpdatesCharger.GetBadgerRegisterFromAddress(_frmCharger.pnlPartSelect.Register)
                    Dim datStatusChk() As Byte = CType(clsProjectGlobals.oI2C.ReadI2C(RegStatus), Byte())
                    intCheckCMD1160 = datStatusChk(0)
                    If (intCheckCMD1160 And &H1) = 1 Then
                        'this is SMB1381
                        MsgBox("This is SMB1381!!   Command to enable dual phase switcher will not be sent", MsgBoxStyle.Critical)
                    Else
                        If MsgBox("Are you sure you want to enable dual phase", vbYesNo + vbQuestion) = vbYes Then
                            ' Replacing "CMD" with "&H" lets Val parse the rest as hex: "CMD1646"
                            ' becomes "&H1646", which is 5702.
                            iCmd = CLng(Val(strCommand.ToUpper.Replace("CMD", "&H")))
                            objWrReg = objRegUpdatesCharger.GetBadgerRegisterFromAddress(iCmd)
                            objWrReg = CType(clsProjectGlobals.oI2C.WriteI2C(objWrReg), BadgerRegister)
                            ' The tooltip shows the value the write returned, so it reflects what
                            ' was actually sent.
                            _frmCharger.ToolTip1.SetToolTip(_frmCharger.cmd1646, "Last command sent: " & Hex(objWrReg.RegisterValue).PadLeft(2, "0"c))
                        End If
                    End If
                ' Each of these writes the list value at the parsed address with no confirmation
                ' or read-back check.
                Case "CMD1043", "CMD1140", "CMD1240", "CMD1640", "CMD1641", "CMD1642", "CMD1643", "CMD1644", "CMD1645", _
                        "CMD1340", "CMD1341", "CMD1343", "CMD1440", "CMD1041", "CMD1040"

                    iCmd = CLng(Val(strCommand.ToUpper.Replace("CMD", "&H")))
                    objWrReg = objRegUpdatesCharger.GetBadgerRegisterFromAddress(iCmd)
                    objWrReg = CType(clsProjectGlobals.oI2C.WriteI2C(objWrReg), BadgerRegister)
                    ' Controls.Find searches nested containers for a control named after the
                    ' command; if none is found no tooltip is set, but the write has already
                    ' happened.
                    Dim ctlCmd() As Control = _frmCharger.Controls.Find(strCommand, True)
                    If ctlCmd.Length > 0 Then _frmCharger.ToolTip1.SetToolTip(ctlCmd(0), "Last command sent: " & Hex(objWrReg.RegisterValue).PadLeft(2, "0"c))

                ' Sets bit 1 of the charging-enable register to the checkbox state XOR bit 6 of
                ' the polarity register read from the device. For example, stored &H05 with
                ' polarity bit set gives &H05 when checked and &H07 when unchecked.
                Case "CMD1042"
                    Dim RegStatus As BadgerRegister
                    Dim tempreg As BadgerRegister

                    ' Polarity comes from a live device read, while the register being written
                    ' starts from its stored list value.
                    RegStatus = objRegUpdatesCharger.GetBadgerRegisterFromAddress(_frmCharger.pnlChargeEnablePolarity.Register)
                    Dim datStatusChk() As Byte = CType(clsProjectGlobals.oI2C.ReadI2C(RegStatus), Byte())
                    Dim intCheckStatus As Integer = datStatusChk(0)

                    tempreg = objRegUpdatesCharger.GetBadgerRegisterFromAddress(_frmCharger.chkCHARGING_ENABLE_CMD.Register)
                    intValue = tempreg.RegisterValue

                    With _frmCharger
                        If (intCheckStatus And &H40) = &H40 Then
                            'chg en
                            If .chkCHARGING_ENABLE_CMD.Checked Then
                                'same sense
                                intValue = intValue And &HFD
                            Else
                                'different sense
                                intValue = intValue Or &H2
                            End If
                        Else
                            'chg dis
                            If .chkCHARGING_ENABLE_CMD.Checked Then
                                'different sense
                                intValue = intValue Or &H2
                            Else
                                'same sense
                                intValue = intValue And &HFD
                            End If
                        End If
                        ' The tooltip is set before the write, so it shows the computed value even
                        ' when the write that follows throws.
                        .ToolTip1.SetToolTip(.cmd1042, "Last command sent: " & Hex(intValue).PadLeft(2, "0"c))
                    End With
                    ' The computed value is also kept in the list, so later full writes send the
                    ' same bit 1.
                    tempreg.RegisterValue = intValue
                    tempreg = CType(clsProjectGlobals.oI2C.WriteI2C(tempreg), BadgerRegister)


                ' Sets bits in three registers without clearing any: &H65, &H80 and &H2 are ORed
                ' into their stored list values and each register is written in turn. If one write
                ' throws, the silent Catch skips the remaining ones.
                Case "CMDINOV_ON"
                    Dim tempreg As BadgerRegister
                    Dim tempreg2 As BadgerRegister
                    Dim tempreg3 As BadgerRegister
                    tempreg = objRegUpdatesCharger.GetBadgerRegisterFromAddress(_frmCharger.chkEnableHVDCPAuthAlgo.Register)
                    tempreg.RegisterValue = tempreg.RegisterValue Or &H65 'b01100101

                    tempreg = CType(clsProjectGlobals.oI2C.WriteI2C(tempreg), BadgerRegister)

                    tempreg2 = objRegUpdatesCharger.GetBadgerRegisterFromAddress(_frmCharger.chkAllowAutoAICL.Register)
                    tempreg2.RegisterValue = tempreg2.RegisterValue Or &H80 'b10000000

                    tempreg2 = CType(clsProjectGlobals.oI2C.WriteI2C(tempreg2), BadgerRegister)

                    tempreg3 = objRegUpdatesCharger.GetBadgerRegisterFromAddress(_frmCharger.chkThermRegDieTempEnable.Register)
                    tempreg3.RegisterValue = tempreg3.RegisterValue Or &H2 'b00000010

                    tempreg3 = CType(clsProjectGlobals.oI2C.WriteI2C(tempreg3), BadgerRegister)


                Case Else

            End Select
        Catch ex As Exception

        Finally
            clsProjectGlobals.Controller.UpdateDongleStatus()
            objUICharger.EnableDisableOnI2CTx(True)
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Public Sub UpdateFVCompValues()
        ' Passes the selected float-voltage index straight through; with nothing selected that
        ' index is -1.
        objUICharger.UpdateFVCompensatedValues(_frmCharger.cboFloatVoltage.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Returns the die temperature as text with up to two decimals and a "C" suffix, or an empty
    ''' string on any failure. The limit bit is forced on around the ADC reads and put back
    ''' afterwards, including on the failure path.
    ''' </summary>
    Public Function ReadDieTemperature() As String
        Dim str As String
        ' -1 marks that the limit register has not been changed yet; a captured original is a
        ' byte, 0 to 255, so only then does the Catch restore it.
        Dim intOrgTLIM As Integer = -1
        Try
            intOrgTLIM = ForceTLIM(True)
            Dim Hexcode As Long = ReadADCRegister(ADCChannel._DieTemp)
            Dim dblV_0p625 As Double = GetADCVoltageFromHexCode(Hexcode)
            ' Corrects the raw die voltage through the two-point fit, which costs two more ADC
            ' reads.
            Dim dblV_0p625_Caliberated As Double = GetCaliberatedValue(dblV_0p625)

            ' Linear conversion from corrected voltage: 1.0 V gives 1.0 * 2 * -137.67 + 382.04 =
            ' 106.7.
            Dim dblDieTemper As Double = (((dblV_0p625_Caliberated) * 2 * -137.67) + 382.04)

            ' Restored before formatting, so a formatting failure still reaches the Catch with the
            ' register already put back.
            intOrgTLIM = ForceTLIM(False, intOrgTLIM)
            ' With the "####.##" format, 106.70 prints as "106.7C"; trailing zeros and a zero
            ' integer part are not shown.
            str = Format(dblDieTemper, "####.##") + "C"
        Catch ex As Exception
            str = ""
            If intOrgTLIM >= 0 Then
                Try
                    ForceTLIM(False, intOrgTLIM)
                Catch
                End Try
            End If
        End Try
        Return str
    End Function

    ''' <summary>
    ''' Subtracts the offset &amp;H6000 and scales by 0.000097656 V per count: code &amp;H6000 gives
    ''' 0 V, &amp;H8000 gives about 0.8 V, and codes below &amp;H6000 give negative volts.
    ''' </summary>
    Private Function GetADCVoltageFromHexCode(ByVal dblCode As Long) As Double
        Dim dblVoltage As Double
        dblVoltage = (dblCode - &H6000) * 0.000097656
        Return dblVoltage
    End Function

    ''' <summary>
    ''' Selects the channel at &amp;H3148, sets &amp;H80 in &amp;H3146 and &amp;H3152, waits 500 ms,
    ''' then reads the low byte at &amp;H3160 and the high byte at &amp;H3161. Both control
    ''' registers are cleared to 0 before returning. Each call blocks the calling thread for half a
    ''' second, so a temperature reading takes at least 1.5 s.
    ''' </summary>
    Private Function ReadADCRegister(ByVal intADCChannel As ADCChannel) As Long
        Dim dblADCValue As Long
        Dim intHigh As Long, intLow As Long
        Dim dat(0) As Byte
        Dim intData(0) As Integer
        intData(0) = intADCChannel
        clsProjectGlobals.oI2C.WriteI2C(&H3148, intData)

        intData(0) = &H80
        clsProjectGlobals.oI2C.WriteI2C(&H3146, intData)

        intData(0) = &H80
        clsProjectGlobals.oI2C.WriteI2C(&H3152, intData)

        ' The fixed delay gives the conversion time to finish before the result bytes are read;
        ' nothing polls for completion.
        Sleep(500)

        dat = CType(clsProjectGlobals.oI2C.ReadI2C(&H3160, 1), Byte())
        intLow = dat(0)
        dat = CType(clsProjectGlobals.oI2C.ReadI2C(&H3161, 1), Byte())
        intHigh = dat(0)

        intData(0) = 0
        clsProjectGlobals.oI2C.WriteI2C(&H3146, intData)

        intData(0) = 0
        clsProjectGlobals.oI2C.WriteI2C(&H3152, intData)

        ' Combines the two bytes into a 16-bit code: high &H12 and low &H34 give &H1234.
        dblADCValue = (intHigh << 8) Or intLow
        Return dblADCValue
    End Function

    ''' <summary>
    ''' Despite its parameter name, this takes a measured voltage. It samples two reference
    ''' channels, treats them as readings of 0.625 V and 1.25 V, fits measured = m * true + c, and
    ''' returns the measured voltage mapped back through that line.
    ''' </summary>
    Private Function GetCaliberatedValue(ByVal dblDieTemperature As Double) As Double
        Dim Hexcode As Long

        'read 0.625
        Hexcode = ReadADCRegister(ADCChannel._0p625)

        'read 1.250
        Dim dblV_0p625_Volts As Double = GetADCVoltageFromHexCode(Hexcode)

        Hexcode = ReadADCRegister(ADCChannel._1p25)
        Dim dblV_1p25_Volts As Double = GetADCVoltageFromHexCode(Hexcode)

        'calculate m & c (y=mx+c);x=0.625,1.25. y volt

        'finding the slop m from (dblV_1p25_Volts,1.25) and (dblV_0p625_Volts,0.625) points is given by
        Dim m As Double = (dblV_1p25_Volts - dblV_0p625_Volts) / 0.625

        'putting (x,y)=  (dblV_1p25_Volts,1.250) and m we will get c
        Dim c As Double = dblV_1p25_Volts - (m * 1.25)

        Dim dblCaliberatedValue As Double
        ' Inverts the fit. For example, references reading 0.635 and 1.26 give m = 1.0 and c =
        ' 0.01, so an input of 0.505 returns 0.495. Equal reference readings make m zero, and
        ' Double division then yields Infinity or NaN rather than throwing.
        dblCaliberatedValue = ((dblDieTemperature - c) / m)

        Return dblCaliberatedValue
    End Function

    ''' <summary>
    ''' With blnEnable True, reads &amp;H11FF, sets bit 4 and returns the original byte: &amp;H03
    ''' becomes &amp;H13 and &amp;H03 is returned. With False, writes intOriginalValue back, which
    ''' defaults to 0 when omitted. Both paths write &amp;HA5 to &amp;H11D0 immediately before
    ''' writing &amp;H11FF.
    ''' </summary>
    Private Function ForceTLIM(ByVal blnEnable As Boolean, Optional ByVal intOriginalValue As Integer = 0) As Integer
        Dim dat() As Byte
        Dim intData(0) As Integer
        Dim intNewVal As Integer
        If blnEnable Then
            dat = CType(clsProjectGlobals.oI2C.ReadI2C(&H11FF, 1), Byte())
            Dim intCurVal As Integer = dat(0)
            Dim intOrgVal As Integer = intCurVal
            intNewVal = intCurVal Or (1 << 4)

            'unlock registers
            intData(0) = &HA5
            clsProjectGlobals.oI2C.WriteI2C(&H11D0, intData)

            'set TLIM enable
            intData(0) = intNewVal
            clsProjectGlobals.oI2C.WriteI2C(&H11FF, intData)

            Return intOrgVal
        Else
            'unlock registers
            intData(0) = &HA5
            clsProjectGlobals.oI2C.WriteI2C(&H11D0, intData)

            'set TLIM to original
            intData(0) = intOriginalValue
            clsProjectGlobals.oI2C.WriteI2C(&H11FF, intData)

            Return intOriginalValue
        End If
    End Function


    ''' <summary>
    ''' Loads register values from an XML dump chosen by the user. Each non-I2C register in the list
    ''' takes the value of the first register node whose address matches. Addresses missing from the
    ''' file are listed in one message, and their registers keep their old values. Cancelling the
    ''' dialog leaves the filename empty and nothing else happens.
    ''' </summary>
    Public Sub ReadRegistersCharger_DumpFile()
        Dim strFilename As String = ""
        Try
            With My.Forms.frmMain.OpenFileDialog1
                .FileName = strFilename
                .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                .Title = "Select dump file"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then strFilename = .FileName
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try

        Cursor.Current = Cursors.WaitCursor
        Try
            If Len(Trim(strFilename)) <> 0 Then

                Dim doc As New Xml.XmlDocument
                ' With no resolver, the document does not fetch external resources referenced by
                ' the file while loading.
                doc.XmlResolver = Nothing
                doc.Load(strFilename)
                Dim xmlDeviceRegList As Xml.XmlNodeList = doc.SelectNodes("/pmicDump/target/pmic/register")
                ' Only the node list is used after this point, so the document variable is dropped
                ' once the nodes are selected.
                doc = Nothing

                ' A file without matching nodes changes nothing and shows no message.
                If xmlDeviceRegList.Count <> 0 Then
                    Dim i As Integer

                    Dim lstRegs As List(Of BadgerRegister)
                    Dim obj As clsChargerUI

                    lstRegs = objRegUpdatesCharger.Registers
                    _frmCharger.ToolStripProgressBar1.Maximum = lstRegs.Count
                    _frmCharger.ToolStripProgressBar1.Visible = True

                    ' By default the mask keeps all 20 address bits. The alternative &HDFFFF
                    ' clears bit 17, so a file address of &H21040 matches register &H1040.
                    Dim intAddressMask As Integer = &HFFFFF 'address have 5 valied number as Hex

                    If _frmCharger.optSlaveId_DumpFile1.Checked Then
                        intAddressMask = &HDFFFF
                    End If

                    Dim strRegMissing As String = ""
                    ' A missing address is added to the list as hex with ", " after it; the final
                    ' message trims the last two characters.
                    For Each regInfo As BadgerRegister In lstRegs
                        Select Case regInfo.Type
                            Case eRegisterType.I2C

                            Case Else

                                Dim FoundValue As Boolean = False
                                For Each XmlNode As Xml.XmlNode In xmlDeviceRegList

                                    ' Attributes are taken by position, address first and value
                                    ' second, not by name. "0x1040" becomes "&H1040" and parses to
                                    ' 4160; text Val cannot parse gives 0.
                                    Dim RegAddress As Integer = CInt(Val(XmlNode.Attributes.Item(0).InnerText.Replace("0x", "&H"))) And intAddressMask

                                    ' The node list is scanned from the start for every register,
                                    ' and the first matching node wins when an address appears
                                    ' twice.
                                    If RegAddress = regInfo.FullAddress Then
                                        'Exit if match value is found on file
                                        regInfo.RegisterValue = CInt(Val(XmlNode.Attributes.Item(1).InnerText.Replace("0x", "&H")))
                                        FoundValue = True
                                        Exit For
                                    End If

                                Next
                                'Make a list of registers that does not exist on dump file
                                If Not FoundValue Then strRegMissing &= Hex(regInfo.FullAddress) & ", "

                        End Select

                        _frmCharger.ToolStripProgressBar1.Value = i
                        i += 1
                    Next
                    'Write out the list of missing register

                    If strRegMissing.Length <> 0 Then MsgBox("The following registers were not found in the dump file: " & vbCrLf & strRegMissing.Substring(0, strRegMissing.Length - 2))
                    _frmCharger.ToolStripProgressBar1.Visible = False

                    clsProjectGlobals.Controller.UpdateControlsFromRegs(_frmCharger.Name)
                    obj = New clsChargerUI(_frmCharger)
                    obj.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
                    obj.PlotChart()
                    clsProjectGlobals.Controller.ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            clsProjectGlobals.Controller.UpdateDongleStatus()
            _frmCharger.ToolStripProgressBar1.Value = 0
            Cursor.Current = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Loads register values from a hex text dump in which each line holds a row address followed
    ''' by space-separated byte columns. A register takes the column at its low nibble from the
    ''' first row matching its address with that nibble cleared. Registers with no matching row keep
    ''' their values and no message is shown.
    ''' </summary>
    Public Sub ReadRegistersCharger_DumpFileHex()
        Dim strFilename As String = ""
        Try
            With My.Forms.frmMain.OpenFileDialog1
                .FileName = strFilename
                .Filter = "Text files (*.txt)|*.txt|All files|*.*"
                .Title = "Select Text File"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then strFilename = .FileName
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try

        Try
            If Len(Trim(strFilename)) <> 0 Then
                ' A missing file is silently ignored, the same as a cancelled dialog.
                If System.IO.File.Exists(strFilename) = True Then
                    'Read HEX file
                    Dim objReader As System.IO.StreamReader
                    objReader = System.IO.File.OpenText(strFilename)
                    Dim strLine As String = ""
                    Dim arr As ArrayList = New ArrayList
                    Dim intContinuesLine As Integer = 0
                    Do While objReader.Peek() >= 0

                        intContinuesLine += 1
                        strLine = objReader.ReadLine()
                        ' Empty lines are dropped; every other line is split on single spaces, so
                        ' repeated spaces produce empty fields that shift the columns.
                        If strLine.Length <> 0 Then arr.Add(strLine.Split(" "c)) 'Support only two leading line column
                    Loop
                    objReader.Close()



                    Dim i As Integer

                    Dim lstRegs As List(Of BadgerRegister)
                    Dim obj As clsChargerUI

                    lstRegs = objRegUpdatesCharger.Registers
                    _frmCharger.ToolStripProgressBar1.Maximum = lstRegs.Count
                    _frmCharger.ToolStripProgressBar1.Visible = True

                    For Each regInfo As BadgerRegister In lstRegs
                        Select Case regInfo.Type
                            Case eRegisterType.I2C

                            Case Else
                                ' Items in arr are typed Object, so indexing line relies on late
                                ' binding to the String array stored there.
                                For Each line As Object In arr
                                    ' Only the low 16 bits of the row address are compared, and
                                    ' Val returns 0 for a field it cannot parse.
                                    Dim Addr16Bit As Integer = CType(Val("&h" & line(0)) And &HFFFF, Integer)
                                    ' Row match example: register &H1043 clears to &H1040, then
                                    ' column 3 + 1 = 4 of line "1040 00 11 22 33" gives &H33. A
                                    ' row with too few columns throws, and the Catch reports it
                                    ' with later registers unchanged.
                                    If (regInfo.FullAddress And &HFFF0) = Addr16Bit Then
                                        regInfo.RegisterValue = CType(Val("&h" & line((regInfo.FullAddress And &HF) + 1)), Integer)
                                        Exit For

                                    End If
                                Next

                        End Select

                        _frmCharger.ToolStripProgressBar1.Value = i
                        i += 1
                    Next
                    _frmCharger.ToolStripProgressBar1.Visible = False

                    clsProjectGlobals.Controller.UpdateControlsFromRegs(_frmCharger.Name)
                    obj = New clsChargerUI(_frmCharger)
                    obj.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
                    obj.PlotChart()
                    clsProjectGlobals.Controller.ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try


    End Sub


    ''' <summary>
    ''' Asks for a CSV file name, then whether to read the device again or dump the values in the
    ''' list. The controller writes every register with blnPrintAll passed through. Cancelling the
    ''' dialog or any exception exits without the "Dump done" message.
    ''' </summary>
    Public Sub SaveRegsToCSV(ByVal blnPrintAll As Boolean)
        Dim blnReadRegister As Boolean
        Dim strFilename As String = ""
        Try
            With My.Forms.frmMain.SaveFileDialog1
                .FileName = strFilename
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then strFilename = .FileName
            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally

        End Try

        If Len(Trim(strFilename)) = 0 Then Exit Sub

        ' Yes passes True, so the controller reads registers again before writing; No dumps the
        ' stored values.
        blnReadRegister = MsgBox("Read registers?" + vbCrLf + "Select 'Yes' to read registers again" + vbCrLf & "Select 'No' to dump current values", vbYesNo) = vbYes

        Try

            Dim lstRegs As List(Of BadgerRegister)
            lstRegs = objRegUpdatesCharger.Registers

            clsProjectGlobals.Controller.DumpRegsToCSV(strFilename, lstRegs, blnPrintAll, blnReadRegister)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally

        End Try
        MsgBox("Dump done")
    End Sub

    ''' <summary>
    ''' The controller imports XML into the register list and returns a result code. Each of the
    ''' four named failure codes shows its own message and leaves the display alone. Any other code
    ''' counts as success and refreshes controls, grid and chart through objUICharger.
    ''' </summary>
    Public Sub LoadDumpFile()
        Select Case clsProjectGlobals.Controller.ImportXML(objRegUpdatesCharger.Registers)
            Case clsProjectGlobals.eXmlDumpFailure.REG_NOT_FOUND
                MsgBox("Matching registers not found")
            Case clsProjectGlobals.eXmlDumpFailure.INVALID_FILE
                MsgBox("Invalid file")
            Case clsProjectGlobals.eXmlDumpFailure.INVALID_PART_NAME
                MsgBox("Invalid part data in file")
            Case clsProjectGlobals.eXmlDumpFailure.FILE_NOT_SELECTED
                MsgBox("File not selected")
            Case Else
                clsProjectGlobals.Controller.UpdateControlsFromRegs(_frmCharger.Name)
                objUICharger.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)
                clsProjectGlobals.Controller.ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)
                objUICharger.PlotChart()
                MsgBox("Dump file loaded")
        End Select
    End Sub

    ''' <summary>
    ''' Writes a fixed series of address and value pairs in the order listed, reusing one register
    ''' object. Some addresses are written more than once, such as &amp;H1368 with 1 then 0 around
    ''' &amp;H1358, and &amp;H1051 with 0 then 8, so the order of the writes matters. There is no
    ''' Try block, so exceptions reach the caller.
    ''' </summary>
    Public Sub Debug1()
        Dim reg As New BadgerRegister
        reg.FullAddress = &H1460
        reg.RegisterValue = &HC
        ' Each later assignment goes into the object the previous write returned.
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1360
        reg.RegisterValue = &HC
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1370
        reg.RegisterValue = &H3C
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1470
        reg.RegisterValue = &H3C
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H10C0
        reg.RegisterValue = &H8
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H10B0
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1270
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H12C0
        reg.RegisterValue = &H3
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1660
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1362
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1368
        reg.RegisterValue = &H1
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1358
        reg.RegisterValue = &H1
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1368
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1060
        reg.RegisterValue = &H4
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1061
        reg.RegisterValue = &HC
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1070
        reg.RegisterValue = &HAF
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1074
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1051
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1051
        reg.RegisterValue = &H8
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1062
        reg.RegisterValue = &H1
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1063
        reg.RegisterValue = &H1
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1366
        reg.RegisterValue = &H5
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1042
        reg.RegisterValue = &H1
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H1043
        reg.RegisterValue = &H0
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)
    End Sub

    ''' <summary>
    ''' Writes CommandData1 to CommandReg1, then CommandData2 to CommandReg2, in that order, with no
    ''' error handling.
    ''' </summary>
    Public Sub RouteTMSignal(ByVal tm As TM_Struct)
        Dim reg As New BadgerRegister
        reg.FullAddress = tm.CommandReg1
        reg.RegisterValue = tm.CommandData1
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = tm.CommandReg2
        reg.RegisterValue = tm.CommandData2
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)
    End Sub

    ''' <summary>
    ''' Returns a single status bit: the byte read from StatusReg is shifted right by StatusBit and
    ''' masked with 1. Byte &amp;H24 gives 1 for bit 5 and 0 for bit 3.
    ''' </summary>
    Public Function GetTMSignalStatus(ByVal tm As TM_Struct) As Integer
        Dim intStatus As Integer
        Dim intPos As Integer = tm.StatusBit
        Dim readreg As New BadgerRegister
        readreg.FullAddress = tm.StatusReg
        Dim data() As Byte = CType(clsProjectGlobals.oI2C.ReadI2C(readreg), Byte())
        intStatus = data(0)
        intStatus = intStatus >> intPos
        Return intStatus And 1
    End Function

    ''' <summary>
    ''' Chooses one value for &amp;H9E4 and one for &amp;H9E5 from the checked option buttons, then
    ''' writes both in that order. The checks run in a fixed order and each one overwrites the
    ''' previous assignment, so the last checked button in the list wins. With none checked, both
    ''' registers receive 0.
    ''' </summary>
    Public Sub RouteDTEST()
        Dim BusVal As Integer, DieVal As Integer
        Dim reg As BadgerRegister

        With _frmCharger
            If .optUSBPHYON1.Checked Then
                ' Suffixes 1 to 4 of each group select the values &H1, &H2, &H4 and &H8 for &H9E4;
                ' the paired value for &H9E5 is specific to each button.
                BusVal = &H1
                DieVal = &HFC
            End If

            If .optUSBPHYON2.Checked Then
                BusVal = &H2
                DieVal = &HFD
            End If

            If .optUSBPHYON3.Checked Then
                BusVal = &H4
                DieVal = &HFE
            End If

            If .optUSBPHYON4.Checked Then
                BusVal = &H8
                DieVal = &HFF
            End If

            If .optBATOCP1.Checked Then
                BusVal = &H1
                DieVal = &HF3
            End If

            If .optBATOCP2.Checked Then
                BusVal = &H2
                DieVal = &HF7
            End If

            If .optBATOCP3.Checked Then
                BusVal = &H4
                DieVal = &HFB
            End If

            If .optBATOCP4.Checked Then
                BusVal = &H8
                DieVal = &HFF
            End If

            If .optWIPWRRSTN1.Checked Then
                BusVal = &H1
                DieVal = &HCF
            End If

            If .optWIPWRRSTN2.Checked Then
                BusVal = &H2
                DieVal = &HDF
            End If

            If .optWIPWRRSTN3.Checked Then
                BusVal = &H4
                DieVal = &HEF
            End If

            If .optWIPWRRSTN4.Checked Then
                BusVal = &H8
                DieVal = &HFF
            End If

            If .optCHGLED1.Checked Then
                BusVal = &H1
                DieVal = &H3F
            End If

            If .optCHGLED2.Checked Then
                BusVal = &H2
                DieVal = &H4F
            End If

            If .optCHGLED3.Checked Then
                BusVal = &H4
                DieVal = &H8F
            End If

            If .optCHGLED4.Checked Then
                BusVal = &H8
                DieVal = &HCF
            End If

        End With

        ' For example, with only optBATOCP2 checked this writes &H2 and then &HF7.
        reg = New BadgerRegister
        reg.FullAddress = &H9E4
        reg.RegisterValue = BusVal
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

        reg.FullAddress = &H9E5
        reg.RegisterValue = DieVal
        reg = CType(clsProjectGlobals.oI2C.WriteI2C(reg), BadgerRegister)

    End Sub

    ''' <summary>
    ''' Channel numbers that ReadADCRegister writes to &amp;H3148 to select the input being
    ''' converted.
    ''' </summary>
    Private Enum ADCChannel
        _0p625 = 9
        _1p25 = 10
        _DieTemp = 13
    End Enum
End Class
