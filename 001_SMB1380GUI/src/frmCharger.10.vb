' Event handlers for the charger form. Each one builds a new helper object (clsReadWriteCharger
' with this form, clsChargerInterrupts or clsChargerUI), hands it the work and keeps no state
' between events. Global flags decide when handlers act: several skip their work while gblnRead is
' True, and others need gblnIsModuleFormLoaded, so setting controls in code then does not start
' register updates or list rebuilds. gblnSambaMode decides whether the dump asks before it runs.
Imports SMB1380GUI.BadgerControls

Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

#Region "Project Details"
    Private Sub tbtnOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtnOpenFile.Click
        Controller.LoadHexFileCharger("")
    End Sub

    Private Sub llblIpCat_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llblIpCat.LinkClicked
        Dim objItem As BadgerList
        ' A register must be selected. With none, SelectedItem is Nothing and no link is
        ' opened.
        objItem = CType(cboRegisters.SelectedItem, BadgerList)
        If objItem Is Nothing Then Exit Sub
        Dim ipAddress As Long
        ' Masking with &HFF00 keeps only bits 8–15 of the item's data and clears the low byte, so
        ' ItemData &H1234 gives &H1200. The selected register's text goes with it to OpenLink.
        ipAddress = objItem.ItemData And &HFF00
        Dim ipCat As New clsIPCAT
        ipCat.OpenLink(ipAddress, cboRegisters.Text)
    End Sub
#End Region

#Region "Current Sink"
    ''' <summary>
    ''' Four radio buttons share this handler. CheckedChanged fires on the button losing its check
    ''' as well as on the one gaining it, so the Checked test makes UpdateDCIN59 run once, for the
    ''' newly chosen button. sender is late-bound here (sender.checked).
    ''' </summary>
    Private Sub optDCIN59AICLThreshold_CheckedChanged(sender As Object, e As EventArgs) Handles optDCIN59AICLThreshold0.CheckedChanged, optDCIN59AICLThreshold1.CheckedChanged, optDCIN59AICLThreshold2.CheckedChanged, optDCIN59AICLThreshold3.CheckedChanged
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        If sender.checked = True Then
            objReadWriteCharger.UpdateDCIN59(sender)
        End If
    End Sub
#End Region

#Region "VCHG"
    Private Sub chkVCHGEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles chkVCHGEnabled.CheckedChanged
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' This runs on every toggle in both directions and has no gblnRead guard. IIf maps checked
        ' to 1 and unchecked to 0.
        objReadWriteCharger.UpdateVCHGEnabled(IIf(sender.checked = True, 1, 0))
    End Sub
#End Region

#Region "Interrupts"
    Private Sub cmdEnableIRQActiveHigh_Click(sender As Object, e As EventArgs) Handles cmdEnableIRQActiveHigh.Click
        Dim objChargerInterrupts As New clsChargerInterrupts
        Dim sOutputMessage As String
        ' True asks EnableIRQs for active-high enabling; the low-button handler passes False. The
        ' text it returns becomes the button's tooltip, so the result shows when the pointer rests
        ' on that button.
        sOutputMessage = objChargerInterrupts.EnableIRQs(tlpIRQs, True)
        ToolTip1.SetToolTip(cmdEnableIRQActiveHigh, sOutputMessage)
    End Sub


    Private Sub cmdEnableIRQActiveLow_Click(sender As Object, e As EventArgs) Handles cmdEnableIRQActiveLow.Click
        Dim objChargerInterrupts As New clsChargerInterrupts
        Dim sOutputMessage As String
        sOutputMessage = objChargerInterrupts.EnableIRQs(tlpIRQs, False)
        ToolTip1.SetToolTip(cmdEnableIRQActiveLow, sOutputMessage)
    End Sub

    Private Sub cmdClearIRQs_Click(sender As Object, e As EventArgs) Handles cmdClearIRQs.Click
        Dim objChargerInterrupts As New clsChargerInterrupts
        ' The IRQ table layout panel is passed in, and ClearLatches works on the controls it
        ' holds.
        objChargerInterrupts.ClearLatches(tlpIRQs)
    End Sub

    Private Sub cmdSelectAllIRQs_Click(sender As Object, e As EventArgs) Handles cmdSelectAllIRQs.Click
        Dim objChargerInterrupts As New clsChargerInterrupts
        ' True selects every IRQ in the panel; the clear-all handler below passes False to
        ' deselect them.
        objChargerInterrupts.SelectAll(tlpIRQs, True)
    End Sub
    Private Sub cmdClearAllIRQs_Click(sender As Object, e As EventArgs) Handles cmdClearAllIRQs.Click
        Dim objChargerInterrupts As New clsChargerInterrupts
        objChargerInterrupts.SelectAll(tlpIRQs, False)
    End Sub
#End Region

#Region "Float Voltage Compensation"
    Private Sub cboFloatVoltage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFloatVoltage.SelectedIndexChanged
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' Any change of float voltage makes the helper recompute the compensation values.
        objReadWriteCharger.UpdateFVCompValues()
    End Sub

    Private Sub cboFloatVoltageCompensation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFloatVoltageCompensation.SelectedIndexChanged
    End Sub
#End Region


    Private Sub cmdReadDieTemperature_Click(sender As Object, e As EventArgs) Handles cmdReadDieTemperature.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' Whatever ReadDieTemperature returns is shown as the label text as is.
        lblDieTemp.Text = objReadWriteCharger.ReadDieTemperature()
    End Sub

    Private Sub tlpIRQs_Scroll(sender As Object, e As ScrollEventArgs) Handles tlpIRQs.Scroll
        ' Forces a full repaint of the IRQ panel after each scroll step.
        tlpIRQs.Refresh()
    End Sub

#Region "Recharge Threshold"
    ''' <summary>
    ''' Only option 1's CheckedChanged is wired, yet both panels follow option 0's state: they are
    ''' enabled just when option 0 is checked. Nothing changes while gblnRead is True.
    ''' </summary>
    Private Sub optRechargeThresholdSource1_CheckedChanged(sender As Object, e As EventArgs) Handles optIncreaseRechgTimeout1.CheckedChanged
        If gblnRead = False Then
            pnlRechargeThreshold.Enabled = optIncreaseRechgTimeout0.Checked 'Set the control on if it's checked
            pnlInhibit.Enabled = optIncreaseRechgTimeout0.Checked
        End If
    End Sub
#End Region

    Private Sub cmdLoadDumpFile_Click(sender As Object, e As EventArgs) Handles cmdLoadDumpFile.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' Loads register values from a dump file; the button below uses the hex variant of the
        ' same load.
        objReadWriteCharger.ReadRegistersCharger_DumpFile()
    End Sub

    Private Sub cmdLoadDumpFileHex_Click(sender As Object, e As EventArgs) Handles cmdLoadDumpFileHex.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        objReadWriteCharger.ReadRegistersCharger_DumpFileHex()
    End Sub

    Private Sub pnlDCIN59AICLThreshold_MouseHover(sender As Object, e As EventArgs)

    End Sub

    Private Sub optDCIN59AICLThreshold_MouseMove(sender As Object, e As MouseEventArgs)

    End Sub

    Private Sub cboSlaveAddressPart_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboSlaveAddressPart.SelectedIndexChanged
        ' The part/slave-address choice is handed straight to the controller; the combo's value is
        ' not read here.
        Controller.PartSlaveAddressChanged()
    End Sub

    Private Sub SendCommands(sender As Object, e As EventArgs) Handles _
            cmd1646.Click, _
            cmd1645.Click, _
            cmd1644.Click, _
            cmd1643.Click, _
            cmd1642.Click, _
            cmd1641.Click, _
            cmd1340.Click, _
            cmd1343.Click, _
            cmd1341.Click, _
            cmd1240.Click, _
            cmd1140.Click, _
            cmd1440.Click, _
            cmd1040.Click, _
            cmd1043.Click, _
            cmd1042.Click, _
            cmd1041.Click, _
            cmdINOV_On.Click
        ' One handler for all the command buttons. The clicked button's Name in upper case is the
        ' key given to SendCommandsCharger, so cmd1646 sends "CMD1646" and cmdINOV_On sends
        ' "CMDINOV_ON". Renaming a button changes the command it triggers.
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        objReadWriteCharger.SendCommandsCharger(CType(sender, Button).Name.ToUpper)
    End Sub
    Private Sub tbtnDump_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtnDump.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' Only in Samba mode is the user asked. There Yes passes True to SaveRegsToCSV, and No or
        ' closing the box passes False. Outside Samba mode False is passed with no prompt.
        If gblnSambaMode = True Then

            Select Case MsgBox("Print all registers?", MsgBoxStyle.YesNo)
                Case MsgBoxResult.Yes
                    objReadWriteCharger.SaveRegsToCSV(True)
                Case Else
                    objReadWriteCharger.SaveRegsToCSV(False)
            End Select
        Else
            objReadWriteCharger.SaveRegsToCSV(False)
        End If
    End Sub

    Private Sub tbtnCompareFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtnCompareFiles.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' The compare button loads a dump file through LoadDumpFile.
        objReadWriteCharger.LoadDumpFile()
    End Sub

    Private Sub cmdTMRoute_Click(sender As Object, e As EventArgs) Handles cmdTMRoute.Click
        If clsChargerGlobals.gblnIsModuleFormLoaded Then
            ' The analog-input combo's SelectedValue holds a TM_Struct, and that entry is what
            ' gets routed.
            Dim thisTM As clsTestsModes.TM_Struct = CType(cboTMSignalAnalogInput.SelectedValue, clsTestsModes.TM_Struct)

            Dim objReadWriteCharger As New clsReadWriteCharger(Me)
            objReadWriteCharger.RouteTMSignal(thisTM)
        End If
    End Sub

    Private Sub cmdDTESTtoPin_Click(sender As Object, e As EventArgs) Handles cmdDTESTtoPin.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' Routing uses only the helper and this form; no selection is read here.
        objReadWriteCharger.RouteDTEST()
    End Sub


    Private Sub cboTMSignalAnalogInput_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboTMSignalAnalogInput.SelectedIndexChanged
        If clsChargerGlobals.gblnIsModuleFormLoaded Then
            Dim thisTM As clsTestsModes.TM_Struct = CType(cboTMSignalAnalogInput.SelectedValue, clsTestsModes.TM_Struct)
            ' Keeps the route button caption in step with the selected signal: DTESTNum 2 gives
            ' "Route to DTEST2".
            cmdTMRoute.Text = "Route to DTEST" & thisTM.DTESTNum
        End If
    End Sub

    Private Sub cmdTMReadStatus_Click(sender As Object, e As EventArgs) Handles cmdTMReadStatus.Click
        If clsChargerGlobals.gblnIsModuleFormLoaded Then
            Dim tm As clsTestsModes.TM_Struct = CType(cboTMSignalAnalogInput.SelectedValue, clsTestsModes.TM_Struct)

            Dim objReadWriteCharger As New clsReadWriteCharger(Me)
            Dim value As Integer = objReadWriteCharger.GetTMSignalStatus(tm)

            ' The label shows the signal name and the status value, e.g. "<SignalName>= 1".
            lblTMStatus.Text = tm.SignalName & "= " & value
        End If
    End Sub

    Private Sub cboFVC_CHARGE_INHIBIT_THRESHOLD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFVC_CHARGE_INHIBIT_THRESHOLD.SelectedIndexChanged

    End Sub

    Private Sub cboFVC_RECHARGE_THRESHOLD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFVC_RECHARGE_THRESHOLD.SelectedIndexChanged
    End Sub

    Private Sub optStepChargingMode0_CheckedChanged(sender As Object, e As EventArgs) Handles optStepChargingMode0.CheckedChanged
        If gblnRead = False Then
            If optStepChargingMode0.Checked Then
                ' GetRegUpdates is reached through the class, not a new instance, so these edits
                ' land on the register objects it returns. Choosing mode 0 zeroes the four
                ' FV-delta registers, found by the address in each combo's Register property. This
                ' happens only when the button becomes checked and not during a read.
                Dim regUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
                Dim badgerReg As BadgerRegister

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingFVDelta1.Register)
                badgerReg.RegisterValue = 0

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingFVDelta2.Register)
                badgerReg.RegisterValue = 0

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingFVDelta3.Register)
                badgerReg.RegisterValue = 0

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingFVDelta4.Register)
                badgerReg.RegisterValue = 0

            End If

        End If


    End Sub

    Private Sub optStepChargingMode1_CheckedChanged(sender As Object, e As EventArgs) Handles optStepChargingMode1.CheckedChanged
        If gblnRead = False Then
            If optStepChargingMode1.Checked Then
                ' Same pattern as mode 0: choosing mode 1 zeroes the four VBATT/SOC threshold
                ' registers instead of the FV-delta ones.
                Dim regUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
                Dim badgerReg As BadgerRegister

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingVBATT_SOC_Threshold1.Register)
                badgerReg.RegisterValue = 0

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingVBATT_SOC_Threshold2.Register)
                badgerReg.RegisterValue = 0

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingVBATT_SOC_Threshold3.Register)
                badgerReg.RegisterValue = 0

                badgerReg = regUpdates.GetBadgerRegisterFromAddress(cboStepChargingVBATT_SOC_Threshold4.Register)
                badgerReg.RegisterValue = 0

            End If

        End If


    End Sub

    Private Sub optStepChargingSource0_CheckedChanged(sender As Object, e As EventArgs) Handles optStepChargingSource0.CheckedChanged, optStepChargingSource1.CheckedChanged
        ' Both source buttons share this handler, and only the button becoming checked acts. CType
        ' and DirectCast give the same result here because sender is that radio-button type.
        If CType(sender, BadgerRadioButton).Checked Then
            Dim objChargerUI As New clsChargerUI(Me)

            ' Each of the four threshold combos is rebuilt for the chosen source in turn.
            objChargerUI.UpdateThresholdValues(CType(sender, BadgerRadioButton), cboStepChargingVBATT_SOC_Threshold1)
            objChargerUI.UpdateThresholdValues(DirectCast(sender, BadgerRadioButton), cboStepChargingVBATT_SOC_Threshold2)
            objChargerUI.UpdateThresholdValues(DirectCast(sender, BadgerRadioButton), cboStepChargingVBATT_SOC_Threshold3)
            objChargerUI.UpdateThresholdValues(DirectCast(sender, BadgerRadioButton), cboStepChargingVBATT_SOC_Threshold4)

        End If
    End Sub

    Private Sub cmdReadStatusSeq_Click(sender As Object, e As EventArgs) Handles cmdReadStatusSeq.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        ' The Seq buttons (status read, register read, register write) each call the matching
        ' sequential routine of the helper.
        objReadWriteCharger.ReadStatusChargerSeq()
    End Sub

    Private Sub cmdReadRegistersSeq_Click(sender As Object, e As EventArgs) Handles cmdReadRegistersSeq.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        objReadWriteCharger.ReadRegistersChargerSeq()
    End Sub

    Private Sub cmdWriteRegistersSeq_Click(sender As Object, e As EventArgs) Handles cmdWriteRegistersSeq.Click
        Dim objReadWriteCharger As New clsReadWriteCharger(Me)
        objReadWriteCharger.WriteRegistersChargerSeq()
    End Sub


    Private Sub txtSoCLSB_ValueChanged(sender As Object, e As EventArgs) Handles txtSoCLSB.ValueChanged

        If clsChargerGlobals.gblnIsModuleFormLoaded And Not gblnRead Then
            ' The LSB is capped at 1.
            If txtSoCLSB.Value > 1 Then txtSoCLSB.Value = 1
            Dim percentage As Double
            Dim selectedSoCLSBDropdown As Integer = cboSTEP_CHG_SOC_VBATT_V.SelectedIndex

            ' Clear drops the current selection, so the index is saved above and set again after
            ' the list is rebuilt. A saved -1 leaves nothing selected.
            cboSTEP_CHG_SOC_VBATT_V.Items.Clear()

            ' Fills 256 entries, indexes 0 to 255. Each shows index × LSB as a percentage capped
            ' at 100 and keeps the raw index. With LSB 0.5, index 100 shows "50.000%", and index
            ' 201 gives 100.5, shown as "100.000%".
            For index As Integer = 0 To 255
                percentage = CDec(index * txtSoCLSB.Value)
                If percentage > 100 Then percentage = 100
                cboSTEP_CHG_SOC_VBATT_V.Items.Add(New BadgerList(Format(percentage, "00.000") & "%", index, ""))
            Next
            cboSTEP_CHG_SOC_VBATT_V.SelectedIndex = selectedSoCLSBDropdown
        End If

    End Sub

    Private Sub cboStepChargingCurrentDelta1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStepChargingCurrentDelta1.SelectedIndexChanged, cboStepChargingCurrentDelta2.SelectedIndexChanged, cboStepChargingCurrentDelta3.SelectedIndexChanged, cboStepChargingCurrentDelta4.SelectedIndexChanged
        ' The four current-delta combos share this handler. A change to any of them recomputes the
        ' charge-current sums, passing False, but only once the module form has loaded and not
        ' during a read.
        If clsChargerGlobals.gblnIsModuleFormLoaded And Not gblnRead Then
            Dim objChargerUI As New clsChargerUI(Me)
            objChargerUI.UpdateChargeCurrentSums(False)
        End If
    End Sub
End Class
