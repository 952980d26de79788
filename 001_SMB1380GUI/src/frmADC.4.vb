' Hosts the ADC settings window and the object that moves its register values to and from the
' device over oI2C. Each button on frmADC creates a new clsReadWriteADC bound to the form. That
' object works on BadgerRegister entries from clsRegisterUpdatesADC.GetRegUpdates, copies device
' bytes into their RegisterValue, and then asks Controller and clsADCUI to refresh the form's
' controls and register grid from those cached values. Thermistor fields skip the device entirely.
' They write into the object returned by clsADCEncoding.GetADCEncoding and let Controller
' recompute values. An ADC conversion needs a fixed order: set stacked diode mode, enable the ADC,
' request a conversion, wait, then read back status.
Imports SMB1380GUI.BadgerControls

Partial Public Class frmADC
    Inherits System.Windows.Forms.Form

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim objAutoGen As New clsAutoGenADC
        ' Builds the form's register-bound controls from generated code before any handler can
        ' run. The helper is only needed during construction.
        objAutoGen.LoadControlsFromGeneratedCode(Me)
        objAutoGen = Nothing

    End Sub


    'extra code
    Private Sub cmdDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDefaults.Click
        ' Controller looks up the defaults by the form's Name, so renaming the form changes which
        ' defaults load.
        Controller.LoadDefaults(Me.Name)
    End Sub

    Private Sub cboRegisters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRegisters.SelectedIndexChanged
        ' Reacts only when the combo itself has focus. Changes made to the selection from code
        ' therefore do not move the register grid.
        If Not IsNothing(Me.ActiveControl) AndAlso Me.ActiveControl.Name.ToUpper = "cboRegisters".ToUpper Then
            Controller.RegistersComboClick(cboRegisters, grdRegisters)
        End If
    End Sub
    'extra code END

    Private Sub cmdWriteRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWriteRegisters.Click
        Dim objRW As New clsReadWriteADC(Me)
        objRW.WriteRegistersADC()
    End Sub

    Private Sub tbtnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtnQuit.Click
        Me.Hide()
    End Sub

    Private Sub llblIpCat_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llblIpCat.LinkClicked
        Dim objItem As BadgerList
        objItem = CType(cboRegisters.SelectedItem, BadgerList)
        If objItem Is Nothing Then Exit Sub
        ' Keeps bits 8 to 15 of the item's address and clears the low byte, so an ItemData of
        ' &H3667 becomes &H3600.
        Dim lngAddress As Long = objItem.ItemData And &HFF00L
        Dim objIPCAT As New clsIPCAT
        objIPCAT.OpenLink(lngAddress, cboRegisters.Text)
    End Sub

    Private Sub tbtnSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtnSaveFile.Click
        Controller.SaveHexFileADC()
    End Sub

    Private Sub tbtnOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtnOpenFile.Click
        ' Passes an empty path, which leaves Controller to decide where the file comes from.
        Controller.LoadHexFileADC("")
    End Sub

    Private Sub txtBatteryTherm_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBatteryThermBeta.ValueChanged, txtBatteryThermR1.ValueChanged, txtBatteryThermRT.ValueChanged
        ' Skipped until the module form is loaded and while a hex file is being read, so loading
        ' values into these fields does not feed them back. A field is copied only when its value
        ' is above zero, otherwise the stored value stays. Each accepted field triggers its own
        ' UpdateValuesFromGrid, up to three per event.
        If clsADCGlobals.gblnIsModuleFormLoaded And Not gblnReadingFromHexFile Then
            With clsADCEncoding.GetADCEncoding()

                If Me.txtBatteryThermR1.Value > 0 Then
                    .Battery_Temp_R1 = txtBatteryThermR1.Value
                    Controller.UpdateValuesFromGrid(Me.Name)
                End If

                If Me.txtBatteryThermRT.Value > 0 Then
                    .Battery_Temp_RT0 = txtBatteryThermRT.Value
                    Controller.UpdateValuesFromGrid(Me.Name)
                End If

                If Me.txtBatteryThermBeta.Value > 0 Then
                    .Battery_Temp_Beta = txtBatteryThermBeta.Value
                    Controller.UpdateValuesFromGrid(Me.Name)
                End If
            End With
        End If
    End Sub


    ''' <summary>
    ''' Same rules as the battery thermistor handler: both guards must pass, zero or negative
    ''' entries are ignored, and each accepted field triggers its own refresh.
    ''' </summary>
    Private Sub txtSkinTherm_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSkinThermBeta.ValueChanged, txtSkinThermR1.ValueChanged, txtSkinThermRT.ValueChanged
        If clsADCGlobals.gblnIsModuleFormLoaded And Not gblnReadingFromHexFile Then
            With clsADCEncoding.GetADCEncoding()

                If Me.txtSkinThermR1.Value > 0 Then
                    .Skin_Temp_R1 = txtSkinThermR1.Value
                    Controller.UpdateValuesFromGrid(Me.Name)
                End If
                If Me.txtSkinThermRT.Value > 0 Then
                    .Skin_Temp_RT0 = txtSkinThermRT.Value
                    Controller.UpdateValuesFromGrid(Me.Name)
                End If
                If Me.txtSkinThermBeta.Value > 0 Then
                    .Skin_Temp_Beta = txtSkinThermBeta.Value
                    Controller.UpdateValuesFromGrid(Me.Name)
                End If
            End With
        End If
    End Sub


    Private Sub cmdReadRegisters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadRegisters.Click
        Dim objRW As New clsReadWriteADC(Me)
        objRW.ReadRegistersADC()
    End Sub

    Private Sub cmdReadADC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReadADC.Click
        Dim objRW As New clsReadWriteADC(Me)
        objRW.ADCConversion()
    End Sub

    Private Sub cmdEnableTelemetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnableTelemetry.Click
        Dim objRW As New clsReadWriteADC(Me)
        objRW.EnableTelemetry(chkTelemetryEnable.Checked)
    End Sub


End Class


' New class instance required for each instance of frmSPMI
' because the class maintains SMB values
Public Class clsReadWriteADC

    ''' <summary>
    ''' Form whose controls supply the register addresses and receive the results. The caller must
    ''' pass a frmADC even though the parameter is typed Object.
    ''' </summary>
    Dim _frmADC As frmADC

    ''' <summary>
    ''' Register list the reads fill and the writes send. It is shared with Controller, which
    ''' refreshes controls from the same entries.
    ''' </summary>
    Dim objRegUpdatesADC As clsRegisterUpdatesADC
    Dim objUIADC As clsADCUI

    Sub New(ByVal frm As Object)
        objRegUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates

        _frmADC = frm
        objUIADC = New clsADCUI(_frmADC)


    End Sub

    ''' <summary>
    ''' Reads one byte at &amp;H14E2 and sets the bit with value 4 while keeping the other bits. It
    ''' writes 165 to &amp;H14D0 before writing the changed byte back, and that order is kept on
    ''' every call.
    ''' </summary>
    Private Sub EnableStackedDiodeMode()

        ' Enable Stacked Diode Mode as workaround for now
        Dim intData As Integer = CInt(oI2C.ReadI2C(&H14E2, 1)(0))
        intData = intData Or 4

        oI2C.WriteI2C(&H14D0, {165})
        oI2C.WriteI2C(&H14E2, {intData})

    End Sub

    'Written before ReadRegistersADC is called and the Useless stuff is being read back
    'This slows it down, but not evaluating in the controller saves lots of reads
    Public Sub ADCConversion()
        Dim objRegister As BadgerRegister
        Windows.Forms.Cursor.Current = Cursors.WaitCursor
        Try
            Dim intI As Integer
            ' Must come before the ADC is enabled and the conversion requested below.
            EnableStackedDiodeMode()

            objRegister = objRegUpdatesADC.GetBadgerRegisterFromAddress(_frmADC.chkTelemetryEnable.Register)
            ' Replaces the whole cached value with 128, so only bit 7 is set.
            objRegister.RegisterValue = 128                              'Enable the ADC
            oI2C.WriteI2C(objRegister)

            'If this is a much older dongle, this won't work until Telemetry is enabled. If its newer dongles, it will work
            objRegister = objRegUpdatesADC.GetBadgerRegisterFromAddress(_frmADC.chkConversionReqCH1.Register)
            ' Sends the conversion-request register with whatever value is already cached. Nothing
            ' is modified first.
            oI2C.WriteI2C(objRegister)

            ' Thread.Sleep IS needed between enabling the ADC and requesting an ADC measurement
            Threading.Thread.Sleep(500)

            ' Reads &H3660 to &H3669 and &H3670 to &H3675, 16 registers in all. Each read stores
            ' its first byte into the cached register.
            For intI = &H3660 To &H3675
                Select Case intI
                    Case &H366A To &H366F
                        Continue For
                    Case Else
                        'Do nothing, code is to only read control/status regs configured above 
                End Select

                objRegister = objRegUpdatesADC.GetBadgerRegisterFromAddress(intI)
                objRegister.RegisterValue = oI2C.ReadI2C(objRegister)(0)
            Next intI


            ' Update controls
            Controller.UpdateControlsFromRegs(_frmADC.Name)

            ' Now update the register grid
            Dim objUI As New clsADCUI(_frmADC)
            objUI.ShowRegValues(objRegUpdatesADC.Registers, BadgerControls.BaseIndex.HEXADECIMAL)

        Catch ex As Exception
            ' Any failure in the sequence gives this single message. The Finally block still
            ' restores the cursor and the dongle status.
            MsgBox("Error during ADC conversion", MsgBoxStyle.Critical)
        Finally
            Controller.UpdateDongleStatus()
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads every register except Type "4" entries, the &amp;H3660 to &amp;H3675 range that
    ''' ADCConversion reads, and entries whose ReadWriteAttribute is 2. The results refresh the
    ''' controls, the grid and the scroll position.
    ''' </summary>
    Public Sub ReadRegistersADC()
        ' ********************************************************
        ' NO LONGER USED BY frmSPMI - See UpdateControlsFromRegs
        ' ********************************************************


        ' Change the cursor to an hourglass
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Try
            Dim intI As Integer

            Dim arybytData As Byte()

            ' The progress bar maximum equals the full list count, including the entries skipped
            ' below.
            Dim objRegisters As List(Of BadgerRegister) = objRegUpdatesADC.Registers

            _frmADC.ToolStripProgressBar1.Maximum = objRegisters.Count
            _frmADC.ToolStripProgressBar1.Visible = True

            For Each objRegister In objRegisters
                Select Case objRegister.Type
                    Case CStr(4)

                    Case Else
                        Select Case objRegister.FullAddress
                            Case &H3660 To &H3675


                            Case Else
                                ' Update Control Status registers
                                If Not objRegister.ReadWriteAttribute = 2 Then
                                    arybytData = oI2C.ReadI2C(objRegister)
                                    ' Check dongle for physical removal
                                    If oI2C.DongleConnected = False Then
                                        clsDongleInterface.GetDongleInterface.DongleConnected = False
                                        Exit Sub
                                    Else
                                        clsDongleInterface.GetDongleInterface.DongleConnected = True
                                    End If
                                    objRegister.RegisterValue = arybytData(0)
                                Else
                                    ' Do nothing: just prevents it from going into the default case below
                                End If

                        End Select 'Register type
                End Select 'Key word 

                ' Update the progress bar as the registers are read
                _frmADC.ToolStripProgressBar1.Value = intI
                intI += 1
            Next

            ' Update controls
            Controller.UpdateControlsFromRegs(_frmADC.Name)

            ' Now update the register grid
            Dim objUI As New clsADCUI(_frmADC)
            objUI.ShowRegValues(objRegUpdatesADC.Registers, BadgerControls.BaseIndex.HEXADECIMAL)

            ' Scroll the grid back to the top
            Controller.ScrollConfigGridByRegister(_frmADC.grdRegisters, 0)

        Catch ex As Exception
            MsgBox("Error reading registers", MsgBoxStyle.Critical)
        Finally
            Controller.UpdateDongleStatus()
            _frmADC.ToolStripProgressBar1.Value = 0
            _frmADC.ToolStripProgressBar1.Visible = False
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Sends only Type "6" registers, after setting stacked diode mode. Register values are not
    ''' changed here, so the device gets exactly what the grid and controls have put in the cache.
    ''' </summary>
    Public Sub WriteRegistersADC()

        ' Change the cursor to an hourglass
        Windows.Forms.Cursor.Current = Cursors.WaitCursor

        Try
            Dim objRegisters As List(Of BadgerRegister) = objRegUpdatesADC.Registers
            Dim objRegister As BadgerRegister


            EnableStackedDiodeMode()

            For Each objRegister In objRegisters
                Select Case objRegister.Type
                    Case CStr(6)
                        ' Write registers from Telemetry registers up
                        Select Case objRegister.FullAddress And &HFFL
                            Case &HD0, &HD8 To &HDB, &H46, &H51
                                Continue For
                        End Select 'Register type

                        ' Entries whose ReadWriteAttribute is "0" are never sent.
                        If Not objRegister.ReadWriteAttribute = "0" Then

                            oI2C.WriteI2C(objRegister)
                            ' Check dongle for physical removal
                            If oI2C.DongleConnected = False Then
                                clsDongleInterface.GetDongleInterface.DongleConnected = False
                                ' Stops writing the remaining registers. The Finally block still
                                ' refreshes dongle status and the cursor.
                                Exit Sub
                            Else
                                clsDongleInterface.GetDongleInterface.DongleConnected = True
                            End If
                        End If
                End Select 'Key word
            Next


        Catch ex As Exception
            MsgBox("Error writing registers", MsgBoxStyle.Critical)
        Finally
            Controller.UpdateDongleStatus()
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Enabling writes 128 to the telemetry register only. Disabling clears it, clears the hardware
    ''' conversion-needed register, and sets &amp;H36E7 to 128. Those two writes go out before the
    ''' telemetry register, which is written last in both cases.
    ''' </summary>
    Public Sub EnableTelemetry(ByVal blnEnable As Boolean)
        Dim objReg = objRegUpdatesADC.GetBadgerRegisterFromAddress(_frmADC.chkTelemetryEnable.Register)

        If blnEnable Then
            objReg.RegisterValue = 128 'BIT_7
        Else
            objReg.RegisterValue = 0
            'Disable individual convreq
            Dim FEC As BadgerRegister = objRegUpdatesADC.GetBadgerRegisterFromAddress(_frmADC.chkHWConvNeededCH1.Register)
            FEC.RegisterValue = 0

            'Micro Early Warning
            Dim objDirectTst As BadgerRegister = objRegUpdatesADC.GetBadgerRegisterFromAddress(&H36E7)
            ' Replaces the whole cached value of &H36E7, so only bit 7 remains set.
            objDirectTst.RegisterValue = 128

            oI2C.WriteI2C(FEC)
            oI2C.WriteI2C(objDirectTst)
            'End disable individual convreq

        End If

        oI2C.WriteI2C(objReg)

    End Sub

End Class
