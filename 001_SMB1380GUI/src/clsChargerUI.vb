' Mirrors charger register values onto the controls of one frmCharger and keeps that form's
' dependent controls, charts, register grid and derived labels consistent. ReadRegToCtrls walks
' every register in the shared register store and splits each register into its bit fields. It
' finds the control for each field, passes the extracted value to ReadRegToCtrlsHelper, and then
' refreshes polarity flags, current sums and enable states. The global gblnRead flag is set True
' for that refresh and also while UpdateFVCompensatedValues restores a selection. The chart
' methods build one parameter set from the form and draw it on the main chart, and also on the
' separate chart window once that window exists. The grid methods move values between the register
' grid and the same register store in both directions.
Imports SMB1380GUI.BadgerControls
Imports Microsoft.VisualBasic.PowerPacks

Public Class clsChargerUI


    ''' <summary>
    ''' The form that every method reads and writes. It is set once in the constructor and never
    ''' replaced, so one instance serves exactly one form.
    ''' </summary>
    Private _frmCharger As frmCharger

    ''' <summary>
    ''' Takes Object but stores it into a frmCharger field, so the argument is converted at run
    ''' time. Anything other than a frmCharger or Nothing fails here with an invalid cast.
    ''' </summary>
    Public Sub New(ByVal frm As Object)

        _frmCharger = frm



    End Sub

    ''' <summary>
    ''' Copies the values held in the register store onto the form's controls. It does nothing until
    ''' the module form is loaded. The order matters: the per-field loop runs first, then the two
    ''' special registers are handled, then the sums and EnableDisabledControls run, so the enable
    ''' rules see the checkboxes in their freshly set state.
    ''' </summary>
    Public Sub ReadRegToCtrls()

        If clsChargerGlobals.gblnIsModuleFormLoaded = False Then Exit Sub

        ' I am changing this to assume that blnUpdateFactorySettings is always 
        ' true when invoked
        ' But there may come a time when we want users to be able to read in values 
        ' without them being made the same as the factory default values

        ' Also adding in code to update the checkboxes that have inverted polarity
        ' These will have to be done based on named controls 

        Dim oBit As New clsBitManipulation
        Dim lngValue As Long
        Dim lngFullValue As Long

        ' Raised for the whole refresh and cleared at the end. UpdateFVCompensatedValues saves and
        ' restores this same flag around its own selection change.
        gblnRead = True

        ' Always True here. As a result, the branch in ReadRegToCtrlsHelper that disables
        ' trackbars differing from their factory default never runs from this caller.
        Dim blnUpdateFactorySettings As Boolean = True


        ' The settings layout is looked up by form name. Indexing it with a full register address,
        ' as curBadgerMain(s), yields the list of bit fields that register carries.
        Dim curBadgerMain As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmCharger.Name)




        Dim oReg As BadgerRegister
        ' The register store comes from a shared accessor, the same one the grid, search and
        ' compensation methods use, so all of them see the same values.
        Dim oRegUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates

        Dim colBadgerRegisters As List(Of BadgerRegister) = oRegUpdates.Registers

        Dim s As Long
        ' Each register is visited once. A register can carry several fields, and the inner loop
        ' handles each of them separately.
        For Each oReg In colBadgerRegisters

            s = oReg.FullAddress

            Dim colSettings As List(Of clsBadgerMain.BadgerSettings) = _
              curBadgerMain(s)

            For Each oSetting As clsBadgerMain.BadgerSettings In colSettings
                With oSetting
                    ' Fields of up to 8 bits live wholly in this register. The byte is masked to
                    ' 0-255, and GetIndex receives it together with the field's starting bit and
                    ' width.
                    If .NumOfBits <= 8 Then
                        ' current setting is found in a single register

                        Dim bytValue As Byte = oReg.RegisterValue
                        lngFullValue = bytValue And 255
                        lngValue = oBit.GetIndex(lngFullValue, .StartingBit, .NumOfBits)

                    ' 12-bit fields span two registers. This register supplies the low 8 bits, and
                    ' the register at the next address supplies bits 8-11 from its low nibble. For
                    ' example, this register 0x34 and next 0xA2: 0xA2 And &HF = 0x2, and (0x2 <<
                    ' 8) Or 0x34 = 0x234 = 564.
                    ElseIf .NumOfBits = 12 Then

                        Dim firstByte As Long = oReg.RegisterValue ' e.g. byte 1...this is the lower byte
                        Dim secondByte As Long = oRegUpdates.GetBadgerRegisterValueFromAddress(oReg.FullAddress + 1)

                        secondByte = secondByte And &HF

                        ' firstByte is masked with 255 so that only 8 bits enter the low half,
                        ' even though it is held as a Long.
                        lngFullValue = (secondByte << 8) Or (firstByte And 255)

                        lngValue = lngFullValue

                    Else
                        ' Any other width (9-11, or 13 and above) shows a message and marks the
                        ' value -1. That mark later skips the control update, but the control's
                        ' colour is still reset.
                        MsgBox("Invalid bit count")
                        lngValue = -1

                    End If


                    Dim oControl As Control
                    ' The control is searched within tabMain by register address, starting bit,
                    ' width and register type. The same lookup is used by HighlightControlPerReg
                    ' and the search dropdown.
                    oControl = curBadgerMain.GetControlFromRegBit(_frmCharger.tabMain, s, oSetting.StartingBit, oSetting.NumOfBits, oSetting.RegType)

                    ' A field with no control is skipped. The message appears only in Samba mode,
                    ' so in normal use missing controls pass silently.
                    If oControl Is Nothing Then
                        If gblnSambaMode Then
                            MsgBox("Could not find matching control for: " & vbCrLf & _
                            "Register: " & Hex(s) & vbCrLf & _
                            "Bit: " & oSetting.StartingBit & vbCrLf & _
                            "Num of bits: " & oSetting.NumOfBits)
                        End If
                    Else
                        ' Colours are reset on every read. Golden settings turn light grey only in
                        ' Samba mode, and everything else turns white. This also clears the yellow
                        ' left by HighlightControlPerReg on every control found here.
                        Dim colGoldenSettings As clsBadgerMain.SettingType = Controller.GetSettingTypeFromMainControl(oControl)
                        If colGoldenSettings = clsBadgerMain.SettingType.Golden Then
                            If gblnSambaMode Then
                                oControl.BackColor = Color.LightGray
                            Else
                                oControl.BackColor = Color.White
                            End If

                        Else
                            oControl.BackColor = Color.White
                        End If


                        ' -1 is the marker set by the invalid-width branch above. Every valid
                        ' value is non-negative because it is built from masked bytes.
                        If lngValue <> -1 Then
                            ReadRegToCtrlsHelper(oControl, s, lngValue, oSetting, blnUpdateFactorySettings)
                        End If

                    End If
                End With
            Next

        Next

        ' The part-select panel's register is read directly from the store. When bit 0 is 1, only
        ' channel 2 charges, so the dual-phase command checkbox is locked. When bit 0 is 0, the
        ' checkbox is usable.
        Dim oRegPart As BadgerRegister = oRegUpdates.GetBadgerRegisterFromAddress(_frmCharger.pnlPartSelect.Register)
        If (oRegPart.RegisterValue And 1) = 1 Then
            ' Channel 2 charging enabled (if bit = 1)
            ' Channel 1 + Channel 2 charging enabled (if bit = 0)
            _frmCharger.chkCommandDualPhase.Enabled = False

        Else

            _frmCharger.chkCommandDualPhase.Enabled = True
        End If

        ' also, the CHARGING_ENABLE_CMD bit has the polarity inverted.. so handle that also here...

        Dim oRegCharge As BadgerRegister = oRegUpdates.GetBadgerRegisterFromAddress(_frmCharger.pnlChargeEnablePolarity.Register)
        ' Bit 6 (&H40) of the register behind pnlChargeEnablePolarity decides whether
        ' chkCHARGING_ENABLE_CMD counts 0 as checked. ReadRegToCtrlsHelper consults
        ' InversePolarity whenever it sets a checkbox.
        If (oRegCharge.RegisterValue And &H40) = &H40 Then
            _frmCharger.chkCHARGING_ENABLE_CMD.InversePolarity = True
        Else
            ' this is the default position...
            _frmCharger.chkCHARGING_ENABLE_CMD.InversePolarity = False

        End If

        ' Val reads each combo's leading number and ignores trailing text, so "100" and "50" give
        ' "150". EnableDisabledControls, called just below, writes the same sum again with a "V"
        ' suffix unless gblnDisableOverRiding is set.
        _frmCharger.lblDigitalChgInhibitTh.Text = CStr(Val(_frmCharger.cboFVC_RECHARGE_THRESHOLD.Text) + Val(_frmCharger.cboFVC_CHARGE_INHIBIT_THRESHOLD.Text))

        ' Passing True rebuilds the step charging status list as well as the five sum labels.
        UpdateChargeCurrentSums(True)

        EnableDisabledControls()


        gblnRead = False
    End Sub

    ''' <summary>
    ''' Writes one field value into the control that represents it. The runtime type name,
    ''' upper-cased, selects the case, so "BadgerCheckbox" and "BadgerCheckBox" match alike. A
    ''' control is only changed when its register type is STATUS, CONTROL, TRIM or INTERRUPT and its
    ''' register, starting bit and width equal the field's. Controls of other register types are
    ''' left untouched.
    ''' </summary>
    Private Sub ReadRegToCtrlsHelper(ByVal mainCtrl As Control, ByVal intReg As Integer, _
    ByVal lngValue As Long, ByVal s As clsBadgerMain.BadgerSettings, _
        ByVal blnUpdateFactorySettings As Boolean)

        ' given the main control for the item and the register and value
        ' update the contained elements accordingly
        ' we know it's not a reserved bit, not golden, not label only,
        ' but may be inactive
        Dim strControlType As String = mainCtrl.GetType.Name.ToUpper

        Select Case strControlType
            ' A panel can hold controls for several fields of the same or other registers. Each
            ' child is therefore filtered against this field rather than assumed to belong to it.
            Case "BadgerPanel".ToUpper
                ' look at all controls in this panel
                ' if control is a radio button, check if it is proper radio button
                Dim c As Control
                For Each c In mainCtrl.Controls

                    Dim strControlTypeName As String = c.GetType.Name.ToUpper

                    Select Case strControlTypeName
                        Case "BadgerRadioButton".ToUpper

                            Dim oRadio As BadgerRadioButton = CType(c, BadgerRadioButton)
                            If oRadio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                            oRadio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                            oRadio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                            oRadio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                                If oRadio.Register = intReg And oRadio.StartingBit = s.StartingBit And _
                                oRadio.NumOfBits = s.NumOfBits Then

                                    ' Each radio button carries the value it stands for in
                                    ' SettingIndex. Only the button whose SettingIndex equals the
                                    ' value is checked, and the matching siblings are cleared, so
                                    ' a value with no matching button leaves all of them cleared.
                                    If oRadio.SettingIndex = lngValue Then
                                        oRadio.Checked = True

                                    Else

                                        oRadio.Checked = False

                                    End If
                                End If
                            End If
                            oRadio = Nothing

                        Case "BadgerCheckBox".ToUpper
                            Dim oCheck As BadgerCheckBox = CType(c, BadgerCheckBox)

                            If oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                            oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                            oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                            oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                                If oCheck.Register = intReg And oCheck.StartingBit = s.StartingBit And _
                                oCheck.NumOfBits = s.NumOfBits Then
                                    ' Normal polarity checks only on 1, and inverse polarity
                                    ' checks only on 0. Any other value, as from a wider field,
                                    ' unchecks the box in both modes.
                                    If Not oCheck.InversePolarity Then

                                        If lngValue = 1 Then
                                            oCheck.Checked = True

                                        Else

                                            oCheck.Checked = False

                                        End If
                                    Else
                                        If lngValue = 0 Then
                                            oCheck.Checked = True

                                        Else

                                            oCheck.Checked = False

                                        End If

                                    End If
                                End If
                            End If
                            oCheck = Nothing


                        Case "BadgerTrackBar".ToUpper
                            Dim oTrack As BadgerTrackBar = CType(c, BadgerTrackBar)
                            ' update if register and bit match this s
                            If oTrack.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                            oTrack.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                            oTrack.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                            oTrack.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then


                                ' Only the False path acts: it disables a matching trackbar whose
                                ' FactoryDefault differs from the value read. The True path sets
                                ' nothing on the trackbar.
                                If Not blnUpdateFactorySettings Then
                                    If oTrack.Register = intReg And oTrack.FactoryDefault <> lngValue And _
                                    oTrack.StartingBit = s.StartingBit And _
                                    oTrack.NumOfBits = s.NumOfBits Then

                                        oTrack.Enabled = False

                                    End If

                                Else
                                    If oTrack.Register = intReg And oTrack.StartingBit = s.StartingBit And _
                                    oTrack.NumOfBits = s.NumOfBits Then

                                    End If

                                End If
                            End If
                            oTrack = Nothing


                        Case "BadgerComboBox".ToUpper

                            Dim oCombo As BadgerComboBox = CType(c, BadgerComboBox)

                            If oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                            oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                            oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                            oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then

                                ' The combo is given the raw field value rather than a list
                                ' position, so GetItemDataIndex translates the value into the
                                ' index to select.
                                If oCombo.Register = intReg And oCombo.StartingBit = s.StartingBit And _
                                oCombo.NumOfBits = s.NumOfBits Then

                                    ' 12.4.1-set if matched to intended value

                                    oCombo.SelectedIndex = oCombo.GetItemDataIndex(lngValue)

                                End If
                            End If
                            oCombo = Nothing


                    End Select
                Next


            ' A checkbox can also be the field's own main control instead of a panel child. The
            ' polarity rules are the same as inside a panel.
            Case "BadgerCheckbox".ToUpper
                Dim oCheck As BadgerCheckBox = CType(mainCtrl, BadgerCheckBox)

                If oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                oCheck.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                    If oCheck.Register = intReg And oCheck.StartingBit = s.StartingBit And _
                    oCheck.NumOfBits = s.NumOfBits Then


                        If Not oCheck.InversePolarity Then

                            If lngValue = 1 Then
                                oCheck.Checked = True

                            Else

                                oCheck.Checked = False

                            End If
                        Else
                            If lngValue = 0 Then
                                oCheck.Checked = True

                            Else

                                oCheck.Checked = False

                            End If

                        End If

                    End If
                End If
                oCheck = Nothing


            Case "BadgerComboBox".ToUpper

                Dim oCombo As BadgerComboBox = CType(mainCtrl, BadgerComboBox)

                If oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                oCombo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then

                    If oCombo.Register = intReg And oCombo.StartingBit = s.StartingBit And _
                    oCombo.NumOfBits = s.NumOfBits Then
                        ' Same translation from raw value to list position as for combos inside a
                        ' panel.
                        oCombo.SelectedIndex = oCombo.GetItemDataIndex(lngValue)

                    End If
                End If
                oCombo = Nothing

            Case "ShapeContainer".ToUpper

                ' An LED-style indicator is found as a ShapeContainer. Only its first shape is
                ' used, and that shape must be a BadgerOvalShape, or the cast throws.
                Dim oCircle As BadgerOvalShape = CType(CType(mainCtrl, ShapeContainer).Shapes.Item(0), BadgerOvalShape)
                ' normally you would use FillColor, but for UI elements we use a different set of color functions
                If lngValue = 0 Then
                    ' The value 0 picks FalseColor and 1 picks TrueColor. Any other value leaves
                    ' the fill as it was, and Invalidate repaints in every case.
                    oCircle.FillColor = oCircle.FalseColor
                ElseIf lngValue = 1 Then
                    oCircle.FillColor = oCircle.TrueColor
                End If

                oCircle.Invalidate()

            Case "BadgerStatusLabel".ToUpper

                Dim oLabel As BadgerStatusLabel = CType(mainCtrl, BadgerStatusLabel)

                Dim items As clsBadgerIF.StatusTextItems = oLabel.StatusTextItems
                ' The value selects an entry of the label's status list. For
                ' lblStep_Charging_Status, UpdateChargeCurrentSums builds entries 0-7.
                mainCtrl.Text = items.Item(lngValue).Text


        End Select

    End Sub


    ''' <summary>
    ''' Redraws the main chart from the form's current settings, and refreshes the separate chart
    ''' window too if it has already been created. Any exception here is swallowed without a
    ''' message, unlike LoadChart2 and PlotChart2.
    ''' </summary>
    Public Sub PlotChart()
        Try

            Dim bcp As clsChargerGlobals.BatteryChargerParams = GetBCParamsFromGUI()
            Dim oChartUI As clsChartUI = clsChartUI.GetChartUI

            oChartUI.PlotChart(_frmCharger.Chart1, bcp)

            If clsChargerGlobals.frmChart Is Nothing Then
            Else
                PlotChart2(oChartUI)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub LoadChart2()
        Try
            Dim oChartUI As clsChartUI = clsChartUI.GetChartUI

            ' The chart window is created and its chart loaded only on first use. Later calls
            ' reuse the window stored in clsChargerGlobals.frmChart, which PlotChart also checks.
            If clsChargerGlobals.frmChart Is Nothing Then
                clsChargerGlobals.frmChart = New frmChart
                oChartUI.LoadChart(clsChargerGlobals.frmChart.Chart1)
            End If

            PlotChart2(oChartUI)
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Collects charger parameters from the form. Val takes the leading number of each text, so
    ''' "4.2V" gives 4.2 and text with no leading number gives 0.
    ''' </summary>
    Private Function GetBCParamsFromGUI() As clsChargerGlobals.BatteryChargerParams
        With _frmCharger

            Dim iPreCharge As Double = Val(.cboPreChargeCurrent.Text)
            Dim VPreFast As Double
            ' The radio buttons are tested in order and the last checked one wins. With none
            ' checked, the threshold stays 0; the termination current below behaves the same way.
            If .optPre2FastThreshold0.Checked Then
                VPreFast = Val(.optPre2FastThreshold0.Text)
            End If
            If .optPre2FastThreshold1.Checked Then
                VPreFast = Val(.optPre2FastThreshold1.Text)
            End If
            If .optPre2FastThreshold2.Checked Then
                VPreFast = Val(.optPre2FastThreshold2.Text)
            End If
            If .optPre2FastThreshold3.Checked Then
                VPreFast = Val(.optPre2FastThreshold3.Text)
            End If

            Dim iEOC As Double
            If .optTerminationCurrent0.Checked Then
                iEOC = Val(.optTerminationCurrent0.Text)
            End If
            If .optTerminationCurrent1.Checked Then
                iEOC = Val(.optTerminationCurrent1.Text)
            End If
            If .optTerminationCurrent2.Checked Then
                iEOC = Val(.optTerminationCurrent2.Text)
            End If
            If .optTerminationCurrent3.Checked Then
                iEOC = Val(.optTerminationCurrent3.Text)
            End If
            If .optTerminationCurrent4.Checked Then
                iEOC = Val(.optTerminationCurrent4.Text)
            End If
            If .optTerminationCurrent5.Checked Then
                iEOC = Val(.optTerminationCurrent5.Text)
            End If
            If .optTerminationCurrent6.Checked Then
                iEOC = Val(.optTerminationCurrent6.Text)
            End If
            If .optTerminationCurrent7.Checked Then
                iEOC = Val(.optTerminationCurrent7.Text)
            End If

            ' With current termination unchecked, the termination current becomes 1, whatever
            ' option is selected.
            If Not .chkCurrentTerminationEnabled.Checked Then
                iEOC = 1
            End If

            Dim VFloat As Double = Val(.cboFloatVoltage.Text)
            Dim iBattery As Double = Val(.cboFastChargeCurrent.Text)
            Dim iIn As Double
            ' The input current comes from the DCIN limit when optInputPriority0 is checked, and
            ' otherwise from the USBIN limit.
            If .optInputPriority0.Checked Then
                iIn = Val(.cboDCINICL.Text)
            Else
                iIn = Val(.cboUSBINICL.Text)
            End If

            Dim VIn As Double = .txtVinChart.Value

            ' The series resistance is fixed at 0.05 and is not read from the form.
            Dim ESR As Double = 0.05


            Dim bcp As New clsChargerGlobals.BatteryChargerParams
            bcp.InputCurrent = iIn
            bcp.FastChargeCurrent = iBattery
            bcp.PreChargeCurrent = iPreCharge
            bcp.InputVoltage = VIn
            bcp.Pre2FastThreshold = VPreFast
            bcp.ESR = ESR
            bcp.TerminationCurrent = iEOC
            bcp.FloatVoltage = VFloat

            Return bcp

        End With
    End Function
    ''' <summary>
    ''' Fills the chart window's labels with units (mA for currents, V for voltages) and plots the
    ''' same parameters there. It needs clsChargerGlobals.frmChart to be set, which both callers
    ''' check or ensure first. For example, a pre-charge current of 100 shows as "100mA". Show makes
    ''' the window visible on every call, and errors are reported in a message box.
    ''' </summary>
    Private Sub PlotChart2(ByVal _chartUI As clsChartUI)

        ' we are assuming the frmChart object has no variable associated with it
        ' instead of a reference variable we are doing a destructive test against the global form object

        Try

            Dim bcp As clsChargerGlobals.BatteryChargerParams = GetBCParamsFromGUI

            With clsChargerGlobals.frmChart
                .lblIPre.Text = bcp.PreChargeCurrent.ToString + "mA"
                .lblPreFast.Text = bcp.Pre2FastThreshold.ToString + "V"
                .lblFloat.Text = bcp.FloatVoltage.ToString + "V"
                .lblITerm.Text = bcp.TerminationCurrent.ToString + "mA"
                .lblIBatt.Text = bcp.FastChargeCurrent.ToString + "mA"
                .lblIIn.Text = bcp.InputCurrent.ToString + "mA"
                .lblVIn.Text = bcp.InputVoltage.ToString + "V"
            End With

            _chartUI.PlotChart(clsChargerGlobals.frmChart.Chart1, bcp)
            clsChargerGlobals.frmChart.Show()

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Makes every page of the given tab control white.
    ''' </summary>
    Public Sub SetTabControlBackColor(ByVal tb As TabControl)
        Dim tp As TabPage
        For Each tp In tb.TabPages


            tp.BackColor = Color.White

        Next

    End Sub


    ''' <summary>
    ''' Applies the enable rules: each option group follows the checkbox or radio button that
    ''' governs it. Nothing changes while gblnDisableOverRiding is set. Because it reads Checked
    ''' states, call it after the checkboxes hold their final values, as ReadRegToCtrls does.
    ''' </summary>
    Public Sub EnableDisabledControls()

        With _frmCharger
            ' some default actions
            ' Example, if auto-recharge is enabled, then enable the relevant thresholds
            If Not gblnDisableOverRiding Then

                If .chkAutoRechargeEnabled.Checked Then

                    .optRechargeThreshold0.Enabled = True
                    .optRechargeThreshold1.Enabled = True
                    .optRechargeThreshold2.Enabled = True
                    .optRechargeThreshold3.Enabled = True

                Else

                    .optRechargeThreshold0.Enabled = False
                    .optRechargeThreshold1.Enabled = False
                    .optRechargeThreshold2.Enabled = False
                    .optRechargeThreshold3.Enabled = False

                End If

                ' if charger inhibit is enabled, then enable the threshold selection control
                If .chkChargerInhibitEnabled.Checked Then

                    .optInhibit0.Enabled = True
                    .optInhibit1.Enabled = True
                    .optInhibit2.Enabled = True
                    .optInhibit3.Enabled = True

                Else

                    .optInhibit0.Enabled = False
                    .optInhibit1.Enabled = False
                    .optInhibit2.Enabled = False
                    .optInhibit3.Enabled = False

                End If

                ' if current termination is disabled, then disable the selection control
                If .chkCurrentTerminationEnabled.Checked Then

                    .optTerminationCurrent0.Enabled = True
                    .optTerminationCurrent1.Enabled = True
                    .optTerminationCurrent2.Enabled = True
                    .optTerminationCurrent3.Enabled = True
                    .optTerminationCurrent4.Enabled = True
                    .optTerminationCurrent5.Enabled = True
                    .optTerminationCurrent6.Enabled = True
                    .optTerminationCurrent7.Enabled = True


                Else

                    .optTerminationCurrent0.Enabled = False
                    .optTerminationCurrent1.Enabled = False
                    .optTerminationCurrent2.Enabled = False
                    .optTerminationCurrent3.Enabled = False
                    .optTerminationCurrent4.Enabled = False
                    .optTerminationCurrent5.Enabled = False
                    .optTerminationCurrent6.Enabled = False
                    .optTerminationCurrent7.Enabled = False

                End If

                ' if precharge-fastcharge selection is set to 0 then disable the selection control
                Dim blnIsPrechargeTrans0 As Boolean = .optPre2FastChargeTransition0.Checked

                ' The pre-to-fast threshold options are usable only while transition option 0 is
                ' selected.
                .optPre2FastThreshold0.Enabled = blnIsPrechargeTrans0
                .optPre2FastThreshold1.Enabled = blnIsPrechargeTrans0
                .optPre2FastThreshold2.Enabled = blnIsPrechargeTrans0
                .optPre2FastThreshold3.Enabled = blnIsPrechargeTrans0

                ' if either safety timer is disabled, disable the selection control
                Dim blnIsPCSafetyTimerEnabled As Boolean = .chkPCSafetyTimerEnabled.Checked
                ' Each safety timer's timeout group follows its own enable checkbox independently.
                .optPreChargeSafetyTimerTimeout0.Enabled = blnIsPCSafetyTimerEnabled
                .optPreChargeSafetyTimerTimeout1.Enabled = blnIsPCSafetyTimerEnabled
                .optPreChargeSafetyTimerTimeout2.Enabled = blnIsPCSafetyTimerEnabled
                .optPreChargeSafetyTimerTimeout3.Enabled = blnIsPCSafetyTimerEnabled

                Dim blnIsFCSafetyTimerEnabled As Boolean = .chkFCSafetyTimerEnabled.Checked
                .optTotalChargeSafetyTimerTimeout0.Enabled = blnIsFCSafetyTimerEnabled
                .optTotalChargeSafetyTimerTimeout1.Enabled = blnIsFCSafetyTimerEnabled
                .optTotalChargeSafetyTimerTimeout2.Enabled = blnIsFCSafetyTimerEnabled
                .optTotalChargeSafetyTimerTimeout3.Enabled = blnIsFCSafetyTimerEnabled

                ' if BATOCP is disabled, disable the reset timer controls

                .chkBATOCPResetTimerEnable.Enabled = .chkBATOCPEnable.Checked

                ' if BATOCP is disabled, disable the reset timer controls
                Dim blnIsBATOCPEnabled As Boolean = .chkBATOCPEnable.Checked And .chkBATOCPResetTimerEnable.Checked

                ' disable reset timer selections if reset timer disabled
                .optBATOCPResetTimer0.Enabled = blnIsBATOCPEnabled
                .optBATOCPResetTimer1.Enabled = blnIsBATOCPEnabled
                .optBATOCPResetTimer2.Enabled = blnIsBATOCPEnabled
                .optBATOCPResetTimer3.Enabled = blnIsBATOCPEnabled
                .optBATOCPResetTimer4.Enabled = blnIsBATOCPEnabled
                .optBATOCPResetTimer5.Enabled = blnIsBATOCPEnabled
                .optBATOCPResetTimer6.Enabled = blnIsBATOCPEnabled
                .optBATOCPResetTimer7.Enabled = blnIsBATOCPEnabled

                ' disable interrupt timers if long term interrupt disabled
                Dim blnIsBATOCPIntEnabled As Boolean = .chkBATOCPEnable.Checked

                ' The interrupt and delay timeout groups depend only on the BATOCP enable, whereas
                ' the reset timer options above need both BATOCP and its reset timer enabled.
                .optBATOCP_INT_TIMEOUT0.Enabled = blnIsBATOCPIntEnabled
                .optBATOCP_INT_TIMEOUT1.Enabled = blnIsBATOCPIntEnabled
                .optBATOCP_INT_TIMEOUT2.Enabled = blnIsBATOCPIntEnabled
                .optBATOCP_INT_TIMEOUT3.Enabled = blnIsBATOCPIntEnabled
                .optBATOCP_INT_TIMEOUT4.Enabled = blnIsBATOCPIntEnabled
                .optBATOCP_INT_TIMEOUT5.Enabled = blnIsBATOCPIntEnabled
                .optBATOCP_INT_TIMEOUT6.Enabled = blnIsBATOCPIntEnabled
                .optBATOCP_INT_TIMEOUT7.Enabled = blnIsBATOCPIntEnabled

                ' disable actions if short term interrupt disabled

                Dim blnIsBATOCPDelayIntEnabled As Boolean = .chkBATOCPEnable.Checked

                .optBATOCP_DELAY_TIMEOUT0.Enabled = blnIsBATOCPDelayIntEnabled
                .optBATOCP_DELAY_TIMEOUT1.Enabled = blnIsBATOCPDelayIntEnabled
                .optBATOCP_DELAY_TIMEOUT2.Enabled = blnIsBATOCPDelayIntEnabled
                .optBATOCP_DELAY_TIMEOUT3.Enabled = blnIsBATOCPDelayIntEnabled
                .optBATOCP_DELAY_TIMEOUT4.Enabled = blnIsBATOCPDelayIntEnabled
                .optBATOCP_DELAY_TIMEOUT5.Enabled = blnIsBATOCPDelayIntEnabled
                .optBATOCP_DELAY_TIMEOUT6.Enabled = blnIsBATOCPDelayIntEnabled
                .optBATOCP_DELAY_TIMEOUT7.Enabled = blnIsBATOCPDelayIntEnabled


                ' disable several settings if step charging is disabled

                Dim blnIsStepEnabled As Boolean = .chkStepChargingEnable.Checked
                ' All step charging controls first follow the enable checkbox. The mode test below
                ' then overrides the FV delta combos.
                .optStepChargingMode0.Enabled = blnIsStepEnabled
                .optStepChargingMode1.Enabled = blnIsStepEnabled
                .optStepChargingSOCFailOption0.Enabled = blnIsStepEnabled
                .optStepChargingSOCFailOption1.Enabled = blnIsStepEnabled

                .optStepChargingUpdateRequestTimeout0.Enabled = blnIsStepEnabled
                .optStepChargingUpdateRequestTimeout1.Enabled = blnIsStepEnabled
                .optStepChargingUpdateRequestTimeout2.Enabled = blnIsStepEnabled
                .optStepChargingUpdateRequestTimeout3.Enabled = blnIsStepEnabled

                .optStepChargingUpdateFailTimeout0.Enabled = blnIsStepEnabled
                .optStepChargingUpdateFailTimeout1.Enabled = blnIsStepEnabled
                .optStepChargingUpdateFailTimeout2.Enabled = blnIsStepEnabled
                .optStepChargingUpdateFailTimeout3.Enabled = blnIsStepEnabled

                .cboStepChargingVBATT_SOC_Threshold1.Enabled = blnIsStepEnabled
                .cboStepChargingVBATT_SOC_Threshold2.Enabled = blnIsStepEnabled
                .cboStepChargingVBATT_SOC_Threshold3.Enabled = blnIsStepEnabled
                .cboStepChargingVBATT_SOC_Threshold4.Enabled = blnIsStepEnabled

                .cboStepChargingCurrentDelta1.Enabled = blnIsStepEnabled
                .cboStepChargingCurrentDelta2.Enabled = blnIsStepEnabled
                .cboStepChargingCurrentDelta3.Enabled = blnIsStepEnabled
                .cboStepChargingCurrentDelta4.Enabled = blnIsStepEnabled
                .cboStepChargingCurrentDelta5.Enabled = blnIsStepEnabled

                .cboStepChargingFVDelta1.Enabled = blnIsStepEnabled
                .cboStepChargingFVDelta2.Enabled = blnIsStepEnabled
                .cboStepChargingFVDelta3.Enabled = blnIsStepEnabled
                .cboStepChargingFVDelta4.Enabled = blnIsStepEnabled


                ' if in Voltage delta mode, disable the current threshold table contents
                If .optStepChargingMode0.Checked Then


                    ' Mode 0 turns the FV delta combos off even with step charging enabled. Mode
                    ' 1, below, turns them on, and in both modes the SOC threshold combos follow
                    ' the enable checkbox. With neither mode selected, the settings above stand.
                    .cboStepChargingFVDelta1.Enabled = False
                    .cboStepChargingFVDelta2.Enabled = False
                    .cboStepChargingFVDelta3.Enabled = False
                    .cboStepChargingFVDelta4.Enabled = False
                    .cboStepChargingVBATT_SOC_Threshold1.Enabled = .chkStepChargingEnable.Checked
                    .cboStepChargingVBATT_SOC_Threshold2.Enabled = .chkStepChargingEnable.Checked
                    .cboStepChargingVBATT_SOC_Threshold3.Enabled = .chkStepChargingEnable.Checked
                    .cboStepChargingVBATT_SOC_Threshold4.Enabled = .chkStepChargingEnable.Checked

                ElseIf .optStepChargingMode1.Checked Then


                    .cboStepChargingFVDelta1.Enabled = True
                    .cboStepChargingFVDelta2.Enabled = True
                    .cboStepChargingFVDelta3.Enabled = True
                    .cboStepChargingFVDelta4.Enabled = True
                    .cboStepChargingVBATT_SOC_Threshold1.Enabled = .chkStepChargingEnable.Checked
                    .cboStepChargingVBATT_SOC_Threshold2.Enabled = .chkStepChargingEnable.Checked
                    .cboStepChargingVBATT_SOC_Threshold3.Enabled = .chkStepChargingEnable.Checked
                    .cboStepChargingVBATT_SOC_Threshold4.Enabled = .chkStepChargingEnable.Checked

                Else

                End If

                ' enable/disable AICL settings
                Dim blnIsAICLEnabled As Boolean = .chkEnableDCINAICL.Checked
                .optDCIN5VAICLThreshold0.Enabled = blnIsAICLEnabled
                .optDCIN5VAICLThreshold1.Enabled = blnIsAICLEnabled


                .optDCIN59AICLThreshold0.Enabled = blnIsAICLEnabled
                .optDCIN59AICLThreshold1.Enabled = blnIsAICLEnabled
                .optDCIN59AICLThreshold2.Enabled = blnIsAICLEnabled
                .optDCIN59AICLThreshold3.Enabled = blnIsAICLEnabled

                ' With DCIN AICL on, the two threshold groups become exclusive. Allowance option 7
                ' or 8 disables the 5V thresholds and enables the DCIN59 thresholds, and any other
                ' allowance does the reverse. With AICL off, both groups stay disabled from above.
                If (blnIsAICLEnabled) Then
                    ' determine if we are in the 500mA range or not
                    Dim blnIsLow As Boolean = .optDCINAdapterAllowance8.Checked Or _
                        .optDCINAdapterAllowance7.Checked

                    ' In 500mA mode, we disable the 5V settings

                    ' invert sense
                    .optDCIN5VAICLThreshold0.Enabled = Not blnIsLow
                    .optDCIN5VAICLThreshold1.Enabled = Not blnIsLow

                    ' in 500mA region, we disable the allowances

                    .optDCIN59AICLThreshold0.Enabled = blnIsLow
                    .optDCIN59AICLThreshold1.Enabled = blnIsLow
                    .optDCIN59AICLThreshold2.Enabled = blnIsLow
                    .optDCIN59AICLThreshold3.Enabled = blnIsLow


                End If

                Dim blnIsAICLEnabled2 As Boolean = .chkEnableUSBINAICL.Checked
                .optUSBIN5VTrip0.Enabled = blnIsAICLEnabled2
                .optUSBIN5VTrip1.Enabled = blnIsAICLEnabled2

                .optUSBINContTrip0.Enabled = blnIsAICLEnabled2
                .optUSBINContTrip1.Enabled = blnIsAICLEnabled2
                .optUSBINContTrip2.Enabled = blnIsAICLEnabled2
                .optUSBINContTrip3.Enabled = blnIsAICLEnabled2

                ' The same exclusive rule applies to USBIN: allowance option 7 or 8 enables the
                ' continuous trip options and disables the 5V trip options, and any other
                ' allowance does the reverse.
                If (blnIsAICLEnabled2) Then
                    ' determine if we are in the 500mA range or not
                    Dim blnIsUSBLow As Boolean = .optUSBINAdapterAllowance8.Checked Or _
                        .optUSBINAdapterAllowance7.Checked

                    ' In 500mA mode, we disable the 5V settings

                    ' invert sense
                    .optUSBIN5VTrip0.Enabled = Not blnIsUSBLow
                    .optUSBIN5VTrip1.Enabled = Not blnIsUSBLow

                    ' in 500mA region, we disable the allowances

                    .optUSBINContTrip0.Enabled = blnIsUSBLow
                    .optUSBINContTrip1.Enabled = blnIsUSBLow
                    .optUSBINContTrip2.Enabled = blnIsUSBLow
                    .optUSBINContTrip3.Enabled = blnIsUSBLow

                End If


                ' disable 51 bit if mode 1 is set to charge
                Dim blnIsUSBInCharging As Boolean = .optUSBINModeCharge0.Checked
                ' The two USB51 mode options are usable only while USBIN charge mode option 0 is
                ' selected.
                If blnIsUSBInCharging Then
                    .optUSB51Mode0.Enabled = True
                    .optUSB51Mode1.Enabled = True

                Else
                    .optUSB51Mode0.Enabled = False
                    .optUSB51Mode1.Enabled = False

                End If

                ' verify the current limit as selected by SELECT bit

                If .optUSBSelect0.Checked Then

                    ' Only the captions change with the SELECT option: "100mA"/"500mA" when
                    ' optUSBSelect0 is checked, and "150mA"/"900mA" otherwise. The options
                    ' themselves keep their positions.
                    .optUSB51Mode0.Text = "100mA"
                    .optUSB51Mode1.Text = "500mA"
                Else

                    .optUSB51Mode0.Text = "150mA"
                    .optUSB51Mode1.Text = "900mA"

                End If


                ' The ZIN ICL panel and its three combos are usable only when optZINICLEnable1 is
                ' selected.
                .pnlWiPwrICL.Enabled = .optZINICLEnable1.Checked
                .cboZINICLHV.Enabled = .optZINICLEnable1.Checked
                .cboZINICLLV.Enabled = .optZINICLEnable1.Checked
                .cboZINICLPT.Enabled = .optZINICLEnable1.Checked

                ' a few special updates for this release...
                If .optChgOKControl1.Checked Then
                    ' With optChgOKControl1 selected, the wireless charging disable checkbox is
                    ' forced unchecked and locked. Otherwise it is only unlocked and keeps
                    ' whatever state it had.
                    .chkCommandWirelessChargingDisabled.Checked = False
                    .chkCommandWirelessChargingDisabled.Enabled = False
                Else
                    .chkCommandWirelessChargingDisabled.Enabled = True
                End If

                ' This whole group is usable only when optUSBMode0 is selected. Any other USB mode
                ' disables it.
                .chkWaitForAPSD.Enabled = .optUSBMode0.Checked 'Charging Only
                .chkFactoryModeDetectable.Enabled = .optUSBMode0.Checked
                .chkFactoryModeDisablesCharging.Enabled = .optUSBMode0.Checked
                .chkSuspendNonCompliantChargeEnable.Enabled = .optUSBMode0.Checked
                .pnlAPSDStart.Enabled = .optUSBMode0.Checked
                .pnlCurrentSource.Enabled = .optUSBMode0.Checked
                .pnlTerminateOnOC.Enabled = .optUSBMode0.Checked
                .chkTrySourceModeEnable.Enabled = .optUSBMode0.Checked
                .chkUSBFactoryModeEnable.Enabled = .optUSBMode0.Checked
                .pnlVCONNSoftStartRate.Enabled = .optUSBMode0.Checked
                .pnlUFP.Enabled = .optUSBMode0.Checked
                .pnlVCONNEnableBy.Enabled = .optUSBMode0.Checked
                .chkVCONNEnableHigh.Enabled = .optUSBMode0.Checked
                .chkTypeCDisableTrue.Enabled = .optUSBMode0.Checked

                .optUSBPHYONConfig0.Enabled = .chkPHYONFunctionEnabled.Checked
                .optUSBPHYONConfig1.Enabled = .chkPHYONFunctionEnabled.Checked
                .optPHYONSelect0.Enabled = .chkPHYONFunctionEnabled.Checked
                .optPHYONSelect1.Enabled = .chkPHYONFunctionEnabled.Checked

                ' The compensation combo is disabled only when both hot and cold compensation are
                ' off. Either one on enables it.
                If Not .chkHotSLFloatVoltageCompEnabled.Checked And Not .chkColdSLFloatVoltageCompEnabled.Checked Then
                    .cboFloatVoltageCompensation.Enabled = False
                Else

                    .cboFloatVoltageCompensation.Enabled = True
                End If


                ' The watchdog interrupt, stop-charge and timer options all follow the main
                ' watchdog enable checkbox.
                Dim blnWDTEnabled As Boolean = .chkWatchdogTimerEnabled.Checked
                .chkAFPWatchdogTimerEnabled.Enabled = blnWDTEnabled
                .chkBarkWatchdogIntEnabled.Enabled = blnWDTEnabled
                .chkBiteWatchdogIntEnabled.Enabled = blnWDTEnabled
                .chkStopChgBiteWDogExpiryEnable.Enabled = blnWDTEnabled

                .optSnarlWDTimer0.Enabled = blnWDTEnabled
                .optSnarlWDTimer1.Enabled = blnWDTEnabled
                .optSnarlWDTimer2.Enabled = blnWDTEnabled
                .optSnarlWDTimer3.Enabled = blnWDTEnabled
                .optSnarlWDTimer4.Enabled = blnWDTEnabled
                .optSnarlWDTimer5.Enabled = blnWDTEnabled
                .optSnarlWDTimer6.Enabled = blnWDTEnabled
                .optSnarlWDTimer7.Enabled = blnWDTEnabled

                .optBarkWDTimer0.Enabled = blnWDTEnabled
                .optBarkWDTimer1.Enabled = blnWDTEnabled
                .optBarkWDTimer2.Enabled = blnWDTEnabled
                .optBarkWDTimer3.Enabled = blnWDTEnabled

                .optBiteWDTimer0.Enabled = blnWDTEnabled
                .optBiteWDTimer1.Enabled = blnWDTEnabled
                .optBiteWDTimer2.Enabled = blnWDTEnabled
                .optBiteWDTimer3.Enabled = blnWDTEnabled


                ' The same sum as in ReadRegToCtrls, written here with a "V" suffix and only once
                ' the module form is loaded.
                If clsChargerGlobals.gblnIsModuleFormLoaded Then .lblDigitalChgInhibitTh.Text = CStr(Val(.cboFVC_RECHARGE_THRESHOLD.Text) + Val(.cboFVC_CHARGE_INHIBIT_THRESHOLD.Text)) + "V"

                ' Using analog charging levels disables all four digital threshold combos.
                .cboFVC_CHARGE_INHIBIT_THRESHOLD.Enabled = Not .chkUseAnalogChargingLevels.Checked
                .cboFVC_RECHARGE_THRESHOLD.Enabled = Not .chkUseAnalogChargingLevels.Checked
                .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Enabled = Not .chkUseAnalogChargingLevels.Checked
                .cboFVC_FULL_ON_THRESHOLD.Enabled = Not .chkUseAnalogChargingLevels.Checked

            End If


        End With

    End Sub


    ''' <summary>
    ''' Pushes every grid row into the register store. Column 0 holds the address and column 1 the
    ''' value, both parsed as hexadecimal, and hex format is selected first. For example, a row
    ''' "1A", "FF" calls UpdateBadgerRegister(26, 255). Text that is not valid hex makes CLng throw,
    ''' which this method does not catch, and rows before it have already been stored.
    ''' </summary>
    Public Sub UpdateRegValuesFromGrid()
        Dim c As DataGridView = _frmCharger.grdRegisters

        _frmCharger.optFormatHex.Checked = True

        ' only important thing is whether reading memory or a set address
        ' hex, dec etc. have been normalized by action in the grid

        If c Is Nothing Then
            Exit Sub

        End If

        Dim strReg As Long = 0
        Dim intVal As Integer = 0
        With c
            ' updating the textbox...

            For intIndex As Integer = 0 To c.Rows.Count - 1

                ' A blank value cell is written back as "00", so the grid shows the value that
                ' gets stored.
                If Len(Trim(c.Rows(intIndex).Cells(1).Value)) = 0 Then
                    c.Rows(intIndex).Cells(1).Value = "00"

                End If

                ' CLng returns a Long that is narrowed into the Integer intVal. A two-digit hex
                ' cell (at most 255) always fits.
                intVal = CLng("&h" & c.Rows(intIndex).Cells(1).Value)

                strReg = CLng("&h" + c.Rows(intIndex).Cells(0).Value.ToString)

                Dim oRegUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
                oRegUpdates.UpdateBadgerRegister(strReg, intVal)

            Next

        End With

    End Sub

    ''' <summary>
    ''' Refreshes the grid's value column from the register store in the requested base. The rows
    ''' and their address column stay as they are.
    ''' </summary>
    Public Sub ShowRegValues(ByVal lstRegisters As List(Of BadgerRegister), ByVal intBasex As Integer)
        Dim grd As DataGridView = _frmCharger.grdRegisters
        ShowRegValuesHelper(grd, intBasex)
    End Sub
    Private Sub ShowRegValuesHelper(ByVal grd As DataGridView, ByVal intBase As Integer)

        Dim oComm As New clsCommonFunctions
        Dim oRegUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates

        ' Writing registers from dgGrid should first update registers accordingly...

        ' look for missing items in hexReg, replace with 00 (problem is updating grid)...
        Dim strValue As String
        Dim strReg As Long

        For intIndex As Integer = 0 To grd.Rows.Count - 1

            strReg = CLng("&h" + grd.Rows(intIndex).Cells(0).Value.ToString)

            ' Each row's address is looked up in the store, so every address shown in the grid
            ' must exist there.
            Dim oReg As BadgerRegister = oRegUpdates.GetBadgerRegisterFromAddress(strReg)


            strValue = oComm.ConvertDecToBaseN(oReg.RegisterValue, intBase)

            ' Padding gives fixed widths: 8 binary digits, 2 hex and 3 decimal. For example, the
            ' value 10 becomes "00001010", "0A" or "010". Other bases are left unpadded.
            Select Case intBase
                Case BadgerControls.BaseIndex.BINARY
                    strValue = strValue.PadLeft(8, "0"c)
                Case BadgerControls.BaseIndex.HEXADECIMAL
                    strValue = strValue.PadLeft(2, "0"c)
                Case BadgerControls.BaseIndex.DECIMAL
                    strValue = strValue.PadLeft(3, "0"c)
            End Select

            grd.Rows(intIndex).Cells(1).Value = strValue
        Next

        oComm = Nothing

    End Sub

    ''' <summary>
    ''' Switches all register read and write command buttons together. One flag drives them all, so
    ''' a caller that disables them must call again with True to restore them.
    ''' </summary>
    Public Sub EnableDisableOnI2CTx(ByVal blnEnableDisable As Boolean)
        With _frmCharger
            .cmdReadStatus.Enabled = blnEnableDisable
            .cmdReadRegisters.Enabled = blnEnableDisable
            .cmdReadDieTemperature.Enabled = blnEnableDisable
            .cmdReadRegistersSeq.Enabled = blnEnableDisable
            .cmdReadStatusSeq.Enabled = blnEnableDisable
            .cmdReadStatusTM.Enabled = blnEnableDisable
            .cmdWriteRegisters.Enabled = blnEnableDisable
            .cmdWriteRegistersSeq.Enabled = blnEnableDisable

            .cmd1040.Enabled = blnEnableDisable
            .cmd1041.Enabled = blnEnableDisable
            .cmd1042.Enabled = blnEnableDisable
            .cmd1043.Enabled = blnEnableDisable
            .cmd1140.Enabled = blnEnableDisable
            .cmd1240.Enabled = blnEnableDisable
            .cmd1340.Enabled = blnEnableDisable
            .cmd1341.Enabled = blnEnableDisable
            .cmd1343.Enabled = blnEnableDisable
            .cmd1440.Enabled = blnEnableDisable
            .cmd1641.Enabled = blnEnableDisable
            .cmd1642.Enabled = blnEnableDisable
            .cmd1643.Enabled = blnEnableDisable
            .cmd1644.Enabled = blnEnableDisable
            .cmd1645.Enabled = blnEnableDisable
            .cmd1646.Enabled = blnEnableDisable

        End With

    End Sub

    ''' <summary>
    ''' Switches the file, print and compare commands, the main tabs and the register grid together
    ''' with one flag.
    ''' </summary>
    Public Sub EnableDisableControls(ByVal blnEnableDisable As Boolean)
        With _frmCharger

            ' enabling or disabling these top-level controls
            ' will include a refresh on approrpriate focus
            .tbtnSaveFile.Enabled = blnEnableDisable

            .ToolStripMenuItem2.Enabled = blnEnableDisable
            .PrintToFileSummitUseOnlyToolStripMenuItem.Enabled = blnEnableDisable

            .tabMain.Enabled = blnEnableDisable
            .grdRegisters.Enabled = blnEnableDisable

            .tbtnCompareFiles.Enabled = blnEnableDisable
            .grdRegisters.Enabled = blnEnableDisable

        End With

    End Sub

    ''' <summary>
    ''' Marks in light yellow each control tied to a field of the given register, and silently skips
    ''' fields without a control. The yellow stays until ReadRegToCtrls resets the colours on its
    ''' next pass.
    ''' </summary>
    Public Sub HighlightControlPerReg(ByVal lngReg As Long)

        Dim colBits As List(Of clsBadgerMain.BadgerSettings)
        Dim curBadgerMain As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmCharger.Name)
        colBits = curBadgerMain(lngReg)
        For Each oBit As clsBadgerMain.BadgerSettings In colBits
            Dim c As Control = curBadgerMain.GetControlFromRegBit(_frmCharger.tabMain, lngReg, oBit.StartingBit, oBit.NumOfBits, oBit.RegType)
            If Not IsNothing(c) Then
                c.BackColor = Color.LightYellow

            End If
        Next


    End Sub

    ''' <summary>
    ''' Fills the search combo with one BadgerList entry per field that has a control. Each entry
    ''' carries display text, register address and control name. Unlike ReadRegToCtrls, a field
    ''' without a control always raises a message box, and the walk then continues.
    ''' </summary>
    Public Sub LoadControlTextForSearchDropdown(ByVal cbo As ComboBox)
        Dim oBadgerOne As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmCharger.Name)
        Dim oRegUpdates As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates

        ' Assume the set of registers is fixed. That is, the registers are going to be fixed regardless of chip version
        ' Remove ability to read registers in custom range

        Dim colBadgerRegisters As List(Of BadgerRegister) = oRegUpdates.Registers

        ' The list is cleared first, so repeated calls replace the entries instead of adding to
        ' them.
        cbo.Items.Clear()

        Dim s As Long

        For Each oReg As BadgerRegister In colBadgerRegisters

            s = oReg.FullAddress

            Dim colSettings As List(Of clsBadgerMain.BadgerSettings) = _
            oBadgerOne(s)

            For Each oSetting As clsBadgerMain.BadgerSettings In colSettings


                Dim oControl As Control
                oControl = oBadgerOne.GetControlFromRegBit(_frmCharger.tabMain, s, oSetting.StartingBit, oSetting.NumOfBits, oSetting.RegType)

                If oControl Is Nothing Then

                    MsgBox("Could not find matching control for: " & vbCrLf & _
                    "Register: " & Hex(s) & vbCrLf & _
                    "Bit: " & oSetting.StartingBit & vbCrLf & _
                    "Num of bits: " & oSetting.NumOfBits)

                Else
                    Dim oSec As New clsSecondaryController
                    Dim strType As String = oControl.GetType.Name.ToUpper

                    ' The display text depends on the control type: a panel's caption, a combo's
                    ' neighbouring label, a shape's trimmed name, or otherwise the control's own
                    ' Text.
                    Select Case strType

                        Case "BadgerPanel".ToUpper
                            cbo.Items.Add(New BadgerList(oSec.GetCaption(oControl), s, oControl.Name))

                        Case "BadgerComboBox".ToUpper
                            cbo.Items.Add(New BadgerList(oSec.GetLabelControl(oControl, oControl.Parent).Text, s, oControl.Name))

                        Case "ShapeContainer".ToUpper

                            Dim oCircle As BadgerOvalShape = CType(CType(oControl, ShapeContainer).Shapes.Item(0), BadgerOvalShape)
                            ' A shape's name loses its first three characters, so "shpCharging"
                            ' would show as "Charging". A name shorter than three characters makes
                            ' Substring throw.
                            cbo.Items.Add(New BadgerList(oCircle.Name.Substring(3), s, oControl.Name))


                        Case Else
                            ' An empty caption shows the control's name as a warning, but the
                            ' entry is still added with empty text.
                            If oControl.Text = "" Then
                                MsgBox(oControl.Name)

                            End If
                            cbo.Items.Add(New BadgerList(oControl.Text, s, oControl.Name))

                    End Select


                End If

            Next

        Next

        ' Sorting is switched on after the list is filled, which sorts all the entries already
        ' added.
        cbo.Sorted = True

    End Sub

    Public Sub UpdateControlsPerSiliconRev()


        With _frmCharger
            Dim oSecControl As New clsSecondaryController
            Select Case gstrPartRevision
                Case "1.1"
                Case "2.0", ""
            End Select

        End With

    End Sub

    ''' <summary>
    ''' Rebuilds the float voltage compensation list for a given float voltage code. It is skipped
    ''' when no control is active, and also when the compensation combo itself is active, so its
    ''' list is never rebuilt under the user's own selection.
    ''' </summary>
    Public Sub UpdateFVCompensatedValues(ByVal intFVCode As Integer)

        Try
            If IsNothing(_frmCharger.ActiveControl) Then Exit Sub

            If Not _frmCharger.ActiveControl.Name.ToUpper = "cboFloatVoltageCompensation".ToUpper Then

                With _frmCharger.cboFloatVoltageCompensation
                    Dim intIndex As Integer
                    .Items.Clear()

                    Dim intFVCompReg As Integer
                    Dim intDelta As Integer
                    ' There are 64 entries. Entry i shows the float voltage item at code intFVCode
                    ' - i, floored at 0. With intFVCode 10, entry 0 shows item 10, entry 3 shows
                    ' item 7, and entries 10 to 63 all show item 0.
                    For intIndex = 0 To 63

                        intDelta = intFVCode - intIndex
                        If intDelta >= 0 Then
                            intFVCompReg = intDelta
                        Else
                            intFVCompReg = 0
                        End If

                        ' Each entry's stored value is the compensation step i, not the voltage
                        ' code. A code beyond the end of cboFloatVoltage's items throws and ends
                        ' the method through the Catch.
                        .Items.Add(New BadgerList(_frmCharger.cboFloatVoltage.Items(intFVCompReg).ToString, intIndex, ""))

                    Next
                    ' The selection follows the register, and is restored as a read, so no stale
                    ' value is written and the float voltage change is not refreshed away.
                    Dim blnRead As Boolean = gblnRead
                    gblnRead = True
                    ' The register value is translated into a list position, as in
                    ' ReadRegToCtrlsHelper. The flag is put back to its previous state rather than
                    ' to False, so a caller that is already reading keeps its flag.
                    .SelectedIndex = .GetItemDataIndex(clsRegisterUpdatesCharger.GetRegUpdates.GetBadgerRegisterValueFromAddress(.Register))
                    gblnRead = blnRead

                End With

            End If

        Catch ex As Exception

            ' Every error ends the method without a message.
            Return


        End Try

    End Sub

    ''' <summary>
    ''' Derives the part's slave address from the selected index in steps of eight, formatted as two
    ''' hex digits plus "h". For example, index 3 gives 24, shown as "18h". With the module form not
    ''' loaded the result is "00h", and with nothing selected it is an empty string. The parameter
    ''' serves only to pick this overload.
    ''' </summary>
    Public Function FindSlaveAddressPart(ByVal strDummy As String) As String

        Dim intAddr As Integer

        If clsChargerGlobals.gblnIsModuleFormLoaded Then
            With _frmCharger

                If .cboSlaveAddressPart.SelectedIndex = -1 Then Return ""

                intAddr = .cboSlaveAddressPart.SelectedIndex * 8

            End With

        End If

        Return Hex(intAddr).ToString.PadLeft(2, "0"c) + "h"

    End Function

    ''' <summary>
    ''' Gives the same address as a number, or -1 when nothing is selected. Unlike the string
    ''' overload, it does not check that the module form is loaded.
    ''' </summary>
    Public Function FindSlaveAddressPart(ByVal intDummy As Integer) As Integer

        With _frmCharger

            If .cboSlaveAddressPart.SelectedIndex = -1 Then Return -1

            Dim intAddr As Integer = .cboSlaveAddressPart.SelectedIndex * 8

            Return intAddr

        End With

    End Function


    ''' <summary>
    ''' look for changes in thresholds region
    ''' based strictly on selected index
    ''' color item if sel index NE reg index
    ''' given the control that was changed and the control that holds
    ''' the list of items to be modified (the dropw down), then...
    ''' </summary>
    ''' <param name="oChangedButton"></param>
    ''' <param name="oCurrentDropDown"></param>
    ''' <remarks></remarks>
    Public Sub UpdateThresholdValues( _
      ByVal oChangedButton As BadgerControls.BadgerRadioButton, _
        ByVal oCurrentDropDown As BadgerControls.BadgerComboBox)


        ' Only the button that became checked rebuilds the list, so the event from the button
        ' being unchecked does nothing.
        If Not oChangedButton.Checked Then Exit Sub

        ' The index is kept across the rebuild, so the same register value stays selected but is
        ' now shown in the other unit.
        Dim intCurIndex As Integer = oCurrentDropDown.SelectedIndex
        oCurrentDropDown.Items.Clear()
        If oChangedButton.Text.ToUpper.Contains("SOC") Then
            Dim strDatum As String = ""
            For intIndex As Integer = 0 To 127
                ' There are 128 steps of 0.7874%: index 64 shows "50.39%", and index 127 shows
                ' "100.00%" because 127 × 0.7874 = 99.9998.
                strDatum = Format(intIndex * 0.7874, "0.00") + "%"
                oCurrentDropDown.Items.Add(New BadgerList(strDatum, intIndex, ""))
            Next
        Else
            Dim oEncode As New clsChargerEncoding
            For intIndex As Integer = 0 To 127
                ' Otherwise each label comes from clsChargerEncoding with the VBATT_SOCThreshold1
                ' encoding, whichever threshold combo is being rebuilt.
                oCurrentDropDown.Items.Add(New BadgerList(oEncode.GetValue(clsChargerEncoding.ChargerEncodingType.VBATT_SOCThreshold1, intIndex, 0), intIndex, ""))
            Next
        End If

        oCurrentDropDown.SelectedIndex = intCurIndex

    End Sub

    ''' <summary>
    ''' Shows the fast charge current plus each of the five step current deltas, with sums at or
    ''' below zero in red and positive sums in blue. With blnUpdateStatus True, it also rebuilds the
    ''' step charging status list: entries 0-4 carry each stage's sum, and entries 5-7 read invalid.
    ''' </summary>
    Public Sub UpdateChargeCurrentSums(ByVal blnUpdateStatus As Boolean)

        ' Fetch the FC current (FAST_CHARGE_CURRENT bits)
        ' then get the larger of the step charge delta or fast charge current
        ' Add it to the fast charge current and display in the charging current sum boxes

        Dim oStatus As clsBadgerIF.StatusText

        With _frmCharger

            If blnUpdateStatus Then
                ' Clearing first keeps the list at exactly eight entries after each rebuild
                ' instead of growing on every read.
                .lblStep_Charging_Status.StatusTextItems.Clear()

            End If

            ' "mA" is removed before Val, and the result is stored as a whole number of milliamps.
            Dim lngFastChargeCurrent As Integer = Val(CType(.cboFastChargeCurrent.Text, String).Replace("mA", ""))
            Dim lngDelta As Integer = 0
            Dim lngFullCurrent As Integer = 0

            For intIndex As Integer = 0 To 4

                Select Case intIndex
                    Case 0
                        ' vs UP
                        lngDelta = Val(CType(.cboStepChargingCurrentDelta1.Text, String).Replace("A", "")) * 1000

                        ' Deltas are in amps and are scaled to mA. For example, a fast charge of
                        ' "1500mA" with a delta of "-0.5A" gives 1500 - 500 = 1000mA in blue,
                        ' while a delta of "-2A" gives -500mA in red.
                        lngFullCurrent = lngFastChargeCurrent + lngDelta

                        If lngFullCurrent <= 0 Then
                            .lblChargingCurrentSum1.ForeColor = Color.Red
                        Else
                            .lblChargingCurrentSum1.ForeColor = Color.Blue
                        End If
                        .lblChargingCurrentSum1.Text = (lngFullCurrent).ToString + "mA"

                    Case 1
                        lngDelta = Val(CType(.cboStepChargingCurrentDelta2.Text, String).Replace("A", "")) * 1000

                        lngFullCurrent = lngFastChargeCurrent + lngDelta

                        If lngFullCurrent <= 0 Then
                            .lblChargingCurrentSum2.ForeColor = Color.Red
                        Else
                            .lblChargingCurrentSum2.ForeColor = Color.Blue
                        End If
                        .lblChargingCurrentSum2.Text = (lngFullCurrent).ToString + "mA"

                    Case 2
                        lngDelta = Val(CType(.cboStepChargingCurrentDelta3.Text, String).Replace("A", "")) * 1000

                        lngFullCurrent = lngFastChargeCurrent + lngDelta

                        If lngFullCurrent <= 0 Then
                            .lblChargingCurrentSum3.ForeColor = Color.Red
                        Else
                            .lblChargingCurrentSum3.ForeColor = Color.Blue
                        End If
                        .lblChargingCurrentSum3.Text = (lngFullCurrent).ToString + "mA"

                    Case 3
                        lngDelta = Val(CType(.cboStepChargingCurrentDelta4.Text, String).Replace("A", "")) * 1000

                        lngFullCurrent = lngFastChargeCurrent + lngDelta

                        If lngFullCurrent <= 0 Then
                            .lblChargingCurrentSum4.ForeColor = Color.Red
                        Else
                            .lblChargingCurrentSum4.ForeColor = Color.Blue
                        End If
                        .lblChargingCurrentSum4.Text = (lngFullCurrent).ToString + "mA"

                    Case 4
                        lngDelta = Val(CType(.cboStepChargingCurrentDelta5.Text, String).Replace("A", "")) * 1000

                        lngFullCurrent = lngFastChargeCurrent + lngDelta

                        If lngFullCurrent <= 0 Then
                            .lblChargingCurrentSum5.ForeColor = Color.Red
                        Else
                            .lblChargingCurrentSum5.ForeColor = Color.Blue
                        End If
                        .lblChargingCurrentSum5.Text = (lngFullCurrent).ToString + "mA"

                End Select

                ' Each status entry's index equals the stage position, so a raw status value of 0
                ' selects "Step Charging Stage 1".
                If blnUpdateStatus Then
                    oStatus = New clsBadgerIF.StatusText
                    oStatus.Index = intIndex

                    Dim oItem As clsBadgerIF.StatusText = oStatus

                    oItem.Text = "Step Charging Stage " & (intIndex + 1) & "(" + lngFullCurrent.ToString + "mA)"

                    .lblStep_Charging_Status.StatusTextItems.Add(oStatus)
                End If

            Next

            If blnUpdateStatus Then
                Dim oInvalidStatus As clsBadgerIF.StatusText

                ' Indices 5-7 fill out the list, so every raw value from 0 to 7 has an entry for
                ' ReadRegToCtrlsHelper to select.
                For intIndex As Integer = 5 To 7
                    oInvalidStatus = New clsBadgerIF.StatusText
                    oInvalidStatus.Index = intIndex
                    oInvalidStatus.Text = "Step Charging Stage: Invalid"

                    .lblStep_Charging_Status.StatusTextItems.Add(oInvalidStatus)
                Next

            End If

        End With

    End Sub

End Class
