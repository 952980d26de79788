Option Explicit On
Option Strict On

Imports System.Windows.Forms.DataVisualization.Charting
Imports SMB1380GUI.frmCalibration
Imports System.Math


Partial Public Class clsAutoGenCharger
    ''' <summary>
    ''' Refills the control for the one setting named in strSetting. Both sides are upper-cased, so
    ''' the match ignores case. A name that matches no case changes nothing, and a Nothing name
    ''' throws at ToUpper.
    ''' </summary>
    Public Sub UpdateControlsPerPart(ByVal frm As frmCharger, ByVal strSetting As String)
        Dim intLastSelect As Integer

        ' One decoder serves every code in this call. The last argument to GetValue is always 0
        ' here.
        Dim ChargerDecoder As New clsChargerEncoding

        ' Callers must pass the case strings below, which often differ from the control and
        ' encoding names. For example, "ChargeInhibit" fills cboFVC_CHARGE_INHIBIT_THRESHOLD from
        ' ChargeInhibitThreshold.
        Select Case strSetting.ToUpper
            Case "PreChargeCurrent".ToUpper
                With frm.cboPreChargeCurrent
                    ' Read the selection before Clear, which drops it to -1. Putting the index
                    ' back gives the same choice only because every rebuild adds codes in the same
                    ' order, so position x always holds code x.
                    intLastSelect = .SelectedIndex
                    ' Clearing first keeps repeated calls from stacking a second copy of every
                    ' code.
                    .Items.Clear()
                    ' 64 entries, codes 0 to 63. The loop bound sets the list length, so changing
                    ' it changes which saved indexes can still be restored.
                    For x As Integer = 0 To 63
                        ' Each item pairs the decoded value with its raw code x.
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.PreChargeCurrent, x, 0), x, ""))
                    Next
                    ' An index of -1 is allowed and leaves nothing selected. An index at or past
                    ' the item count throws ArgumentOutOfRangeException, so it stays valid only
                    ' while the list length does not shrink.
                    .SelectedIndex = intLastSelect
                End With
            Case "FastChargeCurrent".ToUpper
                With frm.cboFastChargeCurrent
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    ' 256 entries, codes 0 to 255.
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.FastChargeCurrent, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "TCCC".ToUpper
                With frm.cboTCCC
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    ' 16 entries, codes 0 to 15.
                    For x As Integer = 0 To 15
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.TCCC, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "FloatVoltage".ToUpper
                With frm.cboFloatVoltage
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.FloatVoltage, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "ChargeInhibit".ToUpper
                With frm.cboFVC_CHARGE_INHIBIT_THRESHOLD
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.ChargeInhibitThreshold, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "Recharge".ToUpper
                With frm.cboFVC_RECHARGE_THRESHOLD
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.RechargeThreshold, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "Pre2Fast".ToUpper
                With frm.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.Pre2FastThreshold, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "FullOn".ToUpper
                With frm.cboFVC_FULL_ON_THRESHOLD
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.FullOn, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "JeitaFV".ToUpper
                With frm.cboFloatVoltageCompensation
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        ' Uses the same JeitaFloatVoltage decoding as the JeitaFVStatus label, so
                        ' a change to that encoding shows in both places.
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.JeitaFloatVoltage, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "JeitaCC".ToUpper
                With frm.cboChargeCurrentCompensation
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        ' Uses the same JeitaCC decoding as the JeitaCCStatus label.
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.JeitaCC, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "VBATT_SOC_TH_1".ToUpper
                With frm.cboStepChargingVBATT_SOC_Threshold1
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    ' 128 entries, codes 0 to 127. The other three thresholds and SOC_VBATT_V use
                    ' the same length.
                    For x As Integer = 0 To 127
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.VBATT_SOCThreshold1, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "VBATT_SOC_TH_2".ToUpper
                With frm.cboStepChargingVBATT_SOC_Threshold2
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 127
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.VBATT_SOCThreshold2, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "VBATT_SOC_TH_3".ToUpper
                With frm.cboStepChargingVBATT_SOC_Threshold3
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 127
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.VBATT_SOCThreshold3, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "VBATT_SOC_TH_4".ToUpper
                With frm.cboStepChargingVBATT_SOC_Threshold4
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 127
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.VBATT_SOCThreshold4, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "SOC_VBATT_V".ToUpper
                With frm.cboSTEP_CHG_SOC_VBATT_V
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 127
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.SOC_VBATT_V, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "CurrentDelta_1".ToUpper
                With frm.cboStepChargingCurrentDelta1
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.CurrentDelta1, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "CurrentDelta_2".ToUpper
                With frm.cboStepChargingCurrentDelta2
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.CurrentDelta2, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "CurrentDelta_3".ToUpper
                With frm.cboStepChargingCurrentDelta3
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.CurrentDelta3, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "CurrentDelta_4".ToUpper
                With frm.cboStepChargingCurrentDelta4
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.CurrentDelta4, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "CurrentDelta_5".ToUpper
                With frm.cboStepChargingCurrentDelta5
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.CurrentDelta5, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "FVDelta1".ToUpper
                With frm.cboStepChargingFVDelta1
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.FVDelta1, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "FVDelta2".ToUpper
                With frm.cboStepChargingFVDelta2
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.FVDelta2, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "FVDelta3".ToUpper
                With frm.cboStepChargingFVDelta3
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.FVDelta3, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "FVDelta4".ToUpper
                With frm.cboStepChargingFVDelta4
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 63
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.FVDelta4, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "USBIN_ICL".ToUpper
                With frm.cboUSBINICL
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    ' The two input-limit lists stop at code 200, giving 201 entries rather than
                    ' the 256 used by most neighbouring lists.
                    For x As Integer = 0 To 200
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.USBINICL, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "DCIN_ICL".ToUpper
                With frm.cboDCINICL
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 200
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.DCINICL, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "ZINICL_PT".ToUpper
                With frm.cboZINICLPT
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.ZINICL_PT, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "ZINICL_LV".ToUpper
                With frm.cboZINICLLV
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.ZINICL_LV, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With
            Case "ZINICL_HV".ToUpper
                With frm.cboZINICLHV
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    For x As Integer = 0 To 255
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.ZINICL_HV, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With

            Case "ClockFrequency".ToUpper
                With frm.cboSwitcherFreq
                    intLastSelect = .SelectedIndex
                    .Items.Clear()
                    ' 16 entries, codes 0 to 15.
                    For x As Integer = 0 To 15
                        .Items.Add(New BadgerList(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.ClockFrequency, x, 0), x, ""))
                    Next
                    .SelectedIndex = intLastSelect
                End With

            ' Status labels keep no selection to restore. Each StatusText maps a code (Index) to
            ' the full text shown, and all 256 codes are rebuilt with a fixed prefix.
            Case "JeitaFVStatus".ToUpper
                With frm.lblFV_Post_Jeita
                    ' Cleared first so a repeat call does not leave two entries per code.
                    .StatusTextItems.Clear()
                    For x As Integer = 0 To 255
                        ' A fresh object for each code, so every list entry holds its own Index
                        ' and Text.
                        Dim BadgerInfo As New clsBadgerIF.StatusText
                        BadgerInfo.Index = x
                        ' When the decoded value is numeric, CStr formats it with the current
                        ' culture, so the decimal separator follows the machine settings.
                        BadgerInfo.Text = "Jeita Float Voltage: " & CStr(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.JeitaFloatVoltage, x, 0))
                        .StatusTextItems.Add(BadgerInfo)
                    Next
                End With
            Case "JeitaCCStatus".ToUpper
                With frm.lblCharge_Current_Post_Jeita
                    .StatusTextItems.Clear()
                    For x As Integer = 0 To 255
                        Dim BadgerInfo As New clsBadgerIF.StatusText
                        BadgerInfo.Index = x
                        BadgerInfo.Text = "Jeita Charge Current: " & CStr(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.JeitaCC, x, 0))
                        .StatusTextItems.Add(BadgerInfo)
                    Next
                End With
            ' The three ICL labels all decode with USBINICL and cover codes 0 to 255, while the
            ' USBIN_ICL dropdown stops at 200. A change to that encoding affects all four
            ' controls.
            Case "ICLStatus".ToUpper
                With frm.lblICLStatus
                    .StatusTextItems.Clear()
                    For x As Integer = 0 To 255
                        Dim BadgerInfo As New clsBadgerIF.StatusText
                        BadgerInfo.Index = x
                        BadgerInfo.Text = "ICL Status: " & CStr(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.USBINICL, x, 0))
                        .StatusTextItems.Add(BadgerInfo)
                    Next
                End With
            Case "ICL5VStatus".ToUpper
                With frm.lblICLStatus5V
                    .StatusTextItems.Clear()
                    For x As Integer = 0 To 255
                        Dim BadgerInfo As New clsBadgerIF.StatusText
                        BadgerInfo.Index = x
                        BadgerInfo.Text = "ICL 5V Status: " & CStr(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.USBINICL, x, 0))
                        .StatusTextItems.Add(BadgerInfo)
                    Next
                End With
            Case "ICL9VStatus".ToUpper
                With frm.lblICLStatus9V
                    .StatusTextItems.Clear()
                    For x As Integer = 0 To 255
                        Dim BadgerInfo As New clsBadgerIF.StatusText
                        BadgerInfo.Index = x
                        BadgerInfo.Text = "ICL 9V Status: " & CStr(ChargerDecoder.GetValue(clsChargerEncoding.ChargerEncodingType.USBINICL, x, 0))
                        .StatusTextItems.Add(BadgerInfo)
                    Next
                End With
        End Select

    End Sub

    ''' <summary>
    ''' Binds every Badger control on frmCharger to its register field: address, highest bit, width,
    ''' register type (Status, Command or Configuration), part family and PartModule (the peripheral
    ''' name, e.g. "smb2chg_chgr"). Panels get their caption, radio buttons the code they stand for,
    ''' check boxes their text, status lights their colours, and combo boxes and status labels their
    ''' entries (through UpdateControlsPerPart where the field has a decoding). Assigns properties
    ''' only; nothing is read from or written to the chip.
    ''' </summary>
    Public Sub LoadControlsFromGeneratedCode(ByVal frm As frmCharger)
        clsChargerGlobals.gblnAutoGenStarted = True
        Dim objSecCtrl As New clsSecondaryController

        With frm

            .lblTitle.Text = "SMB1380 - Charger Module"

            ' SMB2CHG_CHGR 0x1000
            ' status

            .ovlBVR_Initial_Ramp.TrueColor = System.Drawing.Color.Lime
            .ovlBVR_Initial_Ramp.FalseColor = System.Drawing.Color.White
            .ovlBVR_Initial_Ramp.Register = &H1006
            .ovlBVR_Initial_Ramp.StartingBit = 7
            .ovlBVR_Initial_Ramp.NumOfBits = 1
            .ovlBVR_Initial_Ramp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBVR_Initial_Ramp.PartFamilyList = "SMB1380"
            .ovlBVR_Initial_Ramp.HiddenInGUI = False
            .ovlBVR_Initial_Ramp.PartModule = "smb2chg_chgr"

            .ovlCC_Soft_Terminate.TrueColor = System.Drawing.Color.Lime
            .ovlCC_Soft_Terminate.FalseColor = System.Drawing.Color.White
            .ovlCC_Soft_Terminate.Register = &H1006
            .ovlCC_Soft_Terminate.StartingBit = 6
            .ovlCC_Soft_Terminate.NumOfBits = 1
            .ovlCC_Soft_Terminate.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCC_Soft_Terminate.PartFamilyList = "SMB1380"
            .ovlCC_Soft_Terminate.HiddenInGUI = False
            .ovlCC_Soft_Terminate.PartModule = "smb2chg_chgr"

            .lblStep_Charging_Status.Register = &H1006
            .lblStep_Charging_Status.StartingBit = 5
            .lblStep_Charging_Status.NumOfBits = 3
            .lblStep_Charging_Status.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblStep_Charging_Status.PartFamilyList = "SMB1380"
            .lblStep_Charging_Status.HiddenInGUI = False
            .lblStep_Charging_Status.PartModule = "smb2chg_chgr"
            ' Stages 1 to 5 use codes 0 to 4; UpdateChargeCurrentSums adds the stage currents later.
            For x As Integer = 0 To 7
                If x < 5 Then
                    .lblStep_Charging_Status.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "Step Charging Stage " & (x + 1)))
                Else
                    .lblStep_Charging_Status.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "Step Charging Stage: Invalid"))
                End If
            Next

            .lblChargingStatus.Register = &H1006
            .lblChargingStatus.StartingBit = 2
            .lblChargingStatus.NumOfBits = 3
            .lblChargingStatus.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblChargingStatus.PartFamilyList = "SMB1380"
            .lblChargingStatus.HiddenInGUI = False
            .lblChargingStatus.PartModule = "smb2chg_chgr"
            For x As Integer = 0 To 7
                .lblChargingStatus.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "Charging Status" & " = " & CStr(x)))
            Next

            .ovlInput_Current_Limited.TrueColor = System.Drawing.Color.Lime
            .ovlInput_Current_Limited.FalseColor = System.Drawing.Color.White
            .ovlInput_Current_Limited.Register = &H1007
            .ovlInput_Current_Limited.StartingBit = 7
            .ovlInput_Current_Limited.NumOfBits = 1
            .ovlInput_Current_Limited.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlInput_Current_Limited.PartFamilyList = "SMB1380"
            .ovlInput_Current_Limited.HiddenInGUI = False
            .ovlInput_Current_Limited.PartModule = "smb2chg_chgr"

            .ovlJeitaColdHardLimit.TrueColor = System.Drawing.Color.Red
            .ovlJeitaColdHardLimit.FalseColor = System.Drawing.Color.White
            .ovlJeitaColdHardLimit.Register = &H1007
            .ovlJeitaColdHardLimit.StartingBit = 6
            .ovlJeitaColdHardLimit.NumOfBits = 1
            .ovlJeitaColdHardLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlJeitaColdHardLimit.PartFamilyList = "SMB1380"
            .ovlJeitaColdHardLimit.HiddenInGUI = False
            .ovlJeitaColdHardLimit.PartModule = "smb2chg_chgr"

            .ovlJeitaHotHardLimit.TrueColor = System.Drawing.Color.Red
            .ovlJeitaHotHardLimit.FalseColor = System.Drawing.Color.White
            .ovlJeitaHotHardLimit.Register = &H1007
            .ovlJeitaHotHardLimit.StartingBit = 5
            .ovlJeitaHotHardLimit.NumOfBits = 1
            .ovlJeitaHotHardLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlJeitaHotHardLimit.PartFamilyList = "SMB1380"
            .ovlJeitaHotHardLimit.HiddenInGUI = False
            .ovlJeitaHotHardLimit.PartModule = "smb2chg_chgr"

            .ovlJeitaColdSoftLimit.TrueColor = System.Drawing.Color.Red
            .ovlJeitaColdSoftLimit.FalseColor = System.Drawing.Color.White
            .ovlJeitaColdSoftLimit.Register = &H1007
            .ovlJeitaColdSoftLimit.StartingBit = 4
            .ovlJeitaColdSoftLimit.NumOfBits = 1
            .ovlJeitaColdSoftLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlJeitaColdSoftLimit.PartFamilyList = "SMB1380"
            .ovlJeitaColdSoftLimit.HiddenInGUI = False
            .ovlJeitaColdSoftLimit.PartModule = "smb2chg_chgr"

            .ovlJeitaHotSoftLimit.TrueColor = System.Drawing.Color.Red
            .ovlJeitaHotSoftLimit.FalseColor = System.Drawing.Color.White
            .ovlJeitaHotSoftLimit.Register = &H1007
            .ovlJeitaHotSoftLimit.StartingBit = 3
            .ovlJeitaHotSoftLimit.NumOfBits = 1
            .ovlJeitaHotSoftLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlJeitaHotSoftLimit.PartFamilyList = "SMB1380"
            .ovlJeitaHotSoftLimit.HiddenInGUI = False
            .ovlJeitaHotSoftLimit.PartModule = "smb2chg_chgr"

            .ovlBatteryTermMissing.TrueColor = System.Drawing.Color.Red
            .ovlBatteryTermMissing.FalseColor = System.Drawing.Color.White
            .ovlBatteryTermMissing.Register = &H1007
            .ovlBatteryTermMissing.StartingBit = 2
            .ovlBatteryTermMissing.NumOfBits = 1
            .ovlBatteryTermMissing.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBatteryTermMissing.PartFamilyList = "SMB1380"
            .ovlBatteryTermMissing.HiddenInGUI = False
            .ovlBatteryTermMissing.PartModule = "smb2chg_chgr"

            .ovlSafetyTimeExpired.TrueColor = System.Drawing.Color.Red
            .ovlSafetyTimeExpired.FalseColor = System.Drawing.Color.White
            .ovlSafetyTimeExpired.Register = &H1007
            .ovlSafetyTimeExpired.StartingBit = 1
            .ovlSafetyTimeExpired.NumOfBits = 1
            .ovlSafetyTimeExpired.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSafetyTimeExpired.PartFamilyList = "SMB1380"
            .ovlSafetyTimeExpired.HiddenInGUI = False
            .ovlSafetyTimeExpired.PartModule = "smb2chg_chgr"

            .ovlBatteryOV.TrueColor = System.Drawing.Color.Red
            .ovlBatteryOV.FalseColor = System.Drawing.Color.White
            .ovlBatteryOV.Register = &H1007
            .ovlBatteryOV.StartingBit = 0
            .ovlBatteryOV.NumOfBits = 1
            .ovlBatteryOV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBatteryOV.PartFamilyList = "SMB1380"
            .ovlBatteryOV.HiddenInGUI = False
            .ovlBatteryOV.PartModule = "smb2chg_chgr"

            .ovlPin.TrueColor = System.Drawing.Color.Lime
            .ovlPin.FalseColor = System.Drawing.Color.White
            .ovlPin.Register = &H1008
            .ovlPin.StartingBit = 7
            .ovlPin.NumOfBits = 1
            .ovlPin.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlPin.PartFamilyList = "SMB1380"
            .ovlPin.HiddenInGUI = False
            .ovlPin.PartModule = "smb2chg_chgr"

            .lblFV_Post_Jeita.Register = &H1009
            .lblFV_Post_Jeita.StartingBit = 7
            .lblFV_Post_Jeita.NumOfBits = 8
            .lblFV_Post_Jeita.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblFV_Post_Jeita.PartFamilyList = "SMB1380"
            .lblFV_Post_Jeita.HiddenInGUI = False
            .lblFV_Post_Jeita.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "JeitaFVStatus")

            .lblCharge_Current_Post_Jeita.Register = &H100A
            .lblCharge_Current_Post_Jeita.StartingBit = 7
            .lblCharge_Current_Post_Jeita.NumOfBits = 8
            .lblCharge_Current_Post_Jeita.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblCharge_Current_Post_Jeita.PartFamilyList = "SMB1380"
            .lblCharge_Current_Post_Jeita.HiddenInGUI = False
            .lblCharge_Current_Post_Jeita.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "JeitaCCStatus")

            .ovlTAPER_REGION.TrueColor = System.Drawing.Color.Lime
            .ovlTAPER_REGION.FalseColor = System.Drawing.Color.White
            .ovlTAPER_REGION.Register = &H100B
            .ovlTAPER_REGION.StartingBit = 7
            .ovlTAPER_REGION.NumOfBits = 1
            .ovlTAPER_REGION.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTAPER_REGION.PartFamilyList = "SMB1380"
            .ovlTAPER_REGION.HiddenInGUI = False
            .ovlTAPER_REGION.PartModule = "smb2chg_chgr"

            .ovlENABLE_TAPER_SENSOR.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_TAPER_SENSOR.FalseColor = System.Drawing.Color.White
            .ovlENABLE_TAPER_SENSOR.Register = &H100B
            .ovlENABLE_TAPER_SENSOR.StartingBit = 6
            .ovlENABLE_TAPER_SENSOR.NumOfBits = 1
            .ovlENABLE_TAPER_SENSOR.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_TAPER_SENSOR.PartFamilyList = "SMB1380"
            .ovlENABLE_TAPER_SENSOR.HiddenInGUI = False
            .ovlENABLE_TAPER_SENSOR.PartModule = "smb2chg_chgr"

            .ovlENABLE_CHG_SENSORS.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_CHG_SENSORS.FalseColor = System.Drawing.Color.White
            .ovlENABLE_CHG_SENSORS.Register = &H100B
            .ovlENABLE_CHG_SENSORS.StartingBit = 5
            .ovlENABLE_CHG_SENSORS.NumOfBits = 1
            .ovlENABLE_CHG_SENSORS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_CHG_SENSORS.PartFamilyList = "SMB1380"
            .ovlENABLE_CHG_SENSORS.HiddenInGUI = False
            .ovlENABLE_CHG_SENSORS.PartModule = "smb2chg_chgr"

            .ovlTAPER.TrueColor = System.Drawing.Color.Lime
            .ovlTAPER.FalseColor = System.Drawing.Color.White
            .ovlTAPER.Register = &H100B
            .ovlTAPER.StartingBit = 4
            .ovlTAPER.NumOfBits = 1
            .ovlTAPER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTAPER.PartFamilyList = "SMB1380"
            .ovlTAPER.HiddenInGUI = False
            .ovlTAPER.PartModule = "smb2chg_chgr"

            .ovlFORCE_ZERO_CHARGE_CURRENT.TrueColor = System.Drawing.Color.Lime
            .ovlFORCE_ZERO_CHARGE_CURRENT.FalseColor = System.Drawing.Color.White
            .ovlFORCE_ZERO_CHARGE_CURRENT.Register = &H100B
            .ovlFORCE_ZERO_CHARGE_CURRENT.StartingBit = 3
            .ovlFORCE_ZERO_CHARGE_CURRENT.NumOfBits = 1
            .ovlFORCE_ZERO_CHARGE_CURRENT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlFORCE_ZERO_CHARGE_CURRENT.PartFamilyList = "SMB1380"
            .ovlFORCE_ZERO_CHARGE_CURRENT.HiddenInGUI = False
            .ovlFORCE_ZERO_CHARGE_CURRENT.PartModule = "smb2chg_chgr"

            .ovlVALID_INPUT_POWER_SOURCE1.TrueColor = System.Drawing.Color.Lime
            .ovlVALID_INPUT_POWER_SOURCE1.FalseColor = System.Drawing.Color.White
            .ovlVALID_INPUT_POWER_SOURCE1.Register = &H100B
            .ovlVALID_INPUT_POWER_SOURCE1.StartingBit = 2
            .ovlVALID_INPUT_POWER_SOURCE1.NumOfBits = 1
            .ovlVALID_INPUT_POWER_SOURCE1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVALID_INPUT_POWER_SOURCE1.PartFamilyList = "SMB1380"
            .ovlVALID_INPUT_POWER_SOURCE1.HiddenInGUI = False
            .ovlVALID_INPUT_POWER_SOURCE1.PartModule = "smb2chg_chgr"

            .ovlDISABLE_CHARGING.TrueColor = System.Drawing.Color.Lime
            .ovlDISABLE_CHARGING.FalseColor = System.Drawing.Color.White
            .ovlDISABLE_CHARGING.Register = &H100B
            .ovlDISABLE_CHARGING.StartingBit = 1
            .ovlDISABLE_CHARGING.NumOfBits = 1
            .ovlDISABLE_CHARGING.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDISABLE_CHARGING.PartFamilyList = "SMB1380"
            .ovlDISABLE_CHARGING.HiddenInGUI = False
            .ovlDISABLE_CHARGING.PartModule = "smb2chg_chgr"

            .ovlChargeEnableStatus.TrueColor = System.Drawing.Color.Lime
            .ovlChargeEnableStatus.FalseColor = System.Drawing.Color.White
            .ovlChargeEnableStatus.Register = &H100B
            .ovlChargeEnableStatus.StartingBit = 0
            .ovlChargeEnableStatus.NumOfBits = 1
            .ovlChargeEnableStatus.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlChargeEnableStatus.PartFamilyList = "SMB1380"
            .ovlChargeEnableStatus.HiddenInGUI = False
            .ovlChargeEnableStatus.PartModule = "smb2chg_chgr"

            .ovlCOLD_SL_ADC.TrueColor = System.Drawing.Color.Lime
            .ovlCOLD_SL_ADC.FalseColor = System.Drawing.Color.White
            .ovlCOLD_SL_ADC.Register = &H100C
            .ovlCOLD_SL_ADC.StartingBit = 7
            .ovlCOLD_SL_ADC.NumOfBits = 1
            .ovlCOLD_SL_ADC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCOLD_SL_ADC.PartFamilyList = "SMB1380"
            .ovlCOLD_SL_ADC.HiddenInGUI = False
            .ovlCOLD_SL_ADC.PartModule = "smb2chg_chgr"

            .ovlHOT_SL_ADC.TrueColor = System.Drawing.Color.Lime
            .ovlHOT_SL_ADC.FalseColor = System.Drawing.Color.White
            .ovlHOT_SL_ADC.Register = &H100C
            .ovlHOT_SL_ADC.StartingBit = 6
            .ovlHOT_SL_ADC.NumOfBits = 1
            .ovlHOT_SL_ADC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlHOT_SL_ADC.PartFamilyList = "SMB1380"
            .ovlHOT_SL_ADC.HiddenInGUI = False
            .ovlHOT_SL_ADC.PartModule = "smb2chg_chgr"

            .ovlTOO_HOT_ADC.TrueColor = System.Drawing.Color.Red
            .ovlTOO_HOT_ADC.FalseColor = System.Drawing.Color.White
            .ovlTOO_HOT_ADC.Register = &H100C
            .ovlTOO_HOT_ADC.StartingBit = 5
            .ovlTOO_HOT_ADC.NumOfBits = 1
            .ovlTOO_HOT_ADC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTOO_HOT_ADC.PartFamilyList = "SMB1380"
            .ovlTOO_HOT_ADC.HiddenInGUI = False
            .ovlTOO_HOT_ADC.PartModule = "smb2chg_chgr"

            .ovlTOO_COLD_ADC.TrueColor = System.Drawing.Color.Red
            .ovlTOO_COLD_ADC.FalseColor = System.Drawing.Color.White
            .ovlTOO_COLD_ADC.Register = &H100C
            .ovlTOO_COLD_ADC.StartingBit = 4
            .ovlTOO_COLD_ADC.NumOfBits = 1
            .ovlTOO_COLD_ADC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTOO_COLD_ADC.PartFamilyList = "SMB1380"
            .ovlTOO_COLD_ADC.HiddenInGUI = False
            .ovlTOO_COLD_ADC.PartModule = "smb2chg_chgr"

            .ovlENABLE_FULLON_MODE.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_FULLON_MODE.FalseColor = System.Drawing.Color.White
            .ovlENABLE_FULLON_MODE.Register = &H100C
            .ovlENABLE_FULLON_MODE.StartingBit = 3
            .ovlENABLE_FULLON_MODE.NumOfBits = 1
            .ovlENABLE_FULLON_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_FULLON_MODE.PartFamilyList = "SMB1380"
            .ovlENABLE_FULLON_MODE.HiddenInGUI = False
            .ovlENABLE_FULLON_MODE.PartModule = "smb2chg_chgr"

            .ovlENABLE_FAST_CHARGING.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_FAST_CHARGING.FalseColor = System.Drawing.Color.White
            .ovlENABLE_FAST_CHARGING.Register = &H100C
            .ovlENABLE_FAST_CHARGING.StartingBit = 2
            .ovlENABLE_FAST_CHARGING.NumOfBits = 1
            .ovlENABLE_FAST_CHARGING.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_FAST_CHARGING.PartFamilyList = "SMB1380"
            .ovlENABLE_FAST_CHARGING.HiddenInGUI = False
            .ovlENABLE_FAST_CHARGING.PartModule = "smb2chg_chgr"

            .ovlENABLE_TRICKLE.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_TRICKLE.FalseColor = System.Drawing.Color.White
            .ovlENABLE_TRICKLE.Register = &H100C
            .ovlENABLE_TRICKLE.StartingBit = 1
            .ovlENABLE_TRICKLE.NumOfBits = 1
            .ovlENABLE_TRICKLE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_TRICKLE.PartFamilyList = "SMB1380"
            .ovlENABLE_TRICKLE.HiddenInGUI = False
            .ovlENABLE_TRICKLE.PartModule = "smb2chg_chgr"

            .ovlENABLE_PRE_CHARGING.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_PRE_CHARGING.FalseColor = System.Drawing.Color.White
            .ovlENABLE_PRE_CHARGING.Register = &H100C
            .ovlENABLE_PRE_CHARGING.StartingBit = 0
            .ovlENABLE_PRE_CHARGING.NumOfBits = 1
            .ovlENABLE_PRE_CHARGING.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_PRE_CHARGING.PartFamilyList = "SMB1380"
            .ovlENABLE_PRE_CHARGING.HiddenInGUI = False
            .ovlENABLE_PRE_CHARGING.PartModule = "smb2chg_chgr"

            .ovlVBATT_LT_2V.TrueColor = System.Drawing.Color.Lime
            .ovlVBATT_LT_2V.FalseColor = System.Drawing.Color.White
            .ovlVBATT_LT_2V.Register = &H100D
            .ovlVBATT_LT_2V.StartingBit = 7
            .ovlVBATT_LT_2V.NumOfBits = 1
            .ovlVBATT_LT_2V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVBATT_LT_2V.PartFamilyList = "SMB1380"
            .ovlVBATT_LT_2V.HiddenInGUI = False
            .ovlVBATT_LT_2V.PartModule = "smb2chg_chgr"

            .ovlBATT_GT_FULL_ON.TrueColor = System.Drawing.Color.Lime
            .ovlBATT_GT_FULL_ON.FalseColor = System.Drawing.Color.White
            .ovlBATT_GT_FULL_ON.Register = &H100D
            .ovlBATT_GT_FULL_ON.StartingBit = 6
            .ovlBATT_GT_FULL_ON.NumOfBits = 1
            .ovlBATT_GT_FULL_ON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBATT_GT_FULL_ON.PartFamilyList = "SMB1380"
            .ovlBATT_GT_FULL_ON.HiddenInGUI = False
            .ovlBATT_GT_FULL_ON.PartModule = "smb2chg_chgr"

            .ovlBATT_GT_PRE_TO_FAST.TrueColor = System.Drawing.Color.Lime
            .ovlBATT_GT_PRE_TO_FAST.FalseColor = System.Drawing.Color.White
            .ovlBATT_GT_PRE_TO_FAST.Register = &H100D
            .ovlBATT_GT_PRE_TO_FAST.StartingBit = 5
            .ovlBATT_GT_PRE_TO_FAST.NumOfBits = 1
            .ovlBATT_GT_PRE_TO_FAST.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBATT_GT_PRE_TO_FAST.PartFamilyList = "SMB1380"
            .ovlBATT_GT_PRE_TO_FAST.HiddenInGUI = False
            .ovlBATT_GT_PRE_TO_FAST.PartModule = "smb2chg_chgr"

            .ovlVBATT_GTET_FLOAT_VOLTAGE.TrueColor = System.Drawing.Color.Lime
            .ovlVBATT_GTET_FLOAT_VOLTAGE.FalseColor = System.Drawing.Color.White
            .ovlVBATT_GTET_FLOAT_VOLTAGE.Register = &H100D
            .ovlVBATT_GTET_FLOAT_VOLTAGE.StartingBit = 4
            .ovlVBATT_GTET_FLOAT_VOLTAGE.NumOfBits = 1
            .ovlVBATT_GTET_FLOAT_VOLTAGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVBATT_GTET_FLOAT_VOLTAGE.PartFamilyList = "SMB1380"
            .ovlVBATT_GTET_FLOAT_VOLTAGE.HiddenInGUI = False
            .ovlVBATT_GTET_FLOAT_VOLTAGE.PartModule = "smb2chg_chgr"

            .ovlVBATT_GTET_INHIBIT.TrueColor = System.Drawing.Color.Lime
            .ovlVBATT_GTET_INHIBIT.FalseColor = System.Drawing.Color.White
            .ovlVBATT_GTET_INHIBIT.Register = &H100D
            .ovlVBATT_GTET_INHIBIT.StartingBit = 3
            .ovlVBATT_GTET_INHIBIT.NumOfBits = 1
            .ovlVBATT_GTET_INHIBIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVBATT_GTET_INHIBIT.PartFamilyList = "SMB1380"
            .ovlVBATT_GTET_INHIBIT.HiddenInGUI = False
            .ovlVBATT_GTET_INHIBIT.PartModule = "smb2chg_chgr"

            .ovlVBATT_LTET_RECHARGE.TrueColor = System.Drawing.Color.Lime
            .ovlVBATT_LTET_RECHARGE.FalseColor = System.Drawing.Color.White
            .ovlVBATT_LTET_RECHARGE.Register = &H100D
            .ovlVBATT_LTET_RECHARGE.StartingBit = 2
            .ovlVBATT_LTET_RECHARGE.NumOfBits = 1
            .ovlVBATT_LTET_RECHARGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVBATT_LTET_RECHARGE.PartFamilyList = "SMB1380"
            .ovlVBATT_LTET_RECHARGE.HiddenInGUI = False
            .ovlVBATT_LTET_RECHARGE.PartModule = "smb2chg_chgr"

            .ovlGF_BATT_OV.TrueColor = System.Drawing.Color.Red
            .ovlGF_BATT_OV.FalseColor = System.Drawing.Color.White
            .ovlGF_BATT_OV.Register = &H100D
            .ovlGF_BATT_OV.StartingBit = 1
            .ovlGF_BATT_OV.NumOfBits = 1
            .ovlGF_BATT_OV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlGF_BATT_OV.PartFamilyList = "SMB1380"
            .ovlGF_BATT_OV.HiddenInGUI = False
            .ovlGF_BATT_OV.PartModule = "smb2chg_chgr"

            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.TrueColor = System.Drawing.Color.Lime
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.FalseColor = System.Drawing.Color.White
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.Register = &H100D
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.StartingBit = 0
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.NumOfBits = 1
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.PartFamilyList = "SMB1380"
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.HiddenInGUI = False
            .ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.PartModule = "smb2chg_chgr"

            .ovlTHERM_CMP.TrueColor = System.Drawing.Color.Lime
            .ovlTHERM_CMP.FalseColor = System.Drawing.Color.White
            .ovlTHERM_CMP.Register = &H100E
            .ovlTHERM_CMP.StartingBit = 7
            .ovlTHERM_CMP.NumOfBits = 1
            .ovlTHERM_CMP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTHERM_CMP.PartFamilyList = "SMB1380"
            .ovlTHERM_CMP.HiddenInGUI = False
            .ovlTHERM_CMP.PartModule = "smb2chg_chgr"

            .ovlBAT_ID_BMISS_CMP.TrueColor = System.Drawing.Color.Lime
            .ovlBAT_ID_BMISS_CMP.FalseColor = System.Drawing.Color.White
            .ovlBAT_ID_BMISS_CMP.Register = &H100E
            .ovlBAT_ID_BMISS_CMP.StartingBit = 6
            .ovlBAT_ID_BMISS_CMP.NumOfBits = 1
            .ovlBAT_ID_BMISS_CMP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_ID_BMISS_CMP.PartFamilyList = "SMB1380"
            .ovlBAT_ID_BMISS_CMP.HiddenInGUI = False
            .ovlBAT_ID_BMISS_CMP.PartModule = "smb2chg_chgr"

            .ovlPRE_TERM.TrueColor = System.Drawing.Color.Lime
            .ovlPRE_TERM.FalseColor = System.Drawing.Color.White
            .ovlPRE_TERM.Register = &H100E
            .ovlPRE_TERM.StartingBit = 5
            .ovlPRE_TERM.NumOfBits = 1
            .ovlPRE_TERM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlPRE_TERM.PartFamilyList = "SMB1380"
            .ovlPRE_TERM.HiddenInGUI = False
            .ovlPRE_TERM.PartModule = "smb2chg_chgr"

            .ovlPRE_OVRV.TrueColor = System.Drawing.Color.Lime
            .ovlPRE_OVRV.FalseColor = System.Drawing.Color.White
            .ovlPRE_OVRV.Register = &H100E
            .ovlPRE_OVRV.StartingBit = 4
            .ovlPRE_OVRV.NumOfBits = 1
            .ovlPRE_OVRV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlPRE_OVRV.PartFamilyList = "SMB1380"
            .ovlPRE_OVRV.HiddenInGUI = False
            .ovlPRE_OVRV.PartModule = "smb2chg_chgr"

            .ovlPRE_INHIBIT.TrueColor = System.Drawing.Color.Lime
            .ovlPRE_INHIBIT.FalseColor = System.Drawing.Color.White
            .ovlPRE_INHIBIT.Register = &H100E
            .ovlPRE_INHIBIT.StartingBit = 3
            .ovlPRE_INHIBIT.NumOfBits = 1
            .ovlPRE_INHIBIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlPRE_INHIBIT.PartFamilyList = "SMB1380"
            .ovlPRE_INHIBIT.HiddenInGUI = False
            .ovlPRE_INHIBIT.PartModule = "smb2chg_chgr"

            .ovlPRE_RCHG.TrueColor = System.Drawing.Color.Lime
            .ovlPRE_RCHG.FalseColor = System.Drawing.Color.White
            .ovlPRE_RCHG.Register = &H100E
            .ovlPRE_RCHG.StartingBit = 2
            .ovlPRE_RCHG.NumOfBits = 1
            .ovlPRE_RCHG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlPRE_RCHG.PartFamilyList = "SMB1380"
            .ovlPRE_RCHG.HiddenInGUI = False
            .ovlPRE_RCHG.PartModule = "smb2chg_chgr"

            .ovlPRE_FAST.TrueColor = System.Drawing.Color.Lime
            .ovlPRE_FAST.FalseColor = System.Drawing.Color.White
            .ovlPRE_FAST.Register = &H100E
            .ovlPRE_FAST.StartingBit = 1
            .ovlPRE_FAST.NumOfBits = 1
            .ovlPRE_FAST.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlPRE_FAST.PartFamilyList = "SMB1380"
            .ovlPRE_FAST.HiddenInGUI = False
            .ovlPRE_FAST.PartModule = "smb2chg_chgr"

            .ovlPRE_FULLON.TrueColor = System.Drawing.Color.Lime
            .ovlPRE_FULLON.FalseColor = System.Drawing.Color.White
            .ovlPRE_FULLON.Register = &H100E
            .ovlPRE_FULLON.StartingBit = 0
            .ovlPRE_FULLON.NumOfBits = 1
            .ovlPRE_FULLON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlPRE_FULLON.PartFamilyList = "SMB1380"
            .ovlPRE_FULLON.HiddenInGUI = False
            .ovlPRE_FULLON.PartModule = "smb2chg_chgr"

            ' interrupts

            .ovlCHGR_ERROR_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlCHGR_ERROR_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlCHGR_ERROR_RT_STS.Register = &H1010
            .ovlCHGR_ERROR_RT_STS.StartingBit = 0
            .ovlCHGR_ERROR_RT_STS.NumOfBits = 1
            .ovlCHGR_ERROR_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCHGR_ERROR_RT_STS.PartFamilyList = "SMB1380"
            .ovlCHGR_ERROR_RT_STS.HiddenInGUI = False
            .ovlCHGR_ERROR_RT_STS.PartModule = "smb2chg_chgr"

            .ovlCHARGING_STATE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlCHARGING_STATE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlCHARGING_STATE_CHANGE_RT_STS.Register = &H1010
            .ovlCHARGING_STATE_CHANGE_RT_STS.StartingBit = 1
            .ovlCHARGING_STATE_CHANGE_RT_STS.NumOfBits = 1
            .ovlCHARGING_STATE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCHARGING_STATE_CHANGE_RT_STS.PartFamilyList = "SMB1380"
            .ovlCHARGING_STATE_CHANGE_RT_STS.HiddenInGUI = False
            .ovlCHARGING_STATE_CHANGE_RT_STS.PartModule = "smb2chg_chgr"

            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.Register = &H1010
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.StartingBit = 2
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.NumOfBits = 1
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.PartFamilyList = "SMB1380"
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.HiddenInGUI = False
            .ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.PartModule = "smb2chg_chgr"

            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.Register = &H1010
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.StartingBit = 3
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.NumOfBits = 1
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.PartFamilyList = "SMB1380"
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.HiddenInGUI = False
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.PartModule = "smb2chg_chgr"

            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.Register = &H1010
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.StartingBit = 4
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.NumOfBits = 1
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.PartFamilyList = "SMB1380"
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.HiddenInGUI = False
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.PartModule = "smb2chg_chgr"

            .ovlCHGR_ERROR_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlCHGR_ERROR_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlCHGR_ERROR_LATCHED_STS.Register = &H1018
            .ovlCHGR_ERROR_LATCHED_STS.StartingBit = 0
            .ovlCHGR_ERROR_LATCHED_STS.NumOfBits = 1
            .ovlCHGR_ERROR_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCHGR_ERROR_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlCHGR_ERROR_LATCHED_STS.HiddenInGUI = False
            .ovlCHGR_ERROR_LATCHED_STS.PartModule = "smb2chg_chgr"

            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.Register = &H1018
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.StartingBit = 1
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.NumOfBits = 1
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.HiddenInGUI = False
            .ovlCHARGING_STATE_CHANGE_LATCHED_STS.PartModule = "smb2chg_chgr"

            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.Register = &H1018
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.StartingBit = 2
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.NumOfBits = 1
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.HiddenInGUI = False
            .ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.PartModule = "smb2chg_chgr"

            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.Register = &H1018
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.StartingBit = 3
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.NumOfBits = 1
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.HiddenInGUI = False
            .ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.PartModule = "smb2chg_chgr"

            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.Register = &H1018
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.StartingBit = 4
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.NumOfBits = 1
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.HiddenInGUI = False
            .ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.PartModule = "smb2chg_chgr"

            ' commands

            frm.lblSTEP_CHG_SOC_VBATT_V.Text = "STEP CHG SOC VBATT V"
            .cboSTEP_CHG_SOC_VBATT_V.Tag = "STEP CHG SOC VBATT V"
            .cboSTEP_CHG_SOC_VBATT_V.Register = &H1040
            .cboSTEP_CHG_SOC_VBATT_V.StartingBit = 7
            .cboSTEP_CHG_SOC_VBATT_V.NumOfBits = 8
            .cboSTEP_CHG_SOC_VBATT_V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .cboSTEP_CHG_SOC_VBATT_V.PartFamilyList = "SMB1380"
            .cboSTEP_CHG_SOC_VBATT_V.HiddenInGUI = False
            .cboSTEP_CHG_SOC_VBATT_V.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "SOC_VBATT_V")

            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.Text = "Force HVDCP 2.0 Mode"
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.InversePolarity = False
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.Register = &H1041
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.StartingBit = 0
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.NumOfBits = 1
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.PartFamilyList = "SMB1380"
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.HiddenInGUI = False
            .chkSTEP_CHG_SOC_VBATT_V_UPDATE.PartModule = "smb2chg_chgr"

            .chkCHARGING_ENABLE_CMD.Text = "Enable Charging"
            .chkCHARGING_ENABLE_CMD.InversePolarity = False
            .chkCHARGING_ENABLE_CMD.Register = &H1042
            .chkCHARGING_ENABLE_CMD.StartingBit = 0
            .chkCHARGING_ENABLE_CMD.NumOfBits = 1
            .chkCHARGING_ENABLE_CMD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCHARGING_ENABLE_CMD.PartFamilyList = "SMB1380"
            .chkCHARGING_ENABLE_CMD.HiddenInGUI = False
            .chkCHARGING_ENABLE_CMD.PartModule = "smb2chg_chgr"

            .chkCommandFastCharge.Text = "Fast Charge"
            .chkCommandFastCharge.InversePolarity = False
            .chkCommandFastCharge.Register = &H1043
            .chkCommandFastCharge.StartingBit = 0
            .chkCommandFastCharge.NumOfBits = 1
            .chkCommandFastCharge.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandFastCharge.PartFamilyList = "SMB1380"
            .chkCommandFastCharge.HiddenInGUI = False
            .chkCommandFastCharge.PartModule = "smb2chg_chgr"

            ' config

            .chkChargerInhibitEnabled.Text = "Charger Inhibit Enabled"
            .chkChargerInhibitEnabled.InversePolarity = False
            .chkChargerInhibitEnabled.Register = &H1050
            .chkChargerInhibitEnabled.StartingBit = 7
            .chkChargerInhibitEnabled.NumOfBits = 1
            .chkChargerInhibitEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkChargerInhibitEnabled.PartFamilyList = "SMB1380"
            .chkChargerInhibitEnabled.HiddenInGUI = False
            .chkChargerInhibitEnabled.PartModule = "smb2chg_chgr"

            .chkCurrentTerminationEnabled.Text = "Current Temination Ends A Charging Cycle"
            .chkCurrentTerminationEnabled.InversePolarity = False
            .chkCurrentTerminationEnabled.Register = &H1050
            .chkCurrentTerminationEnabled.StartingBit = 6
            .chkCurrentTerminationEnabled.NumOfBits = 1
            .chkCurrentTerminationEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCurrentTerminationEnabled.PartFamilyList = "SMB1380"
            .chkCurrentTerminationEnabled.HiddenInGUI = False
            .chkCurrentTerminationEnabled.PartModule = "smb2chg_chgr"

            .chkAutoRechargeEnabled.Text = "Automatic Recharge Enabled"
            .chkAutoRechargeEnabled.InversePolarity = False
            .chkAutoRechargeEnabled.Register = &H1050
            .chkAutoRechargeEnabled.StartingBit = 5
            .chkAutoRechargeEnabled.NumOfBits = 1
            .chkAutoRechargeEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAutoRechargeEnabled.PartFamilyList = "SMB1380"
            .chkAutoRechargeEnabled.HiddenInGUI = False
            .chkAutoRechargeEnabled.PartModule = "smb2chg_chgr"

            .chkTaperModeDisablesAFVC.Text = "Disable AFVC In Taper Mode"
            .chkTaperModeDisablesAFVC.InversePolarity = False
            .chkTaperModeDisablesAFVC.Register = &H1050
            .chkTaperModeDisablesAFVC.StartingBit = 4
            .chkTaperModeDisablesAFVC.NumOfBits = 1
            .chkTaperModeDisablesAFVC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTaperModeDisablesAFVC.PartFamilyList = "SMB1380"
            .chkTaperModeDisablesAFVC.HiddenInGUI = False
            .chkTaperModeDisablesAFVC.PartModule = "smb2chg_chgr"

            .pnlPre2FastChargeTransition.Tag = "Pre-to-FastCharge Transition"
            objSecCtrl.SetCaption(frm.pnlPre2FastChargeTransition)
            .pnlPre2FastChargeTransition.Register = &H1050
            .pnlPre2FastChargeTransition.StartingBit = 3
            .pnlPre2FastChargeTransition.NumOfBits = 1
            .pnlPre2FastChargeTransition.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlPre2FastChargeTransition.PartFamilyList = "SMB1380"
            .pnlPre2FastChargeTransition.HiddenInGUI = False
            .pnlPre2FastChargeTransition.PartModule = "smb2chg_chgr"

            .optPre2FastChargeTransition0.SettingIndex = &H0
            .optPre2FastChargeTransition0.Register = &H1050
            .optPre2FastChargeTransition0.StartingBit = 3
            .optPre2FastChargeTransition0.NumOfBits = 1
            .optPre2FastChargeTransition0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPre2FastChargeTransition0.PartFamilyList = "SMB1380"
            .optPre2FastChargeTransition0.HiddenInGUI = False
            .optPre2FastChargeTransition0.PartModule = "smb2chg_chgr"

            .optPre2FastChargeTransition1.SettingIndex = &H1
            .optPre2FastChargeTransition1.Register = &H1050
            .optPre2FastChargeTransition1.StartingBit = 3
            .optPre2FastChargeTransition1.NumOfBits = 1
            .optPre2FastChargeTransition1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPre2FastChargeTransition1.PartFamilyList = "SMB1380"
            .optPre2FastChargeTransition1.HiddenInGUI = False
            .optPre2FastChargeTransition1.PartModule = "smb2chg_chgr"

            .chkDisableTrickleChg.Text = "Disable Trickle Chg"
            .chkDisableTrickleChg.InversePolarity = False
            .chkDisableTrickleChg.Register = &H1050
            .chkDisableTrickleChg.StartingBit = 2
            .chkDisableTrickleChg.NumOfBits = 1
            .chkDisableTrickleChg.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableTrickleChg.PartFamilyList = "SMB1380"
            .chkDisableTrickleChg.HiddenInGUI = False
            .chkDisableTrickleChg.PartModule = "smb2chg_chgr"

            .chkEnable100mVTracking.Text = "Enable 100mV Tracking"
            .chkEnable100mVTracking.InversePolarity = False
            .chkEnable100mVTracking.Register = &H1050
            .chkEnable100mVTracking.StartingBit = 1
            .chkEnable100mVTracking.NumOfBits = 1
            .chkEnable100mVTracking.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnable100mVTracking.PartFamilyList = "SMB1380"
            .chkEnable100mVTracking.HiddenInGUI = False
            .chkEnable100mVTracking.PartModule = "smb2chg_chgr"

            .pnlChgCurrentRampDown.Tag = "Charge Current Ramp Down"
            objSecCtrl.SetCaption(frm.pnlChgCurrentRampDown)
            .pnlChgCurrentRampDown.Register = &H1050
            .pnlChgCurrentRampDown.StartingBit = 0
            .pnlChgCurrentRampDown.NumOfBits = 1
            .pnlChgCurrentRampDown.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlChgCurrentRampDown.PartFamilyList = "SMB1380"
            .pnlChgCurrentRampDown.HiddenInGUI = False
            .pnlChgCurrentRampDown.PartModule = "smb2chg_chgr"

            .optChgCurrentRampDown0.SettingIndex = &H0
            .optChgCurrentRampDown0.Register = &H1050
            .optChgCurrentRampDown0.StartingBit = 0
            .optChgCurrentRampDown0.NumOfBits = 1
            .optChgCurrentRampDown0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChgCurrentRampDown0.PartFamilyList = "SMB1380"
            .optChgCurrentRampDown0.HiddenInGUI = False
            .optChgCurrentRampDown0.PartModule = "smb2chg_chgr"

            .optChgCurrentRampDown1.SettingIndex = &H1
            .optChgCurrentRampDown1.Register = &H1050
            .optChgCurrentRampDown1.StartingBit = 0
            .optChgCurrentRampDown1.NumOfBits = 1
            .optChgCurrentRampDown1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChgCurrentRampDown1.PartFamilyList = "SMB1380"
            .optChgCurrentRampDown1.HiddenInGUI = False
            .optChgCurrentRampDown1.PartModule = "smb2chg_chgr"

            .pnlIncreaseRechgTimeout.Tag = "Recharge Threshold Source"
            objSecCtrl.SetCaption(frm.pnlIncreaseRechgTimeout)
            .pnlIncreaseRechgTimeout.Register = &H1051
            .pnlIncreaseRechgTimeout.StartingBit = 7
            .pnlIncreaseRechgTimeout.NumOfBits = 1
            .pnlIncreaseRechgTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlIncreaseRechgTimeout.PartFamilyList = "SMB1380"
            .pnlIncreaseRechgTimeout.HiddenInGUI = False
            .pnlIncreaseRechgTimeout.PartModule = "smb2chg_chgr"

            .optIncreaseRechgTimeout0.SettingIndex = &H0
            .optIncreaseRechgTimeout0.Register = &H1051
            .optIncreaseRechgTimeout0.StartingBit = 7
            .optIncreaseRechgTimeout0.NumOfBits = 1
            .optIncreaseRechgTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optIncreaseRechgTimeout0.PartFamilyList = "SMB1380"
            .optIncreaseRechgTimeout0.HiddenInGUI = False
            .optIncreaseRechgTimeout0.PartModule = "smb2chg_chgr"

            .optIncreaseRechgTimeout1.SettingIndex = &H1
            .optIncreaseRechgTimeout1.Register = &H1051
            .optIncreaseRechgTimeout1.StartingBit = 7
            .optIncreaseRechgTimeout1.NumOfBits = 1
            .optIncreaseRechgTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optIncreaseRechgTimeout1.PartFamilyList = "SMB1380"
            .optIncreaseRechgTimeout1.HiddenInGUI = False
            .optIncreaseRechgTimeout1.PartModule = "smb2chg_chgr"

            .chkVirtualDiodeComp.Text = "Virtual Diode Comp"
            .chkVirtualDiodeComp.InversePolarity = False
            .chkVirtualDiodeComp.Register = &H1051
            .chkVirtualDiodeComp.StartingBit = 6
            .chkVirtualDiodeComp.NumOfBits = 1
            .chkVirtualDiodeComp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkVirtualDiodeComp.PartFamilyList = "SMB1380"
            .chkVirtualDiodeComp.HiddenInGUI = False
            .chkVirtualDiodeComp.PartModule = "smb2chg_chgr"

            .chkBatfetFullOnSpeed.Text = "Batfet Full On Speed"
            .chkBatfetFullOnSpeed.InversePolarity = False
            .chkBatfetFullOnSpeed.Register = &H1051
            .chkBatfetFullOnSpeed.StartingBit = 5
            .chkBatfetFullOnSpeed.NumOfBits = 1
            .chkBatfetFullOnSpeed.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBatfetFullOnSpeed.PartFamilyList = "SMB1380"
            .chkBatfetFullOnSpeed.HiddenInGUI = False
            .chkBatfetFullOnSpeed.PartModule = "smb2chg_chgr"

            .chkTERM_QUALIFY_4.Text = "TERM QUALIFY 4"
            .chkTERM_QUALIFY_4.InversePolarity = False
            .chkTERM_QUALIFY_4.Register = &H1051
            .chkTERM_QUALIFY_4.StartingBit = 4
            .chkTERM_QUALIFY_4.NumOfBits = 1
            .chkTERM_QUALIFY_4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTERM_QUALIFY_4.PartFamilyList = "SMB1380"
            .chkTERM_QUALIFY_4.HiddenInGUI = False
            .chkTERM_QUALIFY_4.PartModule = "smb2chg_chgr"

            .chkTERM_QUALIFY_3.Text = "TERM QUALIFY 3"
            .chkTERM_QUALIFY_3.InversePolarity = False
            .chkTERM_QUALIFY_3.Register = &H1051
            .chkTERM_QUALIFY_3.StartingBit = 3
            .chkTERM_QUALIFY_3.NumOfBits = 1
            .chkTERM_QUALIFY_3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTERM_QUALIFY_3.PartFamilyList = "SMB1380"
            .chkTERM_QUALIFY_3.HiddenInGUI = False
            .chkTERM_QUALIFY_3.PartModule = "smb2chg_chgr"

            .chkTERM_QUALIFY_2.Text = "TERM QUALIFY 2"
            .chkTERM_QUALIFY_2.InversePolarity = False
            .chkTERM_QUALIFY_2.Register = &H1051
            .chkTERM_QUALIFY_2.StartingBit = 2
            .chkTERM_QUALIFY_2.NumOfBits = 1
            .chkTERM_QUALIFY_2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTERM_QUALIFY_2.PartFamilyList = "SMB1380"
            .chkTERM_QUALIFY_2.HiddenInGUI = False
            .chkTERM_QUALIFY_2.PartModule = "smb2chg_chgr"

            .chkChargerAddnl300msHoldoffTimerEn.Text = "Charger Additional 300ms Holdoff Timer Enable"
            .chkChargerAddnl300msHoldoffTimerEn.InversePolarity = False
            .chkChargerAddnl300msHoldoffTimerEn.Register = &H1051
            .chkChargerAddnl300msHoldoffTimerEn.StartingBit = 1
            .chkChargerAddnl300msHoldoffTimerEn.NumOfBits = 1
            .chkChargerAddnl300msHoldoffTimerEn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkChargerAddnl300msHoldoffTimerEn.PartFamilyList = "SMB1380"
            .chkChargerAddnl300msHoldoffTimerEn.HiddenInGUI = False
            .chkChargerAddnl300msHoldoffTimerEn.PartModule = "smb2chg_chgr"

            .chkTERM_QUALIFY_0.Text = "TERM QUALIFY 0"
            .chkTERM_QUALIFY_0.InversePolarity = False
            .chkTERM_QUALIFY_0.Register = &H1051
            .chkTERM_QUALIFY_0.StartingBit = 0
            .chkTERM_QUALIFY_0.NumOfBits = 1
            .chkTERM_QUALIFY_0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTERM_QUALIFY_0.PartFamilyList = "SMB1380"
            .chkTERM_QUALIFY_0.HiddenInGUI = False
            .chkTERM_QUALIFY_0.PartModule = "smb2chg_chgr"

            .pnlChargeEnableSource.Tag = "Charge Enable Source"
            objSecCtrl.SetCaption(frm.pnlChargeEnableSource)
            .pnlChargeEnableSource.Register = &H1052
            .pnlChargeEnableSource.StartingBit = 7
            .pnlChargeEnableSource.NumOfBits = 1
            .pnlChargeEnableSource.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlChargeEnableSource.PartFamilyList = "SMB1380"
            .pnlChargeEnableSource.HiddenInGUI = False
            .pnlChargeEnableSource.PartModule = "smb2chg_chgr"

            .optChargeEnableSource0.SettingIndex = &H0
            .optChargeEnableSource0.Register = &H1052
            .optChargeEnableSource0.StartingBit = 7
            .optChargeEnableSource0.NumOfBits = 1
            .optChargeEnableSource0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeEnableSource0.PartFamilyList = "SMB1380"
            .optChargeEnableSource0.HiddenInGUI = False
            .optChargeEnableSource0.PartModule = "smb2chg_chgr"

            .optChargeEnableSource1.SettingIndex = &H1
            .optChargeEnableSource1.Register = &H1052
            .optChargeEnableSource1.StartingBit = 7
            .optChargeEnableSource1.NumOfBits = 1
            .optChargeEnableSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeEnableSource1.PartFamilyList = "SMB1380"
            .optChargeEnableSource1.HiddenInGUI = False
            .optChargeEnableSource1.PartModule = "smb2chg_chgr"

            .pnlChargeEnablePolarity.Tag = "Charge Enable Polarity"
            objSecCtrl.SetCaption(frm.pnlChargeEnablePolarity)
            .pnlChargeEnablePolarity.Register = &H1052
            .pnlChargeEnablePolarity.StartingBit = 6
            .pnlChargeEnablePolarity.NumOfBits = 1
            .pnlChargeEnablePolarity.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlChargeEnablePolarity.PartFamilyList = "SMB1380"
            .pnlChargeEnablePolarity.HiddenInGUI = False
            .pnlChargeEnablePolarity.PartModule = "smb2chg_chgr"

            .optChargeEnablePolarity0.SettingIndex = &H0
            .optChargeEnablePolarity0.Register = &H1052
            .optChargeEnablePolarity0.StartingBit = 6
            .optChargeEnablePolarity0.NumOfBits = 1
            .optChargeEnablePolarity0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeEnablePolarity0.PartFamilyList = "SMB1380"
            .optChargeEnablePolarity0.HiddenInGUI = False
            .optChargeEnablePolarity0.PartModule = "smb2chg_chgr"

            .optChargeEnablePolarity1.SettingIndex = &H1
            .optChargeEnablePolarity1.Register = &H1052
            .optChargeEnablePolarity1.StartingBit = 6
            .optChargeEnablePolarity1.NumOfBits = 1
            .optChargeEnablePolarity1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeEnablePolarity1.PartFamilyList = "SMB1380"
            .optChargeEnablePolarity1.HiddenInGUI = False
            .optChargeEnablePolarity1.PartModule = "smb2chg_chgr"

            .pnlCHG_ENB_TIMEOUT_SETTING.Tag = "Charge Enable Timeout"
            objSecCtrl.SetCaption(frm.pnlCHG_ENB_TIMEOUT_SETTING)
            .pnlCHG_ENB_TIMEOUT_SETTING.Register = &H1052
            .pnlCHG_ENB_TIMEOUT_SETTING.StartingBit = 5
            .pnlCHG_ENB_TIMEOUT_SETTING.NumOfBits = 1
            .pnlCHG_ENB_TIMEOUT_SETTING.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlCHG_ENB_TIMEOUT_SETTING.PartFamilyList = "SMB1380"
            .pnlCHG_ENB_TIMEOUT_SETTING.HiddenInGUI = False
            .pnlCHG_ENB_TIMEOUT_SETTING.PartModule = "smb2chg_chgr"

            .optCHG_ENB_TIMEOUT_SETTING0.SettingIndex = &H0
            .optCHG_ENB_TIMEOUT_SETTING0.Register = &H1052
            .optCHG_ENB_TIMEOUT_SETTING0.StartingBit = 5
            .optCHG_ENB_TIMEOUT_SETTING0.NumOfBits = 1
            .optCHG_ENB_TIMEOUT_SETTING0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCHG_ENB_TIMEOUT_SETTING0.PartFamilyList = "SMB1380"
            .optCHG_ENB_TIMEOUT_SETTING0.HiddenInGUI = False
            .optCHG_ENB_TIMEOUT_SETTING0.PartModule = "smb2chg_chgr"

            .optCHG_ENB_TIMEOUT_SETTING1.SettingIndex = &H1
            .optCHG_ENB_TIMEOUT_SETTING1.Register = &H1052
            .optCHG_ENB_TIMEOUT_SETTING1.StartingBit = 5
            .optCHG_ENB_TIMEOUT_SETTING1.NumOfBits = 1
            .optCHG_ENB_TIMEOUT_SETTING1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCHG_ENB_TIMEOUT_SETTING1.PartFamilyList = "SMB1380"
            .optCHG_ENB_TIMEOUT_SETTING1.HiddenInGUI = False
            .optCHG_ENB_TIMEOUT_SETTING1.PartModule = "smb2chg_chgr"

            .chkCHGEN_Suspend.Text = "CHGEN Suspend"
            .chkCHGEN_Suspend.InversePolarity = False
            .chkCHGEN_Suspend.Register = &H1052
            .chkCHGEN_Suspend.StartingBit = 4
            .chkCHGEN_Suspend.NumOfBits = 1
            .chkCHGEN_Suspend.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCHGEN_Suspend.PartFamilyList = "SMB1380"
            .chkCHGEN_Suspend.HiddenInGUI = False
            .chkCHGEN_Suspend.PartModule = "smb2chg_chgr"

            .chkVCHGEnabled.Text = "VChg Enabled"
            .chkVCHGEnabled.InversePolarity = False
            .chkVCHGEnabled.Register = &H1052
            .chkVCHGEnabled.StartingBit = 3
            .chkVCHGEnabled.NumOfBits = 1
            .chkVCHGEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkVCHGEnabled.PartFamilyList = "SMB1380"
            .chkVCHGEnabled.HiddenInGUI = False
            .chkVCHGEnabled.PartModule = "smb2chg_chgr"

            .chkVCHGDischargeEnabled.Text = "VCHG Discharge Enabled"
            .chkVCHGDischargeEnabled.InversePolarity = False
            .chkVCHGDischargeEnabled.Register = &H1052
            .chkVCHGDischargeEnabled.StartingBit = 2
            .chkVCHGDischargeEnabled.NumOfBits = 1
            .chkVCHGDischargeEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkVCHGDischargeEnabled.PartFamilyList = "SMB1380"
            .chkVCHGDischargeEnabled.HiddenInGUI = False
            .chkVCHGDischargeEnabled.PartModule = "smb2chg_chgr"

            .chkEN_ANALOG_DROP_IN_VBATT.Text = "Enable Analog Drop In Battery Voltage"
            .chkEN_ANALOG_DROP_IN_VBATT.InversePolarity = False
            .chkEN_ANALOG_DROP_IN_VBATT.Register = &H1052
            .chkEN_ANALOG_DROP_IN_VBATT.StartingBit = 1
            .chkEN_ANALOG_DROP_IN_VBATT.NumOfBits = 1
            .chkEN_ANALOG_DROP_IN_VBATT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEN_ANALOG_DROP_IN_VBATT.PartFamilyList = "SMB1380"
            .chkEN_ANALOG_DROP_IN_VBATT.HiddenInGUI = False
            .chkEN_ANALOG_DROP_IN_VBATT.PartModule = "smb2chg_chgr"

            .chkBatteryOVEndsChargeCycleEnabled.Text = "Battery OV Causes Charging Cycle To End"
            .chkBatteryOVEndsChargeCycleEnabled.InversePolarity = False
            .chkBatteryOVEndsChargeCycleEnabled.Register = &H1052
            .chkBatteryOVEndsChargeCycleEnabled.StartingBit = 0
            .chkBatteryOVEndsChargeCycleEnabled.NumOfBits = 1
            .chkBatteryOVEndsChargeCycleEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBatteryOVEndsChargeCycleEnabled.PartFamilyList = "SMB1380"
            .chkBatteryOVEndsChargeCycleEnabled.HiddenInGUI = False
            .chkBatteryOVEndsChargeCycleEnabled.PartModule = "smb2chg_chgr"

            .chkCC_STATE_TRICKLE_EN_INT.Text = "CC STATE TRICKLE EN INT"
            .chkCC_STATE_TRICKLE_EN_INT.InversePolarity = False
            .chkCC_STATE_TRICKLE_EN_INT.Register = &H1053
            .chkCC_STATE_TRICKLE_EN_INT.StartingBit = 0
            .chkCC_STATE_TRICKLE_EN_INT.NumOfBits = 1
            .chkCC_STATE_TRICKLE_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_STATE_TRICKLE_EN_INT.PartFamilyList = "SMB1380"
            .chkCC_STATE_TRICKLE_EN_INT.HiddenInGUI = False
            .chkCC_STATE_TRICKLE_EN_INT.PartModule = "smb2chg_chgr"

            .chkCC_STATE_PRECHARGE_EN_INT.Text = "CC STATE PRECHARGE EN INT"
            .chkCC_STATE_PRECHARGE_EN_INT.InversePolarity = False
            .chkCC_STATE_PRECHARGE_EN_INT.Register = &H1053
            .chkCC_STATE_PRECHARGE_EN_INT.StartingBit = 1
            .chkCC_STATE_PRECHARGE_EN_INT.NumOfBits = 1
            .chkCC_STATE_PRECHARGE_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_STATE_PRECHARGE_EN_INT.PartFamilyList = "SMB1380"
            .chkCC_STATE_PRECHARGE_EN_INT.HiddenInGUI = False
            .chkCC_STATE_PRECHARGE_EN_INT.PartModule = "smb2chg_chgr"

            .chkCC_STATE_FAST_EN_INT.Text = "CC STATE FAST EN INT"
            .chkCC_STATE_FAST_EN_INT.InversePolarity = False
            .chkCC_STATE_FAST_EN_INT.Register = &H1053
            .chkCC_STATE_FAST_EN_INT.StartingBit = 2
            .chkCC_STATE_FAST_EN_INT.NumOfBits = 1
            .chkCC_STATE_FAST_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_STATE_FAST_EN_INT.PartFamilyList = "SMB1380"
            .chkCC_STATE_FAST_EN_INT.HiddenInGUI = False
            .chkCC_STATE_FAST_EN_INT.PartModule = "smb2chg_chgr"

            .chkCC_STATE_FULLON_EN_INT.Text = "CC STATE FULLON EN INT"
            .chkCC_STATE_FULLON_EN_INT.InversePolarity = False
            .chkCC_STATE_FULLON_EN_INT.Register = &H1053
            .chkCC_STATE_FULLON_EN_INT.StartingBit = 3
            .chkCC_STATE_FULLON_EN_INT.NumOfBits = 1
            .chkCC_STATE_FULLON_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_STATE_FULLON_EN_INT.PartFamilyList = "SMB1380"
            .chkCC_STATE_FULLON_EN_INT.HiddenInGUI = False
            .chkCC_STATE_FULLON_EN_INT.PartModule = "smb2chg_chgr"

            .chkCC_STATE_TAPER_EN_INT.Text = "CC STATE TAPER EN INT"
            .chkCC_STATE_TAPER_EN_INT.InversePolarity = False
            .chkCC_STATE_TAPER_EN_INT.Register = &H1053
            .chkCC_STATE_TAPER_EN_INT.StartingBit = 4
            .chkCC_STATE_TAPER_EN_INT.NumOfBits = 1
            .chkCC_STATE_TAPER_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_STATE_TAPER_EN_INT.PartFamilyList = "SMB1380"
            .chkCC_STATE_TAPER_EN_INT.HiddenInGUI = False
            .chkCC_STATE_TAPER_EN_INT.PartModule = "smb2chg_chgr"

            .chkCC_STATE_TERMINATE_EN_INT.Text = "CC STATE TERMINATE EN INT"
            .chkCC_STATE_TERMINATE_EN_INT.InversePolarity = False
            .chkCC_STATE_TERMINATE_EN_INT.Register = &H1053
            .chkCC_STATE_TERMINATE_EN_INT.StartingBit = 6
            .chkCC_STATE_TERMINATE_EN_INT.NumOfBits = 1
            .chkCC_STATE_TERMINATE_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_STATE_TERMINATE_EN_INT.PartFamilyList = "SMB1380"
            .chkCC_STATE_TERMINATE_EN_INT.HiddenInGUI = False
            .chkCC_STATE_TERMINATE_EN_INT.PartModule = "smb2chg_chgr"

            .chkCC_STATE_INVALID_EN_INT.Text = "CC STATE INVALID EN INT"
            .chkCC_STATE_INVALID_EN_INT.InversePolarity = False
            .chkCC_STATE_INVALID_EN_INT.Register = &H1053
            .chkCC_STATE_INVALID_EN_INT.StartingBit = 7
            .chkCC_STATE_INVALID_EN_INT.NumOfBits = 1
            .chkCC_STATE_INVALID_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_STATE_INVALID_EN_INT.PartFamilyList = "SMB1380"
            .chkCC_STATE_INVALID_EN_INT.HiddenInGUI = False
            .chkCC_STATE_INVALID_EN_INT.PartModule = "smb2chg_chgr"

            .chkErrorBATOVEnInt.Text = "Error BATOV En Int"
            .chkErrorBATOVEnInt.InversePolarity = False
            .chkErrorBATOVEnInt.Register = &H1054
            .chkErrorBATOVEnInt.StartingBit = 0
            .chkErrorBATOVEnInt.NumOfBits = 1
            .chkErrorBATOVEnInt.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkErrorBATOVEnInt.PartFamilyList = "SMB1380"
            .chkErrorBATOVEnInt.HiddenInGUI = False
            .chkErrorBATOVEnInt.PartModule = "smb2chg_chgr"

            .chkErrorSafetyTimerEnInt.Text = "Error Safety Timer En Int"
            .chkErrorSafetyTimerEnInt.InversePolarity = False
            .chkErrorSafetyTimerEnInt.Register = &H1054
            .chkErrorSafetyTimerEnInt.StartingBit = 1
            .chkErrorSafetyTimerEnInt.NumOfBits = 1
            .chkErrorSafetyTimerEnInt.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkErrorSafetyTimerEnInt.PartFamilyList = "SMB1380"
            .chkErrorSafetyTimerEnInt.HiddenInGUI = False
            .chkErrorSafetyTimerEnInt.PartModule = "smb2chg_chgr"

            .chkErrorBMAEnInt.Text = "Error BMA En Int"
            .chkErrorBMAEnInt.InversePolarity = False
            .chkErrorBMAEnInt.Register = &H1054
            .chkErrorBMAEnInt.StartingBit = 2
            .chkErrorBMAEnInt.NumOfBits = 1
            .chkErrorBMAEnInt.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkErrorBMAEnInt.PartFamilyList = "SMB1380"
            .chkErrorBMAEnInt.HiddenInGUI = False
            .chkErrorBMAEnInt.PartModule = "smb2chg_chgr"

            .pnlTaperLowDeglitchTimeout.Tag = "Taper Low Deglitch Timeout"
            objSecCtrl.SetCaption(frm.pnlTaperLowDeglitchTimeout)
            .pnlTaperLowDeglitchTimeout.Register = &H1054
            .pnlTaperLowDeglitchTimeout.StartingBit = 3
            .pnlTaperLowDeglitchTimeout.NumOfBits = 1
            .pnlTaperLowDeglitchTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTaperLowDeglitchTimeout.PartFamilyList = "SMB1380"
            .pnlTaperLowDeglitchTimeout.HiddenInGUI = False
            .pnlTaperLowDeglitchTimeout.PartModule = "smb2chg_chgr"

            .optTaperLowDeglitchTimeout0.SettingIndex = &H0
            .optTaperLowDeglitchTimeout0.Register = &H1054
            .optTaperLowDeglitchTimeout0.StartingBit = 3
            .optTaperLowDeglitchTimeout0.NumOfBits = 1
            .optTaperLowDeglitchTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTaperLowDeglitchTimeout0.PartFamilyList = "SMB1380"
            .optTaperLowDeglitchTimeout0.HiddenInGUI = False
            .optTaperLowDeglitchTimeout0.PartModule = "smb2chg_chgr"

            .optTaperLowDeglitchTimeout1.SettingIndex = &H1
            .optTaperLowDeglitchTimeout1.Register = &H1054
            .optTaperLowDeglitchTimeout1.StartingBit = 3
            .optTaperLowDeglitchTimeout1.NumOfBits = 1
            .optTaperLowDeglitchTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTaperLowDeglitchTimeout1.PartFamilyList = "SMB1380"
            .optTaperLowDeglitchTimeout1.HiddenInGUI = False
            .optTaperLowDeglitchTimeout1.PartModule = "smb2chg_chgr"

            .chkJEITA_EN_FVCOMP_IN_CV.Text = "JEITA EN FVCOMP IN CV"
            .chkJEITA_EN_FVCOMP_IN_CV.InversePolarity = False
            .chkJEITA_EN_FVCOMP_IN_CV.Register = &H1054
            .chkJEITA_EN_FVCOMP_IN_CV.StartingBit = 4
            .chkJEITA_EN_FVCOMP_IN_CV.NumOfBits = 1
            .chkJEITA_EN_FVCOMP_IN_CV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkJEITA_EN_FVCOMP_IN_CV.PartFamilyList = "SMB1380"
            .chkJEITA_EN_FVCOMP_IN_CV.HiddenInGUI = False
            .chkJEITA_EN_FVCOMP_IN_CV.PartModule = "smb2chg_chgr"

            .cboPreChargeCurrent.Tag = "Pre-Charge Current"
            .cboPreChargeCurrent.Register = &H1060
            .cboPreChargeCurrent.StartingBit = 5
            .cboPreChargeCurrent.NumOfBits = 6
            .cboPreChargeCurrent.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboPreChargeCurrent.PartFamilyList = "SMB1380"
            .cboPreChargeCurrent.HiddenInGUI = False
            .cboPreChargeCurrent.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "PreChargeCurrent")

            .cboFastChargeCurrent.Tag = "Fast Charge Current"
            .cboFastChargeCurrent.Register = &H1061
            .cboFastChargeCurrent.StartingBit = 7
            .cboFastChargeCurrent.NumOfBits = 8
            .cboFastChargeCurrent.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboFastChargeCurrent.PartFamilyList = "SMB1380"
            .cboFastChargeCurrent.HiddenInGUI = False
            .cboFastChargeCurrent.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "FastChargeCurrent")

            .pnlTerminationCurrent.Tag = "Termination Current"
            objSecCtrl.SetCaption(frm.pnlTerminationCurrent)
            .pnlTerminationCurrent.Register = &H1062
            .pnlTerminationCurrent.StartingBit = 2
            .pnlTerminationCurrent.NumOfBits = 3
            .pnlTerminationCurrent.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTerminationCurrent.PartFamilyList = "SMB1380"
            .pnlTerminationCurrent.HiddenInGUI = False
            .pnlTerminationCurrent.PartModule = "smb2chg_chgr"

            .optTerminationCurrent4.SettingIndex = &H4
            .optTerminationCurrent4.Register = &H1062
            .optTerminationCurrent4.StartingBit = 2
            .optTerminationCurrent4.NumOfBits = 3
            .optTerminationCurrent4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent4.PartFamilyList = "SMB1380"
            .optTerminationCurrent4.HiddenInGUI = False
            .optTerminationCurrent4.PartModule = "smb2chg_chgr"

            .optTerminationCurrent7.SettingIndex = &H7
            .optTerminationCurrent7.Register = &H1062
            .optTerminationCurrent7.StartingBit = 2
            .optTerminationCurrent7.NumOfBits = 3
            .optTerminationCurrent7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent7.PartFamilyList = "SMB1380"
            .optTerminationCurrent7.HiddenInGUI = False
            .optTerminationCurrent7.PartModule = "smb2chg_chgr"

            .optTerminationCurrent6.SettingIndex = &H6
            .optTerminationCurrent6.Register = &H1062
            .optTerminationCurrent6.StartingBit = 2
            .optTerminationCurrent6.NumOfBits = 3
            .optTerminationCurrent6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent6.PartFamilyList = "SMB1380"
            .optTerminationCurrent6.HiddenInGUI = False
            .optTerminationCurrent6.PartModule = "smb2chg_chgr"

            .optTerminationCurrent5.SettingIndex = &H5
            .optTerminationCurrent5.Register = &H1062
            .optTerminationCurrent5.StartingBit = 2
            .optTerminationCurrent5.NumOfBits = 3
            .optTerminationCurrent5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent5.PartFamilyList = "SMB1380"
            .optTerminationCurrent5.HiddenInGUI = False
            .optTerminationCurrent5.PartModule = "smb2chg_chgr"

            .optTerminationCurrent0.SettingIndex = &H0
            .optTerminationCurrent0.Register = &H1062
            .optTerminationCurrent0.StartingBit = 2
            .optTerminationCurrent0.NumOfBits = 3
            .optTerminationCurrent0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent0.PartFamilyList = "SMB1380"
            .optTerminationCurrent0.HiddenInGUI = False
            .optTerminationCurrent0.PartModule = "smb2chg_chgr"

            .optTerminationCurrent3.SettingIndex = &H3
            .optTerminationCurrent3.Register = &H1062
            .optTerminationCurrent3.StartingBit = 2
            .optTerminationCurrent3.NumOfBits = 3
            .optTerminationCurrent3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent3.PartFamilyList = "SMB1380"
            .optTerminationCurrent3.HiddenInGUI = False
            .optTerminationCurrent3.PartModule = "smb2chg_chgr"

            .optTerminationCurrent2.SettingIndex = &H2
            .optTerminationCurrent2.Register = &H1062
            .optTerminationCurrent2.StartingBit = 2
            .optTerminationCurrent2.NumOfBits = 3
            .optTerminationCurrent2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent2.PartFamilyList = "SMB1380"
            .optTerminationCurrent2.HiddenInGUI = False
            .optTerminationCurrent2.PartModule = "smb2chg_chgr"

            .optTerminationCurrent1.SettingIndex = &H1
            .optTerminationCurrent1.Register = &H1062
            .optTerminationCurrent1.StartingBit = 2
            .optTerminationCurrent1.NumOfBits = 3
            .optTerminationCurrent1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminationCurrent1.PartFamilyList = "SMB1380"
            .optTerminationCurrent1.HiddenInGUI = False
            .optTerminationCurrent1.PartModule = "smb2chg_chgr"

            .cboTCCC.Tag = "Charge Current Termination"
            .cboTCCC.Register = &H1063
            .cboTCCC.StartingBit = 3
            .cboTCCC.NumOfBits = 4
            .cboTCCC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboTCCC.PartFamilyList = "SMB1380"
            .cboTCCC.HiddenInGUI = False
            .cboTCCC.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "TCCC")

            .pnlChargeCurrentSoftStart.Tag = "Charge Current Soft Start"
            objSecCtrl.SetCaption(frm.pnlChargeCurrentSoftStart)
            .pnlChargeCurrentSoftStart.Register = &H1064
            .pnlChargeCurrentSoftStart.StartingBit = 1
            .pnlChargeCurrentSoftStart.NumOfBits = 2
            .pnlChargeCurrentSoftStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlChargeCurrentSoftStart.PartFamilyList = "SMB1380"
            .pnlChargeCurrentSoftStart.HiddenInGUI = False
            .pnlChargeCurrentSoftStart.PartModule = "smb2chg_chgr"

            .optChargeCurrentSoftStart0.SettingIndex = &H0
            .optChargeCurrentSoftStart0.Register = &H1064
            .optChargeCurrentSoftStart0.StartingBit = 1
            .optChargeCurrentSoftStart0.NumOfBits = 2
            .optChargeCurrentSoftStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeCurrentSoftStart0.PartFamilyList = "SMB1380"
            .optChargeCurrentSoftStart0.HiddenInGUI = False
            .optChargeCurrentSoftStart0.PartModule = "smb2chg_chgr"

            .optChargeCurrentSoftStart3.SettingIndex = &H3
            .optChargeCurrentSoftStart3.Register = &H1064
            .optChargeCurrentSoftStart3.StartingBit = 1
            .optChargeCurrentSoftStart3.NumOfBits = 2
            .optChargeCurrentSoftStart3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeCurrentSoftStart3.PartFamilyList = "SMB1380"
            .optChargeCurrentSoftStart3.HiddenInGUI = False
            .optChargeCurrentSoftStart3.PartModule = "smb2chg_chgr"

            .optChargeCurrentSoftStart2.SettingIndex = &H2
            .optChargeCurrentSoftStart2.Register = &H1064
            .optChargeCurrentSoftStart2.StartingBit = 1
            .optChargeCurrentSoftStart2.NumOfBits = 2
            .optChargeCurrentSoftStart2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeCurrentSoftStart2.PartFamilyList = "SMB1380"
            .optChargeCurrentSoftStart2.HiddenInGUI = False
            .optChargeCurrentSoftStart2.PartModule = "smb2chg_chgr"

            .optChargeCurrentSoftStart1.SettingIndex = &H1
            .optChargeCurrentSoftStart1.Register = &H1064
            .optChargeCurrentSoftStart1.StartingBit = 1
            .optChargeCurrentSoftStart1.NumOfBits = 2
            .optChargeCurrentSoftStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChargeCurrentSoftStart1.PartFamilyList = "SMB1380"
            .optChargeCurrentSoftStart1.HiddenInGUI = False
            .optChargeCurrentSoftStart1.PartModule = "smb2chg_chgr"

            .cboFloatVoltage.Tag = "Float Voltage"
            .cboFloatVoltage.Register = &H1070
            .cboFloatVoltage.StartingBit = 7
            .cboFloatVoltage.NumOfBits = 8
            .cboFloatVoltage.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboFloatVoltage.PartFamilyList = "SMB1380"
            .cboFloatVoltage.HiddenInGUI = False
            .cboFloatVoltage.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "FloatVoltage")

            .pnlAFVC.Tag = "Auto Float Voltage Compensation"
            objSecCtrl.SetCaption(frm.pnlAFVC)
            .pnlAFVC.Register = &H1071
            .pnlAFVC.StartingBit = 2
            .pnlAFVC.NumOfBits = 3
            .pnlAFVC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlAFVC.PartFamilyList = "SMB1380"
            .pnlAFVC.HiddenInGUI = False
            .pnlAFVC.PartModule = "smb2chg_chgr"

            .optAFVC4.SettingIndex = &H4
            .optAFVC4.Register = &H1071
            .optAFVC4.StartingBit = 2
            .optAFVC4.NumOfBits = 3
            .optAFVC4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC4.PartFamilyList = "SMB1380"
            .optAFVC4.HiddenInGUI = False
            .optAFVC4.PartModule = "smb2chg_chgr"

            .optAFVC7.SettingIndex = &H7
            .optAFVC7.Register = &H1071
            .optAFVC7.StartingBit = 2
            .optAFVC7.NumOfBits = 3
            .optAFVC7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC7.PartFamilyList = "SMB1380"
            .optAFVC7.HiddenInGUI = False
            .optAFVC7.PartModule = "smb2chg_chgr"

            .optAFVC6.SettingIndex = &H6
            .optAFVC6.Register = &H1071
            .optAFVC6.StartingBit = 2
            .optAFVC6.NumOfBits = 3
            .optAFVC6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC6.PartFamilyList = "SMB1380"
            .optAFVC6.HiddenInGUI = False
            .optAFVC6.PartModule = "smb2chg_chgr"

            .optAFVC5.SettingIndex = &H5
            .optAFVC5.Register = &H1071
            .optAFVC5.StartingBit = 2
            .optAFVC5.NumOfBits = 3
            .optAFVC5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC5.PartFamilyList = "SMB1380"
            .optAFVC5.HiddenInGUI = False
            .optAFVC5.PartModule = "smb2chg_chgr"

            .optAFVC0.SettingIndex = &H0
            .optAFVC0.Register = &H1071
            .optAFVC0.StartingBit = 2
            .optAFVC0.NumOfBits = 3
            .optAFVC0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC0.PartFamilyList = "SMB1380"
            .optAFVC0.HiddenInGUI = False
            .optAFVC0.PartModule = "smb2chg_chgr"

            .optAFVC3.SettingIndex = &H3
            .optAFVC3.Register = &H1071
            .optAFVC3.StartingBit = 2
            .optAFVC3.NumOfBits = 3
            .optAFVC3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC3.PartFamilyList = "SMB1380"
            .optAFVC3.HiddenInGUI = False
            .optAFVC3.PartModule = "smb2chg_chgr"

            .optAFVC2.SettingIndex = &H2
            .optAFVC2.Register = &H1071
            .optAFVC2.StartingBit = 2
            .optAFVC2.NumOfBits = 3
            .optAFVC2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC2.PartFamilyList = "SMB1380"
            .optAFVC2.HiddenInGUI = False
            .optAFVC2.PartModule = "smb2chg_chgr"

            .optAFVC1.SettingIndex = &H1
            .optAFVC1.Register = &H1071
            .optAFVC1.StartingBit = 2
            .optAFVC1.NumOfBits = 3
            .optAFVC1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAFVC1.PartFamilyList = "SMB1380"
            .optAFVC1.HiddenInGUI = False
            .optAFVC1.PartModule = "smb2chg_chgr"

            .pnlInhibit.Tag = "Charge Inhibit Level"
            objSecCtrl.SetCaption(frm.pnlInhibit)
            .pnlInhibit.Register = &H1072
            .pnlInhibit.StartingBit = 1
            .pnlInhibit.NumOfBits = 2
            .pnlInhibit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlInhibit.PartFamilyList = "SMB1380"
            .pnlInhibit.HiddenInGUI = False
            .pnlInhibit.PartModule = "smb2chg_chgr"

            .optInhibit0.SettingIndex = &H0
            .optInhibit0.Register = &H1072
            .optInhibit0.StartingBit = 1
            .optInhibit0.NumOfBits = 2
            .optInhibit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optInhibit0.PartFamilyList = "SMB1380"
            .optInhibit0.HiddenInGUI = False
            .optInhibit0.PartModule = "smb2chg_chgr"

            .optInhibit3.SettingIndex = &H3
            .optInhibit3.Register = &H1072
            .optInhibit3.StartingBit = 1
            .optInhibit3.NumOfBits = 2
            .optInhibit3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optInhibit3.PartFamilyList = "SMB1380"
            .optInhibit3.HiddenInGUI = False
            .optInhibit3.PartModule = "smb2chg_chgr"

            .optInhibit2.SettingIndex = &H2
            .optInhibit2.Register = &H1072
            .optInhibit2.StartingBit = 1
            .optInhibit2.NumOfBits = 2
            .optInhibit2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optInhibit2.PartFamilyList = "SMB1380"
            .optInhibit2.HiddenInGUI = False
            .optInhibit2.PartModule = "smb2chg_chgr"

            .optInhibit1.SettingIndex = &H1
            .optInhibit1.Register = &H1072
            .optInhibit1.StartingBit = 1
            .optInhibit1.NumOfBits = 2
            .optInhibit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optInhibit1.PartFamilyList = "SMB1380"
            .optInhibit1.HiddenInGUI = False
            .optInhibit1.PartModule = "smb2chg_chgr"

            .pnlRechargeThreshold.Tag = "Automatic Recharge Threshold"
            objSecCtrl.SetCaption(frm.pnlRechargeThreshold)
            .pnlRechargeThreshold.Register = &H1073
            .pnlRechargeThreshold.StartingBit = 1
            .pnlRechargeThreshold.NumOfBits = 2
            .pnlRechargeThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlRechargeThreshold.PartFamilyList = "SMB1380"
            .pnlRechargeThreshold.HiddenInGUI = False
            .pnlRechargeThreshold.PartModule = "smb2chg_chgr"

            .optRechargeThreshold2.SettingIndex = &H2
            .optRechargeThreshold2.Register = &H1073
            .optRechargeThreshold2.StartingBit = 1
            .optRechargeThreshold2.NumOfBits = 2
            .optRechargeThreshold2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRechargeThreshold2.PartFamilyList = "SMB1380"
            .optRechargeThreshold2.HiddenInGUI = False
            .optRechargeThreshold2.PartModule = "smb2chg_chgr"

            .optRechargeThreshold3.SettingIndex = &H3
            .optRechargeThreshold3.Register = &H1073
            .optRechargeThreshold3.StartingBit = 1
            .optRechargeThreshold3.NumOfBits = 2
            .optRechargeThreshold3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRechargeThreshold3.PartFamilyList = "SMB1380"
            .optRechargeThreshold3.HiddenInGUI = False
            .optRechargeThreshold3.PartModule = "smb2chg_chgr"

            .optRechargeThreshold0.SettingIndex = &H0
            .optRechargeThreshold0.Register = &H1073
            .optRechargeThreshold0.StartingBit = 1
            .optRechargeThreshold0.NumOfBits = 2
            .optRechargeThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRechargeThreshold0.PartFamilyList = "SMB1380"
            .optRechargeThreshold0.HiddenInGUI = False
            .optRechargeThreshold0.PartModule = "smb2chg_chgr"

            .optRechargeThreshold1.SettingIndex = &H1
            .optRechargeThreshold1.Register = &H1073
            .optRechargeThreshold1.StartingBit = 1
            .optRechargeThreshold1.NumOfBits = 2
            .optRechargeThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRechargeThreshold1.PartFamilyList = "SMB1380"
            .optRechargeThreshold1.HiddenInGUI = False
            .optRechargeThreshold1.PartModule = "smb2chg_chgr"

            .pnlPre2FastThreshold.Tag = "Pre-charge to Fast-charge Threshold"
            objSecCtrl.SetCaption(frm.pnlPre2FastThreshold)
            .pnlPre2FastThreshold.Register = &H1074
            .pnlPre2FastThreshold.StartingBit = 1
            .pnlPre2FastThreshold.NumOfBits = 2
            .pnlPre2FastThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlPre2FastThreshold.PartFamilyList = "SMB1380"
            .pnlPre2FastThreshold.HiddenInGUI = False
            .pnlPre2FastThreshold.PartModule = "smb2chg_chgr"

            .optPre2FastThreshold0.SettingIndex = &H0
            .optPre2FastThreshold0.Register = &H1074
            .optPre2FastThreshold0.StartingBit = 1
            .optPre2FastThreshold0.NumOfBits = 2
            .optPre2FastThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPre2FastThreshold0.PartFamilyList = "SMB1380"
            .optPre2FastThreshold0.HiddenInGUI = False
            .optPre2FastThreshold0.PartModule = "smb2chg_chgr"

            .optPre2FastThreshold3.SettingIndex = &H3
            .optPre2FastThreshold3.Register = &H1074
            .optPre2FastThreshold3.StartingBit = 1
            .optPre2FastThreshold3.NumOfBits = 2
            .optPre2FastThreshold3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPre2FastThreshold3.PartFamilyList = "SMB1380"
            .optPre2FastThreshold3.HiddenInGUI = False
            .optPre2FastThreshold3.PartModule = "smb2chg_chgr"

            .optPre2FastThreshold2.SettingIndex = &H2
            .optPre2FastThreshold2.Register = &H1074
            .optPre2FastThreshold2.StartingBit = 1
            .optPre2FastThreshold2.NumOfBits = 2
            .optPre2FastThreshold2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPre2FastThreshold2.PartFamilyList = "SMB1380"
            .optPre2FastThreshold2.HiddenInGUI = False
            .optPre2FastThreshold2.PartModule = "smb2chg_chgr"

            .optPre2FastThreshold1.SettingIndex = &H1
            .optPre2FastThreshold1.Register = &H1074
            .optPre2FastThreshold1.StartingBit = 1
            .optPre2FastThreshold1.NumOfBits = 2
            .optPre2FastThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPre2FastThreshold1.PartFamilyList = "SMB1380"
            .optPre2FastThreshold1.HiddenInGUI = False
            .optPre2FastThreshold1.PartModule = "smb2chg_chgr"

            frm.lblFVC_CHARGE_INHIBIT_THRESHOLD.Text = "FVC CHARGE INHIBIT THRESHOLD"
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.Tag = "FVC CHARGE INHIBIT THRESHOLD"
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.Register = &H1080
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.StartingBit = 5
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.NumOfBits = 6
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.PartFamilyList = "SMB1380"
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.HiddenInGUI = False
            .cboFVC_CHARGE_INHIBIT_THRESHOLD.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "ChargeInhibit")

            frm.lblFVC_RECHARGE_THRESHOLD.Text = "FVC RECHARGE THRESHOLD"
            .cboFVC_RECHARGE_THRESHOLD.Tag = "FVC RECHARGE THRESHOLD"
            .cboFVC_RECHARGE_THRESHOLD.Register = &H1081
            .cboFVC_RECHARGE_THRESHOLD.StartingBit = 7
            .cboFVC_RECHARGE_THRESHOLD.NumOfBits = 8
            .cboFVC_RECHARGE_THRESHOLD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboFVC_RECHARGE_THRESHOLD.PartFamilyList = "SMB1380"
            .cboFVC_RECHARGE_THRESHOLD.HiddenInGUI = False
            .cboFVC_RECHARGE_THRESHOLD.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "Recharge")

            frm.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Text = "FVC PRE TO FAST CHARGE THRESHOLD"
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Tag = "FVC PRE TO FAST CHARGE THRESHOLD"
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Register = &H1082
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.StartingBit = 7
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.NumOfBits = 8
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.PartFamilyList = "SMB1380"
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.HiddenInGUI = False
            .cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "Pre2Fast")

            frm.lblFVC_FULL_ON_THRESHOLD.Text = "FVC FULL ON THRESHOLD"
            .cboFVC_FULL_ON_THRESHOLD.Tag = "FVC FULL ON THRESHOLD"
            .cboFVC_FULL_ON_THRESHOLD.Register = &H1083
            .cboFVC_FULL_ON_THRESHOLD.StartingBit = 7
            .cboFVC_FULL_ON_THRESHOLD.NumOfBits = 8
            .cboFVC_FULL_ON_THRESHOLD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboFVC_FULL_ON_THRESHOLD.PartFamilyList = "SMB1380"
            .cboFVC_FULL_ON_THRESHOLD.HiddenInGUI = False
            .cboFVC_FULL_ON_THRESHOLD.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "FullOn")

            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Tag = "CC Mode Glitch Filter"
            objSecCtrl.SetCaption(frm.pnlFVC_CC_MODE_GLITCH_FILTER_SEL)
            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Register = &H1084
            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.StartingBit = 1
            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.NumOfBits = 2
            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.PartFamilyList = "SMB1380"
            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.HiddenInGUI = False
            .pnlFVC_CC_MODE_GLITCH_FILTER_SEL.PartModule = "smb2chg_chgr"

            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.SettingIndex = &H3
            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.Register = &H1084
            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.StartingBit = 1
            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.NumOfBits = 2
            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.PartFamilyList = "SMB1380"
            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.HiddenInGUI = False
            .optFVC_CC_MODE_GLITCH_FILTER_SEL3.PartModule = "smb2chg_chgr"

            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.SettingIndex = &H2
            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.Register = &H1084
            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.StartingBit = 1
            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.NumOfBits = 2
            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.PartFamilyList = "SMB1380"
            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.HiddenInGUI = False
            .optFVC_CC_MODE_GLITCH_FILTER_SEL2.PartModule = "smb2chg_chgr"

            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.SettingIndex = &H0
            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.Register = &H1084
            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.StartingBit = 1
            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.NumOfBits = 2
            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.PartFamilyList = "SMB1380"
            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.HiddenInGUI = False
            .optFVC_CC_MODE_GLITCH_FILTER_SEL0.PartModule = "smb2chg_chgr"

            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.SettingIndex = &H1
            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.Register = &H1084
            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.StartingBit = 1
            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.NumOfBits = 2
            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.PartFamilyList = "SMB1380"
            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.HiddenInGUI = False
            .optFVC_CC_MODE_GLITCH_FILTER_SEL1.PartModule = "smb2chg_chgr"

            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Tag = "Termination Glitch Filter"
            objSecCtrl.SetCaption(frm.pnlFVC_TERMINATION_GLITCH_FILTER_SEL)
            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Register = &H1085
            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.StartingBit = 1
            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.NumOfBits = 2
            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.PartFamilyList = "SMB1380"
            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.HiddenInGUI = False
            .pnlFVC_TERMINATION_GLITCH_FILTER_SEL.PartModule = "smb2chg_chgr"

            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.SettingIndex = &H3
            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.Register = &H1085
            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.StartingBit = 1
            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.NumOfBits = 2
            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.PartFamilyList = "SMB1380"
            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.HiddenInGUI = False
            .optFVC_TERMINATION_GLITCH_FILTER_SEL3.PartModule = "smb2chg_chgr"

            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.SettingIndex = &H2
            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.Register = &H1085
            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.StartingBit = 1
            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.NumOfBits = 2
            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.PartFamilyList = "SMB1380"
            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.HiddenInGUI = False
            .optFVC_TERMINATION_GLITCH_FILTER_SEL2.PartModule = "smb2chg_chgr"

            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.SettingIndex = &H0
            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.Register = &H1085
            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.StartingBit = 1
            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.NumOfBits = 2
            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.PartFamilyList = "SMB1380"
            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.HiddenInGUI = False
            .optFVC_TERMINATION_GLITCH_FILTER_SEL0.PartModule = "smb2chg_chgr"

            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.SettingIndex = &H1
            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.Register = &H1085
            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.StartingBit = 1
            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.NumOfBits = 2
            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.PartFamilyList = "SMB1380"
            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.HiddenInGUI = False
            .optFVC_TERMINATION_GLITCH_FILTER_SEL1.PartModule = "smb2chg_chgr"

            .chkHotSLChargeCurrentCompEnabled.Text = "Hot SL Charge Current Compensatioin Enabled"
            .chkHotSLChargeCurrentCompEnabled.InversePolarity = False
            .chkHotSLChargeCurrentCompEnabled.Register = &H1090
            .chkHotSLChargeCurrentCompEnabled.StartingBit = 0
            .chkHotSLChargeCurrentCompEnabled.NumOfBits = 1
            .chkHotSLChargeCurrentCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHotSLChargeCurrentCompEnabled.PartFamilyList = "SMB1380"
            .chkHotSLChargeCurrentCompEnabled.HiddenInGUI = False
            .chkHotSLChargeCurrentCompEnabled.PartModule = "smb2chg_chgr"

            .chkColdSLChargeCurrentCompEnabled.Text = "Cold SL Charge Current Compensation Enabled"
            .chkColdSLChargeCurrentCompEnabled.InversePolarity = False
            .chkColdSLChargeCurrentCompEnabled.Register = &H1090
            .chkColdSLChargeCurrentCompEnabled.StartingBit = 1
            .chkColdSLChargeCurrentCompEnabled.NumOfBits = 1
            .chkColdSLChargeCurrentCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkColdSLChargeCurrentCompEnabled.PartFamilyList = "SMB1380"
            .chkColdSLChargeCurrentCompEnabled.HiddenInGUI = False
            .chkColdSLChargeCurrentCompEnabled.PartModule = "smb2chg_chgr"

            .chkHotSLFloatVoltageCompEnabled.Text = "Hot SL Float Voltage Compensation Enabled"
            .chkHotSLFloatVoltageCompEnabled.InversePolarity = False
            .chkHotSLFloatVoltageCompEnabled.Register = &H1090
            .chkHotSLFloatVoltageCompEnabled.StartingBit = 2
            .chkHotSLFloatVoltageCompEnabled.NumOfBits = 1
            .chkHotSLFloatVoltageCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHotSLFloatVoltageCompEnabled.PartFamilyList = "SMB1380"
            .chkHotSLFloatVoltageCompEnabled.HiddenInGUI = False
            .chkHotSLFloatVoltageCompEnabled.PartModule = "smb2chg_chgr"

            .chkColdSLFloatVoltageCompEnabled.Text = "Cold SL Float Voltage Compensation Enabled"
            .chkColdSLFloatVoltageCompEnabled.InversePolarity = False
            .chkColdSLFloatVoltageCompEnabled.Register = &H1090
            .chkColdSLFloatVoltageCompEnabled.StartingBit = 3
            .chkColdSLFloatVoltageCompEnabled.NumOfBits = 1
            .chkColdSLFloatVoltageCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkColdSLFloatVoltageCompEnabled.PartFamilyList = "SMB1380"
            .chkColdSLFloatVoltageCompEnabled.HiddenInGUI = False
            .chkColdSLFloatVoltageCompEnabled.PartModule = "smb2chg_chgr"

            .chkJeitaTempHardLimitEnabled.Text = "Jeita Temperature Hard Limit Enabled"
            .chkJeitaTempHardLimitEnabled.InversePolarity = False
            .chkJeitaTempHardLimitEnabled.Register = &H1090
            .chkJeitaTempHardLimitEnabled.StartingBit = 4
            .chkJeitaTempHardLimitEnabled.NumOfBits = 1
            .chkJeitaTempHardLimitEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkJeitaTempHardLimitEnabled.PartFamilyList = "SMB1380"
            .chkJeitaTempHardLimitEnabled.HiddenInGUI = False
            .chkJeitaTempHardLimitEnabled.PartModule = "smb2chg_chgr"

            .chkLoadBatteryDuringFloatVoltageCompEnabled.Text = "Load Battery During Float Voltage Compensation Enabled"
            .chkLoadBatteryDuringFloatVoltageCompEnabled.InversePolarity = False
            .chkLoadBatteryDuringFloatVoltageCompEnabled.Register = &H1090
            .chkLoadBatteryDuringFloatVoltageCompEnabled.StartingBit = 5
            .chkLoadBatteryDuringFloatVoltageCompEnabled.NumOfBits = 1
            .chkLoadBatteryDuringFloatVoltageCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkLoadBatteryDuringFloatVoltageCompEnabled.PartFamilyList = "SMB1380"
            .chkLoadBatteryDuringFloatVoltageCompEnabled.HiddenInGUI = False
            .chkLoadBatteryDuringFloatVoltageCompEnabled.PartModule = "smb2chg_chgr"

            .cboFloatVoltageCompensation.Tag = "JEITA Float Voltage Compensation"
            .cboFloatVoltageCompensation.Register = &H1091
            .cboFloatVoltageCompensation.StartingBit = 7
            .cboFloatVoltageCompensation.NumOfBits = 8
            .cboFloatVoltageCompensation.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboFloatVoltageCompensation.PartFamilyList = "SMB1380"
            .cboFloatVoltageCompensation.HiddenInGUI = False
            .cboFloatVoltageCompensation.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "JeitaFV")

            .cboChargeCurrentCompensation.Tag = "JEITA Charge Current Compensation"
            .cboChargeCurrentCompensation.Register = &H1092
            .cboChargeCurrentCompensation.StartingBit = 7
            .cboChargeCurrentCompensation.NumOfBits = 8
            .cboChargeCurrentCompensation.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboChargeCurrentCompensation.PartFamilyList = "SMB1380"
            .cboChargeCurrentCompensation.HiddenInGUI = False
            .cboChargeCurrentCompensation.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "JeitaCC")

            .chkFCSafetyTimerEnabled.Text = "FC Safety Timer Enabled"
            .chkFCSafetyTimerEnabled.InversePolarity = False
            .chkFCSafetyTimerEnabled.Register = &H10A0
            .chkFCSafetyTimerEnabled.StartingBit = 0
            .chkFCSafetyTimerEnabled.NumOfBits = 1
            .chkFCSafetyTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkFCSafetyTimerEnabled.PartFamilyList = "SMB1380"
            .chkFCSafetyTimerEnabled.HiddenInGUI = False
            .chkFCSafetyTimerEnabled.PartModule = "smb2chg_chgr"

            .chkPCSafetyTimerEnabled.Text = "PC Safety Timer Enabled"
            .chkPCSafetyTimerEnabled.InversePolarity = False
            .chkPCSafetyTimerEnabled.Register = &H10A0
            .chkPCSafetyTimerEnabled.StartingBit = 1
            .chkPCSafetyTimerEnabled.NumOfBits = 1
            .chkPCSafetyTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkPCSafetyTimerEnabled.PartFamilyList = "SMB1380"
            .chkPCSafetyTimerEnabled.HiddenInGUI = False
            .chkPCSafetyTimerEnabled.PartModule = "smb2chg_chgr"

            .pnlPreChargeSafetyTimerTimeout.Tag = "Pre-Charge Safety Timer Timeout"
            objSecCtrl.SetCaption(frm.pnlPreChargeSafetyTimerTimeout)
            .pnlPreChargeSafetyTimerTimeout.Register = &H10A1
            .pnlPreChargeSafetyTimerTimeout.StartingBit = 1
            .pnlPreChargeSafetyTimerTimeout.NumOfBits = 2
            .pnlPreChargeSafetyTimerTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlPreChargeSafetyTimerTimeout.PartFamilyList = "SMB1380"
            .pnlPreChargeSafetyTimerTimeout.HiddenInGUI = False
            .pnlPreChargeSafetyTimerTimeout.PartModule = "smb2chg_chgr"

            .optPreChargeSafetyTimerTimeout3.SettingIndex = &H3
            .optPreChargeSafetyTimerTimeout3.Register = &H10A1
            .optPreChargeSafetyTimerTimeout3.StartingBit = 1
            .optPreChargeSafetyTimerTimeout3.NumOfBits = 2
            .optPreChargeSafetyTimerTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPreChargeSafetyTimerTimeout3.PartFamilyList = "SMB1380"
            .optPreChargeSafetyTimerTimeout3.HiddenInGUI = False
            .optPreChargeSafetyTimerTimeout3.PartModule = "smb2chg_chgr"

            .optPreChargeSafetyTimerTimeout2.SettingIndex = &H2
            .optPreChargeSafetyTimerTimeout2.Register = &H10A1
            .optPreChargeSafetyTimerTimeout2.StartingBit = 1
            .optPreChargeSafetyTimerTimeout2.NumOfBits = 2
            .optPreChargeSafetyTimerTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPreChargeSafetyTimerTimeout2.PartFamilyList = "SMB1380"
            .optPreChargeSafetyTimerTimeout2.HiddenInGUI = False
            .optPreChargeSafetyTimerTimeout2.PartModule = "smb2chg_chgr"

            .optPreChargeSafetyTimerTimeout0.SettingIndex = &H0
            .optPreChargeSafetyTimerTimeout0.Register = &H10A1
            .optPreChargeSafetyTimerTimeout0.StartingBit = 1
            .optPreChargeSafetyTimerTimeout0.NumOfBits = 2
            .optPreChargeSafetyTimerTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPreChargeSafetyTimerTimeout0.PartFamilyList = "SMB1380"
            .optPreChargeSafetyTimerTimeout0.HiddenInGUI = False
            .optPreChargeSafetyTimerTimeout0.PartModule = "smb2chg_chgr"

            .optPreChargeSafetyTimerTimeout1.SettingIndex = &H1
            .optPreChargeSafetyTimerTimeout1.Register = &H10A1
            .optPreChargeSafetyTimerTimeout1.StartingBit = 1
            .optPreChargeSafetyTimerTimeout1.NumOfBits = 2
            .optPreChargeSafetyTimerTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPreChargeSafetyTimerTimeout1.PartFamilyList = "SMB1380"
            .optPreChargeSafetyTimerTimeout1.HiddenInGUI = False
            .optPreChargeSafetyTimerTimeout1.PartModule = "smb2chg_chgr"

            .pnlTotalChargeSafetyTimerTimeout.Tag = "Total Charge Safety Timer Timeout"
            objSecCtrl.SetCaption(frm.pnlTotalChargeSafetyTimerTimeout)
            .pnlTotalChargeSafetyTimerTimeout.Register = &H10A2
            .pnlTotalChargeSafetyTimerTimeout.StartingBit = 1
            .pnlTotalChargeSafetyTimerTimeout.NumOfBits = 2
            .pnlTotalChargeSafetyTimerTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTotalChargeSafetyTimerTimeout.PartFamilyList = "SMB1380"
            .pnlTotalChargeSafetyTimerTimeout.HiddenInGUI = False
            .pnlTotalChargeSafetyTimerTimeout.PartModule = "smb2chg_chgr"

            .optTotalChargeSafetyTimerTimeout3.SettingIndex = &H3
            .optTotalChargeSafetyTimerTimeout3.Register = &H10A2
            .optTotalChargeSafetyTimerTimeout3.StartingBit = 1
            .optTotalChargeSafetyTimerTimeout3.NumOfBits = 2
            .optTotalChargeSafetyTimerTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTotalChargeSafetyTimerTimeout3.PartFamilyList = "SMB1380"
            .optTotalChargeSafetyTimerTimeout3.HiddenInGUI = False
            .optTotalChargeSafetyTimerTimeout3.PartModule = "smb2chg_chgr"

            .optTotalChargeSafetyTimerTimeout2.SettingIndex = &H2
            .optTotalChargeSafetyTimerTimeout2.Register = &H10A2
            .optTotalChargeSafetyTimerTimeout2.StartingBit = 1
            .optTotalChargeSafetyTimerTimeout2.NumOfBits = 2
            .optTotalChargeSafetyTimerTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTotalChargeSafetyTimerTimeout2.PartFamilyList = "SMB1380"
            .optTotalChargeSafetyTimerTimeout2.HiddenInGUI = False
            .optTotalChargeSafetyTimerTimeout2.PartModule = "smb2chg_chgr"

            .optTotalChargeSafetyTimerTimeout0.SettingIndex = &H0
            .optTotalChargeSafetyTimerTimeout0.Register = &H10A2
            .optTotalChargeSafetyTimerTimeout0.StartingBit = 1
            .optTotalChargeSafetyTimerTimeout0.NumOfBits = 2
            .optTotalChargeSafetyTimerTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTotalChargeSafetyTimerTimeout0.PartFamilyList = "SMB1380"
            .optTotalChargeSafetyTimerTimeout0.HiddenInGUI = False
            .optTotalChargeSafetyTimerTimeout0.PartModule = "smb2chg_chgr"

            .optTotalChargeSafetyTimerTimeout1.SettingIndex = &H1
            .optTotalChargeSafetyTimerTimeout1.Register = &H10A2
            .optTotalChargeSafetyTimerTimeout1.StartingBit = 1
            .optTotalChargeSafetyTimerTimeout1.NumOfBits = 2
            .optTotalChargeSafetyTimerTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTotalChargeSafetyTimerTimeout1.PartFamilyList = "SMB1380"
            .optTotalChargeSafetyTimerTimeout1.HiddenInGUI = False
            .optTotalChargeSafetyTimerTimeout1.PartModule = "smb2chg_chgr"

            .chkStepChargingEnable.Text = "Step Charging Enable"
            .chkStepChargingEnable.InversePolarity = False
            .chkStepChargingEnable.Register = &H10B0
            .chkStepChargingEnable.StartingBit = 0
            .chkStepChargingEnable.NumOfBits = 1
            .chkStepChargingEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkStepChargingEnable.PartFamilyList = "SMB1380"
            .chkStepChargingEnable.HiddenInGUI = False
            .chkStepChargingEnable.PartModule = "smb2chg_chgr"

            .pnlStepChargingSource.Tag = "Step Charging Source"
            objSecCtrl.SetCaption(frm.pnlStepChargingSource)
            .pnlStepChargingSource.Register = &H10B0
            .pnlStepChargingSource.StartingBit = 1
            .pnlStepChargingSource.NumOfBits = 1
            .pnlStepChargingSource.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlStepChargingSource.PartFamilyList = "SMB1380"
            .pnlStepChargingSource.HiddenInGUI = False
            .pnlStepChargingSource.PartModule = "smb2chg_chgr"

            .optStepChargingSource0.SettingIndex = &H0
            .optStepChargingSource0.Register = &H10B0
            .optStepChargingSource0.StartingBit = 1
            .optStepChargingSource0.NumOfBits = 1
            .optStepChargingSource0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingSource0.PartFamilyList = "SMB1380"
            .optStepChargingSource0.HiddenInGUI = False
            .optStepChargingSource0.PartModule = "smb2chg_chgr"

            .optStepChargingSource1.SettingIndex = &H1
            .optStepChargingSource1.Register = &H10B0
            .optStepChargingSource1.StartingBit = 1
            .optStepChargingSource1.NumOfBits = 1
            .optStepChargingSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingSource1.PartFamilyList = "SMB1380"
            .optStepChargingSource1.HiddenInGUI = False
            .optStepChargingSource1.PartModule = "smb2chg_chgr"

            .pnlStepChargingMode.Tag = "Step Charging Mode"
            objSecCtrl.SetCaption(frm.pnlStepChargingMode)
            .pnlStepChargingMode.Register = &H10B0
            .pnlStepChargingMode.StartingBit = 2
            .pnlStepChargingMode.NumOfBits = 1
            .pnlStepChargingMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlStepChargingMode.PartFamilyList = "SMB1380"
            .pnlStepChargingMode.HiddenInGUI = False
            .pnlStepChargingMode.PartModule = "smb2chg_chgr"

            .optStepChargingMode0.SettingIndex = &H0
            .optStepChargingMode0.Register = &H10B0
            .optStepChargingMode0.StartingBit = 2
            .optStepChargingMode0.NumOfBits = 1
            .optStepChargingMode0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingMode0.PartFamilyList = "SMB1380"
            .optStepChargingMode0.HiddenInGUI = False
            .optStepChargingMode0.PartModule = "smb2chg_chgr"

            .optStepChargingMode1.SettingIndex = &H1
            .optStepChargingMode1.Register = &H10B0
            .optStepChargingMode1.StartingBit = 2
            .optStepChargingMode1.NumOfBits = 1
            .optStepChargingMode1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingMode1.PartFamilyList = "SMB1380"
            .optStepChargingMode1.HiddenInGUI = False
            .optStepChargingMode1.PartModule = "smb2chg_chgr"

            .pnlStepChargingSOCFailOption.Tag = "Step Charging SOC Fail Option"
            objSecCtrl.SetCaption(frm.pnlStepChargingSOCFailOption)
            .pnlStepChargingSOCFailOption.Register = &H10B0
            .pnlStepChargingSOCFailOption.StartingBit = 3
            .pnlStepChargingSOCFailOption.NumOfBits = 1
            .pnlStepChargingSOCFailOption.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlStepChargingSOCFailOption.PartFamilyList = "SMB1380"
            .pnlStepChargingSOCFailOption.HiddenInGUI = False
            .pnlStepChargingSOCFailOption.PartModule = "smb2chg_chgr"

            .optStepChargingSOCFailOption0.SettingIndex = &H0
            .optStepChargingSOCFailOption0.Register = &H10B0
            .optStepChargingSOCFailOption0.StartingBit = 3
            .optStepChargingSOCFailOption0.NumOfBits = 1
            .optStepChargingSOCFailOption0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingSOCFailOption0.PartFamilyList = "SMB1380"
            .optStepChargingSOCFailOption0.HiddenInGUI = False
            .optStepChargingSOCFailOption0.PartModule = "smb2chg_chgr"

            .optStepChargingSOCFailOption1.SettingIndex = &H1
            .optStepChargingSOCFailOption1.Register = &H10B0
            .optStepChargingSOCFailOption1.StartingBit = 3
            .optStepChargingSOCFailOption1.NumOfBits = 1
            .optStepChargingSOCFailOption1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingSOCFailOption1.PartFamilyList = "SMB1380"
            .optStepChargingSOCFailOption1.HiddenInGUI = False
            .optStepChargingSOCFailOption1.PartModule = "smb2chg_chgr"

            .pnlStepChargingUpdateRequestTimeout.Tag = "Step Charging Update Request Timeout"
            objSecCtrl.SetCaption(frm.pnlStepChargingUpdateRequestTimeout)
            .pnlStepChargingUpdateRequestTimeout.Register = &H10B1
            .pnlStepChargingUpdateRequestTimeout.StartingBit = 1
            .pnlStepChargingUpdateRequestTimeout.NumOfBits = 2
            .pnlStepChargingUpdateRequestTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlStepChargingUpdateRequestTimeout.PartFamilyList = "SMB1380"
            .pnlStepChargingUpdateRequestTimeout.HiddenInGUI = False
            .pnlStepChargingUpdateRequestTimeout.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateRequestTimeout0.SettingIndex = &H0
            .optStepChargingUpdateRequestTimeout0.Register = &H10B1
            .optStepChargingUpdateRequestTimeout0.StartingBit = 1
            .optStepChargingUpdateRequestTimeout0.NumOfBits = 2
            .optStepChargingUpdateRequestTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateRequestTimeout0.PartFamilyList = "SMB1380"
            .optStepChargingUpdateRequestTimeout0.HiddenInGUI = False
            .optStepChargingUpdateRequestTimeout0.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateRequestTimeout3.SettingIndex = &H3
            .optStepChargingUpdateRequestTimeout3.Register = &H10B1
            .optStepChargingUpdateRequestTimeout3.StartingBit = 1
            .optStepChargingUpdateRequestTimeout3.NumOfBits = 2
            .optStepChargingUpdateRequestTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateRequestTimeout3.PartFamilyList = "SMB1380"
            .optStepChargingUpdateRequestTimeout3.HiddenInGUI = False
            .optStepChargingUpdateRequestTimeout3.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateRequestTimeout2.SettingIndex = &H2
            .optStepChargingUpdateRequestTimeout2.Register = &H10B1
            .optStepChargingUpdateRequestTimeout2.StartingBit = 1
            .optStepChargingUpdateRequestTimeout2.NumOfBits = 2
            .optStepChargingUpdateRequestTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateRequestTimeout2.PartFamilyList = "SMB1380"
            .optStepChargingUpdateRequestTimeout2.HiddenInGUI = False
            .optStepChargingUpdateRequestTimeout2.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateRequestTimeout1.SettingIndex = &H1
            .optStepChargingUpdateRequestTimeout1.Register = &H10B1
            .optStepChargingUpdateRequestTimeout1.StartingBit = 1
            .optStepChargingUpdateRequestTimeout1.NumOfBits = 2
            .optStepChargingUpdateRequestTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateRequestTimeout1.PartFamilyList = "SMB1380"
            .optStepChargingUpdateRequestTimeout1.HiddenInGUI = False
            .optStepChargingUpdateRequestTimeout1.PartModule = "smb2chg_chgr"

            .pnlStepChargingUpdateFailTimeout.Tag = "Step Charging Update Fail Timeout"
            objSecCtrl.SetCaption(frm.pnlStepChargingUpdateFailTimeout)
            .pnlStepChargingUpdateFailTimeout.Register = &H10B2
            .pnlStepChargingUpdateFailTimeout.StartingBit = 1
            .pnlStepChargingUpdateFailTimeout.NumOfBits = 2
            .pnlStepChargingUpdateFailTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlStepChargingUpdateFailTimeout.PartFamilyList = "SMB1380"
            .pnlStepChargingUpdateFailTimeout.HiddenInGUI = False
            .pnlStepChargingUpdateFailTimeout.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateFailTimeout0.SettingIndex = &H0
            .optStepChargingUpdateFailTimeout0.Register = &H10B2
            .optStepChargingUpdateFailTimeout0.StartingBit = 1
            .optStepChargingUpdateFailTimeout0.NumOfBits = 2
            .optStepChargingUpdateFailTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateFailTimeout0.PartFamilyList = "SMB1380"
            .optStepChargingUpdateFailTimeout0.HiddenInGUI = False
            .optStepChargingUpdateFailTimeout0.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateFailTimeout3.SettingIndex = &H3
            .optStepChargingUpdateFailTimeout3.Register = &H10B2
            .optStepChargingUpdateFailTimeout3.StartingBit = 1
            .optStepChargingUpdateFailTimeout3.NumOfBits = 2
            .optStepChargingUpdateFailTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateFailTimeout3.PartFamilyList = "SMB1380"
            .optStepChargingUpdateFailTimeout3.HiddenInGUI = False
            .optStepChargingUpdateFailTimeout3.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateFailTimeout2.SettingIndex = &H2
            .optStepChargingUpdateFailTimeout2.Register = &H10B2
            .optStepChargingUpdateFailTimeout2.StartingBit = 1
            .optStepChargingUpdateFailTimeout2.NumOfBits = 2
            .optStepChargingUpdateFailTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateFailTimeout2.PartFamilyList = "SMB1380"
            .optStepChargingUpdateFailTimeout2.HiddenInGUI = False
            .optStepChargingUpdateFailTimeout2.PartModule = "smb2chg_chgr"

            .optStepChargingUpdateFailTimeout1.SettingIndex = &H1
            .optStepChargingUpdateFailTimeout1.Register = &H10B2
            .optStepChargingUpdateFailTimeout1.StartingBit = 1
            .optStepChargingUpdateFailTimeout1.NumOfBits = 2
            .optStepChargingUpdateFailTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optStepChargingUpdateFailTimeout1.PartFamilyList = "SMB1380"
            .optStepChargingUpdateFailTimeout1.HiddenInGUI = False
            .optStepChargingUpdateFailTimeout1.PartModule = "smb2chg_chgr"

            frm.lblStepChargingVBATT_SOC_Threshold1.Text = "Step Charging VBATT SOC Threshold 1"
            .cboStepChargingVBATT_SOC_Threshold1.Tag = "Step Charging VBATT SOC Threshold 1"
            .cboStepChargingVBATT_SOC_Threshold1.Register = &H10B3
            .cboStepChargingVBATT_SOC_Threshold1.StartingBit = 6
            .cboStepChargingVBATT_SOC_Threshold1.NumOfBits = 7
            .cboStepChargingVBATT_SOC_Threshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingVBATT_SOC_Threshold1.PartFamilyList = "SMB1380"
            .cboStepChargingVBATT_SOC_Threshold1.HiddenInGUI = False
            .cboStepChargingVBATT_SOC_Threshold1.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "VBATT_SOC_TH_1")

            frm.lblStepChargingVBATT_SOC_Threshold2.Text = "Step Charging VBATT SOC Threshold 2"
            .cboStepChargingVBATT_SOC_Threshold2.Tag = "Step Charging VBATT SOC Threshold 2"
            .cboStepChargingVBATT_SOC_Threshold2.Register = &H10B4
            .cboStepChargingVBATT_SOC_Threshold2.StartingBit = 6
            .cboStepChargingVBATT_SOC_Threshold2.NumOfBits = 7
            .cboStepChargingVBATT_SOC_Threshold2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingVBATT_SOC_Threshold2.PartFamilyList = "SMB1380"
            .cboStepChargingVBATT_SOC_Threshold2.HiddenInGUI = False
            .cboStepChargingVBATT_SOC_Threshold2.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "VBATT_SOC_TH_2")

            frm.lblStepChargingVBATT_SOC_Threshold3.Text = "Step Charging VBATT SOC Threshold 3"
            .cboStepChargingVBATT_SOC_Threshold3.Tag = "Step Charging VBATT SOC Threshold 3"
            .cboStepChargingVBATT_SOC_Threshold3.Register = &H10B5
            .cboStepChargingVBATT_SOC_Threshold3.StartingBit = 6
            .cboStepChargingVBATT_SOC_Threshold3.NumOfBits = 7
            .cboStepChargingVBATT_SOC_Threshold3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingVBATT_SOC_Threshold3.PartFamilyList = "SMB1380"
            .cboStepChargingVBATT_SOC_Threshold3.HiddenInGUI = False
            .cboStepChargingVBATT_SOC_Threshold3.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "VBATT_SOC_TH_3")

            frm.lblStepChargingVBATT_SOC_Threshold4.Text = "Step Charging VBATT SOC Threshold 4"
            .cboStepChargingVBATT_SOC_Threshold4.Tag = "Step Charging VBATT SOC Threshold 4"
            .cboStepChargingVBATT_SOC_Threshold4.Register = &H10B6
            .cboStepChargingVBATT_SOC_Threshold4.StartingBit = 6
            .cboStepChargingVBATT_SOC_Threshold4.NumOfBits = 7
            .cboStepChargingVBATT_SOC_Threshold4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingVBATT_SOC_Threshold4.PartFamilyList = "SMB1380"
            .cboStepChargingVBATT_SOC_Threshold4.HiddenInGUI = False
            .cboStepChargingVBATT_SOC_Threshold4.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "VBATT_SOC_TH_4")

            frm.lblStepChargingCurrentDelta1.Text = "Step Charging Current Delta 1"
            .cboStepChargingCurrentDelta1.Tag = "Step Charging Current Delta 1"
            .cboStepChargingCurrentDelta1.Register = &H10B7
            .cboStepChargingCurrentDelta1.StartingBit = 5
            .cboStepChargingCurrentDelta1.NumOfBits = 6
            .cboStepChargingCurrentDelta1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingCurrentDelta1.PartFamilyList = "SMB1380"
            .cboStepChargingCurrentDelta1.HiddenInGUI = False
            .cboStepChargingCurrentDelta1.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "CurrentDelta_1")

            frm.lblStepChargingCurrentDelta2.Text = "Step Charging Current Delta 2"
            .cboStepChargingCurrentDelta2.Tag = "Step Charging Current Delta 2"
            .cboStepChargingCurrentDelta2.Register = &H10B8
            .cboStepChargingCurrentDelta2.StartingBit = 5
            .cboStepChargingCurrentDelta2.NumOfBits = 6
            .cboStepChargingCurrentDelta2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingCurrentDelta2.PartFamilyList = "SMB1380"
            .cboStepChargingCurrentDelta2.HiddenInGUI = False
            .cboStepChargingCurrentDelta2.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "CurrentDelta_2")

            frm.lblStepChargingCurrentDelta3.Text = "Step Charging Current Delta 3"
            .cboStepChargingCurrentDelta3.Tag = "Step Charging Current Delta 3"
            .cboStepChargingCurrentDelta3.Register = &H10B9
            .cboStepChargingCurrentDelta3.StartingBit = 5
            .cboStepChargingCurrentDelta3.NumOfBits = 6
            .cboStepChargingCurrentDelta3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingCurrentDelta3.PartFamilyList = "SMB1380"
            .cboStepChargingCurrentDelta3.HiddenInGUI = False
            .cboStepChargingCurrentDelta3.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "CurrentDelta_3")

            frm.lblStepChargingCurrentDelta4.Text = "Step Charging Current Delta 4"
            .cboStepChargingCurrentDelta4.Tag = "Step Charging Current Delta 4"
            .cboStepChargingCurrentDelta4.Register = &H10BA
            .cboStepChargingCurrentDelta4.StartingBit = 5
            .cboStepChargingCurrentDelta4.NumOfBits = 6
            .cboStepChargingCurrentDelta4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingCurrentDelta4.PartFamilyList = "SMB1380"
            .cboStepChargingCurrentDelta4.HiddenInGUI = False
            .cboStepChargingCurrentDelta4.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "CurrentDelta_4")

            frm.lblStepChargingCurrentDelta5.Text = "Step Charging Current Delta 5"
            .cboStepChargingCurrentDelta5.Tag = "Step Charging Current Delta 5"
            .cboStepChargingCurrentDelta5.Register = &H10BB
            .cboStepChargingCurrentDelta5.StartingBit = 5
            .cboStepChargingCurrentDelta5.NumOfBits = 6
            .cboStepChargingCurrentDelta5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingCurrentDelta5.PartFamilyList = "SMB1380"
            .cboStepChargingCurrentDelta5.HiddenInGUI = False
            .cboStepChargingCurrentDelta5.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "CurrentDelta_5")

            frm.lblStepChargingFVDelta1.Text = "Step Charging FV Delta 1"
            .cboStepChargingFVDelta1.Tag = "Step Charging FV Delta 1"
            .cboStepChargingFVDelta1.Register = &H10BC
            .cboStepChargingFVDelta1.StartingBit = 5
            .cboStepChargingFVDelta1.NumOfBits = 6
            .cboStepChargingFVDelta1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingFVDelta1.PartFamilyList = "SMB1380"
            .cboStepChargingFVDelta1.HiddenInGUI = False
            .cboStepChargingFVDelta1.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "FVDelta1")

            frm.lblStepChargingFVDelta2.Text = "Step Charging FV Delta 2"
            .cboStepChargingFVDelta2.Tag = "Step Charging FV Delta 2"
            .cboStepChargingFVDelta2.Register = &H10BD
            .cboStepChargingFVDelta2.StartingBit = 5
            .cboStepChargingFVDelta2.NumOfBits = 6
            .cboStepChargingFVDelta2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingFVDelta2.PartFamilyList = "SMB1380"
            .cboStepChargingFVDelta2.HiddenInGUI = False
            .cboStepChargingFVDelta2.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "FVDelta2")

            frm.lblStepChargingFVDelta3.Text = "Step Charging FV Delta 3"
            .cboStepChargingFVDelta3.Tag = "Step Charging FV Delta 3"
            .cboStepChargingFVDelta3.Register = &H10BE
            .cboStepChargingFVDelta3.StartingBit = 5
            .cboStepChargingFVDelta3.NumOfBits = 6
            .cboStepChargingFVDelta3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingFVDelta3.PartFamilyList = "SMB1380"
            .cboStepChargingFVDelta3.HiddenInGUI = False
            .cboStepChargingFVDelta3.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "FVDelta3")

            frm.lblStepChargingFVDelta4.Text = "Step Charging FV Delta 4"
            .cboStepChargingFVDelta4.Tag = "Step Charging FV Delta 4"
            .cboStepChargingFVDelta4.Register = &H10BF
            .cboStepChargingFVDelta4.StartingBit = 5
            .cboStepChargingFVDelta4.NumOfBits = 6
            .cboStepChargingFVDelta4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboStepChargingFVDelta4.PartFamilyList = "SMB1380"
            .cboStepChargingFVDelta4.HiddenInGUI = False
            .cboStepChargingFVDelta4.PartModule = "smb2chg_chgr"
            UpdateControlsPerPart(frm, "FVDelta4")

            .chkUseAnalogChargingLevels.Text = "Use Analog Charging Levels"
            .chkUseAnalogChargingLevels.InversePolarity = False
            .chkUseAnalogChargingLevels.Register = &H10C0
            .chkUseAnalogChargingLevels.StartingBit = 3
            .chkUseAnalogChargingLevels.NumOfBits = 1
            .chkUseAnalogChargingLevels.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUseAnalogChargingLevels.PartFamilyList = "SMB1380"
            .chkUseAnalogChargingLevels.HiddenInGUI = False
            .chkUseAnalogChargingLevels.PartModule = "smb2chg_chgr"

            .chkFVC_Alg_Enable.Text = "FVC Alg Enable"
            .chkFVC_Alg_Enable.InversePolarity = False
            .chkFVC_Alg_Enable.Register = &H10C0
            .chkFVC_Alg_Enable.StartingBit = 2
            .chkFVC_Alg_Enable.NumOfBits = 1
            .chkFVC_Alg_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkFVC_Alg_Enable.PartFamilyList = "SMB1380"
            .chkFVC_Alg_Enable.HiddenInGUI = False
            .chkFVC_Alg_Enable.PartModule = "smb2chg_chgr"

            .chkTerm_Alg_Enable.Text = "Term Alg Enable"
            .chkTerm_Alg_Enable.InversePolarity = False
            .chkTerm_Alg_Enable.Register = &H10C0
            .chkTerm_Alg_Enable.StartingBit = 1
            .chkTerm_Alg_Enable.NumOfBits = 1
            .chkTerm_Alg_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTerm_Alg_Enable.PartFamilyList = "SMB1380"
            .chkTerm_Alg_Enable.HiddenInGUI = False
            .chkTerm_Alg_Enable.PartModule = "smb2chg_chgr"

            .chkCC_Softstart_Alg_Enable.Text = "CC Softstart Alg Enable"
            .chkCC_Softstart_Alg_Enable.InversePolarity = False
            .chkCC_Softstart_Alg_Enable.Register = &H10C0
            .chkCC_Softstart_Alg_Enable.StartingBit = 0
            .chkCC_Softstart_Alg_Enable.NumOfBits = 1
            .chkCC_Softstart_Alg_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkCC_Softstart_Alg_Enable.PartFamilyList = "SMB1380"
            .chkCC_Softstart_Alg_Enable.HiddenInGUI = False
            .chkCC_Softstart_Alg_Enable.PartModule = "smb2chg_chgr"

            .chkSBQFullOn.Text = "SBQ Full On"
            .chkSBQFullOn.InversePolarity = False
            .chkSBQFullOn.Register = &H10C1
            .chkSBQFullOn.StartingBit = 0
            .chkSBQFullOn.NumOfBits = 1
            .chkSBQFullOn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkSBQFullOn.PartFamilyList = "SMB1380"
            .chkSBQFullOn.HiddenInGUI = False
            .chkSBQFullOn.PartModule = "smb2chg_chgr"

            .chkHVOVForceSBQ.Text = "HVOV Force SBQ"
            .chkHVOVForceSBQ.InversePolarity = False
            .chkHVOVForceSBQ.Register = &H10C1
            .chkHVOVForceSBQ.StartingBit = 1
            .chkHVOVForceSBQ.NumOfBits = 1
            .chkHVOVForceSBQ.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHVOVForceSBQ.PartFamilyList = "SMB1380"
            .chkHVOVForceSBQ.HiddenInGUI = False
            .chkHVOVForceSBQ.PartModule = "smb2chg_chgr"

            .chkInputFETSBQEnable.Text = "Input FETSBQ Enable"
            .chkInputFETSBQEnable.InversePolarity = False
            .chkInputFETSBQEnable.Register = &H10C1
            .chkInputFETSBQEnable.StartingBit = 2
            .chkInputFETSBQEnable.NumOfBits = 1
            .chkInputFETSBQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkInputFETSBQEnable.PartFamilyList = "SMB1380"
            .chkInputFETSBQEnable.HiddenInGUI = False
            .chkInputFETSBQEnable.PartModule = "smb2chg_chgr"

            .chkMakeBatfetIndependent.Text = "Make Batfet Independent"
            .chkMakeBatfetIndependent.InversePolarity = False
            .chkMakeBatfetIndependent.Register = &H10C1
            .chkMakeBatfetIndependent.StartingBit = 3
            .chkMakeBatfetIndependent.NumOfBits = 1
            .chkMakeBatfetIndependent.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkMakeBatfetIndependent.PartFamilyList = "SMB1380"
            .chkMakeBatfetIndependent.HiddenInGUI = False
            .chkMakeBatfetIndependent.PartModule = "smb2chg_chgr"

            .pnlFullOnThreshold.Tag = "Full On Threshold"
            objSecCtrl.SetCaption(frm.pnlFullOnThreshold)
            .pnlFullOnThreshold.Register = &H10C1
            .pnlFullOnThreshold.StartingBit = 5
            .pnlFullOnThreshold.NumOfBits = 2
            .pnlFullOnThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFullOnThreshold.PartFamilyList = "SMB1380"
            .pnlFullOnThreshold.HiddenInGUI = False
            .pnlFullOnThreshold.PartModule = "smb2chg_chgr"

            .optFullOnThreshold2.SettingIndex = &H2
            .optFullOnThreshold2.Register = &H10C1
            .optFullOnThreshold2.StartingBit = 5
            .optFullOnThreshold2.NumOfBits = 2
            .optFullOnThreshold2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFullOnThreshold2.PartFamilyList = "SMB1380"
            .optFullOnThreshold2.HiddenInGUI = False
            .optFullOnThreshold2.PartModule = "smb2chg_chgr"

            .optFullOnThreshold3.SettingIndex = &H3
            .optFullOnThreshold3.Register = &H10C1
            .optFullOnThreshold3.StartingBit = 5
            .optFullOnThreshold3.NumOfBits = 2
            .optFullOnThreshold3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFullOnThreshold3.PartFamilyList = "SMB1380"
            .optFullOnThreshold3.HiddenInGUI = False
            .optFullOnThreshold3.PartModule = "smb2chg_chgr"

            .optFullOnThreshold0.SettingIndex = &H0
            .optFullOnThreshold0.Register = &H10C1
            .optFullOnThreshold0.StartingBit = 5
            .optFullOnThreshold0.NumOfBits = 2
            .optFullOnThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFullOnThreshold0.PartFamilyList = "SMB1380"
            .optFullOnThreshold0.HiddenInGUI = False
            .optFullOnThreshold0.PartModule = "smb2chg_chgr"

            .optFullOnThreshold1.SettingIndex = &H1
            .optFullOnThreshold1.Register = &H10C1
            .optFullOnThreshold1.StartingBit = 5
            .optFullOnThreshold1.NumOfBits = 2
            .optFullOnThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFullOnThreshold1.PartFamilyList = "SMB1380"
            .optFullOnThreshold1.HiddenInGUI = False
            .optFullOnThreshold1.PartModule = "smb2chg_chgr"

            .chk2XTracking.Text = "2X Tracking"
            .chk2XTracking.InversePolarity = False
            .chk2XTracking.Register = &H10C1
            .chk2XTracking.StartingBit = 6
            .chk2XTracking.NumOfBits = 1
            .chk2XTracking.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chk2XTracking.PartFamilyList = "SMB1380"
            .chk2XTracking.HiddenInGUI = False
            .chk2XTracking.PartModule = "smb2chg_chgr"

            .pnlFPFET.Tag = "FPFET"
            objSecCtrl.SetCaption(frm.pnlFPFET)
            .pnlFPFET.Register = &H10C2
            .pnlFPFET.StartingBit = 0
            .pnlFPFET.NumOfBits = 1
            .pnlFPFET.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFPFET.PartFamilyList = "SMB1380"
            .pnlFPFET.HiddenInGUI = False
            .pnlFPFET.PartModule = "smb2chg_chgr"

            .optFPFET0.SettingIndex = &H0
            .optFPFET0.Register = &H10C2
            .optFPFET0.StartingBit = 0
            .optFPFET0.NumOfBits = 1
            .optFPFET0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFPFET0.PartFamilyList = "SMB1380"
            .optFPFET0.HiddenInGUI = False
            .optFPFET0.PartModule = "smb2chg_chgr"

            .optFPFET1.SettingIndex = &H1
            .optFPFET1.Register = &H10C2
            .optFPFET1.StartingBit = 0
            .optFPFET1.NumOfBits = 1
            .optFPFET1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFPFET1.PartFamilyList = "SMB1380"
            .optFPFET1.HiddenInGUI = False
            .optFPFET1.PartModule = "smb2chg_chgr"

            .chkBypass_ICHRG_AMPF.Text = "Bypass ICHRG AMPF"
            .chkBypass_ICHRG_AMPF.InversePolarity = False
            .chkBypass_ICHRG_AMPF.Register = &H10C2
            .chkBypass_ICHRG_AMPF.StartingBit = 1
            .chkBypass_ICHRG_AMPF.NumOfBits = 1
            .chkBypass_ICHRG_AMPF.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBypass_ICHRG_AMPF.PartFamilyList = "SMB1380"
            .chkBypass_ICHRG_AMPF.HiddenInGUI = False
            .chkBypass_ICHRG_AMPF.PartModule = "smb2chg_chgr"

            .chkDisableFastVirtualDiode.Text = "Disable Fast Virtual Diode"
            .chkDisableFastVirtualDiode.InversePolarity = False
            .chkDisableFastVirtualDiode.Register = &H10C2
            .chkDisableFastVirtualDiode.StartingBit = 2
            .chkDisableFastVirtualDiode.NumOfBits = 1
            .chkDisableFastVirtualDiode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableFastVirtualDiode.PartFamilyList = "SMB1380"
            .chkDisableFastVirtualDiode.HiddenInGUI = False
            .chkDisableFastVirtualDiode.PartModule = "smb2chg_chgr"

            .pnlFullOnHyst.Tag = "Full On Hyst"
            objSecCtrl.SetCaption(frm.pnlFullOnHyst)
            .pnlFullOnHyst.Register = &H10C2
            .pnlFullOnHyst.StartingBit = 3
            .pnlFullOnHyst.NumOfBits = 1
            .pnlFullOnHyst.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFullOnHyst.PartFamilyList = "SMB1380"
            .pnlFullOnHyst.HiddenInGUI = False
            .pnlFullOnHyst.PartModule = "smb2chg_chgr"

            .optFullOnHyst0.SettingIndex = &H0
            .optFullOnHyst0.Register = &H10C2
            .optFullOnHyst0.StartingBit = 3
            .optFullOnHyst0.NumOfBits = 1
            .optFullOnHyst0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFullOnHyst0.PartFamilyList = "SMB1380"
            .optFullOnHyst0.HiddenInGUI = False
            .optFullOnHyst0.PartModule = "smb2chg_chgr"

            .optFullOnHyst1.SettingIndex = &H1
            .optFullOnHyst1.Register = &H10C2
            .optFullOnHyst1.StartingBit = 3
            .optFullOnHyst1.NumOfBits = 1
            .optFullOnHyst1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFullOnHyst1.PartFamilyList = "SMB1380"
            .optFullOnHyst1.HiddenInGUI = False
            .optFullOnHyst1.PartModule = "smb2chg_chgr"

            .pnlBuckVoltageRefFullOn.Tag = "Buck Voltage Ref Full On"
            objSecCtrl.SetCaption(frm.pnlBuckVoltageRefFullOn)
            .pnlBuckVoltageRefFullOn.Register = &H10C2
            .pnlBuckVoltageRefFullOn.StartingBit = 4
            .pnlBuckVoltageRefFullOn.NumOfBits = 1
            .pnlBuckVoltageRefFullOn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBuckVoltageRefFullOn.PartFamilyList = "SMB1380"
            .pnlBuckVoltageRefFullOn.HiddenInGUI = False
            .pnlBuckVoltageRefFullOn.PartModule = "smb2chg_chgr"

            .optBuckVoltageRefFullOn0.SettingIndex = &H0
            .optBuckVoltageRefFullOn0.Register = &H10C2
            .optBuckVoltageRefFullOn0.StartingBit = 4
            .optBuckVoltageRefFullOn0.NumOfBits = 1
            .optBuckVoltageRefFullOn0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckVoltageRefFullOn0.PartFamilyList = "SMB1380"
            .optBuckVoltageRefFullOn0.HiddenInGUI = False
            .optBuckVoltageRefFullOn0.PartModule = "smb2chg_chgr"

            .optBuckVoltageRefFullOn1.SettingIndex = &H1
            .optBuckVoltageRefFullOn1.Register = &H10C2
            .optBuckVoltageRefFullOn1.StartingBit = 4
            .optBuckVoltageRefFullOn1.NumOfBits = 1
            .optBuckVoltageRefFullOn1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckVoltageRefFullOn1.PartFamilyList = "SMB1380"
            .optBuckVoltageRefFullOn1.HiddenInGUI = False
            .optBuckVoltageRefFullOn1.PartModule = "smb2chg_chgr"

            .pnlHiccup.Tag = "Hiccup"
            objSecCtrl.SetCaption(frm.pnlHiccup)
            .pnlHiccup.Register = &H10C2
            .pnlHiccup.StartingBit = 6
            .pnlHiccup.NumOfBits = 2
            .pnlHiccup.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlHiccup.PartFamilyList = "SMB1380"
            .pnlHiccup.HiddenInGUI = False
            .pnlHiccup.PartModule = "smb2chg_chgr"

            .optHiccup2.SettingIndex = &H2
            .optHiccup2.Register = &H10C2
            .optHiccup2.StartingBit = 6
            .optHiccup2.NumOfBits = 2
            .optHiccup2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHiccup2.PartFamilyList = "SMB1380"
            .optHiccup2.HiddenInGUI = False
            .optHiccup2.PartModule = "smb2chg_chgr"

            .optHiccup3.SettingIndex = &H3
            .optHiccup3.Register = &H10C2
            .optHiccup3.StartingBit = 6
            .optHiccup3.NumOfBits = 2
            .optHiccup3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHiccup3.PartFamilyList = "SMB1380"
            .optHiccup3.HiddenInGUI = False
            .optHiccup3.PartModule = "smb2chg_chgr"

            .optHiccup0.SettingIndex = &H0
            .optHiccup0.Register = &H10C2
            .optHiccup0.StartingBit = 6
            .optHiccup0.NumOfBits = 2
            .optHiccup0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHiccup0.PartFamilyList = "SMB1380"
            .optHiccup0.HiddenInGUI = False
            .optHiccup0.PartModule = "smb2chg_chgr"

            .optHiccup1.SettingIndex = &H1
            .optHiccup1.Register = &H10C2
            .optHiccup1.StartingBit = 6
            .optHiccup1.NumOfBits = 2
            .optHiccup1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHiccup1.PartFamilyList = "SMB1380"
            .optHiccup1.HiddenInGUI = False
            .optHiccup1.PartModule = "smb2chg_chgr"

            ' SMB2CHG_OTG 0x1100

            .ovlRID_CC_CONTROL_23.TrueColor = System.Drawing.Color.Lime
            .ovlRID_CC_CONTROL_23.FalseColor = System.Drawing.Color.White
            .ovlRID_CC_CONTROL_23.Register = &H1106
            .ovlRID_CC_CONTROL_23.StartingBit = 7
            .ovlRID_CC_CONTROL_23.NumOfBits = 1
            .ovlRID_CC_CONTROL_23.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlRID_CC_CONTROL_23.PartFamilyList = "SMB1380"
            .ovlRID_CC_CONTROL_23.HiddenInGUI = False
            .ovlRID_CC_CONTROL_23.PartModule = "smb2chg_otg"

            .ovlVCONN_SOFTSTART_EN.TrueColor = System.Drawing.Color.Lime
            .ovlVCONN_SOFTSTART_EN.FalseColor = System.Drawing.Color.White
            .ovlVCONN_SOFTSTART_EN.Register = &H1106
            .ovlVCONN_SOFTSTART_EN.StartingBit = 6
            .ovlVCONN_SOFTSTART_EN.NumOfBits = 1
            .ovlVCONN_SOFTSTART_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVCONN_SOFTSTART_EN.PartFamilyList = "SMB1380"
            .ovlVCONN_SOFTSTART_EN.HiddenInGUI = False
            .ovlVCONN_SOFTSTART_EN.PartModule = "smb2chg_otg"

            .lblVCONN_SFTST_CFG.Register = &H1106
            .lblVCONN_SFTST_CFG.StartingBit = 5
            .lblVCONN_SFTST_CFG.NumOfBits = 2
            .lblVCONN_SFTST_CFG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblVCONN_SFTST_CFG.PartFamilyList = "SMB1380"
            .lblVCONN_SFTST_CFG.HiddenInGUI = False
            .lblVCONN_SFTST_CFG.PartModule = "smb2chg_otg"
            For x As Integer = 0 To 3
                .lblVCONN_SFTST_CFG.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "VCONN Softstart Config" & " = " & CStr(x)))
            Next

            .ovlEN_CC_1P1CLAMP.TrueColor = System.Drawing.Color.Lime
            .ovlEN_CC_1P1CLAMP.FalseColor = System.Drawing.Color.White
            .ovlEN_CC_1P1CLAMP.Register = &H1106
            .ovlEN_CC_1P1CLAMP.StartingBit = 3
            .ovlEN_CC_1P1CLAMP.NumOfBits = 1
            .ovlEN_CC_1P1CLAMP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlEN_CC_1P1CLAMP.PartFamilyList = "SMB1380"
            .ovlEN_CC_1P1CLAMP.HiddenInGUI = False
            .ovlEN_CC_1P1CLAMP.PartModule = "smb2chg_otg"

            .ovlENABLE_CRUDESEN_CC_1.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_CRUDESEN_CC_1.FalseColor = System.Drawing.Color.White
            .ovlENABLE_CRUDESEN_CC_1.Register = &H1106
            .ovlENABLE_CRUDESEN_CC_1.StartingBit = 2
            .ovlENABLE_CRUDESEN_CC_1.NumOfBits = 1
            .ovlENABLE_CRUDESEN_CC_1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_CRUDESEN_CC_1.PartFamilyList = "SMB1380"
            .ovlENABLE_CRUDESEN_CC_1.HiddenInGUI = False
            .ovlENABLE_CRUDESEN_CC_1.PartModule = "smb2chg_otg"

            .ovlENABLE_CRUDESEN_CC_0.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_CRUDESEN_CC_0.FalseColor = System.Drawing.Color.White
            .ovlENABLE_CRUDESEN_CC_0.Register = &H1106
            .ovlENABLE_CRUDESEN_CC_0.StartingBit = 1
            .ovlENABLE_CRUDESEN_CC_0.NumOfBits = 1
            .ovlENABLE_CRUDESEN_CC_0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_CRUDESEN_CC_0.PartFamilyList = "SMB1380"
            .ovlENABLE_CRUDESEN_CC_0.HiddenInGUI = False
            .ovlENABLE_CRUDESEN_CC_0.PartModule = "smb2chg_otg"

            .ovlEN_ISRC_180UA.TrueColor = System.Drawing.Color.Lime
            .ovlEN_ISRC_180UA.FalseColor = System.Drawing.Color.White
            .ovlEN_ISRC_180UA.Register = &H1106
            .ovlEN_ISRC_180UA.StartingBit = 0
            .ovlEN_ISRC_180UA.NumOfBits = 1
            .ovlEN_ISRC_180UA.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlEN_ISRC_180UA.PartFamilyList = "SMB1380"
            .ovlEN_ISRC_180UA.HiddenInGUI = False
            .ovlEN_ISRC_180UA.PartModule = "smb2chg_otg"

            .ovlEN_BANDGAP_RID_C_DET.TrueColor = System.Drawing.Color.Lime
            .ovlEN_BANDGAP_RID_C_DET.FalseColor = System.Drawing.Color.White
            .ovlEN_BANDGAP_RID_C_DET.Register = &H1107
            .ovlEN_BANDGAP_RID_C_DET.StartingBit = 7
            .ovlEN_BANDGAP_RID_C_DET.NumOfBits = 1
            .ovlEN_BANDGAP_RID_C_DET.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlEN_BANDGAP_RID_C_DET.PartFamilyList = "SMB1380"
            .ovlEN_BANDGAP_RID_C_DET.HiddenInGUI = False
            .ovlEN_BANDGAP_RID_C_DET.PartModule = "smb2chg_otg"

            .ovlENABLE_RD_CC_1.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_RD_CC_1.FalseColor = System.Drawing.Color.White
            .ovlENABLE_RD_CC_1.Register = &H1107
            .ovlENABLE_RD_CC_1.StartingBit = 6
            .ovlENABLE_RD_CC_1.NumOfBits = 1
            .ovlENABLE_RD_CC_1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_RD_CC_1.PartFamilyList = "SMB1380"
            .ovlENABLE_RD_CC_1.HiddenInGUI = False
            .ovlENABLE_RD_CC_1.PartModule = "smb2chg_otg"

            .ovlENABLE_RD_CC_0.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_RD_CC_0.FalseColor = System.Drawing.Color.White
            .ovlENABLE_RD_CC_0.Register = &H1107
            .ovlENABLE_RD_CC_0.StartingBit = 5
            .ovlENABLE_RD_CC_0.NumOfBits = 1
            .ovlENABLE_RD_CC_0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_RD_CC_0.PartFamilyList = "SMB1380"
            .ovlENABLE_RD_CC_0.HiddenInGUI = False
            .ovlENABLE_RD_CC_0.PartModule = "smb2chg_otg"

            .ovlVCONN_ILIM500MA.TrueColor = System.Drawing.Color.Lime
            .ovlVCONN_ILIM500MA.FalseColor = System.Drawing.Color.White
            .ovlVCONN_ILIM500MA.Register = &H1107
            .ovlVCONN_ILIM500MA.StartingBit = 4
            .ovlVCONN_ILIM500MA.NumOfBits = 1
            .ovlVCONN_ILIM500MA.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVCONN_ILIM500MA.PartFamilyList = "SMB1380"
            .ovlVCONN_ILIM500MA.HiddenInGUI = False
            .ovlVCONN_ILIM500MA.PartModule = "smb2chg_otg"

            .lblVCONN_EN_CC.Register = &H1107
            .lblVCONN_EN_CC.StartingBit = 3
            .lblVCONN_EN_CC.NumOfBits = 2
            .lblVCONN_EN_CC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblVCONN_EN_CC.PartFamilyList = "SMB1380"
            .lblVCONN_EN_CC.HiddenInGUI = False
            .lblVCONN_EN_CC.PartModule = "smb2chg_otg"
            For x As Integer = 0 To 3
                .lblVCONN_EN_CC.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "VCONN Enable CC" & " = " & CStr(x)))
            Next

            .lblCONNECT_RIDCC_SENSOR_TO_CC.Register = &H1107
            .lblCONNECT_RIDCC_SENSOR_TO_CC.StartingBit = 1
            .lblCONNECT_RIDCC_SENSOR_TO_CC.NumOfBits = 2
            .lblCONNECT_RIDCC_SENSOR_TO_CC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblCONNECT_RIDCC_SENSOR_TO_CC.PartFamilyList = "SMB1380"
            .lblCONNECT_RIDCC_SENSOR_TO_CC.HiddenInGUI = False
            .lblCONNECT_RIDCC_SENSOR_TO_CC.PartModule = "smb2chg_otg"
            For x As Integer = 0 To 3
                .lblCONNECT_RIDCC_SENSOR_TO_CC.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "RID CC Sensor Connection" & " = " & CStr(x)))
            Next

            .ovlEN_MICRO_USB_MODE.TrueColor = System.Drawing.Color.Lime
            .ovlEN_MICRO_USB_MODE.FalseColor = System.Drawing.Color.White
            .ovlEN_MICRO_USB_MODE.Register = &H1108
            .ovlEN_MICRO_USB_MODE.StartingBit = 7
            .ovlEN_MICRO_USB_MODE.NumOfBits = 1
            .ovlEN_MICRO_USB_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlEN_MICRO_USB_MODE.PartFamilyList = "SMB1380"
            .ovlEN_MICRO_USB_MODE.HiddenInGUI = False
            .ovlEN_MICRO_USB_MODE.PartModule = "smb2chg_otg"

            .ovlUFP_DFP_MODE1.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_DFP_MODE1.FalseColor = System.Drawing.Color.White
            .ovlUFP_DFP_MODE1.Register = &H1108
            .ovlUFP_DFP_MODE1.StartingBit = 6
            .ovlUFP_DFP_MODE1.NumOfBits = 1
            .ovlUFP_DFP_MODE1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_DFP_MODE1.PartFamilyList = "SMB1380"
            .ovlUFP_DFP_MODE1.HiddenInGUI = False
            .ovlUFP_DFP_MODE1.PartModule = "smb2chg_otg"

            .lblVREF_SEL_RIDCC_SENSOR.Register = &H1108
            .lblVREF_SEL_RIDCC_SENSOR.StartingBit = 5
            .lblVREF_SEL_RIDCC_SENSOR.NumOfBits = 2
            .lblVREF_SEL_RIDCC_SENSOR.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblVREF_SEL_RIDCC_SENSOR.PartFamilyList = "SMB1380"
            .lblVREF_SEL_RIDCC_SENSOR.HiddenInGUI = False
            .lblVREF_SEL_RIDCC_SENSOR.PartModule = "smb2chg_otg"
            For x As Integer = 0 To 3
                .lblVREF_SEL_RIDCC_SENSOR.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "VREF RID CC Sensor Select" & " = " & CStr(x)))
            Next

            .lblENABLE_CURRENTSOURCE_CC.Register = &H1108
            .lblENABLE_CURRENTSOURCE_CC.StartingBit = 3
            .lblENABLE_CURRENTSOURCE_CC.NumOfBits = 2
            .lblENABLE_CURRENTSOURCE_CC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblENABLE_CURRENTSOURCE_CC.PartFamilyList = "SMB1380"
            .lblENABLE_CURRENTSOURCE_CC.HiddenInGUI = False
            .lblENABLE_CURRENTSOURCE_CC.PartModule = "smb2chg_otg"
            For x As Integer = 0 To 3
                .lblENABLE_CURRENTSOURCE_CC.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "CC Current Source Enabled" & " = " & CStr(x)))
            Next

            .lblEN_FMB_2P5UA_CC.Register = &H1108
            .lblEN_FMB_2P5UA_CC.StartingBit = 1
            .lblEN_FMB_2P5UA_CC.NumOfBits = 2
            .lblEN_FMB_2P5UA_CC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblEN_FMB_2P5UA_CC.PartFamilyList = "SMB1380"
            .lblEN_FMB_2P5UA_CC.HiddenInGUI = False
            .lblEN_FMB_2P5UA_CC.PartModule = "smb2chg_otg"
            For x As Integer = 0 To 3
                .lblEN_FMB_2P5UA_CC.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "FMP 2.5uA CC Enabled" & " = " & CStr(x)))
            Next

            .ovlBOOST_SOFTSTART_DONE.TrueColor = System.Drawing.Color.Lime
            .ovlBOOST_SOFTSTART_DONE.FalseColor = System.Drawing.Color.White
            .ovlBOOST_SOFTSTART_DONE.Register = &H1109
            .ovlBOOST_SOFTSTART_DONE.StartingBit = 3
            .ovlBOOST_SOFTSTART_DONE.NumOfBits = 1
            .ovlBOOST_SOFTSTART_DONE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBOOST_SOFTSTART_DONE.PartFamilyList = "SMB1380"
            .ovlBOOST_SOFTSTART_DONE.HiddenInGUI = False
            .ovlBOOST_SOFTSTART_DONE.PartModule = "smb2chg_otg"

            .lblOTG_STATE.Register = &H1109
            .lblOTG_STATE.StartingBit = 2
            .lblOTG_STATE.NumOfBits = 3
            .lblOTG_STATE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblOTG_STATE.PartFamilyList = "SMB1380"
            .lblOTG_STATE.HiddenInGUI = False
            .lblOTG_STATE.PartModule = "smb2chg_otg"
            For x As Integer = 0 To 7
                .lblOTG_STATE.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "OTG State" & " = " & CStr(x)))
            Next

            .ovlOTG_FAIL_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlOTG_FAIL_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlOTG_FAIL_RT_STS.Register = &H1110
            .ovlOTG_FAIL_RT_STS.StartingBit = 0
            .ovlOTG_FAIL_RT_STS.NumOfBits = 1
            .ovlOTG_FAIL_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlOTG_FAIL_RT_STS.PartFamilyList = "SMB1380"
            .ovlOTG_FAIL_RT_STS.HiddenInGUI = False
            .ovlOTG_FAIL_RT_STS.PartModule = "smb2chg_otg"

            .ovlOTG_OVERCURRENT_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlOTG_OVERCURRENT_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlOTG_OVERCURRENT_RT_STS.Register = &H1110
            .ovlOTG_OVERCURRENT_RT_STS.StartingBit = 1
            .ovlOTG_OVERCURRENT_RT_STS.NumOfBits = 1
            .ovlOTG_OVERCURRENT_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlOTG_OVERCURRENT_RT_STS.PartFamilyList = "SMB1380"
            .ovlOTG_OVERCURRENT_RT_STS.HiddenInGUI = False
            .ovlOTG_OVERCURRENT_RT_STS.PartModule = "smb2chg_otg"

            .ovlOTG_OC_DIS_SW_STS_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlOTG_OC_DIS_SW_STS_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlOTG_OC_DIS_SW_STS_RT_STS.Register = &H1110
            .ovlOTG_OC_DIS_SW_STS_RT_STS.StartingBit = 2
            .ovlOTG_OC_DIS_SW_STS_RT_STS.NumOfBits = 1
            .ovlOTG_OC_DIS_SW_STS_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlOTG_OC_DIS_SW_STS_RT_STS.PartFamilyList = "SMB1380"
            .ovlOTG_OC_DIS_SW_STS_RT_STS.HiddenInGUI = False
            .ovlOTG_OC_DIS_SW_STS_RT_STS.PartModule = "smb2chg_otg"

            .ovlTESTMODE_CHANGE_DETECT_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.Register = &H1110
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.StartingBit = 3
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.NumOfBits = 1
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.PartFamilyList = "SMB1380"
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.HiddenInGUI = False
            .ovlTESTMODE_CHANGE_DETECT_RT_STS.PartModule = "smb2chg_otg"

            .ovlOTG_FAIL_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlOTG_FAIL_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlOTG_FAIL_LATCHED_STS.Register = &H1118
            .ovlOTG_FAIL_LATCHED_STS.StartingBit = 0
            .ovlOTG_FAIL_LATCHED_STS.NumOfBits = 1
            .ovlOTG_FAIL_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlOTG_FAIL_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlOTG_FAIL_LATCHED_STS.HiddenInGUI = False
            .ovlOTG_FAIL_LATCHED_STS.PartModule = "smb2chg_otg"

            .ovlOTG_OVERCURRENT_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlOTG_OVERCURRENT_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlOTG_OVERCURRENT_LATCHED_STS.Register = &H1118
            .ovlOTG_OVERCURRENT_LATCHED_STS.StartingBit = 1
            .ovlOTG_OVERCURRENT_LATCHED_STS.NumOfBits = 1
            .ovlOTG_OVERCURRENT_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlOTG_OVERCURRENT_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlOTG_OVERCURRENT_LATCHED_STS.HiddenInGUI = False
            .ovlOTG_OVERCURRENT_LATCHED_STS.PartModule = "smb2chg_otg"

            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.Register = &H1118
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.StartingBit = 2
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.NumOfBits = 1
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.HiddenInGUI = False
            .ovlOTG_OC_DIS_SW_STS_LATCHED_STS.PartModule = "smb2chg_otg"

            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.Register = &H1118
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.StartingBit = 3
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.NumOfBits = 1
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.HiddenInGUI = False
            .ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.PartModule = "smb2chg_otg"

            .chkCommandOTGEnable.Text = "OTG Enable"
            .chkCommandOTGEnable.InversePolarity = False
            .chkCommandOTGEnable.Register = &H1140
            .chkCommandOTGEnable.StartingBit = 0
            .chkCommandOTGEnable.NumOfBits = 1
            .chkCommandOTGEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandOTGEnable.PartFamilyList = "SMB1380"
            .chkCommandOTGEnable.HiddenInGUI = False
            .chkCommandOTGEnable.PartModule = "smb2chg_otg"

            .pnlOTGBattUVLockout.Tag = "Battery UV Lockout"
            objSecCtrl.SetCaption(frm.pnlOTGBattUVLockout)
            .pnlOTGBattUVLockout.Register = &H1151
            .pnlOTGBattUVLockout.StartingBit = 1
            .pnlOTGBattUVLockout.NumOfBits = 2
            .pnlOTGBattUVLockout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlOTGBattUVLockout.PartFamilyList = "SMB1380"
            .pnlOTGBattUVLockout.HiddenInGUI = False
            .pnlOTGBattUVLockout.PartModule = "smb2chg_otg"

            .optOTGBattUVLockout0.SettingIndex = &H0
            .optOTGBattUVLockout0.Register = &H1151
            .optOTGBattUVLockout0.StartingBit = 1
            .optOTGBattUVLockout0.NumOfBits = 2
            .optOTGBattUVLockout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGBattUVLockout0.PartFamilyList = "SMB1380"
            .optOTGBattUVLockout0.HiddenInGUI = False
            .optOTGBattUVLockout0.PartModule = "smb2chg_otg"

            .optOTGBattUVLockout3.SettingIndex = &H3
            .optOTGBattUVLockout3.Register = &H1151
            .optOTGBattUVLockout3.StartingBit = 1
            .optOTGBattUVLockout3.NumOfBits = 2
            .optOTGBattUVLockout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGBattUVLockout3.PartFamilyList = "SMB1380"
            .optOTGBattUVLockout3.HiddenInGUI = False
            .optOTGBattUVLockout3.PartModule = "smb2chg_otg"

            .optOTGBattUVLockout2.SettingIndex = &H2
            .optOTGBattUVLockout2.Register = &H1151
            .optOTGBattUVLockout2.StartingBit = 1
            .optOTGBattUVLockout2.NumOfBits = 2
            .optOTGBattUVLockout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGBattUVLockout2.PartFamilyList = "SMB1380"
            .optOTGBattUVLockout2.HiddenInGUI = False
            .optOTGBattUVLockout2.PartModule = "smb2chg_otg"

            .optOTGBattUVLockout1.SettingIndex = &H1
            .optOTGBattUVLockout1.Register = &H1151
            .optOTGBattUVLockout1.StartingBit = 1
            .optOTGBattUVLockout1.NumOfBits = 2
            .optOTGBattUVLockout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGBattUVLockout1.PartFamilyList = "SMB1380"
            .optOTGBattUVLockout1.HiddenInGUI = False
            .optOTGBattUVLockout1.PartModule = "smb2chg_otg"

            .pnlOTGCurrentLimit.Tag = "Current Limit"
            objSecCtrl.SetCaption(frm.pnlOTGCurrentLimit)
            .pnlOTGCurrentLimit.Register = &H1152
            .pnlOTGCurrentLimit.StartingBit = 2
            .pnlOTGCurrentLimit.NumOfBits = 3
            .pnlOTGCurrentLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlOTGCurrentLimit.PartFamilyList = "SMB1380"
            .pnlOTGCurrentLimit.HiddenInGUI = False
            .pnlOTGCurrentLimit.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit6.SettingIndex = &H6
            .optOTGCurrentLimit6.Register = &H1152
            .optOTGCurrentLimit6.StartingBit = 2
            .optOTGCurrentLimit6.NumOfBits = 3
            .optOTGCurrentLimit6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit6.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit6.HiddenInGUI = False
            .optOTGCurrentLimit6.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit7.SettingIndex = &H7
            .optOTGCurrentLimit7.Register = &H1152
            .optOTGCurrentLimit7.StartingBit = 2
            .optOTGCurrentLimit7.NumOfBits = 3
            .optOTGCurrentLimit7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit7.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit7.HiddenInGUI = False
            .optOTGCurrentLimit7.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit4.SettingIndex = &H4
            .optOTGCurrentLimit4.Register = &H1152
            .optOTGCurrentLimit4.StartingBit = 2
            .optOTGCurrentLimit4.NumOfBits = 3
            .optOTGCurrentLimit4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit4.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit4.HiddenInGUI = False
            .optOTGCurrentLimit4.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit5.SettingIndex = &H5
            .optOTGCurrentLimit5.Register = &H1152
            .optOTGCurrentLimit5.StartingBit = 2
            .optOTGCurrentLimit5.NumOfBits = 3
            .optOTGCurrentLimit5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit5.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit5.HiddenInGUI = False
            .optOTGCurrentLimit5.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit2.SettingIndex = &H2
            .optOTGCurrentLimit2.Register = &H1152
            .optOTGCurrentLimit2.StartingBit = 2
            .optOTGCurrentLimit2.NumOfBits = 3
            .optOTGCurrentLimit2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit2.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit2.HiddenInGUI = False
            .optOTGCurrentLimit2.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit3.SettingIndex = &H3
            .optOTGCurrentLimit3.Register = &H1152
            .optOTGCurrentLimit3.StartingBit = 2
            .optOTGCurrentLimit3.NumOfBits = 3
            .optOTGCurrentLimit3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit3.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit3.HiddenInGUI = False
            .optOTGCurrentLimit3.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit0.SettingIndex = &H0
            .optOTGCurrentLimit0.Register = &H1152
            .optOTGCurrentLimit0.StartingBit = 2
            .optOTGCurrentLimit0.NumOfBits = 3
            .optOTGCurrentLimit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit0.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit0.HiddenInGUI = False
            .optOTGCurrentLimit0.PartModule = "smb2chg_otg"

            .optOTGCurrentLimit1.SettingIndex = &H1
            .optOTGCurrentLimit1.Register = &H1152
            .optOTGCurrentLimit1.StartingBit = 2
            .optOTGCurrentLimit1.NumOfBits = 3
            .optOTGCurrentLimit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGCurrentLimit1.PartFamilyList = "SMB1380"
            .optOTGCurrentLimit1.HiddenInGUI = False
            .optOTGCurrentLimit1.PartModule = "smb2chg_otg"

            .chkEnableOTGTLIM.Text = "Enable OTGTLIM"
            .chkEnableOTGTLIM.InversePolarity = False
            .chkEnableOTGTLIM.Register = &H1153
            .chkEnableOTGTLIM.StartingBit = 7
            .chkEnableOTGTLIM.NumOfBits = 1
            .chkEnableOTGTLIM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableOTGTLIM.PartFamilyList = "SMB1380"
            .chkEnableOTGTLIM.HiddenInGUI = False
            .chkEnableOTGTLIM.PartModule = "smb2chg_otg"

            .chkQuickstartOTG.Text = "Quickstart OTG"
            .chkQuickstartOTG.InversePolarity = False
            .chkQuickstartOTG.Register = &H1153
            .chkQuickstartOTG.StartingBit = 6
            .chkQuickstartOTG.NumOfBits = 1
            .chkQuickstartOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkQuickstartOTG.PartFamilyList = "SMB1380"
            .chkQuickstartOTG.HiddenInGUI = False
            .chkQuickstartOTG.PartModule = "smb2chg_otg"

            .chkOTGOC2X.Text = "OTG OC 2X"
            .chkOTGOC2X.InversePolarity = False
            .chkOTGOC2X.Register = &H1153
            .chkOTGOC2X.StartingBit = 5
            .chkOTGOC2X.NumOfBits = 1
            .chkOTGOC2X.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkOTGOC2X.PartFamilyList = "SMB1380"
            .chkOTGOC2X.HiddenInGUI = False
            .chkOTGOC2X.PartModule = "smb2chg_otg"

            .chkDisableOTGOC.Text = "Disable OTGOC"
            .chkDisableOTGOC.InversePolarity = False
            .chkDisableOTGOC.Register = &H1153
            .chkDisableOTGOC.StartingBit = 4
            .chkDisableOTGOC.NumOfBits = 1
            .chkDisableOTGOC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableOTGOC.PartFamilyList = "SMB1380"
            .chkDisableOTGOC.HiddenInGUI = False
            .chkDisableOTGOC.PartModule = "smb2chg_otg"

            .chkOTGConcurrentModeEnabled.Text = "OTG Concurrent Mode Enabled"
            .chkOTGConcurrentModeEnabled.InversePolarity = False
            .chkOTGConcurrentModeEnabled.Register = &H1153
            .chkOTGConcurrentModeEnabled.StartingBit = 3
            .chkOTGConcurrentModeEnabled.NumOfBits = 1
            .chkOTGConcurrentModeEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkOTGConcurrentModeEnabled.PartFamilyList = "SMB1380"
            .chkOTGConcurrentModeEnabled.HiddenInGUI = False
            .chkOTGConcurrentModeEnabled.PartModule = "smb2chg_otg"

            .chkEnableOTGDebugMode.Text = "Enable OTG Debug Mode"
            .chkEnableOTGDebugMode.InversePolarity = False
            .chkEnableOTGDebugMode.Register = &H1153
            .chkEnableOTGDebugMode.StartingBit = 2
            .chkEnableOTGDebugMode.NumOfBits = 1
            .chkEnableOTGDebugMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableOTGDebugMode.PartFamilyList = "SMB1380"
            .chkEnableOTGDebugMode.HiddenInGUI = False
            .chkEnableOTGDebugMode.PartModule = "smb2chg_otg"

            .pnlOTGEnableSource.Tag = "Control"
            objSecCtrl.SetCaption(frm.pnlOTGEnableSource)
            .pnlOTGEnableSource.Register = &H1153
            .pnlOTGEnableSource.StartingBit = 1
            .pnlOTGEnableSource.NumOfBits = 1
            .pnlOTGEnableSource.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlOTGEnableSource.PartFamilyList = "SMB1380"
            .pnlOTGEnableSource.HiddenInGUI = False
            .pnlOTGEnableSource.PartModule = "smb2chg_otg"

            .optOTGEnableSource0.SettingIndex = &H0
            .optOTGEnableSource0.Register = &H1153
            .optOTGEnableSource0.StartingBit = 1
            .optOTGEnableSource0.NumOfBits = 1
            .optOTGEnableSource0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGEnableSource0.PartFamilyList = "SMB1380"
            .optOTGEnableSource0.HiddenInGUI = False
            .optOTGEnableSource0.PartModule = "smb2chg_otg"

            .optOTGEnableSource1.SettingIndex = &H1
            .optOTGEnableSource1.Register = &H1153
            .optOTGEnableSource1.StartingBit = 1
            .optOTGEnableSource1.NumOfBits = 1
            .optOTGEnableSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTGEnableSource1.PartFamilyList = "SMB1380"
            .optOTGEnableSource1.HiddenInGUI = False
            .optOTGEnableSource1.PartModule = "smb2chg_otg"

            .chkDisableZeroCrossCompOTG.Text = "Disable Zero Cross Comp OTG"
            .chkDisableZeroCrossCompOTG.InversePolarity = False
            .chkDisableZeroCrossCompOTG.Register = &H1153
            .chkDisableZeroCrossCompOTG.StartingBit = 0
            .chkDisableZeroCrossCompOTG.NumOfBits = 1
            .chkDisableZeroCrossCompOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableZeroCrossCompOTG.PartFamilyList = "SMB1380"
            .chkDisableZeroCrossCompOTG.HiddenInGUI = False
            .chkDisableZeroCrossCompOTG.PartModule = "smb2chg_otg"

            ' SMB2CHG_BATIF 0x1200

            .ovlBAT_TEMP_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_TEMP_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_TEMP_RT_STS.Register = &H1210
            .ovlBAT_TEMP_RT_STS.StartingBit = 0
            .ovlBAT_TEMP_RT_STS.NumOfBits = 1
            .ovlBAT_TEMP_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_TEMP_RT_STS.PartFamilyList = "SMB1380"
            .ovlBAT_TEMP_RT_STS.HiddenInGUI = False
            .ovlBAT_TEMP_RT_STS.PartModule = "smb2chg_batif"

            .ovlBAT_OCP_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_OCP_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_OCP_RT_STS.Register = &H1210
            .ovlBAT_OCP_RT_STS.StartingBit = 1
            .ovlBAT_OCP_RT_STS.NumOfBits = 1
            .ovlBAT_OCP_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_OCP_RT_STS.PartFamilyList = "SMB1380"
            .ovlBAT_OCP_RT_STS.HiddenInGUI = False
            .ovlBAT_OCP_RT_STS.PartModule = "smb2chg_batif"

            .ovlBAT_OV_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_OV_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_OV_RT_STS.Register = &H1210
            .ovlBAT_OV_RT_STS.StartingBit = 2
            .ovlBAT_OV_RT_STS.NumOfBits = 1
            .ovlBAT_OV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_OV_RT_STS.PartFamilyList = "SMB1380"
            .ovlBAT_OV_RT_STS.HiddenInGUI = False
            .ovlBAT_OV_RT_STS.PartModule = "smb2chg_batif"

            .ovlBAT_LOW_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_LOW_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_LOW_RT_STS.Register = &H1210
            .ovlBAT_LOW_RT_STS.StartingBit = 3
            .ovlBAT_LOW_RT_STS.NumOfBits = 1
            .ovlBAT_LOW_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_LOW_RT_STS.PartFamilyList = "SMB1380"
            .ovlBAT_LOW_RT_STS.HiddenInGUI = False
            .ovlBAT_LOW_RT_STS.PartModule = "smb2chg_batif"

            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.Register = &H1210
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.StartingBit = 4
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.NumOfBits = 1
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.PartFamilyList = "SMB1380"
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.HiddenInGUI = False
            .ovlBAT_THERM_OR_ID_MISSING_RT_STS.PartModule = "smb2chg_batif"

            .ovlBAT_TERMINAL_MISSING_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_TERMINAL_MISSING_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_TERMINAL_MISSING_RT_STS.Register = &H1210
            .ovlBAT_TERMINAL_MISSING_RT_STS.StartingBit = 5
            .ovlBAT_TERMINAL_MISSING_RT_STS.NumOfBits = 1
            .ovlBAT_TERMINAL_MISSING_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_TERMINAL_MISSING_RT_STS.PartFamilyList = "SMB1380"
            .ovlBAT_TERMINAL_MISSING_RT_STS.HiddenInGUI = False
            .ovlBAT_TERMINAL_MISSING_RT_STS.PartModule = "smb2chg_batif"

            .ovlBAT_TEMP_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_TEMP_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_TEMP_LATCHED_STS.Register = &H1218
            .ovlBAT_TEMP_LATCHED_STS.StartingBit = 0
            .ovlBAT_TEMP_LATCHED_STS.NumOfBits = 1
            .ovlBAT_TEMP_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_TEMP_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlBAT_TEMP_LATCHED_STS.HiddenInGUI = False
            .ovlBAT_TEMP_LATCHED_STS.PartModule = "smb2chg_batif"

            .ovlBAT_OCP_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_OCP_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_OCP_LATCHED_STS.Register = &H1218
            .ovlBAT_OCP_LATCHED_STS.StartingBit = 1
            .ovlBAT_OCP_LATCHED_STS.NumOfBits = 1
            .ovlBAT_OCP_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_OCP_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlBAT_OCP_LATCHED_STS.HiddenInGUI = False
            .ovlBAT_OCP_LATCHED_STS.PartModule = "smb2chg_batif"

            .ovlBAT_OV_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_OV_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_OV_LATCHED_STS.Register = &H1218
            .ovlBAT_OV_LATCHED_STS.StartingBit = 2
            .ovlBAT_OV_LATCHED_STS.NumOfBits = 1
            .ovlBAT_OV_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_OV_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlBAT_OV_LATCHED_STS.HiddenInGUI = False
            .ovlBAT_OV_LATCHED_STS.PartModule = "smb2chg_batif"

            .ovlBAT_LOW_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_LOW_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_LOW_LATCHED_STS.Register = &H1218
            .ovlBAT_LOW_LATCHED_STS.StartingBit = 3
            .ovlBAT_LOW_LATCHED_STS.NumOfBits = 1
            .ovlBAT_LOW_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_LOW_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlBAT_LOW_LATCHED_STS.HiddenInGUI = False
            .ovlBAT_LOW_LATCHED_STS.PartModule = "smb2chg_batif"

            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.Register = &H1218
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.StartingBit = 4
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.NumOfBits = 1
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.HiddenInGUI = False
            .ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.PartModule = "smb2chg_batif"

            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.Register = &H1218
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.StartingBit = 5
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.NumOfBits = 1
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.HiddenInGUI = False
            .ovlBAT_TERMINAL_MISSING_LATCHED_STS.PartModule = "smb2chg_batif"

            .chkCommandShipModeEnable.Text = "Enable Ship Mode"
            .chkCommandShipModeEnable.InversePolarity = False
            .chkCommandShipModeEnable.Register = &H1240
            .chkCommandShipModeEnable.StartingBit = 0
            .chkCommandShipModeEnable.NumOfBits = 1
            .chkCommandShipModeEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandShipModeEnable.PartFamilyList = "SMB1380"
            .chkCommandShipModeEnable.HiddenInGUI = False
            .chkCommandShipModeEnable.PartModule = "smb2chg_batif"

            .pnlBATOCP_TH.Tag = "BATOCP TH"
            objSecCtrl.SetCaption(frm.pnlBATOCP_TH)
            .pnlBATOCP_TH.Register = &H1250
            .pnlBATOCP_TH.StartingBit = 2
            .pnlBATOCP_TH.NumOfBits = 3
            .pnlBATOCP_TH.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBATOCP_TH.PartFamilyList = "SMB1380"
            .pnlBATOCP_TH.HiddenInGUI = False
            .pnlBATOCP_TH.PartModule = "smb2chg_batif"

            .optBATOCP_TH2.SettingIndex = &H2
            .optBATOCP_TH2.Register = &H1250
            .optBATOCP_TH2.StartingBit = 2
            .optBATOCP_TH2.NumOfBits = 3
            .optBATOCP_TH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH2.PartFamilyList = "SMB1380"
            .optBATOCP_TH2.HiddenInGUI = False
            .optBATOCP_TH2.PartModule = "smb2chg_batif"

            .optBATOCP_TH7.SettingIndex = &H7
            .optBATOCP_TH7.Register = &H1250
            .optBATOCP_TH7.StartingBit = 2
            .optBATOCP_TH7.NumOfBits = 3
            .optBATOCP_TH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH7.PartFamilyList = "SMB1380"
            .optBATOCP_TH7.HiddenInGUI = False
            .optBATOCP_TH7.PartModule = "smb2chg_batif"

            .optBATOCP_TH6.SettingIndex = &H6
            .optBATOCP_TH6.Register = &H1250
            .optBATOCP_TH6.StartingBit = 2
            .optBATOCP_TH6.NumOfBits = 3
            .optBATOCP_TH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH6.PartFamilyList = "SMB1380"
            .optBATOCP_TH6.HiddenInGUI = False
            .optBATOCP_TH6.PartModule = "smb2chg_batif"

            .optBATOCP_TH3.SettingIndex = &H3
            .optBATOCP_TH3.Register = &H1250
            .optBATOCP_TH3.StartingBit = 2
            .optBATOCP_TH3.NumOfBits = 3
            .optBATOCP_TH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH3.PartFamilyList = "SMB1380"
            .optBATOCP_TH3.HiddenInGUI = False
            .optBATOCP_TH3.PartModule = "smb2chg_batif"

            .optBATOCP_TH0.SettingIndex = &H0
            .optBATOCP_TH0.Register = &H1250
            .optBATOCP_TH0.StartingBit = 2
            .optBATOCP_TH0.NumOfBits = 3
            .optBATOCP_TH0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH0.PartFamilyList = "SMB1380"
            .optBATOCP_TH0.HiddenInGUI = False
            .optBATOCP_TH0.PartModule = "smb2chg_batif"

            .optBATOCP_TH5.SettingIndex = &H5
            .optBATOCP_TH5.Register = &H1250
            .optBATOCP_TH5.StartingBit = 2
            .optBATOCP_TH5.NumOfBits = 3
            .optBATOCP_TH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH5.PartFamilyList = "SMB1380"
            .optBATOCP_TH5.HiddenInGUI = False
            .optBATOCP_TH5.PartModule = "smb2chg_batif"

            .optBATOCP_TH4.SettingIndex = &H4
            .optBATOCP_TH4.Register = &H1250
            .optBATOCP_TH4.StartingBit = 2
            .optBATOCP_TH4.NumOfBits = 3
            .optBATOCP_TH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH4.PartFamilyList = "SMB1380"
            .optBATOCP_TH4.HiddenInGUI = False
            .optBATOCP_TH4.PartModule = "smb2chg_batif"

            .optBATOCP_TH1.SettingIndex = &H1
            .optBATOCP_TH1.Register = &H1250
            .optBATOCP_TH1.StartingBit = 2
            .optBATOCP_TH1.NumOfBits = 3
            .optBATOCP_TH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_TH1.PartFamilyList = "SMB1380"
            .optBATOCP_TH1.HiddenInGUI = False
            .optBATOCP_TH1.PartModule = "smb2chg_batif"

            .chkBATOCPEnable.Text = "BATOCP Enable"
            .chkBATOCPEnable.InversePolarity = False
            .chkBATOCPEnable.Register = &H1250
            .chkBATOCPEnable.StartingBit = 3
            .chkBATOCPEnable.NumOfBits = 1
            .chkBATOCPEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBATOCPEnable.PartFamilyList = "SMB1380"
            .chkBATOCPEnable.HiddenInGUI = False
            .chkBATOCPEnable.PartModule = "smb2chg_batif"

            .chkBATOCPResetTimerEnable.Text = "BATOCP Reset Timer Enable"
            .chkBATOCPResetTimerEnable.InversePolarity = False
            .chkBATOCPResetTimerEnable.Register = &H1250
            .chkBATOCPResetTimerEnable.StartingBit = 4
            .chkBATOCPResetTimerEnable.NumOfBits = 1
            .chkBATOCPResetTimerEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBATOCPResetTimerEnable.PartFamilyList = "SMB1380"
            .chkBATOCPResetTimerEnable.HiddenInGUI = False
            .chkBATOCPResetTimerEnable.PartModule = "smb2chg_batif"

            .pnlBATOCP_DELAY_TIMEOUT.Tag = "BATOCP DELAY TIMEOUT"
            objSecCtrl.SetCaption(frm.pnlBATOCP_DELAY_TIMEOUT)
            .pnlBATOCP_DELAY_TIMEOUT.Register = &H1251
            .pnlBATOCP_DELAY_TIMEOUT.StartingBit = 2
            .pnlBATOCP_DELAY_TIMEOUT.NumOfBits = 3
            .pnlBATOCP_DELAY_TIMEOUT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBATOCP_DELAY_TIMEOUT.PartFamilyList = "SMB1380"
            .pnlBATOCP_DELAY_TIMEOUT.HiddenInGUI = False
            .pnlBATOCP_DELAY_TIMEOUT.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT2.SettingIndex = &H2
            .optBATOCP_DELAY_TIMEOUT2.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT2.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT2.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT2.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT2.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT2.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT7.SettingIndex = &H7
            .optBATOCP_DELAY_TIMEOUT7.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT7.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT7.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT7.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT7.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT7.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT6.SettingIndex = &H6
            .optBATOCP_DELAY_TIMEOUT6.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT6.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT6.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT6.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT6.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT6.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT3.SettingIndex = &H3
            .optBATOCP_DELAY_TIMEOUT3.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT3.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT3.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT3.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT3.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT3.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT0.SettingIndex = &H0
            .optBATOCP_DELAY_TIMEOUT0.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT0.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT0.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT0.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT0.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT0.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT5.SettingIndex = &H5
            .optBATOCP_DELAY_TIMEOUT5.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT5.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT5.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT5.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT5.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT5.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT4.SettingIndex = &H4
            .optBATOCP_DELAY_TIMEOUT4.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT4.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT4.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT4.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT4.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT4.PartModule = "smb2chg_batif"

            .optBATOCP_DELAY_TIMEOUT1.SettingIndex = &H1
            .optBATOCP_DELAY_TIMEOUT1.Register = &H1251
            .optBATOCP_DELAY_TIMEOUT1.StartingBit = 2
            .optBATOCP_DELAY_TIMEOUT1.NumOfBits = 3
            .optBATOCP_DELAY_TIMEOUT1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_DELAY_TIMEOUT1.PartFamilyList = "SMB1380"
            .optBATOCP_DELAY_TIMEOUT1.HiddenInGUI = False
            .optBATOCP_DELAY_TIMEOUT1.PartModule = "smb2chg_batif"

            .pnlBATOCP_INT_TIMEOUT.Tag = "BATOCP INT TIMEOUT"
            objSecCtrl.SetCaption(frm.pnlBATOCP_INT_TIMEOUT)
            .pnlBATOCP_INT_TIMEOUT.Register = &H1251
            .pnlBATOCP_INT_TIMEOUT.StartingBit = 5
            .pnlBATOCP_INT_TIMEOUT.NumOfBits = 3
            .pnlBATOCP_INT_TIMEOUT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBATOCP_INT_TIMEOUT.PartFamilyList = "SMB1380"
            .pnlBATOCP_INT_TIMEOUT.HiddenInGUI = False
            .pnlBATOCP_INT_TIMEOUT.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT2.SettingIndex = &H2
            .optBATOCP_INT_TIMEOUT2.Register = &H1251
            .optBATOCP_INT_TIMEOUT2.StartingBit = 5
            .optBATOCP_INT_TIMEOUT2.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT2.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT2.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT2.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT7.SettingIndex = &H7
            .optBATOCP_INT_TIMEOUT7.Register = &H1251
            .optBATOCP_INT_TIMEOUT7.StartingBit = 5
            .optBATOCP_INT_TIMEOUT7.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT7.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT7.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT7.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT6.SettingIndex = &H6
            .optBATOCP_INT_TIMEOUT6.Register = &H1251
            .optBATOCP_INT_TIMEOUT6.StartingBit = 5
            .optBATOCP_INT_TIMEOUT6.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT6.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT6.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT6.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT3.SettingIndex = &H3
            .optBATOCP_INT_TIMEOUT3.Register = &H1251
            .optBATOCP_INT_TIMEOUT3.StartingBit = 5
            .optBATOCP_INT_TIMEOUT3.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT3.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT3.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT3.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT0.SettingIndex = &H0
            .optBATOCP_INT_TIMEOUT0.Register = &H1251
            .optBATOCP_INT_TIMEOUT0.StartingBit = 5
            .optBATOCP_INT_TIMEOUT0.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT0.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT0.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT0.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT5.SettingIndex = &H5
            .optBATOCP_INT_TIMEOUT5.Register = &H1251
            .optBATOCP_INT_TIMEOUT5.StartingBit = 5
            .optBATOCP_INT_TIMEOUT5.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT5.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT5.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT5.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT4.SettingIndex = &H4
            .optBATOCP_INT_TIMEOUT4.Register = &H1251
            .optBATOCP_INT_TIMEOUT4.StartingBit = 5
            .optBATOCP_INT_TIMEOUT4.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT4.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT4.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT4.PartModule = "smb2chg_batif"

            .optBATOCP_INT_TIMEOUT1.SettingIndex = &H1
            .optBATOCP_INT_TIMEOUT1.Register = &H1251
            .optBATOCP_INT_TIMEOUT1.StartingBit = 5
            .optBATOCP_INT_TIMEOUT1.NumOfBits = 3
            .optBATOCP_INT_TIMEOUT1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCP_INT_TIMEOUT1.PartFamilyList = "SMB1380"
            .optBATOCP_INT_TIMEOUT1.HiddenInGUI = False
            .optBATOCP_INT_TIMEOUT1.PartModule = "smb2chg_batif"

            .pnlBATOCPResetTimer.Tag = "BATOCP Reset Timer"
            objSecCtrl.SetCaption(frm.pnlBATOCPResetTimer)
            .pnlBATOCPResetTimer.Register = &H1252
            .pnlBATOCPResetTimer.StartingBit = 2
            .pnlBATOCPResetTimer.NumOfBits = 3
            .pnlBATOCPResetTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBATOCPResetTimer.PartFamilyList = "SMB1380"
            .pnlBATOCPResetTimer.HiddenInGUI = False
            .pnlBATOCPResetTimer.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer2.SettingIndex = &H2
            .optBATOCPResetTimer2.Register = &H1252
            .optBATOCPResetTimer2.StartingBit = 2
            .optBATOCPResetTimer2.NumOfBits = 3
            .optBATOCPResetTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer2.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer2.HiddenInGUI = False
            .optBATOCPResetTimer2.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer7.SettingIndex = &H7
            .optBATOCPResetTimer7.Register = &H1252
            .optBATOCPResetTimer7.StartingBit = 2
            .optBATOCPResetTimer7.NumOfBits = 3
            .optBATOCPResetTimer7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer7.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer7.HiddenInGUI = False
            .optBATOCPResetTimer7.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer6.SettingIndex = &H6
            .optBATOCPResetTimer6.Register = &H1252
            .optBATOCPResetTimer6.StartingBit = 2
            .optBATOCPResetTimer6.NumOfBits = 3
            .optBATOCPResetTimer6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer6.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer6.HiddenInGUI = False
            .optBATOCPResetTimer6.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer3.SettingIndex = &H3
            .optBATOCPResetTimer3.Register = &H1252
            .optBATOCPResetTimer3.StartingBit = 2
            .optBATOCPResetTimer3.NumOfBits = 3
            .optBATOCPResetTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer3.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer3.HiddenInGUI = False
            .optBATOCPResetTimer3.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer0.SettingIndex = &H0
            .optBATOCPResetTimer0.Register = &H1252
            .optBATOCPResetTimer0.StartingBit = 2
            .optBATOCPResetTimer0.NumOfBits = 3
            .optBATOCPResetTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer0.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer0.HiddenInGUI = False
            .optBATOCPResetTimer0.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer5.SettingIndex = &H5
            .optBATOCPResetTimer5.Register = &H1252
            .optBATOCPResetTimer5.StartingBit = 2
            .optBATOCPResetTimer5.NumOfBits = 3
            .optBATOCPResetTimer5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer5.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer5.HiddenInGUI = False
            .optBATOCPResetTimer5.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer4.SettingIndex = &H4
            .optBATOCPResetTimer4.Register = &H1252
            .optBATOCPResetTimer4.StartingBit = 2
            .optBATOCPResetTimer4.NumOfBits = 3
            .optBATOCPResetTimer4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer4.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer4.HiddenInGUI = False
            .optBATOCPResetTimer4.PartModule = "smb2chg_batif"

            .optBATOCPResetTimer1.SettingIndex = &H1
            .optBATOCPResetTimer1.Register = &H1252
            .optBATOCPResetTimer1.StartingBit = 2
            .optBATOCPResetTimer1.NumOfBits = 3
            .optBATOCPResetTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBATOCPResetTimer1.PartFamilyList = "SMB1380"
            .optBATOCPResetTimer1.HiddenInGUI = False
            .optBATOCPResetTimer1.PartModule = "smb2chg_batif"

            .chkDisableBatteryOCPDetection.Text = "Disable Battery OCP Detection"
            .chkDisableBatteryOCPDetection.InversePolarity = False
            .chkDisableBatteryOCPDetection.Register = &H1252
            .chkDisableBatteryOCPDetection.StartingBit = 3
            .chkDisableBatteryOCPDetection.NumOfBits = 1
            .chkDisableBatteryOCPDetection.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableBatteryOCPDetection.PartFamilyList = "SMB1380"
            .chkDisableBatteryOCPDetection.HiddenInGUI = False
            .chkDisableBatteryOCPDetection.PartModule = "smb2chg_batif"

            .chkLowBattDetectEn.Text = "Low Batt Detect En"
            .chkLowBattDetectEn.InversePolarity = False
            .chkLowBattDetectEn.Register = &H1260
            .chkLowBattDetectEn.StartingBit = 0
            .chkLowBattDetectEn.NumOfBits = 1
            .chkLowBattDetectEn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkLowBattDetectEn.PartFamilyList = "SMB1380"
            .chkLowBattDetectEn.HiddenInGUI = False
            .chkLowBattDetectEn.PartModule = "smb2chg_batif"

            .chkDVBATLowAssertionEnable.Text = "DVBAT Low Assertion Enable"
            .chkDVBATLowAssertionEnable.InversePolarity = False
            .chkDVBATLowAssertionEnable.Register = &H1260
            .chkDVBATLowAssertionEnable.StartingBit = 1
            .chkDVBATLowAssertionEnable.NumOfBits = 1
            .chkDVBATLowAssertionEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDVBATLowAssertionEnable.PartFamilyList = "SMB1380"
            .chkDVBATLowAssertionEnable.HiddenInGUI = False
            .chkDVBATLowAssertionEnable.PartModule = "smb2chg_batif"

            .cboLowBatteryThreshold.Tag = "Low Battery Threshold"
            .cboLowBatteryThreshold.Register = &H1261
            .cboLowBatteryThreshold.StartingBit = 3
            .cboLowBatteryThreshold.NumOfBits = 4
            .cboLowBatteryThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboLowBatteryThreshold.PartFamilyList = "SMB1380"
            .cboLowBatteryThreshold.HiddenInGUI = False
            .cboLowBatteryThreshold.PartModule = "smb2chg_batif"
            ' No decoding is known for this field; each entry shows its code.
            For x As Integer = 0 To 15
                .cboLowBatteryThreshold.Items.Add(New BadgerList("&H" & Hex(x), x, ""))
            Next

            .pnlBatteryFETConfig.Tag = "Battery FET Config"
            objSecCtrl.SetCaption(frm.pnlBatteryFETConfig)
            .pnlBatteryFETConfig.Register = &H1262
            .pnlBatteryFETConfig.StartingBit = 0
            .pnlBatteryFETConfig.NumOfBits = 1
            .pnlBatteryFETConfig.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBatteryFETConfig.PartFamilyList = "SMB1380"
            .pnlBatteryFETConfig.HiddenInGUI = True
            .pnlBatteryFETConfig.PartModule = "smb2chg_batif"

            .optBatteryFETConfig0.SettingIndex = &H0
            .optBatteryFETConfig0.Register = &H1262
            .optBatteryFETConfig0.StartingBit = 0
            .optBatteryFETConfig0.NumOfBits = 1
            .optBatteryFETConfig0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBatteryFETConfig0.PartFamilyList = "SMB1380"
            .optBatteryFETConfig0.HiddenInGUI = True
            .optBatteryFETConfig0.PartModule = "smb2chg_batif"

            .optBatteryFETConfig1.SettingIndex = &H1
            .optBatteryFETConfig1.Register = &H1262
            .optBatteryFETConfig1.StartingBit = 0
            .optBatteryFETConfig1.NumOfBits = 1
            .optBatteryFETConfig1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBatteryFETConfig1.PartFamilyList = "SMB1380"
            .optBatteryFETConfig1.HiddenInGUI = True
            .optBatteryFETConfig1.PartModule = "smb2chg_batif"

            .chkBatteryMissingThermPinSourceEnabled.Text = "Battery Missing Therm Pin Source Enabled"
            .chkBatteryMissingThermPinSourceEnabled.InversePolarity = False
            .chkBatteryMissingThermPinSourceEnabled.Register = &H1270
            .chkBatteryMissingThermPinSourceEnabled.StartingBit = 0
            .chkBatteryMissingThermPinSourceEnabled.NumOfBits = 1
            .chkBatteryMissingThermPinSourceEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBatteryMissingThermPinSourceEnabled.PartFamilyList = "SMB1380"
            .chkBatteryMissingThermPinSourceEnabled.HiddenInGUI = False
            .chkBatteryMissingThermPinSourceEnabled.PartModule = "smb2chg_batif"

            .chkBatteryMissingBATIDPinSourceEnabled.Text = "Battery Missing BATID Pin Source Enabled"
            .chkBatteryMissingBATIDPinSourceEnabled.InversePolarity = False
            .chkBatteryMissingBATIDPinSourceEnabled.Register = &H1270
            .chkBatteryMissingBATIDPinSourceEnabled.StartingBit = 1
            .chkBatteryMissingBATIDPinSourceEnabled.NumOfBits = 1
            .chkBatteryMissingBATIDPinSourceEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBatteryMissingBATIDPinSourceEnabled.PartFamilyList = "SMB1380"
            .chkBatteryMissingBATIDPinSourceEnabled.HiddenInGUI = False
            .chkBatteryMissingBATIDPinSourceEnabled.PartModule = "smb2chg_batif"

            .pnlBatteryMissingTimerStart.Tag = "Battery Missing Timer Start"
            objSecCtrl.SetCaption(frm.pnlBatteryMissingTimerStart)
            .pnlBatteryMissingTimerStart.Register = &H1270
            .pnlBatteryMissingTimerStart.StartingBit = 2
            .pnlBatteryMissingTimerStart.NumOfBits = 1
            .pnlBatteryMissingTimerStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBatteryMissingTimerStart.PartFamilyList = "SMB1380"
            .pnlBatteryMissingTimerStart.HiddenInGUI = False
            .pnlBatteryMissingTimerStart.PartModule = "smb2chg_batif"

            .optBatteryMissingTimerStart0.SettingIndex = &H0
            .optBatteryMissingTimerStart0.Register = &H1270
            .optBatteryMissingTimerStart0.StartingBit = 2
            .optBatteryMissingTimerStart0.NumOfBits = 1
            .optBatteryMissingTimerStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBatteryMissingTimerStart0.PartFamilyList = "SMB1380"
            .optBatteryMissingTimerStart0.HiddenInGUI = False
            .optBatteryMissingTimerStart0.PartModule = "smb2chg_batif"

            .optBatteryMissingTimerStart1.SettingIndex = &H1
            .optBatteryMissingTimerStart1.Register = &H1270
            .optBatteryMissingTimerStart1.StartingBit = 2
            .optBatteryMissingTimerStart1.NumOfBits = 1
            .optBatteryMissingTimerStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBatteryMissingTimerStart1.PartFamilyList = "SMB1380"
            .optBatteryMissingTimerStart1.HiddenInGUI = False
            .optBatteryMissingTimerStart1.PartModule = "smb2chg_batif"

            .chkBatteryMissingAlgorithmEnabled.Text = "Battery Missing Algorithm Enabled"
            .chkBatteryMissingAlgorithmEnabled.InversePolarity = False
            .chkBatteryMissingAlgorithmEnabled.Register = &H1271
            .chkBatteryMissingAlgorithmEnabled.StartingBit = 0
            .chkBatteryMissingAlgorithmEnabled.NumOfBits = 1
            .chkBatteryMissingAlgorithmEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBatteryMissingAlgorithmEnabled.PartFamilyList = "SMB1380"
            .chkBatteryMissingAlgorithmEnabled.HiddenInGUI = False
            .chkBatteryMissingAlgorithmEnabled.PartModule = "smb2chg_batif"

            .chkBattMissingPollerEnabled.Text = "Battery Missing 2.6s Poller Enabled"
            .chkBattMissingPollerEnabled.InversePolarity = False
            .chkBattMissingPollerEnabled.Register = &H1271
            .chkBattMissingPollerEnabled.StartingBit = 1
            .chkBattMissingPollerEnabled.NumOfBits = 1
            .chkBattMissingPollerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBattMissingPollerEnabled.PartFamilyList = "SMB1380"
            .chkBattMissingPollerEnabled.HiddenInGUI = False
            .chkBattMissingPollerEnabled.PartModule = "smb2chg_batif"

            .chkBattMissingOnInputPluginEnabled.Text = "Battery Missing On Input Plug-in Enabled"
            .chkBattMissingOnInputPluginEnabled.InversePolarity = False
            .chkBattMissingOnInputPluginEnabled.Register = &H1271
            .chkBattMissingOnInputPluginEnabled.StartingBit = 2
            .chkBattMissingOnInputPluginEnabled.NumOfBits = 1
            .chkBattMissingOnInputPluginEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBattMissingOnInputPluginEnabled.PartFamilyList = "SMB1380"
            .chkBattMissingOnInputPluginEnabled.HiddenInGUI = False
            .chkBattMissingOnInputPluginEnabled.PartModule = "smb2chg_batif"

            .pnlBattMissingCompGF.Tag = "Battery Missing Comparator Glitch Filter"
            objSecCtrl.SetCaption(frm.pnlBattMissingCompGF)
            .pnlBattMissingCompGF.Register = &H1272
            .pnlBattMissingCompGF.StartingBit = 1
            .pnlBattMissingCompGF.NumOfBits = 2
            .pnlBattMissingCompGF.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBattMissingCompGF.PartFamilyList = "SMB1380"
            .pnlBattMissingCompGF.HiddenInGUI = False
            .pnlBattMissingCompGF.PartModule = "smb2chg_batif"

            .optBattMissingCompGF0.SettingIndex = &H0
            .optBattMissingCompGF0.Register = &H1272
            .optBattMissingCompGF0.StartingBit = 1
            .optBattMissingCompGF0.NumOfBits = 2
            .optBattMissingCompGF0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBattMissingCompGF0.PartFamilyList = "SMB1380"
            .optBattMissingCompGF0.HiddenInGUI = False
            .optBattMissingCompGF0.PartModule = "smb2chg_batif"

            .optBattMissingCompGF3.SettingIndex = &H3
            .optBattMissingCompGF3.Register = &H1272
            .optBattMissingCompGF3.StartingBit = 1
            .optBattMissingCompGF3.NumOfBits = 2
            .optBattMissingCompGF3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBattMissingCompGF3.PartFamilyList = "SMB1380"
            .optBattMissingCompGF3.HiddenInGUI = False
            .optBattMissingCompGF3.PartModule = "smb2chg_batif"

            .optBattMissingCompGF2.SettingIndex = &H2
            .optBattMissingCompGF2.Register = &H1272
            .optBattMissingCompGF2.StartingBit = 1
            .optBattMissingCompGF2.NumOfBits = 2
            .optBattMissingCompGF2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBattMissingCompGF2.PartFamilyList = "SMB1380"
            .optBattMissingCompGF2.HiddenInGUI = False
            .optBattMissingCompGF2.PartModule = "smb2chg_batif"

            .optBattMissingCompGF1.SettingIndex = &H1
            .optBattMissingCompGF1.Register = &H1272
            .optBattMissingCompGF1.StartingBit = 1
            .optBattMissingCompGF1.NumOfBits = 2
            .optBattMissingCompGF1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBattMissingCompGF1.PartFamilyList = "SMB1380"
            .optBattMissingCompGF1.HiddenInGUI = False
            .optBattMissingCompGF1.PartModule = "smb2chg_batif"

            .pnlCFG_SMISC_BATID_BMD.Tag = "BATID Battery Missing Detection"
            objSecCtrl.SetCaption(frm.pnlCFG_SMISC_BATID_BMD)
            .pnlCFG_SMISC_BATID_BMD.Register = &H1273
            .pnlCFG_SMISC_BATID_BMD.StartingBit = 1
            .pnlCFG_SMISC_BATID_BMD.NumOfBits = 2
            .pnlCFG_SMISC_BATID_BMD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlCFG_SMISC_BATID_BMD.PartFamilyList = "SMB1380"
            .pnlCFG_SMISC_BATID_BMD.HiddenInGUI = False
            .pnlCFG_SMISC_BATID_BMD.PartModule = "smb2chg_batif"

            .optCFG_SMISC_BATID_BMD0.SettingIndex = &H0
            .optCFG_SMISC_BATID_BMD0.Register = &H1273
            .optCFG_SMISC_BATID_BMD0.StartingBit = 1
            .optCFG_SMISC_BATID_BMD0.NumOfBits = 2
            .optCFG_SMISC_BATID_BMD0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_BATID_BMD0.PartFamilyList = "SMB1380"
            .optCFG_SMISC_BATID_BMD0.HiddenInGUI = False
            .optCFG_SMISC_BATID_BMD0.PartModule = "smb2chg_batif"

            .optCFG_SMISC_BATID_BMD3.SettingIndex = &H3
            .optCFG_SMISC_BATID_BMD3.Register = &H1273
            .optCFG_SMISC_BATID_BMD3.StartingBit = 1
            .optCFG_SMISC_BATID_BMD3.NumOfBits = 2
            .optCFG_SMISC_BATID_BMD3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_BATID_BMD3.PartFamilyList = "SMB1380"
            .optCFG_SMISC_BATID_BMD3.HiddenInGUI = False
            .optCFG_SMISC_BATID_BMD3.PartModule = "smb2chg_batif"

            .optCFG_SMISC_BATID_BMD2.SettingIndex = &H2
            .optCFG_SMISC_BATID_BMD2.Register = &H1273
            .optCFG_SMISC_BATID_BMD2.StartingBit = 1
            .optCFG_SMISC_BATID_BMD2.NumOfBits = 2
            .optCFG_SMISC_BATID_BMD2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_BATID_BMD2.PartFamilyList = "SMB1380"
            .optCFG_SMISC_BATID_BMD2.HiddenInGUI = False
            .optCFG_SMISC_BATID_BMD2.PartModule = "smb2chg_batif"

            .optCFG_SMISC_BATID_BMD1.SettingIndex = &H1
            .optCFG_SMISC_BATID_BMD1.Register = &H1273
            .optCFG_SMISC_BATID_BMD1.StartingBit = 1
            .optCFG_SMISC_BATID_BMD1.NumOfBits = 2
            .optCFG_SMISC_BATID_BMD1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_BATID_BMD1.PartFamilyList = "SMB1380"
            .optCFG_SMISC_BATID_BMD1.HiddenInGUI = False
            .optCFG_SMISC_BATID_BMD1.PartModule = "smb2chg_batif"

            .pnlCFG_SMISC_THERM_BMD.Tag = "THERM Battery Missing Detection"
            objSecCtrl.SetCaption(frm.pnlCFG_SMISC_THERM_BMD)
            .pnlCFG_SMISC_THERM_BMD.Register = &H1273
            .pnlCFG_SMISC_THERM_BMD.StartingBit = 3
            .pnlCFG_SMISC_THERM_BMD.NumOfBits = 2
            .pnlCFG_SMISC_THERM_BMD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlCFG_SMISC_THERM_BMD.PartFamilyList = "SMB1380"
            .pnlCFG_SMISC_THERM_BMD.HiddenInGUI = False
            .pnlCFG_SMISC_THERM_BMD.PartModule = "smb2chg_batif"

            .optCFG_SMISC_THERM_BMD0.SettingIndex = &H0
            .optCFG_SMISC_THERM_BMD0.Register = &H1273
            .optCFG_SMISC_THERM_BMD0.StartingBit = 3
            .optCFG_SMISC_THERM_BMD0.NumOfBits = 2
            .optCFG_SMISC_THERM_BMD0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_THERM_BMD0.PartFamilyList = "SMB1380"
            .optCFG_SMISC_THERM_BMD0.HiddenInGUI = False
            .optCFG_SMISC_THERM_BMD0.PartModule = "smb2chg_batif"

            .optCFG_SMISC_THERM_BMD3.SettingIndex = &H3
            .optCFG_SMISC_THERM_BMD3.Register = &H1273
            .optCFG_SMISC_THERM_BMD3.StartingBit = 3
            .optCFG_SMISC_THERM_BMD3.NumOfBits = 2
            .optCFG_SMISC_THERM_BMD3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_THERM_BMD3.PartFamilyList = "SMB1380"
            .optCFG_SMISC_THERM_BMD3.HiddenInGUI = False
            .optCFG_SMISC_THERM_BMD3.PartModule = "smb2chg_batif"

            .optCFG_SMISC_THERM_BMD2.SettingIndex = &H2
            .optCFG_SMISC_THERM_BMD2.Register = &H1273
            .optCFG_SMISC_THERM_BMD2.StartingBit = 3
            .optCFG_SMISC_THERM_BMD2.NumOfBits = 2
            .optCFG_SMISC_THERM_BMD2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_THERM_BMD2.PartFamilyList = "SMB1380"
            .optCFG_SMISC_THERM_BMD2.HiddenInGUI = False
            .optCFG_SMISC_THERM_BMD2.PartModule = "smb2chg_batif"

            .optCFG_SMISC_THERM_BMD1.SettingIndex = &H1
            .optCFG_SMISC_THERM_BMD1.Register = &H1273
            .optCFG_SMISC_THERM_BMD1.StartingBit = 3
            .optCFG_SMISC_THERM_BMD1.NumOfBits = 2
            .optCFG_SMISC_THERM_BMD1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCFG_SMISC_THERM_BMD1.PartFamilyList = "SMB1380"
            .optCFG_SMISC_THERM_BMD1.HiddenInGUI = False
            .optCFG_SMISC_THERM_BMD1.PartModule = "smb2chg_batif"

            .chkRBIAS1Connected.Text = "RBIAS1Connected"
            .chkRBIAS1Connected.InversePolarity = False
            .chkRBIAS1Connected.Register = &H1273
            .chkRBIAS1Connected.StartingBit = 4
            .chkRBIAS1Connected.NumOfBits = 1
            .chkRBIAS1Connected.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkRBIAS1Connected.PartFamilyList = "SMB1380"
            .chkRBIAS1Connected.HiddenInGUI = False
            .chkRBIAS1Connected.PartModule = "smb2chg_batif"

            .chkRBIAS2Connected.Text = "RBIAS2Connected"
            .chkRBIAS2Connected.InversePolarity = False
            .chkRBIAS2Connected.Register = &H1273
            .chkRBIAS2Connected.StartingBit = 5
            .chkRBIAS2Connected.NumOfBits = 1
            .chkRBIAS2Connected.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkRBIAS2Connected.PartFamilyList = "SMB1380"
            .chkRBIAS2Connected.HiddenInGUI = False
            .chkRBIAS2Connected.PartModule = "smb2chg_batif"

            .chkRBIAS1Ctrl.Text = "RBIAS1Ctrl"
            .chkRBIAS1Ctrl.InversePolarity = False
            .chkRBIAS1Ctrl.Register = &H1273
            .chkRBIAS1Ctrl.StartingBit = 6
            .chkRBIAS1Ctrl.NumOfBits = 1
            .chkRBIAS1Ctrl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkRBIAS1Ctrl.PartFamilyList = "SMB1380"
            .chkRBIAS1Ctrl.HiddenInGUI = False
            .chkRBIAS1Ctrl.PartModule = "smb2chg_batif"

            .chkRBIAS2Ctrl.Text = "RBIAS2Ctrl"
            .chkRBIAS2Ctrl.InversePolarity = False
            .chkRBIAS2Ctrl.Register = &H1273
            .chkRBIAS2Ctrl.StartingBit = 7
            .chkRBIAS2Ctrl.NumOfBits = 1
            .chkRBIAS2Ctrl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkRBIAS2Ctrl.PartFamilyList = "SMB1380"
            .chkRBIAS2Ctrl.HiddenInGUI = False
            .chkRBIAS2Ctrl.PartModule = "smb2chg_batif"

            .pnlCurvCorrTempAdj.Tag = "Curv Corr Temp Adj"
            objSecCtrl.SetCaption(frm.pnlCurvCorrTempAdj)
            .pnlCurvCorrTempAdj.Register = &H12C0
            .pnlCurvCorrTempAdj.StartingBit = 1
            .pnlCurvCorrTempAdj.NumOfBits = 2
            .pnlCurvCorrTempAdj.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlCurvCorrTempAdj.PartFamilyList = "SMB1380"
            .pnlCurvCorrTempAdj.HiddenInGUI = False
            .pnlCurvCorrTempAdj.PartModule = "smb2chg_batif"

            .optCurvCorrTempAdj1.SettingIndex = &H1
            .optCurvCorrTempAdj1.Register = &H12C0
            .optCurvCorrTempAdj1.StartingBit = 1
            .optCurvCorrTempAdj1.NumOfBits = 2
            .optCurvCorrTempAdj1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurvCorrTempAdj1.PartFamilyList = "SMB1380"
            .optCurvCorrTempAdj1.HiddenInGUI = False
            .optCurvCorrTempAdj1.PartModule = "smb2chg_batif"

            .optCurvCorrTempAdj3.SettingIndex = &H3
            .optCurvCorrTempAdj3.Register = &H12C0
            .optCurvCorrTempAdj3.StartingBit = 1
            .optCurvCorrTempAdj3.NumOfBits = 2
            .optCurvCorrTempAdj3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurvCorrTempAdj3.PartFamilyList = "SMB1380"
            .optCurvCorrTempAdj3.HiddenInGUI = False
            .optCurvCorrTempAdj3.PartModule = "smb2chg_batif"

            .optCurvCorrTempAdj0.SettingIndex = &H0
            .optCurvCorrTempAdj0.Register = &H12C0
            .optCurvCorrTempAdj0.StartingBit = 1
            .optCurvCorrTempAdj0.NumOfBits = 2
            .optCurvCorrTempAdj0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurvCorrTempAdj0.PartFamilyList = "SMB1380"
            .optCurvCorrTempAdj0.HiddenInGUI = False
            .optCurvCorrTempAdj0.PartModule = "smb2chg_batif"

            .optCurvCorrTempAdj2.SettingIndex = &H2
            .optCurvCorrTempAdj2.Register = &H12C0
            .optCurvCorrTempAdj2.StartingBit = 1
            .optCurvCorrTempAdj2.NumOfBits = 2
            .optCurvCorrTempAdj2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurvCorrTempAdj2.PartFamilyList = "SMB1380"
            .optCurvCorrTempAdj2.HiddenInGUI = False
            .optCurvCorrTempAdj2.PartModule = "smb2chg_batif"

            .chkBATFETShutdown.Text = "BATFET Shutdown"
            .chkBATFETShutdown.InversePolarity = False
            .chkBATFETShutdown.Register = &H10C3
            .chkBATFETShutdown.StartingBit = 0
            .chkBATFETShutdown.NumOfBits = 1
            .chkBATFETShutdown.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBATFETShutdown.PartFamilyList = "SMB1380"
            .chkBATFETShutdown.HiddenInGUI = False
            .chkBATFETShutdown.PartModule = "smb2chg_chgr"

            .chkBatteryDiffSenseEnabled.Text = "Battery Diff Sense Enabled"
            .chkBatteryDiffSenseEnabled.InversePolarity = False
            .chkBatteryDiffSenseEnabled.Register = &H10C3
            .chkBatteryDiffSenseEnabled.StartingBit = 1
            .chkBatteryDiffSenseEnabled.NumOfBits = 1
            .chkBatteryDiffSenseEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBatteryDiffSenseEnabled.PartFamilyList = "SMB1380"
            .chkBatteryDiffSenseEnabled.HiddenInGUI = False
            .chkBatteryDiffSenseEnabled.PartModule = "smb2chg_chgr"

            .chkDisableConcurrOTGBATFETFullon.Text = "Disable Concurr OTGBATFET Fullon"
            .chkDisableConcurrOTGBATFETFullon.InversePolarity = False
            .chkDisableConcurrOTGBATFETFullon.Register = &H10C3
            .chkDisableConcurrOTGBATFETFullon.StartingBit = 2
            .chkDisableConcurrOTGBATFETFullon.NumOfBits = 1
            .chkDisableConcurrOTGBATFETFullon.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableConcurrOTGBATFETFullon.PartFamilyList = "SMB1380"
            .chkDisableConcurrOTGBATFETFullon.HiddenInGUI = False
            .chkDisableConcurrOTGBATFETFullon.PartModule = "smb2chg_chgr"

            .chkDisableBATFETGateClmp.Text = "Disable BATFET Gate Clmp"
            .chkDisableBATFETGateClmp.InversePolarity = False
            .chkDisableBATFETGateClmp.Register = &H10C3
            .chkDisableBATFETGateClmp.StartingBit = 3
            .chkDisableBATFETGateClmp.NumOfBits = 1
            .chkDisableBATFETGateClmp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableBATFETGateClmp.PartFamilyList = "SMB1380"
            .chkDisableBATFETGateClmp.HiddenInGUI = False
            .chkDisableBATFETGateClmp.PartModule = "smb2chg_chgr"

            .pnlOTST2_Limit.Tag = "OTST2 Limit"
            objSecCtrl.SetCaption(frm.pnlOTST2_Limit)
            .pnlOTST2_Limit.Register = &H10C3
            .pnlOTST2_Limit.StartingBit = 5
            .pnlOTST2_Limit.NumOfBits = 2
            .pnlOTST2_Limit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlOTST2_Limit.PartFamilyList = "SMB1380"
            .pnlOTST2_Limit.HiddenInGUI = False
            .pnlOTST2_Limit.PartModule = "smb2chg_chgr"

            .optOTST2_Limit1.SettingIndex = &H1
            .optOTST2_Limit1.Register = &H10C3
            .optOTST2_Limit1.StartingBit = 5
            .optOTST2_Limit1.NumOfBits = 2
            .optOTST2_Limit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTST2_Limit1.PartFamilyList = "SMB1380"
            .optOTST2_Limit1.HiddenInGUI = False
            .optOTST2_Limit1.PartModule = "smb2chg_chgr"

            .optOTST2_Limit3.SettingIndex = &H3
            .optOTST2_Limit3.Register = &H10C3
            .optOTST2_Limit3.StartingBit = 5
            .optOTST2_Limit3.NumOfBits = 2
            .optOTST2_Limit3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTST2_Limit3.PartFamilyList = "SMB1380"
            .optOTST2_Limit3.HiddenInGUI = False
            .optOTST2_Limit3.PartModule = "smb2chg_chgr"

            .optOTST2_Limit0.SettingIndex = &H0
            .optOTST2_Limit0.Register = &H10C3
            .optOTST2_Limit0.StartingBit = 5
            .optOTST2_Limit0.NumOfBits = 2
            .optOTST2_Limit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTST2_Limit0.PartFamilyList = "SMB1380"
            .optOTST2_Limit0.HiddenInGUI = False
            .optOTST2_Limit0.PartModule = "smb2chg_chgr"

            .optOTST2_Limit2.SettingIndex = &H2
            .optOTST2_Limit2.Register = &H10C3
            .optOTST2_Limit2.StartingBit = 5
            .optOTST2_Limit2.NumOfBits = 2
            .optOTST2_Limit2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOTST2_Limit2.PartFamilyList = "SMB1380"
            .optOTST2_Limit2.HiddenInGUI = False
            .optOTST2_Limit2.PartModule = "smb2chg_chgr"

            ' SMB2CHG_USB 0x1300

            .ovlUSBIN_5V.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_5V.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_5V.Register = &H1306
            .ovlUSBIN_5V.StartingBit = 0
            .ovlUSBIN_5V.NumOfBits = 1
            .ovlUSBIN_5V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_5V.PartFamilyList = "SMB1380"
            .ovlUSBIN_5V.HiddenInGUI = False
            .ovlUSBIN_5V.PartModule = "smb2chg_usb"

            .ovlUSBIN_5V_TO_9V.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_5V_TO_9V.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_5V_TO_9V.Register = &H1306
            .ovlUSBIN_5V_TO_9V.StartingBit = 1
            .ovlUSBIN_5V_TO_9V.NumOfBits = 1
            .ovlUSBIN_5V_TO_9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_5V_TO_9V.PartFamilyList = "SMB1380"
            .ovlUSBIN_5V_TO_9V.HiddenInGUI = False
            .ovlUSBIN_5V_TO_9V.PartModule = "smb2chg_usb"

            .ovlUSBIN_5V_TO_12V.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_5V_TO_12V.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_5V_TO_12V.Register = &H1306
            .ovlUSBIN_5V_TO_12V.StartingBit = 2
            .ovlUSBIN_5V_TO_12V.NumOfBits = 1
            .ovlUSBIN_5V_TO_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_5V_TO_12V.PartFamilyList = "SMB1380"
            .ovlUSBIN_5V_TO_12V.HiddenInGUI = False
            .ovlUSBIN_5V_TO_12V.PartModule = "smb2chg_usb"

            .ovlUSBIN_9V.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_9V.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_9V.Register = &H1306
            .ovlUSBIN_9V.StartingBit = 3
            .ovlUSBIN_9V.NumOfBits = 1
            .ovlUSBIN_9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_9V.PartFamilyList = "SMB1380"
            .ovlUSBIN_9V.HiddenInGUI = False
            .ovlUSBIN_9V.PartModule = "smb2chg_usb"

            .ovlUSBIN_9V_TO_12V.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_9V_TO_12V.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_9V_TO_12V.Register = &H1306
            .ovlUSBIN_9V_TO_12V.StartingBit = 4
            .ovlUSBIN_9V_TO_12V.NumOfBits = 1
            .ovlUSBIN_9V_TO_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_9V_TO_12V.PartFamilyList = "SMB1380"
            .ovlUSBIN_9V_TO_12V.HiddenInGUI = False
            .ovlUSBIN_9V_TO_12V.PartModule = "smb2chg_usb"

            .ovlUSBIN_12V.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_12V.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_12V.Register = &H1306
            .ovlUSBIN_12V.StartingBit = 5
            .ovlUSBIN_12V.NumOfBits = 1
            .ovlUSBIN_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_12V.PartFamilyList = "SMB1380"
            .ovlUSBIN_12V.HiddenInGUI = False
            .ovlUSBIN_12V.PartModule = "smb2chg_usb"

            .ovlUSBIN_INPUT_STATUS_6.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_INPUT_STATUS_6.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_INPUT_STATUS_6.Register = &H1306
            .ovlUSBIN_INPUT_STATUS_6.StartingBit = 6
            .ovlUSBIN_INPUT_STATUS_6.NumOfBits = 1
            .ovlUSBIN_INPUT_STATUS_6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_INPUT_STATUS_6.PartFamilyList = "SMB1380"
            .ovlUSBIN_INPUT_STATUS_6.HiddenInGUI = False
            .ovlUSBIN_INPUT_STATUS_6.PartModule = "smb2chg_usb"

            .ovlUSBIN_INPUT_STATUS_7.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_INPUT_STATUS_7.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_INPUT_STATUS_7.Register = &H1306
            .ovlUSBIN_INPUT_STATUS_7.StartingBit = 7
            .ovlUSBIN_INPUT_STATUS_7.NumOfBits = 1
            .ovlUSBIN_INPUT_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_INPUT_STATUS_7.PartFamilyList = "SMB1380"
            .ovlUSBIN_INPUT_STATUS_7.HiddenInGUI = False
            .ovlUSBIN_INPUT_STATUS_7.PartModule = "smb2chg_usb"

            .ovlAPSD_DTC_STATUS_DONE.TrueColor = System.Drawing.Color.Lime
            .ovlAPSD_DTC_STATUS_DONE.FalseColor = System.Drawing.Color.White
            .ovlAPSD_DTC_STATUS_DONE.Register = &H1307
            .ovlAPSD_DTC_STATUS_DONE.StartingBit = 0
            .ovlAPSD_DTC_STATUS_DONE.NumOfBits = 1
            .ovlAPSD_DTC_STATUS_DONE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAPSD_DTC_STATUS_DONE.PartFamilyList = "SMB1380"
            .ovlAPSD_DTC_STATUS_DONE.HiddenInGUI = False
            .ovlAPSD_DTC_STATUS_DONE.PartModule = "smb2chg_usb"

            .ovlQC_CHARGER.TrueColor = System.Drawing.Color.Lime
            .ovlQC_CHARGER.FalseColor = System.Drawing.Color.White
            .ovlQC_CHARGER.Register = &H1307
            .ovlQC_CHARGER.StartingBit = 1
            .ovlQC_CHARGER.NumOfBits = 1
            .ovlQC_CHARGER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_CHARGER.PartFamilyList = "SMB1380"
            .ovlQC_CHARGER.HiddenInGUI = False
            .ovlQC_CHARGER.PartModule = "smb2chg_usb"

            .ovlQC_AUTH_DONE_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlQC_AUTH_DONE_STATUS.FalseColor = System.Drawing.Color.White
            .ovlQC_AUTH_DONE_STATUS.Register = &H1307
            .ovlQC_AUTH_DONE_STATUS.StartingBit = 2
            .ovlQC_AUTH_DONE_STATUS.NumOfBits = 1
            .ovlQC_AUTH_DONE_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_AUTH_DONE_STATUS.PartFamilyList = "SMB1380"
            .ovlQC_AUTH_DONE_STATUS.HiddenInGUI = False
            .ovlQC_AUTH_DONE_STATUS.PartModule = "smb2chg_usb"

            .ovlVADP_CHANGE_DONE_AFTER_AUTH.TrueColor = System.Drawing.Color.Lime
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.FalseColor = System.Drawing.Color.White
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.Register = &H1307
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.StartingBit = 3
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.NumOfBits = 1
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.PartFamilyList = "SMB1380"
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.HiddenInGUI = False
            .ovlVADP_CHANGE_DONE_AFTER_AUTH.PartModule = "smb2chg_usb"

            .ovlENUMERATION_DONE.TrueColor = System.Drawing.Color.Lime
            .ovlENUMERATION_DONE.FalseColor = System.Drawing.Color.White
            .ovlENUMERATION_DONE.Register = &H1307
            .ovlENUMERATION_DONE.StartingBit = 4
            .ovlENUMERATION_DONE.NumOfBits = 1
            .ovlENUMERATION_DONE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENUMERATION_DONE.PartFamilyList = "SMB1380"
            .ovlENUMERATION_DONE.HiddenInGUI = False
            .ovlENUMERATION_DONE.PartModule = "smb2chg_usb"

            .ovlSLOW_PLUGIN_TIMEOUT.TrueColor = System.Drawing.Color.Lime
            .ovlSLOW_PLUGIN_TIMEOUT.FalseColor = System.Drawing.Color.White
            .ovlSLOW_PLUGIN_TIMEOUT.Register = &H1307
            .ovlSLOW_PLUGIN_TIMEOUT.StartingBit = 5
            .ovlSLOW_PLUGIN_TIMEOUT.NumOfBits = 1
            .ovlSLOW_PLUGIN_TIMEOUT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSLOW_PLUGIN_TIMEOUT.PartFamilyList = "SMB1380"
            .ovlSLOW_PLUGIN_TIMEOUT.HiddenInGUI = False
            .ovlSLOW_PLUGIN_TIMEOUT.PartModule = "smb2chg_usb"

            .ovlHVDCPCheckTimeout.TrueColor = System.Drawing.Color.Lime
            .ovlHVDCPCheckTimeout.FalseColor = System.Drawing.Color.White
            .ovlHVDCPCheckTimeout.Register = &H1307
            .ovlHVDCPCheckTimeout.StartingBit = 6
            .ovlHVDCPCheckTimeout.NumOfBits = 1
            .ovlHVDCPCheckTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlHVDCPCheckTimeout.PartFamilyList = "SMB1380"
            .ovlHVDCPCheckTimeout.HiddenInGUI = False
            .ovlHVDCPCheckTimeout.PartModule = "smb2chg_usb"

            .ovlAPSD_STATUS_7.TrueColor = System.Drawing.Color.Lime
            .ovlAPSD_STATUS_7.FalseColor = System.Drawing.Color.White
            .ovlAPSD_STATUS_7.Register = &H1307
            .ovlAPSD_STATUS_7.StartingBit = 7
            .ovlAPSD_STATUS_7.NumOfBits = 1
            .ovlAPSD_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAPSD_STATUS_7.PartFamilyList = "SMB1380"
            .ovlAPSD_STATUS_7.HiddenInGUI = False
            .ovlAPSD_STATUS_7.PartModule = "smb2chg_usb"

            .ovlSDP_CHARGER.TrueColor = System.Drawing.Color.Lime
            .ovlSDP_CHARGER.FalseColor = System.Drawing.Color.White
            .ovlSDP_CHARGER.Register = &H1308
            .ovlSDP_CHARGER.StartingBit = 0
            .ovlSDP_CHARGER.NumOfBits = 1
            .ovlSDP_CHARGER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSDP_CHARGER.PartFamilyList = "SMB1380"
            .ovlSDP_CHARGER.HiddenInGUI = False
            .ovlSDP_CHARGER.PartModule = "smb2chg_usb"

            .ovlOCP_CHARGER.TrueColor = System.Drawing.Color.Lime
            .ovlOCP_CHARGER.FalseColor = System.Drawing.Color.White
            .ovlOCP_CHARGER.Register = &H1308
            .ovlOCP_CHARGER.StartingBit = 1
            .ovlOCP_CHARGER.NumOfBits = 1
            .ovlOCP_CHARGER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlOCP_CHARGER.PartFamilyList = "SMB1380"
            .ovlOCP_CHARGER.HiddenInGUI = False
            .ovlOCP_CHARGER.PartModule = "smb2chg_usb"

            .ovlCDP_CHARGER.TrueColor = System.Drawing.Color.Lime
            .ovlCDP_CHARGER.FalseColor = System.Drawing.Color.White
            .ovlCDP_CHARGER.Register = &H1308
            .ovlCDP_CHARGER.StartingBit = 2
            .ovlCDP_CHARGER.NumOfBits = 1
            .ovlCDP_CHARGER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCDP_CHARGER.PartFamilyList = "SMB1380"
            .ovlCDP_CHARGER.HiddenInGUI = False
            .ovlCDP_CHARGER.PartModule = "smb2chg_usb"

            .ovlDCP_CHARGER.TrueColor = System.Drawing.Color.Lime
            .ovlDCP_CHARGER.FalseColor = System.Drawing.Color.White
            .ovlDCP_CHARGER.Register = &H1308
            .ovlDCP_CHARGER.StartingBit = 3
            .ovlDCP_CHARGER.NumOfBits = 1
            .ovlDCP_CHARGER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCP_CHARGER.PartFamilyList = "SMB1380"
            .ovlDCP_CHARGER.HiddenInGUI = False
            .ovlDCP_CHARGER.PartModule = "smb2chg_usb"

            .ovlFLOAT_CHARGER.TrueColor = System.Drawing.Color.Lime
            .ovlFLOAT_CHARGER.FalseColor = System.Drawing.Color.White
            .ovlFLOAT_CHARGER.Register = &H1308
            .ovlFLOAT_CHARGER.StartingBit = 4
            .ovlFLOAT_CHARGER.NumOfBits = 1
            .ovlFLOAT_CHARGER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlFLOAT_CHARGER.PartFamilyList = "SMB1380"
            .ovlFLOAT_CHARGER.HiddenInGUI = False
            .ovlFLOAT_CHARGER.PartModule = "smb2chg_usb"

            .ovlQC_2P0.TrueColor = System.Drawing.Color.Lime
            .ovlQC_2P0.FalseColor = System.Drawing.Color.White
            .ovlQC_2P0.Register = &H1308
            .ovlQC_2P0.StartingBit = 5
            .ovlQC_2P0.NumOfBits = 1
            .ovlQC_2P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_2P0.PartFamilyList = "SMB1380"
            .ovlQC_2P0.HiddenInGUI = False
            .ovlQC_2P0.PartModule = "smb2chg_usb"

            .ovlQC_3P0.TrueColor = System.Drawing.Color.Lime
            .ovlQC_3P0.FalseColor = System.Drawing.Color.White
            .ovlQC_3P0.Register = &H1308
            .ovlQC_3P0.StartingBit = 6
            .ovlQC_3P0.NumOfBits = 1
            .ovlQC_3P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_3P0.PartFamilyList = "SMB1380"
            .ovlQC_3P0.HiddenInGUI = False
            .ovlQC_3P0.PartModule = "smb2chg_usb"

            .ovlICL_OVERRIDE_LATCH.TrueColor = System.Drawing.Color.Lime
            .ovlICL_OVERRIDE_LATCH.FalseColor = System.Drawing.Color.White
            .ovlICL_OVERRIDE_LATCH.Register = &H1308
            .ovlICL_OVERRIDE_LATCH.StartingBit = 7
            .ovlICL_OVERRIDE_LATCH.NumOfBits = 1
            .ovlICL_OVERRIDE_LATCH.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlICL_OVERRIDE_LATCH.PartFamilyList = "SMB1380"
            .ovlICL_OVERRIDE_LATCH.HiddenInGUI = False
            .ovlICL_OVERRIDE_LATCH.PartModule = "smb2chg_usb"

            .lblSourceDetectedStatus.Register = &H1308
            .lblSourceDetectedStatus.StartingBit = 6
            .lblSourceDetectedStatus.NumOfBits = 7
            .lblSourceDetectedStatus.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblSourceDetectedStatus.PartFamilyList = "SMB1380"
            .lblSourceDetectedStatus.HiddenInGUI = False
            .lblSourceDetectedStatus.PartModule = "smb2chg_usb"
            For x As Integer = 0 To 127
                .lblSourceDetectedStatus.StatusTextItems.Add(New clsBadgerIF.StatusText(x, "Power Source Detected" & " = " & CStr(x)))
            Next

            .ovlQC_5V.TrueColor = System.Drawing.Color.Lime
            .ovlQC_5V.FalseColor = System.Drawing.Color.White
            .ovlQC_5V.Register = &H1309
            .ovlQC_5V.StartingBit = 0
            .ovlQC_5V.NumOfBits = 1
            .ovlQC_5V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_5V.PartFamilyList = "SMB1380"
            .ovlQC_5V.HiddenInGUI = False
            .ovlQC_5V.PartModule = "smb2chg_usb"

            .ovlQC_9V.TrueColor = System.Drawing.Color.Lime
            .ovlQC_9V.FalseColor = System.Drawing.Color.White
            .ovlQC_9V.Register = &H1309
            .ovlQC_9V.StartingBit = 1
            .ovlQC_9V.NumOfBits = 1
            .ovlQC_9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_9V.PartFamilyList = "SMB1380"
            .ovlQC_9V.HiddenInGUI = False
            .ovlQC_9V.PartModule = "smb2chg_usb"

            .ovlQC_12V.TrueColor = System.Drawing.Color.Lime
            .ovlQC_12V.FalseColor = System.Drawing.Color.White
            .ovlQC_12V.Register = &H1309
            .ovlQC_12V.StartingBit = 2
            .ovlQC_12V.NumOfBits = 1
            .ovlQC_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_12V.PartFamilyList = "SMB1380"
            .ovlQC_12V.HiddenInGUI = False
            .ovlQC_12V.PartModule = "smb2chg_usb"

            .ovlQC_CONTINUOUS.TrueColor = System.Drawing.Color.Lime
            .ovlQC_CONTINUOUS.FalseColor = System.Drawing.Color.White
            .ovlQC_CONTINUOUS.Register = &H1309
            .ovlQC_CONTINUOUS.StartingBit = 3
            .ovlQC_CONTINUOUS.NumOfBits = 1
            .ovlQC_CONTINUOUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_CONTINUOUS.PartFamilyList = "SMB1380"
            .ovlQC_CONTINUOUS.HiddenInGUI = False
            .ovlQC_CONTINUOUS.PartModule = "smb2chg_usb"

            .ovlQC_5V_TO_9V_REASON.TrueColor = System.Drawing.Color.Lime
            .ovlQC_5V_TO_9V_REASON.FalseColor = System.Drawing.Color.White
            .ovlQC_5V_TO_9V_REASON.Register = &H1309
            .ovlQC_5V_TO_9V_REASON.StartingBit = 4
            .ovlQC_5V_TO_9V_REASON.NumOfBits = 1
            .ovlQC_5V_TO_9V_REASON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_5V_TO_9V_REASON.PartFamilyList = "SMB1380"
            .ovlQC_5V_TO_9V_REASON.HiddenInGUI = False
            .ovlQC_5V_TO_9V_REASON.PartModule = "smb2chg_usb"

            .ovlQC_9V_TO_12V_REASON.TrueColor = System.Drawing.Color.Lime
            .ovlQC_9V_TO_12V_REASON.FalseColor = System.Drawing.Color.White
            .ovlQC_9V_TO_12V_REASON.Register = &H1309
            .ovlQC_9V_TO_12V_REASON.StartingBit = 5
            .ovlQC_9V_TO_12V_REASON.NumOfBits = 1
            .ovlQC_9V_TO_12V_REASON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_9V_TO_12V_REASON.PartFamilyList = "SMB1380"
            .ovlQC_9V_TO_12V_REASON.HiddenInGUI = False
            .ovlQC_9V_TO_12V_REASON.PartModule = "smb2chg_usb"

            .ovlQC_CHANGE_STATUS_6.TrueColor = System.Drawing.Color.Lime
            .ovlQC_CHANGE_STATUS_6.FalseColor = System.Drawing.Color.White
            .ovlQC_CHANGE_STATUS_6.Register = &H1309
            .ovlQC_CHANGE_STATUS_6.StartingBit = 6
            .ovlQC_CHANGE_STATUS_6.NumOfBits = 1
            .ovlQC_CHANGE_STATUS_6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_CHANGE_STATUS_6.PartFamilyList = "SMB1380"
            .ovlQC_CHANGE_STATUS_6.HiddenInGUI = False
            .ovlQC_CHANGE_STATUS_6.PartModule = "smb2chg_usb"

            .ovlQC_CHANGE_STATUS_7.TrueColor = System.Drawing.Color.Lime
            .ovlQC_CHANGE_STATUS_7.FalseColor = System.Drawing.Color.White
            .ovlQC_CHANGE_STATUS_7.Register = &H1309
            .ovlQC_CHANGE_STATUS_7.StartingBit = 7
            .ovlQC_CHANGE_STATUS_7.NumOfBits = 1
            .ovlQC_CHANGE_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_CHANGE_STATUS_7.PartFamilyList = "SMB1380"
            .ovlQC_CHANGE_STATUS_7.HiddenInGUI = False
            .ovlQC_CHANGE_STATUS_7.PartModule = "smb2chg_usb"

            .ovlQC_PULSE_COUNT.TrueColor = System.Drawing.Color.Lime
            .ovlQC_PULSE_COUNT.FalseColor = System.Drawing.Color.White
            .ovlQC_PULSE_COUNT.Register = &H130A
            .ovlQC_PULSE_COUNT.StartingBit = 0
            .ovlQC_PULSE_COUNT.NumOfBits = 1
            .ovlQC_PULSE_COUNT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_PULSE_COUNT.PartFamilyList = "SMB1380"
            .ovlQC_PULSE_COUNT.HiddenInGUI = False
            .ovlQC_PULSE_COUNT.PartModule = "smb2chg_usb"

            .ovlQC_PULSE_COUNT_STATUS_6.TrueColor = System.Drawing.Color.Lime
            .ovlQC_PULSE_COUNT_STATUS_6.FalseColor = System.Drawing.Color.White
            .ovlQC_PULSE_COUNT_STATUS_6.Register = &H130A
            .ovlQC_PULSE_COUNT_STATUS_6.StartingBit = 6
            .ovlQC_PULSE_COUNT_STATUS_6.NumOfBits = 1
            .ovlQC_PULSE_COUNT_STATUS_6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_PULSE_COUNT_STATUS_6.PartFamilyList = "SMB1380"
            .ovlQC_PULSE_COUNT_STATUS_6.HiddenInGUI = False
            .ovlQC_PULSE_COUNT_STATUS_6.PartModule = "smb2chg_usb"

            .ovlQC_PULSE_COUNT_STATUS_7.TrueColor = System.Drawing.Color.Lime
            .ovlQC_PULSE_COUNT_STATUS_7.FalseColor = System.Drawing.Color.White
            .ovlQC_PULSE_COUNT_STATUS_7.Register = &H130A
            .ovlQC_PULSE_COUNT_STATUS_7.StartingBit = 7
            .ovlQC_PULSE_COUNT_STATUS_7.NumOfBits = 1
            .ovlQC_PULSE_COUNT_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlQC_PULSE_COUNT_STATUS_7.PartFamilyList = "SMB1380"
            .ovlQC_PULSE_COUNT_STATUS_7.HiddenInGUI = False
            .ovlQC_PULSE_COUNT_STATUS_7.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_OPEN_OPEN.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_OPEN_OPEN.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_OPEN_OPEN.Register = &H130B
            .ovlUFP_TYPEC_OPEN_OPEN.StartingBit = 7
            .ovlUFP_TYPEC_OPEN_OPEN.NumOfBits = 1
            .ovlUFP_TYPEC_OPEN_OPEN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_OPEN_OPEN.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_OPEN_OPEN.HiddenInGUI = False
            .ovlUFP_TYPEC_OPEN_OPEN.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_FMB_619K.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_FMB_619K.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_FMB_619K.Register = &H130B
            .ovlUFP_TYPEC_FMB_619K.StartingBit = 6
            .ovlUFP_TYPEC_FMB_619K.NumOfBits = 1
            .ovlUFP_TYPEC_FMB_619K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_FMB_619K.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_FMB_619K.HiddenInGUI = False
            .ovlUFP_TYPEC_FMB_619K.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_FMB_523K.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_FMB_523K.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_FMB_523K.Register = &H130B
            .ovlUFP_TYPEC_FMB_523K.StartingBit = 5
            .ovlUFP_TYPEC_FMB_523K.NumOfBits = 1
            .ovlUFP_TYPEC_FMB_523K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_FMB_523K.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_FMB_523K.HiddenInGUI = False
            .ovlUFP_TYPEC_FMB_523K.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_FMB_301K.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_FMB_301K.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_FMB_301K.Register = &H130B
            .ovlUFP_TYPEC_FMB_301K.StartingBit = 4
            .ovlUFP_TYPEC_FMB_301K.NumOfBits = 1
            .ovlUFP_TYPEC_FMB_301K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_FMB_301K.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_FMB_301K.HiddenInGUI = False
            .ovlUFP_TYPEC_FMB_301K.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_FMB_255K.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_FMB_255K.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_FMB_255K.Register = &H130B
            .ovlUFP_TYPEC_FMB_255K.StartingBit = 3
            .ovlUFP_TYPEC_FMB_255K.NumOfBits = 1
            .ovlUFP_TYPEC_FMB_255K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_FMB_255K.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_FMB_255K.HiddenInGUI = False
            .ovlUFP_TYPEC_FMB_255K.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_RD3P0.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_RD3P0.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_RD3P0.Register = &H130B
            .ovlUFP_TYPEC_RD3P0.StartingBit = 2
            .ovlUFP_TYPEC_RD3P0.NumOfBits = 1
            .ovlUFP_TYPEC_RD3P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_RD3P0.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_RD3P0.HiddenInGUI = False
            .ovlUFP_TYPEC_RD3P0.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_RDSTD.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_RDSTD.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_RDSTD.Register = &H130B
            .ovlUFP_TYPEC_RDSTD.StartingBit = 1
            .ovlUFP_TYPEC_RDSTD.NumOfBits = 1
            .ovlUFP_TYPEC_RDSTD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_RDSTD.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_RDSTD.HiddenInGUI = False
            .ovlUFP_TYPEC_RDSTD.PartModule = "smb2chg_usb"

            .ovlUFP_TYPEC_RD1P5.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_TYPEC_RD1P5.FalseColor = System.Drawing.Color.White
            .ovlUFP_TYPEC_RD1P5.Register = &H130B
            .ovlUFP_TYPEC_RD1P5.StartingBit = 0
            .ovlUFP_TYPEC_RD1P5.NumOfBits = 1
            .ovlUFP_TYPEC_RD1P5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_TYPEC_RD1P5.PartFamilyList = "SMB1380"
            .ovlUFP_TYPEC_RD1P5.HiddenInGUI = False
            .ovlUFP_TYPEC_RD1P5.PartModule = "smb2chg_usb"

            .ovlDFP_RA_RA.TrueColor = System.Drawing.Color.Lime
            .ovlDFP_RA_RA.FalseColor = System.Drawing.Color.White
            .ovlDFP_RA_RA.Register = &H130C
            .ovlDFP_RA_RA.StartingBit = 7
            .ovlDFP_RA_RA.NumOfBits = 1
            .ovlDFP_RA_RA.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDFP_RA_RA.PartFamilyList = "SMB1380"
            .ovlDFP_RA_RA.HiddenInGUI = False
            .ovlDFP_RA_RA.PartModule = "smb2chg_usb"

            .ovlDFP_RD_RD.TrueColor = System.Drawing.Color.Lime
            .ovlDFP_RD_RD.FalseColor = System.Drawing.Color.White
            .ovlDFP_RD_RD.Register = &H130C
            .ovlDFP_RD_RD.StartingBit = 6
            .ovlDFP_RD_RD.NumOfBits = 1
            .ovlDFP_RD_RD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDFP_RD_RD.PartFamilyList = "SMB1380"
            .ovlDFP_RD_RD.HiddenInGUI = False
            .ovlDFP_RD_RD.PartModule = "smb2chg_usb"

            .ovlDFP_RD_RA_VCONN.TrueColor = System.Drawing.Color.Lime
            .ovlDFP_RD_RA_VCONN.FalseColor = System.Drawing.Color.White
            .ovlDFP_RD_RA_VCONN.Register = &H130C
            .ovlDFP_RD_RA_VCONN.StartingBit = 5
            .ovlDFP_RD_RA_VCONN.NumOfBits = 1
            .ovlDFP_RD_RA_VCONN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDFP_RD_RA_VCONN.PartFamilyList = "SMB1380"
            .ovlDFP_RD_RA_VCONN.HiddenInGUI = False
            .ovlDFP_RD_RA_VCONN.PartModule = "smb2chg_usb"

            .ovlDFP_RD_OPEN.TrueColor = System.Drawing.Color.Lime
            .ovlDFP_RD_OPEN.FalseColor = System.Drawing.Color.White
            .ovlDFP_RD_OPEN.Register = &H130C
            .ovlDFP_RD_OPEN.StartingBit = 4
            .ovlDFP_RD_OPEN.NumOfBits = 1
            .ovlDFP_RD_OPEN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDFP_RD_OPEN.PartFamilyList = "SMB1380"
            .ovlDFP_RD_OPEN.HiddenInGUI = False
            .ovlDFP_RD_OPEN.PartModule = "smb2chg_usb"

            .ovlEXIT_DFP_MODE.TrueColor = System.Drawing.Color.Lime
            .ovlEXIT_DFP_MODE.FalseColor = System.Drawing.Color.White
            .ovlEXIT_DFP_MODE.Register = &H130C
            .ovlEXIT_DFP_MODE.StartingBit = 3
            .ovlEXIT_DFP_MODE.NumOfBits = 1
            .ovlEXIT_DFP_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlEXIT_DFP_MODE.PartFamilyList = "SMB1380"
            .ovlEXIT_DFP_MODE.HiddenInGUI = False
            .ovlEXIT_DFP_MODE.PartModule = "smb2chg_usb"

            .ovlEXIT_UFP_MODE.TrueColor = System.Drawing.Color.Lime
            .ovlEXIT_UFP_MODE.FalseColor = System.Drawing.Color.White
            .ovlEXIT_UFP_MODE.Register = &H130C
            .ovlEXIT_UFP_MODE.StartingBit = 2
            .ovlEXIT_UFP_MODE.NumOfBits = 1
            .ovlEXIT_UFP_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlEXIT_UFP_MODE.PartFamilyList = "SMB1380"
            .ovlEXIT_UFP_MODE.HiddenInGUI = False
            .ovlEXIT_UFP_MODE.PartModule = "smb2chg_usb"

            .ovlTIMER_STAGE.TrueColor = System.Drawing.Color.Lime
            .ovlTIMER_STAGE.FalseColor = System.Drawing.Color.White
            .ovlTIMER_STAGE.Register = &H130C
            .ovlTIMER_STAGE.StartingBit = 1
            .ovlTIMER_STAGE.NumOfBits = 1
            .ovlTIMER_STAGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTIMER_STAGE.PartFamilyList = "SMB1380"
            .ovlTIMER_STAGE.HiddenInGUI = False
            .ovlTIMER_STAGE.PartModule = "smb2chg_usb"

            .ovlDFPRAOpen.TrueColor = System.Drawing.Color.Lime
            .ovlDFPRAOpen.FalseColor = System.Drawing.Color.White
            .ovlDFPRAOpen.Register = &H130C
            .ovlDFPRAOpen.StartingBit = 0
            .ovlDFPRAOpen.NumOfBits = 1
            .ovlDFPRAOpen.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDFPRAOpen.PartFamilyList = "SMB1380"
            .ovlDFPRAOpen.HiddenInGUI = False
            .ovlDFPRAOpen.PartModule = "smb2chg_usb"

            .ovlU_USB_FLOAT2.TrueColor = System.Drawing.Color.Lime
            .ovlU_USB_FLOAT2.FalseColor = System.Drawing.Color.White
            .ovlU_USB_FLOAT2.Register = &H130D
            .ovlU_USB_FLOAT2.StartingBit = 7
            .ovlU_USB_FLOAT2.NumOfBits = 1
            .ovlU_USB_FLOAT2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlU_USB_FLOAT2.PartFamilyList = "SMB1380"
            .ovlU_USB_FLOAT2.HiddenInGUI = False
            .ovlU_USB_FLOAT2.PartModule = "smb2chg_usb"

            .ovlU_USB_FMB2.TrueColor = System.Drawing.Color.Lime
            .ovlU_USB_FMB2.FalseColor = System.Drawing.Color.White
            .ovlU_USB_FMB2.Register = &H130D
            .ovlU_USB_FMB2.StartingBit = 6
            .ovlU_USB_FMB2.NumOfBits = 1
            .ovlU_USB_FMB2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlU_USB_FMB2.PartFamilyList = "SMB1380"
            .ovlU_USB_FMB2.HiddenInGUI = False
            .ovlU_USB_FMB2.PartModule = "smb2chg_usb"

            .ovlU_USB_FLOAT1.TrueColor = System.Drawing.Color.Lime
            .ovlU_USB_FLOAT1.FalseColor = System.Drawing.Color.White
            .ovlU_USB_FLOAT1.Register = &H130D
            .ovlU_USB_FLOAT1.StartingBit = 5
            .ovlU_USB_FLOAT1.NumOfBits = 1
            .ovlU_USB_FLOAT1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlU_USB_FLOAT1.PartFamilyList = "SMB1380"
            .ovlU_USB_FLOAT1.HiddenInGUI = False
            .ovlU_USB_FLOAT1.PartModule = "smb2chg_usb"

            .ovlU_USB_FMB1.TrueColor = System.Drawing.Color.Lime
            .ovlU_USB_FMB1.FalseColor = System.Drawing.Color.White
            .ovlU_USB_FMB1.Register = &H130D
            .ovlU_USB_FMB1.StartingBit = 4
            .ovlU_USB_FMB1.NumOfBits = 1
            .ovlU_USB_FMB1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlU_USB_FMB1.PartFamilyList = "SMB1380"
            .ovlU_USB_FMB1.HiddenInGUI = False
            .ovlU_USB_FMB1.PartModule = "smb2chg_usb"

            .ovlU_USB_GROUND.TrueColor = System.Drawing.Color.Lime
            .ovlU_USB_GROUND.FalseColor = System.Drawing.Color.White
            .ovlU_USB_GROUND.Register = &H130D
            .ovlU_USB_GROUND.StartingBit = 3
            .ovlU_USB_GROUND.NumOfBits = 1
            .ovlU_USB_GROUND.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlU_USB_GROUND.PartFamilyList = "SMB1380"
            .ovlU_USB_GROUND.HiddenInGUI = False
            .ovlU_USB_GROUND.PartModule = "smb2chg_usb"

            .ovlU_USB_FLOAT_NOVBUS.TrueColor = System.Drawing.Color.Lime
            .ovlU_USB_FLOAT_NOVBUS.FalseColor = System.Drawing.Color.White
            .ovlU_USB_FLOAT_NOVBUS.Register = &H130D
            .ovlU_USB_FLOAT_NOVBUS.StartingBit = 2
            .ovlU_USB_FLOAT_NOVBUS.NumOfBits = 1
            .ovlU_USB_FLOAT_NOVBUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlU_USB_FLOAT_NOVBUS.PartFamilyList = "SMB1380"
            .ovlU_USB_FLOAT_NOVBUS.HiddenInGUI = False
            .ovlU_USB_FLOAT_NOVBUS.PartModule = "smb2chg_usb"

            .ovlENABLE_BANDGAP.TrueColor = System.Drawing.Color.Lime
            .ovlENABLE_BANDGAP.FalseColor = System.Drawing.Color.White
            .ovlENABLE_BANDGAP.Register = &H130D
            .ovlENABLE_BANDGAP.StartingBit = 1
            .ovlENABLE_BANDGAP.NumOfBits = 1
            .ovlENABLE_BANDGAP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlENABLE_BANDGAP.PartFamilyList = "SMB1380"
            .ovlENABLE_BANDGAP.HiddenInGUI = False
            .ovlENABLE_BANDGAP.PartModule = "smb2chg_usb"

            .ovlU_USB_GROUND_NOVBUS.TrueColor = System.Drawing.Color.Lime
            .ovlU_USB_GROUND_NOVBUS.FalseColor = System.Drawing.Color.White
            .ovlU_USB_GROUND_NOVBUS.Register = &H130D
            .ovlU_USB_GROUND_NOVBUS.StartingBit = 0
            .ovlU_USB_GROUND_NOVBUS.NumOfBits = 1
            .ovlU_USB_GROUND_NOVBUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlU_USB_GROUND_NOVBUS.PartFamilyList = "SMB1380"
            .ovlU_USB_GROUND_NOVBUS.HiddenInGUI = False
            .ovlU_USB_GROUND_NOVBUS.PartModule = "smb2chg_usb"

            .ovlCCOUT_OUT_HIZ.TrueColor = System.Drawing.Color.Lime
            .ovlCCOUT_OUT_HIZ.FalseColor = System.Drawing.Color.White
            .ovlCCOUT_OUT_HIZ.Register = &H130E
            .ovlCCOUT_OUT_HIZ.StartingBit = 7
            .ovlCCOUT_OUT_HIZ.NumOfBits = 1
            .ovlCCOUT_OUT_HIZ.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCCOUT_OUT_HIZ.PartFamilyList = "SMB1380"
            .ovlCCOUT_OUT_HIZ.HiddenInGUI = False
            .ovlCCOUT_OUT_HIZ.PartModule = "smb2chg_usb"

            .ovlCCOUT_OUT.TrueColor = System.Drawing.Color.Lime
            .ovlCCOUT_OUT.FalseColor = System.Drawing.Color.White
            .ovlCCOUT_OUT.Register = &H130E
            .ovlCCOUT_OUT.StartingBit = 6
            .ovlCCOUT_OUT.NumOfBits = 1
            .ovlCCOUT_OUT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCCOUT_OUT.PartFamilyList = "SMB1380"
            .ovlCCOUT_OUT.HiddenInGUI = False
            .ovlCCOUT_OUT.PartModule = "smb2chg_usb"

            .ovlTYPEC_VCONN_OVERCURR_STATUS.TrueColor = System.Drawing.Color.Red
            .ovlTYPEC_VCONN_OVERCURR_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_VCONN_OVERCURR_STATUS.Register = &H130E
            .ovlTYPEC_VCONN_OVERCURR_STATUS.StartingBit = 5
            .ovlTYPEC_VCONN_OVERCURR_STATUS.NumOfBits = 1
            .ovlTYPEC_VCONN_OVERCURR_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_VCONN_OVERCURR_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_VCONN_OVERCURR_STATUS.HiddenInGUI = False
            .ovlTYPEC_VCONN_OVERCURR_STATUS.PartModule = "smb2chg_usb"

            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.Register = &H130E
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.StartingBit = 4
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.NumOfBits = 1
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.HiddenInGUI = False
            .ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.PartModule = "smb2chg_usb"

            .ovlTYPEC_DEBOUNCE_DONE_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.Register = &H130E
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.StartingBit = 3
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.NumOfBits = 1
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.HiddenInGUI = False
            .ovlTYPEC_DEBOUNCE_DONE_STATUS.PartModule = "smb2chg_usb"

            .ovlTYPEC_VBUS_ERROR_STATUS.TrueColor = System.Drawing.Color.Red
            .ovlTYPEC_VBUS_ERROR_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_VBUS_ERROR_STATUS.Register = &H130E
            .ovlTYPEC_VBUS_ERROR_STATUS.StartingBit = 2
            .ovlTYPEC_VBUS_ERROR_STATUS.NumOfBits = 1
            .ovlTYPEC_VBUS_ERROR_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_VBUS_ERROR_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_VBUS_ERROR_STATUS.HiddenInGUI = False
            .ovlTYPEC_VBUS_ERROR_STATUS.PartModule = "smb2chg_usb"

            .ovlUFP_DFP_MODE.TrueColor = System.Drawing.Color.Lime
            .ovlUFP_DFP_MODE.FalseColor = System.Drawing.Color.White
            .ovlUFP_DFP_MODE.Register = &H130E
            .ovlUFP_DFP_MODE.StartingBit = 1
            .ovlUFP_DFP_MODE.NumOfBits = 1
            .ovlUFP_DFP_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUFP_DFP_MODE.PartFamilyList = "SMB1380"
            .ovlUFP_DFP_MODE.HiddenInGUI = False
            .ovlUFP_DFP_MODE.PartModule = "smb2chg_usb"

            .ovlTYPEC_VBUS_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPEC_VBUS_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_VBUS_STATUS.Register = &H130E
            .ovlTYPEC_VBUS_STATUS.StartingBit = 0
            .ovlTYPEC_VBUS_STATUS.NumOfBits = 1
            .ovlTYPEC_VBUS_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_VBUS_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_VBUS_STATUS.HiddenInGUI = False
            .ovlTYPEC_VBUS_STATUS.PartModule = "smb2chg_usb"

            .ovlTYPEC_TRYSINK_DETECT_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPEC_TRYSINK_DETECT_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_TRYSINK_DETECT_STATUS.Register = &H130F
            .ovlTYPEC_TRYSINK_DETECT_STATUS.StartingBit = 7
            .ovlTYPEC_TRYSINK_DETECT_STATUS.NumOfBits = 1
            .ovlTYPEC_TRYSINK_DETECT_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_TRYSINK_DETECT_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_TRYSINK_DETECT_STATUS.HiddenInGUI = False
            .ovlTYPEC_TRYSINK_DETECT_STATUS.PartModule = "smb2chg_usb"

            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.Register = &H130F
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.StartingBit = 6
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.NumOfBits = 1
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.HiddenInGUI = False
            .ovlTYPEC_TRYSOURCE_DETECT_STATUS.PartModule = "smb2chg_usb"

            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.Register = &H130F
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.StartingBit = 5
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.NumOfBits = 1
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.HiddenInGUI = False
            .ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.PartModule = "smb2chg_usb"

            .ovlTYPEC_LEGACY_CABLE_STATUS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPEC_LEGACY_CABLE_STATUS.FalseColor = System.Drawing.Color.White
            .ovlTYPEC_LEGACY_CABLE_STATUS.Register = &H130F
            .ovlTYPEC_LEGACY_CABLE_STATUS.StartingBit = 4
            .ovlTYPEC_LEGACY_CABLE_STATUS.NumOfBits = 1
            .ovlTYPEC_LEGACY_CABLE_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPEC_LEGACY_CABLE_STATUS.PartFamilyList = "SMB1380"
            .ovlTYPEC_LEGACY_CABLE_STATUS.HiddenInGUI = False
            .ovlTYPEC_LEGACY_CABLE_STATUS.PartModule = "smb2chg_usb"

            .ovlTRY_SINK_FAILED.TrueColor = System.Drawing.Color.Red
            .ovlTRY_SINK_FAILED.FalseColor = System.Drawing.Color.White
            .ovlTRY_SINK_FAILED.Register = &H130F
            .ovlTRY_SINK_FAILED.StartingBit = 3
            .ovlTRY_SINK_FAILED.NumOfBits = 1
            .ovlTRY_SINK_FAILED.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTRY_SINK_FAILED.PartFamilyList = "SMB1380"
            .ovlTRY_SINK_FAILED.HiddenInGUI = False
            .ovlTRY_SINK_FAILED.PartModule = "smb2chg_usb"

            .ovlTRY_SOURCE_FAILED.TrueColor = System.Drawing.Color.Red
            .ovlTRY_SOURCE_FAILED.FalseColor = System.Drawing.Color.White
            .ovlTRY_SOURCE_FAILED.Register = &H130F
            .ovlTRY_SOURCE_FAILED.StartingBit = 2
            .ovlTRY_SOURCE_FAILED.NumOfBits = 1
            .ovlTRY_SOURCE_FAILED.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTRY_SOURCE_FAILED.PartFamilyList = "SMB1380"
            .ovlTRY_SOURCE_FAILED.HiddenInGUI = False
            .ovlTRY_SOURCE_FAILED.PartModule = "smb2chg_usb"

            .ovlTIMER_STAGE_2.TrueColor = System.Drawing.Color.Lime
            .ovlTIMER_STAGE_2.FalseColor = System.Drawing.Color.White
            .ovlTIMER_STAGE_2.Register = &H130F
            .ovlTIMER_STAGE_2.StartingBit = 0
            .ovlTIMER_STAGE_2.NumOfBits = 1
            .ovlTIMER_STAGE_2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTIMER_STAGE_2.PartFamilyList = "SMB1380"
            .ovlTIMER_STAGE_2.HiddenInGUI = False
            .ovlTIMER_STAGE_2.PartModule = "smb2chg_usb"

            .ovlUSBIN_COLLAPSE_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_COLLAPSE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_COLLAPSE_RT_STS.Register = &H1310
            .ovlUSBIN_COLLAPSE_RT_STS.StartingBit = 0
            .ovlUSBIN_COLLAPSE_RT_STS.NumOfBits = 1
            .ovlUSBIN_COLLAPSE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_COLLAPSE_RT_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_COLLAPSE_RT_STS.HiddenInGUI = False
            .ovlUSBIN_COLLAPSE_RT_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_LT_3P6V_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_LT_3P6V_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_LT_3P6V_RT_STS.Register = &H1310
            .ovlUSBIN_LT_3P6V_RT_STS.StartingBit = 1
            .ovlUSBIN_LT_3P6V_RT_STS.NumOfBits = 1
            .ovlUSBIN_LT_3P6V_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_LT_3P6V_RT_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_LT_3P6V_RT_STS.HiddenInGUI = False
            .ovlUSBIN_LT_3P6V_RT_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_UV_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_UV_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_UV_RT_STS.Register = &H1310
            .ovlUSBIN_UV_RT_STS.StartingBit = 2
            .ovlUSBIN_UV_RT_STS.NumOfBits = 1
            .ovlUSBIN_UV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_UV_RT_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_UV_RT_STS.HiddenInGUI = False
            .ovlUSBIN_UV_RT_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_OV_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_OV_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_OV_RT_STS.Register = &H1310
            .ovlUSBIN_OV_RT_STS.StartingBit = 3
            .ovlUSBIN_OV_RT_STS.NumOfBits = 1
            .ovlUSBIN_OV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_OV_RT_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_OV_RT_STS.HiddenInGUI = False
            .ovlUSBIN_OV_RT_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_PLUGIN_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_PLUGIN_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_PLUGIN_RT_STS.Register = &H1310
            .ovlUSBIN_PLUGIN_RT_STS.StartingBit = 4
            .ovlUSBIN_PLUGIN_RT_STS.NumOfBits = 1
            .ovlUSBIN_PLUGIN_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_PLUGIN_RT_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_PLUGIN_RT_STS.HiddenInGUI = False
            .ovlUSBIN_PLUGIN_RT_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_SOURCE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.Register = &H1310
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.StartingBit = 5
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.NumOfBits = 1
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.HiddenInGUI = False
            .ovlUSBIN_SOURCE_CHANGE_RT_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_ICL_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_ICL_CHANGE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_ICL_CHANGE_RT_STS.Register = &H1310
            .ovlUSBIN_ICL_CHANGE_RT_STS.StartingBit = 6
            .ovlUSBIN_ICL_CHANGE_RT_STS.NumOfBits = 1
            .ovlUSBIN_ICL_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_ICL_CHANGE_RT_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_ICL_CHANGE_RT_STS.HiddenInGUI = False
            .ovlUSBIN_ICL_CHANGE_RT_STS.PartModule = "smb2chg_usb"

            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.Register = &H1310
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.StartingBit = 7
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.NumOfBits = 1
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.PartFamilyList = "SMB1380"
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.HiddenInGUI = False
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_COLLAPSE_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_COLLAPSE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_COLLAPSE_LATCHED_STS.Register = &H1318
            .ovlUSBIN_COLLAPSE_LATCHED_STS.StartingBit = 0
            .ovlUSBIN_COLLAPSE_LATCHED_STS.NumOfBits = 1
            .ovlUSBIN_COLLAPSE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_COLLAPSE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_COLLAPSE_LATCHED_STS.HiddenInGUI = False
            .ovlUSBIN_COLLAPSE_LATCHED_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_LT_3P6V_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_LT_3P6V_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_LT_3P6V_LATCHED_STS.Register = &H1318
            .ovlUSBIN_LT_3P6V_LATCHED_STS.StartingBit = 1
            .ovlUSBIN_LT_3P6V_LATCHED_STS.NumOfBits = 1
            .ovlUSBIN_LT_3P6V_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_LT_3P6V_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_LT_3P6V_LATCHED_STS.HiddenInGUI = False
            .ovlUSBIN_LT_3P6V_LATCHED_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_UV_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_UV_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_UV_LATCHED_STS.Register = &H1318
            .ovlUSBIN_UV_LATCHED_STS.StartingBit = 2
            .ovlUSBIN_UV_LATCHED_STS.NumOfBits = 1
            .ovlUSBIN_UV_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_UV_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_UV_LATCHED_STS.HiddenInGUI = False
            .ovlUSBIN_UV_LATCHED_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_OV_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_OV_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_OV_LATCHED_STS.Register = &H1318
            .ovlUSBIN_OV_LATCHED_STS.StartingBit = 3
            .ovlUSBIN_OV_LATCHED_STS.NumOfBits = 1
            .ovlUSBIN_OV_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_OV_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_OV_LATCHED_STS.HiddenInGUI = False
            .ovlUSBIN_OV_LATCHED_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_PLUGIN_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_PLUGIN_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_PLUGIN_LATCHED_STS.Register = &H1318
            .ovlUSBIN_PLUGIN_LATCHED_STS.StartingBit = 4
            .ovlUSBIN_PLUGIN_LATCHED_STS.NumOfBits = 1
            .ovlUSBIN_PLUGIN_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_PLUGIN_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_PLUGIN_LATCHED_STS.HiddenInGUI = False
            .ovlUSBIN_PLUGIN_LATCHED_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.Register = &H1318
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.StartingBit = 5
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.NumOfBits = 1
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.HiddenInGUI = False
            .ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.PartModule = "smb2chg_usb"

            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.Register = &H1318
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.StartingBit = 6
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.NumOfBits = 1
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.HiddenInGUI = False
            .ovlUSBIN_ICL_CHANGE_LATCHED_STS.PartModule = "smb2chg_usb"

            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.Register = &H1318
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.StartingBit = 7
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.NumOfBits = 1
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.HiddenInGUI = False
            .ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.PartModule = "smb2chg_usb"

            .chkCommandUSBINCmdSD.Text = "USBINCmdSD"
            .chkCommandUSBINCmdSD.InversePolarity = False
            .chkCommandUSBINCmdSD.Register = &H1340
            .chkCommandUSBINCmdSD.StartingBit = 0
            .chkCommandUSBINCmdSD.NumOfBits = 1
            .chkCommandUSBINCmdSD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandUSBINCmdSD.PartFamilyList = "SMB1380"
            .chkCommandUSBINCmdSD.HiddenInGUI = False
            .chkCommandUSBINCmdSD.PartModule = "smb2chg_usb"

            .chkCommandTurnOffBattFET.Text = "Turn Off BAtt FET"
            .chkCommandTurnOffBattFET.InversePolarity = False
            .chkCommandTurnOffBattFET.Register = &H1340
            .chkCommandTurnOffBattFET.StartingBit = 1
            .chkCommandTurnOffBattFET.NumOfBits = 1
            .chkCommandTurnOffBattFET.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandTurnOffBattFET.PartFamilyList = "SMB1380"
            .chkCommandTurnOffBattFET.HiddenInGUI = True
            .chkCommandTurnOffBattFET.PartModule = "smb2chg_usb"

            .pnlCommandICL.Tag = "Input Current Mode"
            objSecCtrl.SetCaption(frm.pnlCommandICL)
            .pnlCommandICL.Register = &H1341
            .pnlCommandICL.StartingBit = 0
            .pnlCommandICL.NumOfBits = 1
            .pnlCommandICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .pnlCommandICL.PartFamilyList = "SMB1380"
            .pnlCommandICL.HiddenInGUI = False
            .pnlCommandICL.PartModule = "smb2chg_usb"

            .optCommandUseCommandReg4ICM.SettingIndex = &H1
            .optCommandUseCommandReg4ICM.Register = &H1341
            .optCommandUseCommandReg4ICM.StartingBit = 0
            .optCommandUseCommandReg4ICM.NumOfBits = 1
            .optCommandUseCommandReg4ICM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .optCommandUseCommandReg4ICM.PartFamilyList = "SMB1380"
            .optCommandUseCommandReg4ICM.HiddenInGUI = False
            .optCommandUseCommandReg4ICM.PartModule = "smb2chg_usb"

            .optCommandUseAPSD4ICM.SettingIndex = &H0
            .optCommandUseAPSD4ICM.Register = &H1341
            .optCommandUseAPSD4ICM.StartingBit = 0
            .optCommandUseAPSD4ICM.NumOfBits = 1
            .optCommandUseAPSD4ICM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .optCommandUseAPSD4ICM.PartFamilyList = "SMB1380"
            .optCommandUseAPSD4ICM.HiddenInGUI = False
            .optCommandUseAPSD4ICM.PartModule = "smb2chg_usb"

            .chkCommandAPSDRerun.Text = "Re-run APSD Algorithm"
            .chkCommandAPSDRerun.InversePolarity = False
            .chkCommandAPSDRerun.Register = &H1341
            .chkCommandAPSDRerun.StartingBit = 1
            .chkCommandAPSDRerun.NumOfBits = 1
            .chkCommandAPSDRerun.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandAPSDRerun.PartFamilyList = "SMB1380"
            .chkCommandAPSDRerun.HiddenInGUI = False
            .chkCommandAPSDRerun.PartModule = "smb2chg_usb"

            .chkFORCE_5V_Command.Text = "Force 5V"
            .chkFORCE_5V_Command.InversePolarity = False
            .chkFORCE_5V_Command.Register = &H1343
            .chkFORCE_5V_Command.StartingBit = 0
            .chkFORCE_5V_Command.NumOfBits = 1
            .chkFORCE_5V_Command.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkFORCE_5V_Command.PartFamilyList = "SMB1380"
            .chkFORCE_5V_Command.HiddenInGUI = False
            .chkFORCE_5V_Command.PartModule = "smb2chg_usb"

            .chkFORCE_9V_Command.Text = "Force 9V"
            .chkFORCE_9V_Command.InversePolarity = False
            .chkFORCE_9V_Command.Register = &H1343
            .chkFORCE_9V_Command.StartingBit = 1
            .chkFORCE_9V_Command.NumOfBits = 1
            .chkFORCE_9V_Command.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkFORCE_9V_Command.PartFamilyList = "SMB1380"
            .chkFORCE_9V_Command.HiddenInGUI = False
            .chkFORCE_9V_Command.PartModule = "smb2chg_usb"

            .chkFORCE_12V_Command.Text = "Force 12V"
            .chkFORCE_12V_Command.InversePolarity = False
            .chkFORCE_12V_Command.Register = &H1343
            .chkFORCE_12V_Command.StartingBit = 2
            .chkFORCE_12V_Command.NumOfBits = 1
            .chkFORCE_12V_Command.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkFORCE_12V_Command.PartFamilyList = "SMB1380"
            .chkFORCE_12V_Command.HiddenInGUI = False
            .chkFORCE_12V_Command.PartModule = "smb2chg_usb"

            .chkIDLE_Command.Text = "IDLE"
            .chkIDLE_Command.InversePolarity = False
            .chkIDLE_Command.Register = &H1343
            .chkIDLE_Command.StartingBit = 3
            .chkIDLE_Command.NumOfBits = 1
            .chkIDLE_Command.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkIDLE_Command.PartFamilyList = "SMB1380"
            .chkIDLE_Command.HiddenInGUI = False
            .chkIDLE_Command.PartModule = "smb2chg_usb"

            .chkSINGLE_INCREMENT_Command.Text = "Single Increment"
            .chkSINGLE_INCREMENT_Command.InversePolarity = False
            .chkSINGLE_INCREMENT_Command.Register = &H1343
            .chkSINGLE_INCREMENT_Command.StartingBit = 4
            .chkSINGLE_INCREMENT_Command.NumOfBits = 1
            .chkSINGLE_INCREMENT_Command.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkSINGLE_INCREMENT_Command.PartFamilyList = "SMB1380"
            .chkSINGLE_INCREMENT_Command.HiddenInGUI = False
            .chkSINGLE_INCREMENT_Command.PartModule = "smb2chg_usb"

            .chkSINGLE_DECREMENT_Command.Text = "Single Decrement"
            .chkSINGLE_DECREMENT_Command.InversePolarity = False
            .chkSINGLE_DECREMENT_Command.Register = &H1343
            .chkSINGLE_DECREMENT_Command.StartingBit = 5
            .chkSINGLE_DECREMENT_Command.NumOfBits = 1
            .chkSINGLE_DECREMENT_Command.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkSINGLE_DECREMENT_Command.PartFamilyList = "SMB1380"
            .chkSINGLE_DECREMENT_Command.HiddenInGUI = False
            .chkSINGLE_DECREMENT_Command.PartModule = "smb2chg_usb"

            .chkTRIGGER_AICL_Command.Text = "Trigger AICL"
            .chkTRIGGER_AICL_Command.InversePolarity = False
            .chkTRIGGER_AICL_Command.Register = &H1343
            .chkTRIGGER_AICL_Command.StartingBit = 6
            .chkTRIGGER_AICL_Command.NumOfBits = 1
            .chkTRIGGER_AICL_Command.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkTRIGGER_AICL_Command.PartFamilyList = "SMB1380"
            .chkTRIGGER_AICL_Command.HiddenInGUI = False
            .chkTRIGGER_AICL_Command.PartModule = "smb2chg_usb"

            .pnlAPSDStart.Tag = "APSD Start"
            objSecCtrl.SetCaption(frm.pnlAPSDStart)
            .pnlAPSDStart.Register = &H1358
            .pnlAPSDStart.StartingBit = 0
            .pnlAPSDStart.NumOfBits = 1
            .pnlAPSDStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlAPSDStart.PartFamilyList = "SMB1380"
            .pnlAPSDStart.HiddenInGUI = False
            .pnlAPSDStart.PartModule = "smb2chg_usb"

            .optAPSDStart0.SettingIndex = &H0
            .optAPSDStart0.Register = &H1358
            .optAPSDStart0.StartingBit = 0
            .optAPSDStart0.NumOfBits = 1
            .optAPSDStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAPSDStart0.PartFamilyList = "SMB1380"
            .optAPSDStart0.HiddenInGUI = False
            .optAPSDStart0.PartModule = "smb2chg_usb"

            .optAPSDStart1.SettingIndex = &H1
            .optAPSDStart1.Register = &H1358
            .optAPSDStart1.StartingBit = 0
            .optAPSDStart1.NumOfBits = 1
            .optAPSDStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAPSDStart1.PartFamilyList = "SMB1380"
            .optAPSDStart1.HiddenInGUI = False
            .optAPSDStart1.PartModule = "smb2chg_usb"

            .chkFactoryModeDisablesCharging.Text = "Factory Mode Disables Charging"
            .chkFactoryModeDisablesCharging.InversePolarity = False
            .chkFactoryModeDisablesCharging.Register = &H1358
            .chkFactoryModeDisablesCharging.StartingBit = 1
            .chkFactoryModeDisablesCharging.NumOfBits = 1
            .chkFactoryModeDisablesCharging.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkFactoryModeDisablesCharging.PartFamilyList = "SMB1380"
            .chkFactoryModeDisablesCharging.HiddenInGUI = False
            .chkFactoryModeDisablesCharging.PartModule = "smb2chg_usb"

            .chkFactoryModeDetectable.Text = "Factory Mode Detectable"
            .chkFactoryModeDetectable.InversePolarity = False
            .chkFactoryModeDetectable.Register = &H1358
            .chkFactoryModeDetectable.StartingBit = 2
            .chkFactoryModeDetectable.NumOfBits = 1
            .chkFactoryModeDetectable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkFactoryModeDetectable.PartFamilyList = "SMB1380"
            .chkFactoryModeDetectable.HiddenInGUI = False
            .chkFactoryModeDetectable.PartModule = "smb2chg_usb"

            .chkSuspendNonCompliantChargeEnable.Text = "Suspend Non Compliant Charge Enable"
            .chkSuspendNonCompliantChargeEnable.InversePolarity = False
            .chkSuspendNonCompliantChargeEnable.Register = &H1358
            .chkSuspendNonCompliantChargeEnable.StartingBit = 3
            .chkSuspendNonCompliantChargeEnable.NumOfBits = 1
            .chkSuspendNonCompliantChargeEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkSuspendNonCompliantChargeEnable.PartFamilyList = "SMB1380"
            .chkSuspendNonCompliantChargeEnable.HiddenInGUI = False
            .chkSuspendNonCompliantChargeEnable.PartModule = "smb2chg_usb"

            .pnlTerminateOnOC.Tag = "Terminate On OC"
            objSecCtrl.SetCaption(frm.pnlTerminateOnOC)
            .pnlTerminateOnOC.Register = &H1358
            .pnlTerminateOnOC.StartingBit = 4
            .pnlTerminateOnOC.NumOfBits = 1
            .pnlTerminateOnOC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTerminateOnOC.PartFamilyList = "SMB1380"
            .pnlTerminateOnOC.HiddenInGUI = False
            .pnlTerminateOnOC.PartModule = "smb2chg_usb"

            .optTerminateOnOC0.SettingIndex = &H0
            .optTerminateOnOC0.Register = &H1358
            .optTerminateOnOC0.StartingBit = 4
            .optTerminateOnOC0.NumOfBits = 1
            .optTerminateOnOC0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminateOnOC0.PartFamilyList = "SMB1380"
            .optTerminateOnOC0.HiddenInGUI = False
            .optTerminateOnOC0.PartModule = "smb2chg_usb"

            .optTerminateOnOC1.SettingIndex = &H1
            .optTerminateOnOC1.Register = &H1358
            .optTerminateOnOC1.StartingBit = 4
            .optTerminateOnOC1.NumOfBits = 1
            .optTerminateOnOC1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTerminateOnOC1.PartFamilyList = "SMB1380"
            .optTerminateOnOC1.HiddenInGUI = False
            .optTerminateOnOC1.PartModule = "smb2chg_usb"

            .chkWaitForAPSD.Text = "Wait For APSD"
            .chkWaitForAPSD.InversePolarity = False
            .chkWaitForAPSD.Register = &H1358
            .chkWaitForAPSD.StartingBit = 5
            .chkWaitForAPSD.NumOfBits = 1
            .chkWaitForAPSD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkWaitForAPSD.PartFamilyList = "SMB1380"
            .chkWaitForAPSD.HiddenInGUI = False
            .chkWaitForAPSD.PartModule = "smb2chg_usb"

            .pnlUSBMode.Tag = "USB Mode"
            objSecCtrl.SetCaption(frm.pnlUSBMode)
            .pnlUSBMode.Register = &H1358
            .pnlUSBMode.StartingBit = 6
            .pnlUSBMode.NumOfBits = 1
            .pnlUSBMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBMode.PartFamilyList = "SMB1380"
            .pnlUSBMode.HiddenInGUI = False
            .pnlUSBMode.PartModule = "smb2chg_usb"

            .optUSBMode0.SettingIndex = &H0
            .optUSBMode0.Register = &H1358
            .optUSBMode0.StartingBit = 6
            .optUSBMode0.NumOfBits = 1
            .optUSBMode0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBMode0.PartFamilyList = "SMB1380"
            .optUSBMode0.HiddenInGUI = False
            .optUSBMode0.PartModule = "smb2chg_usb"

            .optUSBMode1.SettingIndex = &H1
            .optUSBMode1.Register = &H1358
            .optUSBMode1.StartingBit = 6
            .optUSBMode1.NumOfBits = 1
            .optUSBMode1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBMode1.PartFamilyList = "SMB1380"
            .optUSBMode1.HiddenInGUI = False
            .optUSBMode1.PartModule = "smb2chg_usb"

            .pnlUFP.Tag = "UFP"
            objSecCtrl.SetCaption(frm.pnlUFP)
            .pnlUFP.Register = &H1358
            .pnlUFP.StartingBit = 7
            .pnlUFP.NumOfBits = 1
            .pnlUFP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUFP.PartFamilyList = "SMB1380"
            .pnlUFP.HiddenInGUI = False
            .pnlUFP.PartModule = "smb2chg_usb"

            .optUFP0.SettingIndex = &H0
            .optUFP0.Register = &H1358
            .optUFP0.StartingBit = 7
            .optUFP0.NumOfBits = 1
            .optUFP0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUFP0.PartFamilyList = "SMB1380"
            .optUFP0.HiddenInGUI = False
            .optUFP0.PartModule = "smb2chg_usb"

            .optUFP1.SettingIndex = &H1
            .optUFP1.Register = &H1358
            .optUFP1.StartingBit = 7
            .optUFP1.NumOfBits = 1
            .optUFP1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUFP1.PartFamilyList = "SMB1380"
            .optUFP1.HiddenInGUI = False
            .optUFP1.PartModule = "smb2chg_usb"

            .pnlCurrentSource.Tag = "Current Source"
            objSecCtrl.SetCaption(frm.pnlCurrentSource)
            .pnlCurrentSource.Register = &H1359
            .pnlCurrentSource.StartingBit = 0
            .pnlCurrentSource.NumOfBits = 1
            .pnlCurrentSource.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlCurrentSource.PartFamilyList = "SMB1380"
            .pnlCurrentSource.HiddenInGUI = False
            .pnlCurrentSource.PartModule = "smb2chg_usb"

            .optCurrentSource0.SettingIndex = &H0
            .optCurrentSource0.Register = &H1359
            .optCurrentSource0.StartingBit = 0
            .optCurrentSource0.NumOfBits = 1
            .optCurrentSource0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurrentSource0.PartFamilyList = "SMB1380"
            .optCurrentSource0.HiddenInGUI = False
            .optCurrentSource0.PartModule = "smb2chg_usb"

            .optCurrentSource1.SettingIndex = &H1
            .optCurrentSource1.Register = &H1359
            .optCurrentSource1.StartingBit = 0
            .optCurrentSource1.NumOfBits = 1
            .optCurrentSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurrentSource1.PartFamilyList = "SMB1380"
            .optCurrentSource1.HiddenInGUI = False
            .optCurrentSource1.PartModule = "smb2chg_usb"

            .chkTrySourceModeEnable.Text = "Try Source Mode Enable"
            .chkTrySourceModeEnable.InversePolarity = False
            .chkTrySourceModeEnable.Register = &H1359
            .chkTrySourceModeEnable.StartingBit = 1
            .chkTrySourceModeEnable.NumOfBits = 1
            .chkTrySourceModeEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTrySourceModeEnable.PartFamilyList = "SMB1380"
            .chkTrySourceModeEnable.HiddenInGUI = False
            .chkTrySourceModeEnable.PartModule = "smb2chg_usb"

            .chkUSBFactoryModeEnable.Text = "USB Factory Mode Enable"
            .chkUSBFactoryModeEnable.InversePolarity = False
            .chkUSBFactoryModeEnable.Register = &H1359
            .chkUSBFactoryModeEnable.StartingBit = 2
            .chkUSBFactoryModeEnable.NumOfBits = 1
            .chkUSBFactoryModeEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUSBFactoryModeEnable.PartFamilyList = "SMB1380"
            .chkUSBFactoryModeEnable.HiddenInGUI = False
            .chkUSBFactoryModeEnable.PartModule = "smb2chg_usb"

            .pnlVCONNEnableBy.Tag = "VCONN Enable By"
            objSecCtrl.SetCaption(frm.pnlVCONNEnableBy)
            .pnlVCONNEnableBy.Register = &H1359
            .pnlVCONNEnableBy.StartingBit = 3
            .pnlVCONNEnableBy.NumOfBits = 1
            .pnlVCONNEnableBy.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlVCONNEnableBy.PartFamilyList = "SMB1380"
            .pnlVCONNEnableBy.HiddenInGUI = False
            .pnlVCONNEnableBy.PartModule = "smb2chg_usb"

            .optVCONNEnableBy0.SettingIndex = &H0
            .optVCONNEnableBy0.Register = &H1359
            .optVCONNEnableBy0.StartingBit = 3
            .optVCONNEnableBy0.NumOfBits = 1
            .optVCONNEnableBy0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVCONNEnableBy0.PartFamilyList = "SMB1380"
            .optVCONNEnableBy0.HiddenInGUI = False
            .optVCONNEnableBy0.PartModule = "smb2chg_usb"

            .optVCONNEnableBy1.SettingIndex = &H1
            .optVCONNEnableBy1.Register = &H1359
            .optVCONNEnableBy1.StartingBit = 3
            .optVCONNEnableBy1.NumOfBits = 1
            .optVCONNEnableBy1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVCONNEnableBy1.PartFamilyList = "SMB1380"
            .optVCONNEnableBy1.HiddenInGUI = False
            .optVCONNEnableBy1.PartModule = "smb2chg_usb"

            .chkVCONNEnableHigh.Text = "VCONN Enable High"
            .chkVCONNEnableHigh.InversePolarity = False
            .chkVCONNEnableHigh.Register = &H1359
            .chkVCONNEnableHigh.StartingBit = 4
            .chkVCONNEnableHigh.NumOfBits = 1
            .chkVCONNEnableHigh.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkVCONNEnableHigh.PartFamilyList = "SMB1380"
            .chkVCONNEnableHigh.HiddenInGUI = False
            .chkVCONNEnableHigh.PartModule = "smb2chg_usb"

            .chkTypeCDisableTrue.Text = "Type C Disable True"
            .chkTypeCDisableTrue.InversePolarity = False
            .chkTypeCDisableTrue.Register = &H1359
            .chkTypeCDisableTrue.StartingBit = 5
            .chkTypeCDisableTrue.NumOfBits = 1
            .chkTypeCDisableTrue.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTypeCDisableTrue.PartFamilyList = "SMB1380"
            .chkTypeCDisableTrue.HiddenInGUI = False
            .chkTypeCDisableTrue.PartModule = "smb2chg_usb"

            .pnlUFPExit.Tag = "UFP Exit"
            objSecCtrl.SetCaption(frm.pnlUFPExit)
            .pnlUFPExit.Register = &H1359
            .pnlUFPExit.StartingBit = 6
            .pnlUFPExit.NumOfBits = 1
            .pnlUFPExit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUFPExit.PartFamilyList = "SMB1380"
            .pnlUFPExit.HiddenInGUI = False
            .pnlUFPExit.PartModule = "smb2chg_usb"

            .optUFPExit0.SettingIndex = &H0
            .optUFPExit0.Register = &H1359
            .optUFPExit0.StartingBit = 6
            .optUFPExit0.NumOfBits = 1
            .optUFPExit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUFPExit0.PartFamilyList = "SMB1380"
            .optUFPExit0.HiddenInGUI = False
            .optUFPExit0.PartModule = "smb2chg_usb"

            .optUFPExit1.SettingIndex = &H1
            .optUFPExit1.Register = &H1359
            .optUFPExit1.StartingBit = 6
            .optUFPExit1.NumOfBits = 1
            .optUFPExit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUFPExit1.PartFamilyList = "SMB1380"
            .optUFPExit1.HiddenInGUI = False
            .optUFPExit1.PartModule = "smb2chg_usb"

            .pnlEnableVCONN.Tag = "Enable VCONN"
            objSecCtrl.SetCaption(frm.pnlEnableVCONN)
            .pnlEnableVCONN.Register = &H1359
            .pnlEnableVCONN.StartingBit = 7
            .pnlEnableVCONN.NumOfBits = 1
            .pnlEnableVCONN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlEnableVCONN.PartFamilyList = "SMB1380"
            .pnlEnableVCONN.HiddenInGUI = False
            .pnlEnableVCONN.PartModule = "smb2chg_usb"

            .optEnableVCONN0.SettingIndex = &H0
            .optEnableVCONN0.Register = &H1359
            .optEnableVCONN0.StartingBit = 7
            .optEnableVCONN0.NumOfBits = 1
            .optEnableVCONN0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optEnableVCONN0.PartFamilyList = "SMB1380"
            .optEnableVCONN0.HiddenInGUI = False
            .optEnableVCONN0.PartModule = "smb2chg_usb"

            .optEnableVCONN1.SettingIndex = &H1
            .optEnableVCONN1.Register = &H1359
            .optEnableVCONN1.StartingBit = 7
            .optEnableVCONN1.NumOfBits = 1
            .optEnableVCONN1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optEnableVCONN1.PartFamilyList = "SMB1380"
            .optEnableVCONN1.HiddenInGUI = False
            .optEnableVCONN1.PartModule = "smb2chg_usb"

            .pnlTypeCDebTimeout.Tag = "Type C Deb Timeout"
            objSecCtrl.SetCaption(frm.pnlTypeCDebTimeout)
            .pnlTypeCDebTimeout.Register = &H135A
            .pnlTypeCDebTimeout.StartingBit = 1
            .pnlTypeCDebTimeout.NumOfBits = 2
            .pnlTypeCDebTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTypeCDebTimeout.PartFamilyList = "SMB1380"
            .pnlTypeCDebTimeout.HiddenInGUI = False
            .pnlTypeCDebTimeout.PartModule = "smb2chg_usb"

            .optTypeCDebTimeout2.SettingIndex = &H2
            .optTypeCDebTimeout2.Register = &H135A
            .optTypeCDebTimeout2.StartingBit = 1
            .optTypeCDebTimeout2.NumOfBits = 2
            .optTypeCDebTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTypeCDebTimeout2.PartFamilyList = "SMB1380"
            .optTypeCDebTimeout2.HiddenInGUI = False
            .optTypeCDebTimeout2.PartModule = "smb2chg_usb"

            .optTypeCDebTimeout3.SettingIndex = &H3
            .optTypeCDebTimeout3.Register = &H135A
            .optTypeCDebTimeout3.StartingBit = 1
            .optTypeCDebTimeout3.NumOfBits = 2
            .optTypeCDebTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTypeCDebTimeout3.PartFamilyList = "SMB1380"
            .optTypeCDebTimeout3.HiddenInGUI = False
            .optTypeCDebTimeout3.PartModule = "smb2chg_usb"

            .optTypeCDebTimeout0.SettingIndex = &H0
            .optTypeCDebTimeout0.Register = &H135A
            .optTypeCDebTimeout0.StartingBit = 1
            .optTypeCDebTimeout0.NumOfBits = 2
            .optTypeCDebTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTypeCDebTimeout0.PartFamilyList = "SMB1380"
            .optTypeCDebTimeout0.HiddenInGUI = False
            .optTypeCDebTimeout0.PartModule = "smb2chg_usb"

            .optTypeCDebTimeout1.SettingIndex = &H1
            .optTypeCDebTimeout1.Register = &H135A
            .optTypeCDebTimeout1.StartingBit = 1
            .optTypeCDebTimeout1.NumOfBits = 2
            .optTypeCDebTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTypeCDebTimeout1.PartFamilyList = "SMB1380"
            .optTypeCDebTimeout1.HiddenInGUI = False
            .optTypeCDebTimeout1.PartModule = "smb2chg_usb"

            .pnlAllowPDTCCDB.Tag = "Allow PDTCCDB"
            objSecCtrl.SetCaption(frm.pnlAllowPDTCCDB)
            .pnlAllowPDTCCDB.Register = &H135A
            .pnlAllowPDTCCDB.StartingBit = 2
            .pnlAllowPDTCCDB.NumOfBits = 1
            .pnlAllowPDTCCDB.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlAllowPDTCCDB.PartFamilyList = "SMB1380"
            .pnlAllowPDTCCDB.HiddenInGUI = False
            .pnlAllowPDTCCDB.PartModule = "smb2chg_usb"

            .optAllowPDTCCDB0.SettingIndex = &H0
            .optAllowPDTCCDB0.Register = &H135A
            .optAllowPDTCCDB0.StartingBit = 2
            .optAllowPDTCCDB0.NumOfBits = 1
            .optAllowPDTCCDB0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAllowPDTCCDB0.PartFamilyList = "SMB1380"
            .optAllowPDTCCDB0.HiddenInGUI = False
            .optAllowPDTCCDB0.PartModule = "smb2chg_usb"

            .optAllowPDTCCDB1.SettingIndex = &H1
            .optAllowPDTCCDB1.Register = &H135A
            .optAllowPDTCCDB1.StartingBit = 2
            .optAllowPDTCCDB1.NumOfBits = 1
            .optAllowPDTCCDB1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAllowPDTCCDB1.PartFamilyList = "SMB1380"
            .optAllowPDTCCDB1.HiddenInGUI = False
            .optAllowPDTCCDB1.PartModule = "smb2chg_usb"

            .pnlTVBusDeb.Tag = "TV Bus Deb"
            objSecCtrl.SetCaption(frm.pnlTVBusDeb)
            .pnlTVBusDeb.Register = &H135A
            .pnlTVBusDeb.StartingBit = 3
            .pnlTVBusDeb.NumOfBits = 1
            .pnlTVBusDeb.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTVBusDeb.PartFamilyList = "SMB1380"
            .pnlTVBusDeb.HiddenInGUI = False
            .pnlTVBusDeb.PartModule = "smb2chg_usb"

            .optTVBusDeb0.SettingIndex = &H0
            .optTVBusDeb0.Register = &H135A
            .optTVBusDeb0.StartingBit = 3
            .optTVBusDeb0.NumOfBits = 1
            .optTVBusDeb0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTVBusDeb0.PartFamilyList = "SMB1380"
            .optTVBusDeb0.HiddenInGUI = False
            .optTVBusDeb0.PartModule = "smb2chg_usb"

            .optTVBusDeb1.SettingIndex = &H1
            .optTVBusDeb1.Register = &H135A
            .optTVBusDeb1.StartingBit = 3
            .optTVBusDeb1.NumOfBits = 1
            .optTVBusDeb1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTVBusDeb1.PartFamilyList = "SMB1380"
            .optTVBusDeb1.HiddenInGUI = False
            .optTVBusDeb1.PartModule = "smb2chg_usb"

            .pnlDFPChicken.Tag = "DFP Chicken"
            objSecCtrl.SetCaption(frm.pnlDFPChicken)
            .pnlDFPChicken.Register = &H135A
            .pnlDFPChicken.StartingBit = 4
            .pnlDFPChicken.NumOfBits = 1
            .pnlDFPChicken.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDFPChicken.PartFamilyList = "SMB1380"
            .pnlDFPChicken.HiddenInGUI = False
            .pnlDFPChicken.PartModule = "smb2chg_usb"

            .optDFPChicken0.SettingIndex = &H0
            .optDFPChicken0.Register = &H135A
            .optDFPChicken0.StartingBit = 4
            .optDFPChicken0.NumOfBits = 1
            .optDFPChicken0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDFPChicken0.PartFamilyList = "SMB1380"
            .optDFPChicken0.HiddenInGUI = False
            .optDFPChicken0.PartModule = "smb2chg_usb"

            .optDFPChicken1.SettingIndex = &H1
            .optDFPChicken1.Register = &H135A
            .optDFPChicken1.StartingBit = 4
            .optDFPChicken1.NumOfBits = 1
            .optDFPChicken1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDFPChicken1.PartFamilyList = "SMB1380"
            .optDFPChicken1.HiddenInGUI = False
            .optDFPChicken1.PartModule = "smb2chg_usb"

            .pnlTypeCDFP.Tag = "Type CDFP"
            objSecCtrl.SetCaption(frm.pnlTypeCDFP)
            .pnlTypeCDFP.Register = &H135A
            .pnlTypeCDFP.StartingBit = 5
            .pnlTypeCDFP.NumOfBits = 1
            .pnlTypeCDFP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTypeCDFP.PartFamilyList = "SMB1380"
            .pnlTypeCDFP.HiddenInGUI = False
            .pnlTypeCDFP.PartModule = "smb2chg_usb"

            .optTypeCDFP0.SettingIndex = &H0
            .optTypeCDFP0.Register = &H135A
            .optTypeCDFP0.StartingBit = 5
            .optTypeCDFP0.NumOfBits = 1
            .optTypeCDFP0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTypeCDFP0.PartFamilyList = "SMB1380"
            .optTypeCDFP0.HiddenInGUI = False
            .optTypeCDFP0.PartModule = "smb2chg_usb"

            .optTypeCDFP1.SettingIndex = &H1
            .optTypeCDFP1.Register = &H135A
            .optTypeCDFP1.StartingBit = 5
            .optTypeCDFP1.NumOfBits = 1
            .optTypeCDFP1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTypeCDFP1.PartFamilyList = "SMB1380"
            .optTypeCDFP1.HiddenInGUI = False
            .optTypeCDFP1.PartModule = "smb2chg_usb"

            .chkEN_TRY_SINK_MODE.Text = "EN TRY SINK MODE"
            .chkEN_TRY_SINK_MODE.InversePolarity = False
            .chkEN_TRY_SINK_MODE.Register = &H135A
            .chkEN_TRY_SINK_MODE.StartingBit = 6
            .chkEN_TRY_SINK_MODE.NumOfBits = 1
            .chkEN_TRY_SINK_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEN_TRY_SINK_MODE.PartFamilyList = "SMB1380"
            .chkEN_TRY_SINK_MODE.HiddenInGUI = False
            .chkEN_TRY_SINK_MODE.PartModule = "smb2chg_usb"

            .chkEN_LEGACY_CABLE_DETECTION.Text = "EN LEGACY CABLE DETECTION"
            .chkEN_LEGACY_CABLE_DETECTION.InversePolarity = False
            .chkEN_LEGACY_CABLE_DETECTION.Register = &H135A
            .chkEN_LEGACY_CABLE_DETECTION.StartingBit = 7
            .chkEN_LEGACY_CABLE_DETECTION.NumOfBits = 1
            .chkEN_LEGACY_CABLE_DETECTION.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEN_LEGACY_CABLE_DETECTION.PartFamilyList = "SMB1380"
            .chkEN_LEGACY_CABLE_DETECTION.HiddenInGUI = False
            .chkEN_LEGACY_CABLE_DETECTION.PartModule = "smb2chg_usb"

            .pnlHVDCPMaxPulseCountQC2P0.Tag = "HVDCP Max Pulse Count QC2P0"
            objSecCtrl.SetCaption(frm.pnlHVDCPMaxPulseCountQC2P0)
            .pnlHVDCPMaxPulseCountQC2P0.Register = &H135B
            .pnlHVDCPMaxPulseCountQC2P0.StartingBit = 7
            .pnlHVDCPMaxPulseCountQC2P0.NumOfBits = 2
            .pnlHVDCPMaxPulseCountQC2P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlHVDCPMaxPulseCountQC2P0.PartFamilyList = "SMB1380"
            .pnlHVDCPMaxPulseCountQC2P0.HiddenInGUI = False
            .pnlHVDCPMaxPulseCountQC2P0.PartModule = "smb2chg_usb"

            .optHVDCPMaxPulseCountQC2P02.SettingIndex = &H2
            .optHVDCPMaxPulseCountQC2P02.Register = &H135B
            .optHVDCPMaxPulseCountQC2P02.StartingBit = 7
            .optHVDCPMaxPulseCountQC2P02.NumOfBits = 2
            .optHVDCPMaxPulseCountQC2P02.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHVDCPMaxPulseCountQC2P02.PartFamilyList = "SMB1380"
            .optHVDCPMaxPulseCountQC2P02.HiddenInGUI = False
            .optHVDCPMaxPulseCountQC2P02.PartModule = "smb2chg_usb"

            .optHVDCPMaxPulseCountQC2P03.SettingIndex = &H3
            .optHVDCPMaxPulseCountQC2P03.Register = &H135B
            .optHVDCPMaxPulseCountQC2P03.StartingBit = 7
            .optHVDCPMaxPulseCountQC2P03.NumOfBits = 2
            .optHVDCPMaxPulseCountQC2P03.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHVDCPMaxPulseCountQC2P03.PartFamilyList = "SMB1380"
            .optHVDCPMaxPulseCountQC2P03.HiddenInGUI = False
            .optHVDCPMaxPulseCountQC2P03.PartModule = "smb2chg_usb"

            .optHVDCPMaxPulseCountQC2P00.SettingIndex = &H0
            .optHVDCPMaxPulseCountQC2P00.Register = &H135B
            .optHVDCPMaxPulseCountQC2P00.StartingBit = 7
            .optHVDCPMaxPulseCountQC2P00.NumOfBits = 2
            .optHVDCPMaxPulseCountQC2P00.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHVDCPMaxPulseCountQC2P00.PartFamilyList = "SMB1380"
            .optHVDCPMaxPulseCountQC2P00.HiddenInGUI = False
            .optHVDCPMaxPulseCountQC2P00.PartModule = "smb2chg_usb"

            .optHVDCPMaxPulseCountQC2P01.SettingIndex = &H1
            .optHVDCPMaxPulseCountQC2P01.Register = &H135B
            .optHVDCPMaxPulseCountQC2P01.StartingBit = 7
            .optHVDCPMaxPulseCountQC2P01.NumOfBits = 2
            .optHVDCPMaxPulseCountQC2P01.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHVDCPMaxPulseCountQC2P01.PartFamilyList = "SMB1380"
            .optHVDCPMaxPulseCountQC2P01.HiddenInGUI = False
            .optHVDCPMaxPulseCountQC2P01.PartModule = "smb2chg_usb"

            frm.lblHVDCPMaxPulseCountQC3P0.Text = "HVDCP Max Pulse Count QC3P0"
            .cboHVDCPMaxPulseCountQC3P0.Tag = "HVDCP Max Pulse Count QC3P0"
            .cboHVDCPMaxPulseCountQC3P0.Register = &H135B
            .cboHVDCPMaxPulseCountQC3P0.StartingBit = 5
            .cboHVDCPMaxPulseCountQC3P0.NumOfBits = 6
            .cboHVDCPMaxPulseCountQC3P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboHVDCPMaxPulseCountQC3P0.PartFamilyList = "SMB1380"
            .cboHVDCPMaxPulseCountQC3P0.HiddenInGUI = False
            .cboHVDCPMaxPulseCountQC3P0.PartModule = "smb2chg_usb"
            For x As Integer = 0 To 63
                .cboHVDCPMaxPulseCountQC3P0.Items.Add(New BadgerList(CStr(x), x, ""))
            Next

            .pnlUSBINAdapterAllowance.Tag = "Allowed Adapters"
            objSecCtrl.SetCaption(frm.pnlUSBINAdapterAllowance)
            .pnlUSBINAdapterAllowance.Register = &H1360
            .pnlUSBINAdapterAllowance.StartingBit = 3
            .pnlUSBINAdapterAllowance.NumOfBits = 4
            .pnlUSBINAdapterAllowance.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBINAdapterAllowance.PartFamilyList = "SMB1380"
            .pnlUSBINAdapterAllowance.HiddenInGUI = False
            .pnlUSBINAdapterAllowance.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance8.SettingIndex = &H8
            .optUSBINAdapterAllowance8.Register = &H1360
            .optUSBINAdapterAllowance8.StartingBit = 3
            .optUSBINAdapterAllowance8.NumOfBits = 4
            .optUSBINAdapterAllowance8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance8.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance8.HiddenInGUI = False
            .optUSBINAdapterAllowance8.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance6.SettingIndex = &H6
            .optUSBINAdapterAllowance6.Register = &H1360
            .optUSBINAdapterAllowance6.StartingBit = 3
            .optUSBINAdapterAllowance6.NumOfBits = 4
            .optUSBINAdapterAllowance6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance6.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance6.HiddenInGUI = False
            .optUSBINAdapterAllowance6.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance7.SettingIndex = &H7
            .optUSBINAdapterAllowance7.Register = &H1360
            .optUSBINAdapterAllowance7.StartingBit = 3
            .optUSBINAdapterAllowance7.NumOfBits = 4
            .optUSBINAdapterAllowance7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance7.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance7.HiddenInGUI = False
            .optUSBINAdapterAllowance7.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance4.SettingIndex = &H4
            .optUSBINAdapterAllowance4.Register = &H1360
            .optUSBINAdapterAllowance4.StartingBit = 3
            .optUSBINAdapterAllowance4.NumOfBits = 4
            .optUSBINAdapterAllowance4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance4.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance4.HiddenInGUI = False
            .optUSBINAdapterAllowance4.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance5.SettingIndex = &H5
            .optUSBINAdapterAllowance5.Register = &H1360
            .optUSBINAdapterAllowance5.StartingBit = 3
            .optUSBINAdapterAllowance5.NumOfBits = 4
            .optUSBINAdapterAllowance5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance5.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance5.HiddenInGUI = False
            .optUSBINAdapterAllowance5.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance2.SettingIndex = &H2
            .optUSBINAdapterAllowance2.Register = &H1360
            .optUSBINAdapterAllowance2.StartingBit = 3
            .optUSBINAdapterAllowance2.NumOfBits = 4
            .optUSBINAdapterAllowance2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance2.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance2.HiddenInGUI = False
            .optUSBINAdapterAllowance2.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance3.SettingIndex = &H3
            .optUSBINAdapterAllowance3.Register = &H1360
            .optUSBINAdapterAllowance3.StartingBit = 3
            .optUSBINAdapterAllowance3.NumOfBits = 4
            .optUSBINAdapterAllowance3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance3.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance3.HiddenInGUI = False
            .optUSBINAdapterAllowance3.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance0.SettingIndex = &H0
            .optUSBINAdapterAllowance0.Register = &H1360
            .optUSBINAdapterAllowance0.StartingBit = 3
            .optUSBINAdapterAllowance0.NumOfBits = 4
            .optUSBINAdapterAllowance0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance0.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance0.HiddenInGUI = False
            .optUSBINAdapterAllowance0.PartModule = "smb2chg_usb"

            .optUSBINAdapterAllowance1.SettingIndex = &H1
            .optUSBINAdapterAllowance1.Register = &H1360
            .optUSBINAdapterAllowance1.StartingBit = 3
            .optUSBINAdapterAllowance1.NumOfBits = 4
            .optUSBINAdapterAllowance1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINAdapterAllowance1.PartFamilyList = "SMB1380"
            .optUSBINAdapterAllowance1.HiddenInGUI = False
            .optUSBINAdapterAllowance1.PartModule = "smb2chg_usb"

            .pnlFloatingChargerICL.Tag = "Floating Charger ICL"
            objSecCtrl.SetCaption(frm.pnlFloatingChargerICL)
            .pnlFloatingChargerICL.Register = &H1362
            .pnlFloatingChargerICL.StartingBit = 7
            .pnlFloatingChargerICL.NumOfBits = 1
            .pnlFloatingChargerICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFloatingChargerICL.PartFamilyList = "SMB1380"
            .pnlFloatingChargerICL.HiddenInGUI = False
            .pnlFloatingChargerICL.PartModule = "smb2chg_usb"

            .optFloatingChargerICL0.SettingIndex = &H0
            .optFloatingChargerICL0.Register = &H1362
            .optFloatingChargerICL0.StartingBit = 7
            .optFloatingChargerICL0.NumOfBits = 1
            .optFloatingChargerICL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFloatingChargerICL0.PartFamilyList = "SMB1380"
            .optFloatingChargerICL0.HiddenInGUI = False
            .optFloatingChargerICL0.PartModule = "smb2chg_usb"

            .optFloatingChargerICL1.SettingIndex = &H1
            .optFloatingChargerICL1.Register = &H1362
            .optFloatingChargerICL1.StartingBit = 7
            .optFloatingChargerICL1.NumOfBits = 1
            .optFloatingChargerICL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFloatingChargerICL1.PartFamilyList = "SMB1380"
            .optFloatingChargerICL1.HiddenInGUI = False
            .optFloatingChargerICL1.PartModule = "smb2chg_usb"

            .chkAutoSourceDetectEnabled.Text = "Auto Power Source Detect Enable (APSD)"
            .chkAutoSourceDetectEnabled.InversePolarity = False
            .chkAutoSourceDetectEnabled.Register = &H1362
            .chkAutoSourceDetectEnabled.StartingBit = 6
            .chkAutoSourceDetectEnabled.NumOfBits = 1
            .chkAutoSourceDetectEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAutoSourceDetectEnabled.PartFamilyList = "SMB1380"
            .chkAutoSourceDetectEnabled.HiddenInGUI = False
            .chkAutoSourceDetectEnabled.PartModule = "smb2chg_usb"

            .chkEnableHVDCPAuthAlgo.Text = "Enable HVDCP Auth Algo"
            .chkEnableHVDCPAuthAlgo.InversePolarity = False
            .chkEnableHVDCPAuthAlgo.Register = &H1362
            .chkEnableHVDCPAuthAlgo.StartingBit = 5
            .chkEnableHVDCPAuthAlgo.NumOfBits = 1
            .chkEnableHVDCPAuthAlgo.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableHVDCPAuthAlgo.PartFamilyList = "SMB1380"
            .chkEnableHVDCPAuthAlgo.HiddenInGUI = False
            .chkEnableHVDCPAuthAlgo.PartModule = "smb2chg_usb"

            .pnlDCDTimeoutDelay.Tag = "DCD Timeout Delay"
            objSecCtrl.SetCaption(frm.pnlDCDTimeoutDelay)
            .pnlDCDTimeoutDelay.Register = &H1362
            .pnlDCDTimeoutDelay.StartingBit = 4
            .pnlDCDTimeoutDelay.NumOfBits = 1
            .pnlDCDTimeoutDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCDTimeoutDelay.PartFamilyList = "SMB1380"
            .pnlDCDTimeoutDelay.HiddenInGUI = False
            .pnlDCDTimeoutDelay.PartModule = "smb2chg_usb"

            .optDCDTimeoutDelay0.SettingIndex = &H0
            .optDCDTimeoutDelay0.Register = &H1362
            .optDCDTimeoutDelay0.StartingBit = 4
            .optDCDTimeoutDelay0.NumOfBits = 1
            .optDCDTimeoutDelay0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCDTimeoutDelay0.PartFamilyList = "SMB1380"
            .optDCDTimeoutDelay0.HiddenInGUI = False
            .optDCDTimeoutDelay0.PartModule = "smb2chg_usb"

            .optDCDTimeoutDelay1.SettingIndex = &H1
            .optDCDTimeoutDelay1.Register = &H1362
            .optDCDTimeoutDelay1.StartingBit = 4
            .optDCDTimeoutDelay1.NumOfBits = 1
            .optDCDTimeoutDelay1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCDTimeoutDelay1.PartFamilyList = "SMB1380"
            .optDCDTimeoutDelay1.HiddenInGUI = False
            .optDCDTimeoutDelay1.PartModule = "smb2chg_usb"

            .chkHVDCPEnabled.Text = "HVDCP Enabled"
            .chkHVDCPEnabled.InversePolarity = False
            .chkHVDCPEnabled.Register = &H1362
            .chkHVDCPEnabled.StartingBit = 3
            .chkHVDCPEnabled.NumOfBits = 1
            .chkHVDCPEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHVDCPEnabled.PartFamilyList = "SMB1380"
            .chkHVDCPEnabled.HiddenInGUI = False
            .chkHVDCPEnabled.PartModule = "smb2chg_usb"

            .chkEnableHVDCPAutoIncMode.Text = "Enable HVDCP Auto Inc Mode"
            .chkEnableHVDCPAutoIncMode.InversePolarity = False
            .chkEnableHVDCPAutoIncMode.Register = &H1362
            .chkEnableHVDCPAutoIncMode.StartingBit = 2
            .chkEnableHVDCPAutoIncMode.NumOfBits = 1
            .chkEnableHVDCPAutoIncMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableHVDCPAutoIncMode.PartFamilyList = "SMB1380"
            .chkEnableHVDCPAutoIncMode.HiddenInGUI = False
            .chkEnableHVDCPAutoIncMode.PartModule = "smb2chg_usb"

            .pnlSDPSuspend.Tag = "SDP Detection Operation"
            objSecCtrl.SetCaption(frm.pnlSDPSuspend)
            .pnlSDPSuspend.Register = &H1362
            .pnlSDPSuspend.StartingBit = 1
            .pnlSDPSuspend.NumOfBits = 1
            .pnlSDPSuspend.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSDPSuspend.PartFamilyList = "SMB1380"
            .pnlSDPSuspend.HiddenInGUI = False
            .pnlSDPSuspend.PartModule = "smb2chg_usb"

            .optSDPSuspend0.SettingIndex = &H0
            .optSDPSuspend0.Register = &H1362
            .optSDPSuspend0.StartingBit = 1
            .optSDPSuspend0.NumOfBits = 1
            .optSDPSuspend0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSDPSuspend0.PartFamilyList = "SMB1380"
            .optSDPSuspend0.HiddenInGUI = False
            .optSDPSuspend0.PartModule = "smb2chg_usb"

            .optSDPSuspend1.SettingIndex = &H1
            .optSDPSuspend1.Register = &H1362
            .optSDPSuspend1.StartingBit = 1
            .optSDPSuspend1.NumOfBits = 1
            .optSDPSuspend1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSDPSuspend1.PartFamilyList = "SMB1380"
            .optSDPSuspend1.HiddenInGUI = False
            .optSDPSuspend1.PartModule = "smb2chg_usb"

            .pnlOCDISEL.Tag = "Other Charger ICL"
            objSecCtrl.SetCaption(frm.pnlOCDISEL)
            .pnlOCDISEL.Register = &H1362
            .pnlOCDISEL.StartingBit = 0
            .pnlOCDISEL.NumOfBits = 1
            .pnlOCDISEL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlOCDISEL.PartFamilyList = "SMB1380"
            .pnlOCDISEL.HiddenInGUI = False
            .pnlOCDISEL.PartModule = "smb2chg_usb"

            .optOCDISEL0.SettingIndex = &H0
            .optOCDISEL0.Register = &H1362
            .optOCDISEL0.StartingBit = 0
            .optOCDISEL0.NumOfBits = 1
            .optOCDISEL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOCDISEL0.PartFamilyList = "SMB1380"
            .optOCDISEL0.HiddenInGUI = False
            .optOCDISEL0.PartModule = "smb2chg_usb"

            .optOCDISEL1.SettingIndex = &H1
            .optOCDISEL1.Register = &H1362
            .optOCDISEL1.StartingBit = 0
            .optOCDISEL1.NumOfBits = 1
            .optOCDISEL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOCDISEL1.PartFamilyList = "SMB1380"
            .optOCDISEL1.HiddenInGUI = False
            .optOCDISEL1.PartModule = "smb2chg_usb"

            .pnlUSB51Mode.Tag = "USB51Mode"
            objSecCtrl.SetCaption(frm.pnlUSB51Mode)
            .pnlUSB51Mode.Register = &H1363
            .pnlUSB51Mode.StartingBit = 0
            .pnlUSB51Mode.NumOfBits = 1
            .pnlUSB51Mode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSB51Mode.PartFamilyList = "SMB1380"
            .pnlUSB51Mode.HiddenInGUI = False
            .pnlUSB51Mode.PartModule = "smb2chg_usb"

            .optUSB51Mode0.SettingIndex = &H0
            .optUSB51Mode0.Register = &H1363
            .optUSB51Mode0.StartingBit = 0
            .optUSB51Mode0.NumOfBits = 1
            .optUSB51Mode0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSB51Mode0.PartFamilyList = "SMB1380"
            .optUSB51Mode0.HiddenInGUI = False
            .optUSB51Mode0.PartModule = "smb2chg_usb"

            .optUSB51Mode1.SettingIndex = &H1
            .optUSB51Mode1.Register = &H1363
            .optUSB51Mode1.StartingBit = 0
            .optUSB51Mode1.NumOfBits = 1
            .optUSB51Mode1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSB51Mode1.PartFamilyList = "SMB1380"
            .optUSB51Mode1.HiddenInGUI = False
            .optUSB51Mode1.PartModule = "smb2chg_usb"

            .pnlUSBSelect.Tag = "USB ICL Select"
            objSecCtrl.SetCaption(frm.pnlUSBSelect)
            .pnlUSBSelect.Register = &H1363
            .pnlUSBSelect.StartingBit = 1
            .pnlUSBSelect.NumOfBits = 1
            .pnlUSBSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBSelect.PartFamilyList = "SMB1380"
            .pnlUSBSelect.HiddenInGUI = False
            .pnlUSBSelect.PartModule = "smb2chg_usb"

            .optUSBSelect0.SettingIndex = &H0
            .optUSBSelect0.Register = &H1363
            .optUSBSelect0.StartingBit = 1
            .optUSBSelect0.NumOfBits = 1
            .optUSBSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBSelect0.PartFamilyList = "SMB1380"
            .optUSBSelect0.HiddenInGUI = False
            .optUSBSelect0.PartModule = "smb2chg_usb"

            .optUSBSelect1.SettingIndex = &H1
            .optUSBSelect1.Register = &H1363
            .optUSBSelect1.StartingBit = 1
            .optUSBSelect1.NumOfBits = 1
            .optUSBSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBSelect1.PartFamilyList = "SMB1380"
            .optUSBSelect1.HiddenInGUI = False
            .optUSBSelect1.PartModule = "smb2chg_usb"

            .pnlUSBINModeCharge.Tag = "USBIN Mode Charge"
            objSecCtrl.SetCaption(frm.pnlUSBINModeCharge)
            .pnlUSBINModeCharge.Register = &H1363
            .pnlUSBINModeCharge.StartingBit = 2
            .pnlUSBINModeCharge.NumOfBits = 1
            .pnlUSBINModeCharge.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBINModeCharge.PartFamilyList = "SMB1380"
            .pnlUSBINModeCharge.HiddenInGUI = False
            .pnlUSBINModeCharge.PartModule = "smb2chg_usb"

            .optUSBINModeCharge0.SettingIndex = &H0
            .optUSBINModeCharge0.Register = &H1363
            .optUSBINModeCharge0.StartingBit = 2
            .optUSBINModeCharge0.NumOfBits = 1
            .optUSBINModeCharge0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINModeCharge0.PartFamilyList = "SMB1380"
            .optUSBINModeCharge0.HiddenInGUI = False
            .optUSBINModeCharge0.PartModule = "smb2chg_usb"

            .optUSBINModeCharge1.SettingIndex = &H1
            .optUSBINModeCharge1.Register = &H1363
            .optUSBINModeCharge1.StartingBit = 2
            .optUSBINModeCharge1.NumOfBits = 1
            .optUSBINModeCharge1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINModeCharge1.PartFamilyList = "SMB1380"
            .optUSBINModeCharge1.HiddenInGUI = False
            .optUSBINModeCharge1.PartModule = "smb2chg_usb"

            .pnlSwitcherStart.Tag = "Switcher Start"
            objSecCtrl.SetCaption(frm.pnlSwitcherStart)
            .pnlSwitcherStart.Register = &H1363
            .pnlSwitcherStart.StartingBit = 3
            .pnlSwitcherStart.NumOfBits = 1
            .pnlSwitcherStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSwitcherStart.PartFamilyList = "SMB1380"
            .pnlSwitcherStart.HiddenInGUI = False
            .pnlSwitcherStart.PartModule = "smb2chg_usb"

            .optSwitcherStart0.SettingIndex = &H0
            .optSwitcherStart0.Register = &H1363
            .optSwitcherStart0.StartingBit = 3
            .optSwitcherStart0.NumOfBits = 1
            .optSwitcherStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitcherStart0.PartFamilyList = "SMB1380"
            .optSwitcherStart0.HiddenInGUI = False
            .optSwitcherStart0.PartModule = "smb2chg_usb"

            .optSwitcherStart1.SettingIndex = &H1
            .optSwitcherStart1.Register = &H1363
            .optSwitcherStart1.StartingBit = 3
            .optSwitcherStart1.NumOfBits = 1
            .optSwitcherStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitcherStart1.PartFamilyList = "SMB1380"
            .optSwitcherStart1.HiddenInGUI = False
            .optSwitcherStart1.PartModule = "smb2chg_usb"

            .chkAllowFloatingCharger.Text = "Allow Floating Charger"
            .chkAllowFloatingCharger.InversePolarity = False
            .chkAllowFloatingCharger.Register = &H1363
            .chkAllowFloatingCharger.StartingBit = 4
            .chkAllowFloatingCharger.NumOfBits = 1
            .chkAllowFloatingCharger.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAllowFloatingCharger.PartFamilyList = "SMB1380"
            .chkAllowFloatingCharger.HiddenInGUI = False
            .chkAllowFloatingCharger.PartModule = "smb2chg_usb"

            .chkSlowPluginTimerEnable.Text = "Slow Plugin Timer Enable"
            .chkSlowPluginTimerEnable.InversePolarity = False
            .chkSlowPluginTimerEnable.Register = &H1363
            .chkSlowPluginTimerEnable.StartingBit = 5
            .chkSlowPluginTimerEnable.NumOfBits = 1
            .chkSlowPluginTimerEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkSlowPluginTimerEnable.PartFamilyList = "SMB1380"
            .chkSlowPluginTimerEnable.HiddenInGUI = False
            .chkSlowPluginTimerEnable.PartModule = "smb2chg_usb"

            .chkSuspendOnCollapseUSBIN.Text = "Suspend On Collapse USBIN"
            .chkSuspendOnCollapseUSBIN.InversePolarity = False
            .chkSuspendOnCollapseUSBIN.Register = &H1363
            .chkSuspendOnCollapseUSBIN.StartingBit = 6
            .chkSuspendOnCollapseUSBIN.NumOfBits = 1
            .chkSuspendOnCollapseUSBIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkSuspendOnCollapseUSBIN.PartFamilyList = "SMB1380"
            .chkSuspendOnCollapseUSBIN.HiddenInGUI = False
            .chkSuspendOnCollapseUSBIN.PartModule = "smb2chg_usb"

            .pnlTaperTimer.Tag = "Taper Timer"
            objSecCtrl.SetCaption(frm.pnlTaperTimer)
            .pnlTaperTimer.Register = &H1364
            .pnlTaperTimer.StartingBit = 1
            .pnlTaperTimer.NumOfBits = 2
            .pnlTaperTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTaperTimer.PartFamilyList = "SMB1380"
            .pnlTaperTimer.HiddenInGUI = False
            .pnlTaperTimer.PartModule = "smb2chg_usb"

            .optTaperTimer2.SettingIndex = &H2
            .optTaperTimer2.Register = &H1364
            .optTaperTimer2.StartingBit = 1
            .optTaperTimer2.NumOfBits = 2
            .optTaperTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTaperTimer2.PartFamilyList = "SMB1380"
            .optTaperTimer2.HiddenInGUI = False
            .optTaperTimer2.PartModule = "smb2chg_usb"

            .optTaperTimer3.SettingIndex = &H3
            .optTaperTimer3.Register = &H1364
            .optTaperTimer3.StartingBit = 1
            .optTaperTimer3.NumOfBits = 2
            .optTaperTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTaperTimer3.PartFamilyList = "SMB1380"
            .optTaperTimer3.HiddenInGUI = False
            .optTaperTimer3.PartModule = "smb2chg_usb"

            .optTaperTimer0.SettingIndex = &H0
            .optTaperTimer0.Register = &H1364
            .optTaperTimer0.StartingBit = 1
            .optTaperTimer0.NumOfBits = 2
            .optTaperTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTaperTimer0.PartFamilyList = "SMB1380"
            .optTaperTimer0.HiddenInGUI = False
            .optTaperTimer0.PartModule = "smb2chg_usb"

            .optTaperTimer1.SettingIndex = &H1
            .optTaperTimer1.Register = &H1364
            .optTaperTimer1.StartingBit = 1
            .optTaperTimer1.NumOfBits = 2
            .optTaperTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTaperTimer1.PartFamilyList = "SMB1380"
            .optTaperTimer1.HiddenInGUI = False
            .optTaperTimer1.PartModule = "smb2chg_usb"

            .chkVADPTaperTimerEnable.Text = "VADP Taper Timer Enable"
            .chkVADPTaperTimerEnable.InversePolarity = False
            .chkVADPTaperTimerEnable.Register = &H1364
            .chkVADPTaperTimerEnable.StartingBit = 2
            .chkVADPTaperTimerEnable.NumOfBits = 1
            .chkVADPTaperTimerEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkVADPTaperTimerEnable.PartFamilyList = "SMB1380"
            .chkVADPTaperTimerEnable.HiddenInGUI = False
            .chkVADPTaperTimerEnable.PartModule = "smb2chg_usb"

            .pnlTimerStageChickenBit.Tag = "Timer Stage Chicken Bit"
            objSecCtrl.SetCaption(frm.pnlTimerStageChickenBit)
            .pnlTimerStageChickenBit.Register = &H1364
            .pnlTimerStageChickenBit.StartingBit = 3
            .pnlTimerStageChickenBit.NumOfBits = 1
            .pnlTimerStageChickenBit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTimerStageChickenBit.PartFamilyList = "SMB1380"
            .pnlTimerStageChickenBit.HiddenInGUI = False
            .pnlTimerStageChickenBit.PartModule = "smb2chg_usb"

            .optTimerStageChickenBit0.SettingIndex = &H0
            .optTimerStageChickenBit0.Register = &H1364
            .optTimerStageChickenBit0.StartingBit = 3
            .optTimerStageChickenBit0.NumOfBits = 1
            .optTimerStageChickenBit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTimerStageChickenBit0.PartFamilyList = "SMB1380"
            .optTimerStageChickenBit0.HiddenInGUI = False
            .optTimerStageChickenBit0.PartModule = "smb2chg_usb"

            .optTimerStageChickenBit1.SettingIndex = &H1
            .optTimerStageChickenBit1.Register = &H1364
            .optTimerStageChickenBit1.StartingBit = 3
            .optTimerStageChickenBit1.NumOfBits = 1
            .optTimerStageChickenBit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTimerStageChickenBit1.PartFamilyList = "SMB1380"
            .optTimerStageChickenBit1.HiddenInGUI = False
            .optTimerStageChickenBit1.PartModule = "smb2chg_usb"

            .pnlHVDCPNonComp.Tag = "HVDCP Non Comp"
            objSecCtrl.SetCaption(frm.pnlHVDCPNonComp)
            .pnlHVDCPNonComp.Register = &H1364
            .pnlHVDCPNonComp.StartingBit = 4
            .pnlHVDCPNonComp.NumOfBits = 1
            .pnlHVDCPNonComp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlHVDCPNonComp.PartFamilyList = "SMB1380"
            .pnlHVDCPNonComp.HiddenInGUI = False
            .pnlHVDCPNonComp.PartModule = "smb2chg_usb"

            .optHVDCPNonComp0.SettingIndex = &H0
            .optHVDCPNonComp0.Register = &H1364
            .optHVDCPNonComp0.StartingBit = 4
            .optHVDCPNonComp0.NumOfBits = 1
            .optHVDCPNonComp0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHVDCPNonComp0.PartFamilyList = "SMB1380"
            .optHVDCPNonComp0.HiddenInGUI = False
            .optHVDCPNonComp0.PartModule = "smb2chg_usb"

            .optHVDCPNonComp1.SettingIndex = &H1
            .optHVDCPNonComp1.Register = &H1364
            .optHVDCPNonComp1.StartingBit = 4
            .optHVDCPNonComp1.NumOfBits = 1
            .optHVDCPNonComp1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optHVDCPNonComp1.PartFamilyList = "SMB1380"
            .optHVDCPNonComp1.HiddenInGUI = False
            .optHVDCPNonComp1.PartModule = "smb2chg_usb"

            .chkAllowAutoAICL.Text = "Allow Auto AICL"
            .chkAllowAutoAICL.InversePolarity = False
            .chkAllowAutoAICL.Register = &H1365
            .chkAllowAutoAICL.StartingBit = 7
            .chkAllowAutoAICL.NumOfBits = 1
            .chkAllowAutoAICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAllowAutoAICL.PartFamilyList = "SMB1380"
            .chkAllowAutoAICL.HiddenInGUI = False
            .chkAllowAutoAICL.PartModule = "smb2chg_usb"

            .chkUSBINInputCollapseLV.Text = "LV AICL Turns Off Switcher"
            .chkUSBINInputCollapseLV.InversePolarity = False
            .chkUSBINInputCollapseLV.Register = &H1365
            .chkUSBINInputCollapseLV.StartingBit = 6
            .chkUSBINInputCollapseLV.NumOfBits = 1
            .chkUSBINInputCollapseLV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUSBINInputCollapseLV.PartFamilyList = "SMB1380"
            .chkUSBINInputCollapseLV.HiddenInGUI = False
            .chkUSBINInputCollapseLV.PartModule = "smb2chg_usb"

            .chkUSBINInputCollapseHV.Text = "HV AICL Turns Off Switcher"
            .chkUSBINInputCollapseHV.InversePolarity = False
            .chkUSBINInputCollapseHV.Register = &H1365
            .chkUSBINInputCollapseHV.StartingBit = 5
            .chkUSBINInputCollapseHV.NumOfBits = 1
            .chkUSBINInputCollapseHV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUSBINInputCollapseHV.PartFamilyList = "SMB1380"
            .chkUSBINInputCollapseHV.HiddenInGUI = False
            .chkUSBINInputCollapseHV.PartModule = "smb2chg_usb"

            .pnlUSBINInputCollapseGF.Tag = "USBIN Input Collapse GF"
            objSecCtrl.SetCaption(frm.pnlUSBINInputCollapseGF)
            .pnlUSBINInputCollapseGF.Register = &H1365
            .pnlUSBINInputCollapseGF.StartingBit = 4
            .pnlUSBINInputCollapseGF.NumOfBits = 2
            .pnlUSBINInputCollapseGF.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBINInputCollapseGF.PartFamilyList = "SMB1380"
            .pnlUSBINInputCollapseGF.HiddenInGUI = False
            .pnlUSBINInputCollapseGF.PartModule = "smb2chg_usb"

            .optUSBINInputCollapseGF2.SettingIndex = &H2
            .optUSBINInputCollapseGF2.Register = &H1365
            .optUSBINInputCollapseGF2.StartingBit = 4
            .optUSBINInputCollapseGF2.NumOfBits = 2
            .optUSBINInputCollapseGF2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINInputCollapseGF2.PartFamilyList = "SMB1380"
            .optUSBINInputCollapseGF2.HiddenInGUI = False
            .optUSBINInputCollapseGF2.PartModule = "smb2chg_usb"

            .optUSBINInputCollapseGF3.SettingIndex = &H3
            .optUSBINInputCollapseGF3.Register = &H1365
            .optUSBINInputCollapseGF3.StartingBit = 4
            .optUSBINInputCollapseGF3.NumOfBits = 2
            .optUSBINInputCollapseGF3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINInputCollapseGF3.PartFamilyList = "SMB1380"
            .optUSBINInputCollapseGF3.HiddenInGUI = False
            .optUSBINInputCollapseGF3.PartModule = "smb2chg_usb"

            .optUSBINInputCollapseGF0.SettingIndex = &H0
            .optUSBINInputCollapseGF0.Register = &H1365
            .optUSBINInputCollapseGF0.StartingBit = 4
            .optUSBINInputCollapseGF0.NumOfBits = 2
            .optUSBINInputCollapseGF0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINInputCollapseGF0.PartFamilyList = "SMB1380"
            .optUSBINInputCollapseGF0.HiddenInGUI = False
            .optUSBINInputCollapseGF0.PartModule = "smb2chg_usb"

            .optUSBINInputCollapseGF1.SettingIndex = &H1
            .optUSBINInputCollapseGF1.Register = &H1365
            .optUSBINInputCollapseGF1.StartingBit = 4
            .optUSBINInputCollapseGF1.NumOfBits = 2
            .optUSBINInputCollapseGF1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINInputCollapseGF1.PartFamilyList = "SMB1380"
            .optUSBINInputCollapseGF1.HiddenInGUI = False
            .optUSBINInputCollapseGF1.PartModule = "smb2chg_usb"

            .chkDisableUSBINPathOnDCINOV.Text = "Disable USBIN Path On DCINOV"
            .chkDisableUSBINPathOnDCINOV.InversePolarity = False
            .chkDisableUSBINPathOnDCINOV.Register = &H1365
            .chkDisableUSBINPathOnDCINOV.StartingBit = 2
            .chkDisableUSBINPathOnDCINOV.NumOfBits = 1
            .chkDisableUSBINPathOnDCINOV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableUSBINPathOnDCINOV.PartFamilyList = "SMB1380"
            .chkDisableUSBINPathOnDCINOV.HiddenInGUI = False
            .chkDisableUSBINPathOnDCINOV.PartModule = "smb2chg_usb"

            .pnlDFPCCTime.Tag = "DFPCC Time"
            objSecCtrl.SetCaption(frm.pnlDFPCCTime)
            .pnlDFPCCTime.Register = &H1365
            .pnlDFPCCTime.StartingBit = 1
            .pnlDFPCCTime.NumOfBits = 1
            .pnlDFPCCTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDFPCCTime.PartFamilyList = "SMB1380"
            .pnlDFPCCTime.HiddenInGUI = False
            .pnlDFPCCTime.PartModule = "smb2chg_usb"

            .optDFPCCTime0.SettingIndex = &H0
            .optDFPCCTime0.Register = &H1365
            .optDFPCCTime0.StartingBit = 1
            .optDFPCCTime0.NumOfBits = 1
            .optDFPCCTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDFPCCTime0.PartFamilyList = "SMB1380"
            .optDFPCCTime0.HiddenInGUI = False
            .optDFPCCTime0.PartModule = "smb2chg_usb"

            .optDFPCCTime1.SettingIndex = &H1
            .optDFPCCTime1.Register = &H1365
            .optDFPCCTime1.StartingBit = 1
            .optDFPCCTime1.NumOfBits = 1
            .optDFPCCTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDFPCCTime1.PartFamilyList = "SMB1380"
            .optDFPCCTime1.HiddenInGUI = False
            .optDFPCCTime1.PartModule = "smb2chg_usb"

            .pnlICLOverrideAfterAPSD.Tag = "ICL Override After APSD"
            objSecCtrl.SetCaption(frm.pnlICLOverrideAfterAPSD)
            .pnlICLOverrideAfterAPSD.Register = &H1366
            .pnlICLOverrideAfterAPSD.StartingBit = 0
            .pnlICLOverrideAfterAPSD.NumOfBits = 1
            .pnlICLOverrideAfterAPSD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlICLOverrideAfterAPSD.PartFamilyList = "SMB1380"
            .pnlICLOverrideAfterAPSD.HiddenInGUI = False
            .pnlICLOverrideAfterAPSD.PartModule = "smb2chg_usb"

            .optICLOverrideAfterAPSD0.SettingIndex = &H0
            .optICLOverrideAfterAPSD0.Register = &H1366
            .optICLOverrideAfterAPSD0.StartingBit = 0
            .optICLOverrideAfterAPSD0.NumOfBits = 1
            .optICLOverrideAfterAPSD0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLOverrideAfterAPSD0.PartFamilyList = "SMB1380"
            .optICLOverrideAfterAPSD0.HiddenInGUI = False
            .optICLOverrideAfterAPSD0.PartModule = "smb2chg_usb"

            .optICLOverrideAfterAPSD1.SettingIndex = &H1
            .optICLOverrideAfterAPSD1.Register = &H1366
            .optICLOverrideAfterAPSD1.StartingBit = 0
            .optICLOverrideAfterAPSD1.NumOfBits = 1
            .optICLOverrideAfterAPSD1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLOverrideAfterAPSD1.PartFamilyList = "SMB1380"
            .optICLOverrideAfterAPSD1.HiddenInGUI = False
            .optICLOverrideAfterAPSD1.PartModule = "smb2chg_usb"

            .pnlBCICLConfig.Tag = "BCICL Config"
            objSecCtrl.SetCaption(frm.pnlBCICLConfig)
            .pnlBCICLConfig.Register = &H1366
            .pnlBCICLConfig.StartingBit = 1
            .pnlBCICLConfig.NumOfBits = 1
            .pnlBCICLConfig.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBCICLConfig.PartFamilyList = "SMB1380"
            .pnlBCICLConfig.HiddenInGUI = False
            .pnlBCICLConfig.PartModule = "smb2chg_usb"

            .optBCICLConfig0.SettingIndex = &H0
            .optBCICLConfig0.Register = &H1366
            .optBCICLConfig0.StartingBit = 1
            .optBCICLConfig0.NumOfBits = 1
            .optBCICLConfig0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBCICLConfig0.PartFamilyList = "SMB1380"
            .optBCICLConfig0.HiddenInGUI = False
            .optBCICLConfig0.PartModule = "smb2chg_usb"

            .optBCICLConfig1.SettingIndex = &H1
            .optBCICLConfig1.Register = &H1366
            .optBCICLConfig1.StartingBit = 1
            .optBCICLConfig1.NumOfBits = 1
            .optBCICLConfig1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBCICLConfig1.PartFamilyList = "SMB1380"
            .optBCICLConfig1.HiddenInGUI = False
            .optBCICLConfig1.PartModule = "smb2chg_usb"

            .pnlFactoryModeICL.Tag = "Factory Mode ICL"
            objSecCtrl.SetCaption(frm.pnlFactoryModeICL)
            .pnlFactoryModeICL.Register = &H1366
            .pnlFactoryModeICL.StartingBit = 2
            .pnlFactoryModeICL.NumOfBits = 1
            .pnlFactoryModeICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFactoryModeICL.PartFamilyList = "SMB1380"
            .pnlFactoryModeICL.HiddenInGUI = False
            .pnlFactoryModeICL.PartModule = "smb2chg_usb"

            .optFactoryModeICL0.SettingIndex = &H0
            .optFactoryModeICL0.Register = &H1366
            .optFactoryModeICL0.StartingBit = 2
            .optFactoryModeICL0.NumOfBits = 1
            .optFactoryModeICL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFactoryModeICL0.PartFamilyList = "SMB1380"
            .optFactoryModeICL0.HiddenInGUI = False
            .optFactoryModeICL0.PartModule = "smb2chg_usb"

            .optFactoryModeICL1.SettingIndex = &H1
            .optFactoryModeICL1.Register = &H1366
            .optFactoryModeICL1.StartingBit = 2
            .optFactoryModeICL1.NumOfBits = 1
            .optFactoryModeICL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFactoryModeICL1.PartFamilyList = "SMB1380"
            .optFactoryModeICL1.HiddenInGUI = False
            .optFactoryModeICL1.PartModule = "smb2chg_usb"

            .chkEnableIntVBUSAssert.Text = "Enable Int VBUS Assert"
            .chkEnableIntVBUSAssert.InversePolarity = False
            .chkEnableIntVBUSAssert.Register = &H1367
            .chkEnableIntVBUSAssert.StartingBit = 0
            .chkEnableIntVBUSAssert.NumOfBits = 1
            .chkEnableIntVBUSAssert.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntVBUSAssert.PartFamilyList = "SMB1380"
            .chkEnableIntVBUSAssert.HiddenInGUI = False
            .chkEnableIntVBUSAssert.PartModule = "smb2chg_usb"

            .chkEnableIntVBUSDeassert.Text = "Enable Int VBUS Deassert"
            .chkEnableIntVBUSDeassert.InversePolarity = False
            .chkEnableIntVBUSDeassert.Register = &H1367
            .chkEnableIntVBUSDeassert.StartingBit = 1
            .chkEnableIntVBUSDeassert.NumOfBits = 1
            .chkEnableIntVBUSDeassert.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntVBUSDeassert.PartFamilyList = "SMB1380"
            .chkEnableIntVBUSDeassert.HiddenInGUI = False
            .chkEnableIntVBUSDeassert.PartModule = "smb2chg_usb"

            .chkEnableIntVBUSError.Text = "Enable Int VBUS Error"
            .chkEnableIntVBUSError.InversePolarity = False
            .chkEnableIntVBUSError.Register = &H1367
            .chkEnableIntVBUSError.StartingBit = 2
            .chkEnableIntVBUSError.NumOfBits = 1
            .chkEnableIntVBUSError.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntVBUSError.PartFamilyList = "SMB1380"
            .chkEnableIntVBUSError.HiddenInGUI = False
            .chkEnableIntVBUSError.PartModule = "smb2chg_usb"

            .chkEnableIntDebounceDone.Text = "Enable Int Debounce Done"
            .chkEnableIntDebounceDone.InversePolarity = False
            .chkEnableIntDebounceDone.Register = &H1367
            .chkEnableIntDebounceDone.StartingBit = 3
            .chkEnableIntDebounceDone.NumOfBits = 1
            .chkEnableIntDebounceDone.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntDebounceDone.PartFamilyList = "SMB1380"
            .chkEnableIntDebounceDone.HiddenInGUI = False
            .chkEnableIntDebounceDone.PartModule = "smb2chg_usb"

            .chkEnableIntChangeInCC.Text = "Enable Int Change In CC"
            .chkEnableIntChangeInCC.InversePolarity = False
            .chkEnableIntChangeInCC.Register = &H1367
            .chkEnableIntChangeInCC.StartingBit = 4
            .chkEnableIntChangeInCC.NumOfBits = 1
            .chkEnableIntChangeInCC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntChangeInCC.PartFamilyList = "SMB1380"
            .chkEnableIntChangeInCC.HiddenInGUI = False
            .chkEnableIntChangeInCC.PartModule = "smb2chg_usb"

            .chkEnableIntVCONNOC.Text = "Enable Int VCONNOC"
            .chkEnableIntVCONNOC.InversePolarity = False
            .chkEnableIntVCONNOC.Register = &H1367
            .chkEnableIntVCONNOC.StartingBit = 5
            .chkEnableIntVCONNOC.NumOfBits = 1
            .chkEnableIntVCONNOC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntVCONNOC.PartFamilyList = "SMB1380"
            .chkEnableIntVCONNOC.HiddenInGUI = False
            .chkEnableIntVCONNOC.PartModule = "smb2chg_usb"

            .chkEnableIntAudioAdapt.Text = "Enable Int Audio Adapt"
            .chkEnableIntAudioAdapt.InversePolarity = False
            .chkEnableIntAudioAdapt.Register = &H1367
            .chkEnableIntAudioAdapt.StartingBit = 6
            .chkEnableIntAudioAdapt.NumOfBits = 1
            .chkEnableIntAudioAdapt.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntAudioAdapt.PartFamilyList = "SMB1380"
            .chkEnableIntAudioAdapt.HiddenInGUI = False
            .chkEnableIntAudioAdapt.PartModule = "smb2chg_usb"

            .chkEnableIntCCOUTAttach.Text = "Enable Int CCOUT Attach"
            .chkEnableIntCCOUTAttach.InversePolarity = False
            .chkEnableIntCCOUTAttach.Register = &H1367
            .chkEnableIntCCOUTAttach.StartingBit = 7
            .chkEnableIntCCOUTAttach.NumOfBits = 1
            .chkEnableIntCCOUTAttach.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntCCOUTAttach.PartFamilyList = "SMB1380"
            .chkEnableIntCCOUTAttach.HiddenInGUI = False
            .chkEnableIntCCOUTAttach.PartModule = "smb2chg_usb"

            .chkEnableIntCCOUTDetach.Text = "Enable Int CCOUT Detach"
            .chkEnableIntCCOUTDetach.InversePolarity = False
            .chkEnableIntCCOUTDetach.Register = &H1368
            .chkEnableIntCCOUTDetach.StartingBit = 0
            .chkEnableIntCCOUTDetach.NumOfBits = 1
            .chkEnableIntCCOUTDetach.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableIntCCOUTDetach.PartFamilyList = "SMB1380"
            .chkEnableIntCCOUTDetach.HiddenInGUI = False
            .chkEnableIntCCOUTDetach.PartModule = "smb2chg_usb"

            .chkTYPEC_TRYSINK_DETECT_INT_EN.Text = "TYPEC TRYSINK DETECT INT EN"
            .chkTYPEC_TRYSINK_DETECT_INT_EN.InversePolarity = False
            .chkTYPEC_TRYSINK_DETECT_INT_EN.Register = &H1368
            .chkTYPEC_TRYSINK_DETECT_INT_EN.StartingBit = 1
            .chkTYPEC_TRYSINK_DETECT_INT_EN.NumOfBits = 1
            .chkTYPEC_TRYSINK_DETECT_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTYPEC_TRYSINK_DETECT_INT_EN.PartFamilyList = "SMB1380"
            .chkTYPEC_TRYSINK_DETECT_INT_EN.HiddenInGUI = False
            .chkTYPEC_TRYSINK_DETECT_INT_EN.PartModule = "smb2chg_usb"

            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.Text = "TYPEC TRYSOURCE DETECT INT EN"
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.InversePolarity = False
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.Register = &H1368
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.StartingBit = 2
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.NumOfBits = 1
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.PartFamilyList = "SMB1380"
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.HiddenInGUI = False
            .chkTYPEC_TRYSOURCE_DETECT_INT_EN.PartModule = "smb2chg_usb"

            .chkTYPEC_LEGACY_CABLE_INT_EN.Text = "TYPEC LEGACY CABLE INT EN"
            .chkTYPEC_LEGACY_CABLE_INT_EN.InversePolarity = False
            .chkTYPEC_LEGACY_CABLE_INT_EN.Register = &H1368
            .chkTYPEC_LEGACY_CABLE_INT_EN.StartingBit = 3
            .chkTYPEC_LEGACY_CABLE_INT_EN.NumOfBits = 1
            .chkTYPEC_LEGACY_CABLE_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTYPEC_LEGACY_CABLE_INT_EN.PartFamilyList = "SMB1380"
            .chkTYPEC_LEGACY_CABLE_INT_EN.HiddenInGUI = False
            .chkTYPEC_LEGACY_CABLE_INT_EN.PartModule = "smb2chg_usb"

            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Text = "TYPEC NONCOMPLIANT LEGACY CABLE INT EN"
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.InversePolarity = False
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Register = &H1368
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.StartingBit = 4
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.NumOfBits = 1
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.PartFamilyList = "SMB1380"
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.HiddenInGUI = False
            .chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.PartModule = "smb2chg_usb"

            .chkTypeCSinkCommandEnable.Text = "Type C Sink Command Enable"
            .chkTypeCSinkCommandEnable.InversePolarity = False
            .chkTypeCSinkCommandEnable.Register = &H1368
            .chkTypeCSinkCommandEnable.StartingBit = 5
            .chkTypeCSinkCommandEnable.NumOfBits = 1
            .chkTypeCSinkCommandEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTypeCSinkCommandEnable.PartFamilyList = "SMB1380"
            .chkTypeCSinkCommandEnable.HiddenInGUI = False
            .chkTypeCSinkCommandEnable.PartModule = "smb2chg_usb"

            .chkTypeCSourceCommandEnable.Text = "Type C Source Command Enable"
            .chkTypeCSourceCommandEnable.InversePolarity = False
            .chkTypeCSourceCommandEnable.Register = &H1368
            .chkTypeCSourceCommandEnable.StartingBit = 6
            .chkTypeCSourceCommandEnable.NumOfBits = 1
            .chkTypeCSourceCommandEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTypeCSourceCommandEnable.PartFamilyList = "SMB1380"
            .chkTypeCSourceCommandEnable.HiddenInGUI = False
            .chkTypeCSourceCommandEnable.PartModule = "smb2chg_usb"

            .chkAPSDIRQEnable.Text = "APSDIRQ Enable"
            .chkAPSDIRQEnable.InversePolarity = False
            .chkAPSDIRQEnable.Register = &H1369
            .chkAPSDIRQEnable.StartingBit = 0
            .chkAPSDIRQEnable.NumOfBits = 1
            .chkAPSDIRQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAPSDIRQEnable.PartFamilyList = "SMB1380"
            .chkAPSDIRQEnable.HiddenInGUI = False
            .chkAPSDIRQEnable.PartModule = "smb2chg_usb"

            .chkHVDCPIRQEnable.Text = "HVDCPIRQ Enable"
            .chkHVDCPIRQEnable.InversePolarity = False
            .chkHVDCPIRQEnable.Register = &H1369
            .chkHVDCPIRQEnable.StartingBit = 1
            .chkHVDCPIRQEnable.NumOfBits = 1
            .chkHVDCPIRQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHVDCPIRQEnable.PartFamilyList = "SMB1380"
            .chkHVDCPIRQEnable.HiddenInGUI = False
            .chkHVDCPIRQEnable.PartModule = "smb2chg_usb"

            .chkAuthIRQEnable.Text = "Auth IRQ Enable"
            .chkAuthIRQEnable.InversePolarity = False
            .chkAuthIRQEnable.Register = &H1369
            .chkAuthIRQEnable.StartingBit = 2
            .chkAuthIRQEnable.NumOfBits = 1
            .chkAuthIRQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAuthIRQEnable.PartFamilyList = "SMB1380"
            .chkAuthIRQEnable.HiddenInGUI = False
            .chkAuthIRQEnable.PartModule = "smb2chg_usb"

            .chkEnumerationIRQEnable.Text = "Enumeration IRQ Enable"
            .chkEnumerationIRQEnable.InversePolarity = False
            .chkEnumerationIRQEnable.Register = &H1369
            .chkEnumerationIRQEnable.StartingBit = 3
            .chkEnumerationIRQEnable.NumOfBits = 1
            .chkEnumerationIRQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnumerationIRQEnable.PartFamilyList = "SMB1380"
            .chkEnumerationIRQEnable.HiddenInGUI = False
            .chkEnumerationIRQEnable.PartModule = "smb2chg_usb"

            .chkVADPIRQEnable.Text = "VADPIRQ Enable"
            .chkVADPIRQEnable.InversePolarity = False
            .chkVADPIRQEnable.Register = &H1369
            .chkVADPIRQEnable.StartingBit = 4
            .chkVADPIRQEnable.NumOfBits = 1
            .chkVADPIRQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkVADPIRQEnable.PartFamilyList = "SMB1380"
            .chkVADPIRQEnable.HiddenInGUI = False
            .chkVADPIRQEnable.PartModule = "smb2chg_usb"

            .chkSlowIRQEnable.Text = "Slow IRQ Enable"
            .chkSlowIRQEnable.InversePolarity = False
            .chkSlowIRQEnable.Register = &H1369
            .chkSlowIRQEnable.StartingBit = 5
            .chkSlowIRQEnable.NumOfBits = 1
            .chkSlowIRQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkSlowIRQEnable.PartFamilyList = "SMB1380"
            .chkSlowIRQEnable.HiddenInGUI = False
            .chkSlowIRQEnable.PartModule = "smb2chg_usb"

            .chkHVDCPTimeoutIRQEnable.Text = "HVDCP Timeout IRQ Enable"
            .chkHVDCPTimeoutIRQEnable.InversePolarity = False
            .chkHVDCPTimeoutIRQEnable.Register = &H1369
            .chkHVDCPTimeoutIRQEnable.StartingBit = 6
            .chkHVDCPTimeoutIRQEnable.NumOfBits = 1
            .chkHVDCPTimeoutIRQEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHVDCPTimeoutIRQEnable.PartFamilyList = "SMB1380"
            .chkHVDCPTimeoutIRQEnable.HiddenInGUI = False
            .chkHVDCPTimeoutIRQEnable.PartModule = "smb2chg_usb"

            .cboUSBINICL.Tag = "Input Current Limit"
            .cboUSBINICL.Register = &H1370
            .cboUSBINICL.StartingBit = 7
            .cboUSBINICL.NumOfBits = 8
            .cboUSBINICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboUSBINICL.PartFamilyList = "SMB1380"
            .cboUSBINICL.HiddenInGUI = False
            .cboUSBINICL.PartModule = "smb2chg_usb"
            UpdateControlsPerPart(frm, "USBIN_ICL")

            .chkEnableUSBINAICL.Text = "Enable USBIN AICL"
            .chkEnableUSBINAICL.InversePolarity = False
            .chkEnableUSBINAICL.Register = &H1380
            .chkEnableUSBINAICL.StartingBit = 0
            .chkEnableUSBINAICL.NumOfBits = 1
            .chkEnableUSBINAICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableUSBINAICL.PartFamilyList = "SMB1380"
            .chkEnableUSBINAICL.HiddenInGUI = False
            .chkEnableUSBINAICL.PartModule = "smb2chg_usb"

            .chkUSBINAICLStartAtMax.Text = "USBINAICL Start At Max"
            .chkUSBINAICLStartAtMax.InversePolarity = False
            .chkUSBINAICLStartAtMax.Register = &H1380
            .chkUSBINAICLStartAtMax.StartingBit = 1
            .chkUSBINAICLStartAtMax.NumOfBits = 1
            .chkUSBINAICLStartAtMax.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUSBINAICLStartAtMax.PartFamilyList = "SMB1380"
            .chkUSBINAICLStartAtMax.HiddenInGUI = False
            .chkUSBINAICLStartAtMax.PartModule = "smb2chg_usb"

            .chkAICLUsesADCForUSBIN.Text = "AICL Uses ADC For USBIN"
            .chkAICLUsesADCForUSBIN.InversePolarity = False
            .chkAICLUsesADCForUSBIN.Register = &H1380
            .chkAICLUsesADCForUSBIN.StartingBit = 2
            .chkAICLUsesADCForUSBIN.NumOfBits = 1
            .chkAICLUsesADCForUSBIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAICLUsesADCForUSBIN.PartFamilyList = "SMB1380"
            .chkAICLUsesADCForUSBIN.HiddenInGUI = False
            .chkAICLUsesADCForUSBIN.PartModule = "smb2chg_usb"

            .chkUSBRerunEnabled.Text = "USB Rerun Enabled"
            .chkUSBRerunEnabled.InversePolarity = False
            .chkUSBRerunEnabled.Register = &H1380
            .chkUSBRerunEnabled.StartingBit = 3
            .chkUSBRerunEnabled.NumOfBits = 1
            .chkUSBRerunEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUSBRerunEnabled.PartFamilyList = "SMB1380"
            .chkUSBRerunEnabled.HiddenInGUI = False
            .chkUSBRerunEnabled.PartModule = "smb2chg_usb"

            .chkUSBINAICLHDCEnable.Text = "USBINAICLHDC Enable"
            .chkUSBINAICLHDCEnable.InversePolarity = False
            .chkUSBINAICLHDCEnable.Register = &H1380
            .chkUSBINAICLHDCEnable.StartingBit = 4
            .chkUSBINAICLHDCEnable.NumOfBits = 1
            .chkUSBINAICLHDCEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUSBINAICLHDCEnable.PartFamilyList = "SMB1380"
            .chkUSBINAICLHDCEnable.HiddenInGUI = False
            .chkUSBINAICLHDCEnable.PartModule = "smb2chg_usb"

            .pnlUSBINStepTiming.Tag = "USBIN Step Timing"
            objSecCtrl.SetCaption(frm.pnlUSBINStepTiming)
            .pnlUSBINStepTiming.Register = &H1380
            .pnlUSBINStepTiming.StartingBit = 6
            .pnlUSBINStepTiming.NumOfBits = 2
            .pnlUSBINStepTiming.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBINStepTiming.PartFamilyList = "SMB1380"
            .pnlUSBINStepTiming.HiddenInGUI = False
            .pnlUSBINStepTiming.PartModule = "smb2chg_usb"

            .optUSBINStepTiming2.SettingIndex = &H2
            .optUSBINStepTiming2.Register = &H1380
            .optUSBINStepTiming2.StartingBit = 6
            .optUSBINStepTiming2.NumOfBits = 2
            .optUSBINStepTiming2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINStepTiming2.PartFamilyList = "SMB1380"
            .optUSBINStepTiming2.HiddenInGUI = False
            .optUSBINStepTiming2.PartModule = "smb2chg_usb"

            .optUSBINStepTiming3.SettingIndex = &H3
            .optUSBINStepTiming3.Register = &H1380
            .optUSBINStepTiming3.StartingBit = 6
            .optUSBINStepTiming3.NumOfBits = 2
            .optUSBINStepTiming3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINStepTiming3.PartFamilyList = "SMB1380"
            .optUSBINStepTiming3.HiddenInGUI = False
            .optUSBINStepTiming3.PartModule = "smb2chg_usb"

            .optUSBINStepTiming0.SettingIndex = &H0
            .optUSBINStepTiming0.Register = &H1380
            .optUSBINStepTiming0.StartingBit = 6
            .optUSBINStepTiming0.NumOfBits = 2
            .optUSBINStepTiming0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINStepTiming0.PartFamilyList = "SMB1380"
            .optUSBINStepTiming0.HiddenInGUI = False
            .optUSBINStepTiming0.PartModule = "smb2chg_usb"

            .optUSBINStepTiming1.SettingIndex = &H1
            .optUSBINStepTiming1.Register = &H1380
            .optUSBINStepTiming1.StartingBit = 6
            .optUSBINStepTiming1.NumOfBits = 2
            .optUSBINStepTiming1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINStepTiming1.PartFamilyList = "SMB1380"
            .optUSBINStepTiming1.HiddenInGUI = False
            .optUSBINStepTiming1.PartModule = "smb2chg_usb"

            .pnlUSBINContTrip.Tag = "USBIN Cont Trip"
            objSecCtrl.SetCaption(frm.pnlUSBINContTrip)
            .pnlUSBINContTrip.Register = &H1381
            .pnlUSBINContTrip.StartingBit = 1
            .pnlUSBINContTrip.NumOfBits = 2
            .pnlUSBINContTrip.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBINContTrip.PartFamilyList = "SMB1380"
            .pnlUSBINContTrip.HiddenInGUI = False
            .pnlUSBINContTrip.PartModule = "smb2chg_usb"

            .optUSBINContTrip1.SettingIndex = &H1
            .optUSBINContTrip1.Register = &H1381
            .optUSBINContTrip1.StartingBit = 1
            .optUSBINContTrip1.NumOfBits = 2
            .optUSBINContTrip1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINContTrip1.PartFamilyList = "SMB1380"
            .optUSBINContTrip1.HiddenInGUI = False
            .optUSBINContTrip1.PartModule = "smb2chg_usb"

            .optUSBINContTrip3.SettingIndex = &H3
            .optUSBINContTrip3.Register = &H1381
            .optUSBINContTrip3.StartingBit = 1
            .optUSBINContTrip3.NumOfBits = 2
            .optUSBINContTrip3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINContTrip3.PartFamilyList = "SMB1380"
            .optUSBINContTrip3.HiddenInGUI = False
            .optUSBINContTrip3.PartModule = "smb2chg_usb"

            .optUSBINContTrip0.SettingIndex = &H0
            .optUSBINContTrip0.Register = &H1381
            .optUSBINContTrip0.StartingBit = 1
            .optUSBINContTrip0.NumOfBits = 2
            .optUSBINContTrip0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINContTrip0.PartFamilyList = "SMB1380"
            .optUSBINContTrip0.HiddenInGUI = False
            .optUSBINContTrip0.PartModule = "smb2chg_usb"

            .optUSBINContTrip2.SettingIndex = &H2
            .optUSBINContTrip2.Register = &H1381
            .optUSBINContTrip2.StartingBit = 1
            .optUSBINContTrip2.NumOfBits = 2
            .optUSBINContTrip2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBINContTrip2.PartFamilyList = "SMB1380"
            .optUSBINContTrip2.HiddenInGUI = False
            .optUSBINContTrip2.PartModule = "smb2chg_usb"

            .pnlUSBIN5VTrip.Tag = "USBIN5V Trip"
            objSecCtrl.SetCaption(frm.pnlUSBIN5VTrip)
            .pnlUSBIN5VTrip.Register = &H1381
            .pnlUSBIN5VTrip.StartingBit = 2
            .pnlUSBIN5VTrip.NumOfBits = 1
            .pnlUSBIN5VTrip.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBIN5VTrip.PartFamilyList = "SMB1380"
            .pnlUSBIN5VTrip.HiddenInGUI = False
            .pnlUSBIN5VTrip.PartModule = "smb2chg_usb"

            .optUSBIN5VTrip0.SettingIndex = &H0
            .optUSBIN5VTrip0.Register = &H1381
            .optUSBIN5VTrip0.StartingBit = 2
            .optUSBIN5VTrip0.NumOfBits = 1
            .optUSBIN5VTrip0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBIN5VTrip0.PartFamilyList = "SMB1380"
            .optUSBIN5VTrip0.HiddenInGUI = False
            .optUSBIN5VTrip0.PartModule = "smb2chg_usb"

            .optUSBIN5VTrip1.SettingIndex = &H1
            .optUSBIN5VTrip1.Register = &H1381
            .optUSBIN5VTrip1.StartingBit = 2
            .optUSBIN5VTrip1.NumOfBits = 1
            .optUSBIN5VTrip1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBIN5VTrip1.PartFamilyList = "SMB1380"
            .optUSBIN5VTrip1.HiddenInGUI = False
            .optUSBIN5VTrip1.PartModule = "smb2chg_usb"

            .chk8XSenseGain.Text = "8X Sense Gain"
            .chk8XSenseGain.InversePolarity = False
            .chk8XSenseGain.Register = &H13C0
            .chk8XSenseGain.StartingBit = 0
            .chk8XSenseGain.NumOfBits = 1
            .chk8XSenseGain.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chk8XSenseGain.PartFamilyList = "SMB1380"
            .chk8XSenseGain.HiddenInGUI = False
            .chk8XSenseGain.PartModule = "smb2chg_usb"

            .chk1By8FPFET.Text = "1/8 FPFET"
            .chk1By8FPFET.InversePolarity = False
            .chk1By8FPFET.Register = &H13C0
            .chk1By8FPFET.StartingBit = 1
            .chk1By8FPFET.NumOfBits = 1
            .chk1By8FPFET.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chk1By8FPFET.PartFamilyList = "SMB1380"
            .chk1By8FPFET.HiddenInGUI = False
            .chk1By8FPFET.PartModule = "smb2chg_usb"

            .chkFasterCP.Text = "Faster CP"
            .chkFasterCP.InversePolarity = False
            .chkFasterCP.Register = &H13C0
            .chkFasterCP.StartingBit = 2
            .chkFasterCP.NumOfBits = 1
            .chkFasterCP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkFasterCP.PartFamilyList = "SMB1380"
            .chkFasterCP.HiddenInGUI = False
            .chkFasterCP.PartModule = "smb2chg_usb"

            .chkBootGateCPGate.Text = "Boot Gate CP Gate"
            .chkBootGateCPGate.InversePolarity = False
            .chkBootGateCPGate.Register = &H13C0
            .chkBootGateCPGate.StartingBit = 3
            .chkBootGateCPGate.NumOfBits = 1
            .chkBootGateCPGate.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBootGateCPGate.PartFamilyList = "SMB1380"
            .chkBootGateCPGate.HiddenInGUI = False
            .chkBootGateCPGate.PartModule = "smb2chg_usb"

            .chkDisableFBClamp.Text = "Disable FB Clamp"
            .chkDisableFBClamp.InversePolarity = False
            .chkDisableFBClamp.Register = &H13C0
            .chkDisableFBClamp.StartingBit = 4
            .chkDisableFBClamp.NumOfBits = 1
            .chkDisableFBClamp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableFBClamp.PartFamilyList = "SMB1380"
            .chkDisableFBClamp.HiddenInGUI = False
            .chkDisableFBClamp.PartModule = "smb2chg_usb"

            .chkInternalPinSnsGain.Text = "Internal Pin Sns Gain"
            .chkInternalPinSnsGain.InversePolarity = False
            .chkInternalPinSnsGain.Register = &H13C0
            .chkInternalPinSnsGain.StartingBit = 5
            .chkInternalPinSnsGain.NumOfBits = 1
            .chkInternalPinSnsGain.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkInternalPinSnsGain.PartFamilyList = "SMB1380"
            .chkInternalPinSnsGain.HiddenInGUI = False
            .chkInternalPinSnsGain.PartModule = "smb2chg_usb"

            .pnlVCONNSoftStartRate.Tag = "VCONN Soft Start Rate"
            objSecCtrl.SetCaption(frm.pnlVCONNSoftStartRate)
            .pnlVCONNSoftStartRate.Register = &H13C0
            .pnlVCONNSoftStartRate.StartingBit = 7
            .pnlVCONNSoftStartRate.NumOfBits = 2
            .pnlVCONNSoftStartRate.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlVCONNSoftStartRate.PartFamilyList = "SMB1380"
            .pnlVCONNSoftStartRate.HiddenInGUI = False
            .pnlVCONNSoftStartRate.PartModule = "smb2chg_usb"

            .optVCONNSoftStartRate2.SettingIndex = &H2
            .optVCONNSoftStartRate2.Register = &H13C0
            .optVCONNSoftStartRate2.StartingBit = 7
            .optVCONNSoftStartRate2.NumOfBits = 2
            .optVCONNSoftStartRate2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVCONNSoftStartRate2.PartFamilyList = "SMB1380"
            .optVCONNSoftStartRate2.HiddenInGUI = False
            .optVCONNSoftStartRate2.PartModule = "smb2chg_usb"

            .optVCONNSoftStartRate3.SettingIndex = &H3
            .optVCONNSoftStartRate3.Register = &H13C0
            .optVCONNSoftStartRate3.StartingBit = 7
            .optVCONNSoftStartRate3.NumOfBits = 2
            .optVCONNSoftStartRate3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVCONNSoftStartRate3.PartFamilyList = "SMB1380"
            .optVCONNSoftStartRate3.HiddenInGUI = False
            .optVCONNSoftStartRate3.PartModule = "smb2chg_usb"

            .optVCONNSoftStartRate0.SettingIndex = &H0
            .optVCONNSoftStartRate0.Register = &H13C0
            .optVCONNSoftStartRate0.StartingBit = 7
            .optVCONNSoftStartRate0.NumOfBits = 2
            .optVCONNSoftStartRate0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVCONNSoftStartRate0.PartFamilyList = "SMB1380"
            .optVCONNSoftStartRate0.HiddenInGUI = False
            .optVCONNSoftStartRate0.PartModule = "smb2chg_usb"

            .optVCONNSoftStartRate1.SettingIndex = &H1
            .optVCONNSoftStartRate1.Register = &H13C0
            .optVCONNSoftStartRate1.StartingBit = 7
            .optVCONNSoftStartRate1.NumOfBits = 2
            .optVCONNSoftStartRate1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVCONNSoftStartRate1.PartFamilyList = "SMB1380"
            .optVCONNSoftStartRate1.HiddenInGUI = False
            .optVCONNSoftStartRate1.PartModule = "smb2chg_usb"

            ' SMB2CHG_DC 0x1400

            .ovlDCIN_5V.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_5V.FalseColor = System.Drawing.Color.White
            .ovlDCIN_5V.Register = &H1406
            .ovlDCIN_5V.StartingBit = 0
            .ovlDCIN_5V.NumOfBits = 1
            .ovlDCIN_5V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_5V.PartFamilyList = "SMB1380"
            .ovlDCIN_5V.HiddenInGUI = False
            .ovlDCIN_5V.PartModule = "smb2chg_dc"

            .ovlDCIN_5V_TO_9V.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_5V_TO_9V.FalseColor = System.Drawing.Color.White
            .ovlDCIN_5V_TO_9V.Register = &H1406
            .ovlDCIN_5V_TO_9V.StartingBit = 1
            .ovlDCIN_5V_TO_9V.NumOfBits = 1
            .ovlDCIN_5V_TO_9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_5V_TO_9V.PartFamilyList = "SMB1380"
            .ovlDCIN_5V_TO_9V.HiddenInGUI = False
            .ovlDCIN_5V_TO_9V.PartModule = "smb2chg_dc"

            .ovlDCIN_5V_TO_12V.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_5V_TO_12V.FalseColor = System.Drawing.Color.White
            .ovlDCIN_5V_TO_12V.Register = &H1406
            .ovlDCIN_5V_TO_12V.StartingBit = 2
            .ovlDCIN_5V_TO_12V.NumOfBits = 1
            .ovlDCIN_5V_TO_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_5V_TO_12V.PartFamilyList = "SMB1380"
            .ovlDCIN_5V_TO_12V.HiddenInGUI = False
            .ovlDCIN_5V_TO_12V.PartModule = "smb2chg_dc"

            .ovlDCIN_9V.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_9V.FalseColor = System.Drawing.Color.White
            .ovlDCIN_9V.Register = &H1406
            .ovlDCIN_9V.StartingBit = 3
            .ovlDCIN_9V.NumOfBits = 1
            .ovlDCIN_9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_9V.PartFamilyList = "SMB1380"
            .ovlDCIN_9V.HiddenInGUI = False
            .ovlDCIN_9V.PartModule = "smb2chg_dc"

            .ovlDCIN_9V_TO_12V.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_9V_TO_12V.FalseColor = System.Drawing.Color.White
            .ovlDCIN_9V_TO_12V.Register = &H1406
            .ovlDCIN_9V_TO_12V.StartingBit = 4
            .ovlDCIN_9V_TO_12V.NumOfBits = 1
            .ovlDCIN_9V_TO_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_9V_TO_12V.PartFamilyList = "SMB1380"
            .ovlDCIN_9V_TO_12V.HiddenInGUI = False
            .ovlDCIN_9V_TO_12V.PartModule = "smb2chg_dc"

            .ovlDCIN_12V.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_12V.FalseColor = System.Drawing.Color.White
            .ovlDCIN_12V.Register = &H1406
            .ovlDCIN_12V.StartingBit = 5
            .ovlDCIN_12V.NumOfBits = 1
            .ovlDCIN_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_12V.PartFamilyList = "SMB1380"
            .ovlDCIN_12V.HiddenInGUI = False
            .ovlDCIN_12V.PartModule = "smb2chg_dc"

            .ovlDCIN_INPUT_STATUS_6.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_INPUT_STATUS_6.FalseColor = System.Drawing.Color.White
            .ovlDCIN_INPUT_STATUS_6.Register = &H1406
            .ovlDCIN_INPUT_STATUS_6.StartingBit = 6
            .ovlDCIN_INPUT_STATUS_6.NumOfBits = 1
            .ovlDCIN_INPUT_STATUS_6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_INPUT_STATUS_6.PartFamilyList = "SMB1380"
            .ovlDCIN_INPUT_STATUS_6.HiddenInGUI = False
            .ovlDCIN_INPUT_STATUS_6.PartModule = "smb2chg_dc"

            .ovlDCIN_INPUT_STATUS_7.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_INPUT_STATUS_7.FalseColor = System.Drawing.Color.White
            .ovlDCIN_INPUT_STATUS_7.Register = &H1406
            .ovlDCIN_INPUT_STATUS_7.StartingBit = 7
            .ovlDCIN_INPUT_STATUS_7.NumOfBits = 1
            .ovlDCIN_INPUT_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_INPUT_STATUS_7.PartFamilyList = "SMB1380"
            .ovlDCIN_INPUT_STATUS_7.HiddenInGUI = False
            .ovlDCIN_INPUT_STATUS_7.PartModule = "smb2chg_dc"

            .ovlWIPWR_CHARGING_ENABLED.TrueColor = System.Drawing.Color.Lime
            .ovlWIPWR_CHARGING_ENABLED.FalseColor = System.Drawing.Color.White
            .ovlWIPWR_CHARGING_ENABLED.Register = &H1407
            .ovlWIPWR_CHARGING_ENABLED.StartingBit = 0
            .ovlWIPWR_CHARGING_ENABLED.NumOfBits = 1
            .ovlWIPWR_CHARGING_ENABLED.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWIPWR_CHARGING_ENABLED.PartFamilyList = "SMB1380"
            .ovlWIPWR_CHARGING_ENABLED.HiddenInGUI = False
            .ovlWIPWR_CHARGING_ENABLED.PartModule = "smb2chg_dc"

            .ovlCHG_OK_PIN.TrueColor = System.Drawing.Color.Lime
            .ovlCHG_OK_PIN.FalseColor = System.Drawing.Color.White
            .ovlCHG_OK_PIN.Register = &H1407
            .ovlCHG_OK_PIN.StartingBit = 1
            .ovlCHG_OK_PIN.NumOfBits = 1
            .ovlCHG_OK_PIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlCHG_OK_PIN.PartFamilyList = "SMB1380"
            .ovlCHG_OK_PIN.HiddenInGUI = False
            .ovlCHG_OK_PIN.PartModule = "smb2chg_dc"

            .ovlSHUTDOWN_N_LATCH.TrueColor = System.Drawing.Color.Red
            .ovlSHUTDOWN_N_LATCH.FalseColor = System.Drawing.Color.White
            .ovlSHUTDOWN_N_LATCH.Register = &H1407
            .ovlSHUTDOWN_N_LATCH.StartingBit = 2
            .ovlSHUTDOWN_N_LATCH.NumOfBits = 1
            .ovlSHUTDOWN_N_LATCH.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSHUTDOWN_N_LATCH.PartFamilyList = "SMB1380"
            .ovlSHUTDOWN_N_LATCH.HiddenInGUI = False
            .ovlSHUTDOWN_N_LATCH.PartModule = "smb2chg_dc"

            .ovlDIV2_EN_DG.TrueColor = System.Drawing.Color.Lime
            .ovlDIV2_EN_DG.FalseColor = System.Drawing.Color.White
            .ovlDIV2_EN_DG.Register = &H1407
            .ovlDIV2_EN_DG.StartingBit = 3
            .ovlDIV2_EN_DG.NumOfBits = 1
            .ovlDIV2_EN_DG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDIV2_EN_DG.PartFamilyList = "SMB1380"
            .ovlDIV2_EN_DG.HiddenInGUI = False
            .ovlDIV2_EN_DG.PartModule = "smb2chg_dc"

            .ovlDCIN_WIPWR_OV_DG.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_WIPWR_OV_DG.FalseColor = System.Drawing.Color.White
            .ovlDCIN_WIPWR_OV_DG.Register = &H1407
            .ovlDCIN_WIPWR_OV_DG.StartingBit = 4
            .ovlDCIN_WIPWR_OV_DG.NumOfBits = 1
            .ovlDCIN_WIPWR_OV_DG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_WIPWR_OV_DG.PartFamilyList = "SMB1380"
            .ovlDCIN_WIPWR_OV_DG.HiddenInGUI = False
            .ovlDCIN_WIPWR_OV_DG.PartModule = "smb2chg_dc"

            .ovlWIPWR_STATUS_5.TrueColor = System.Drawing.Color.Lime
            .ovlWIPWR_STATUS_5.FalseColor = System.Drawing.Color.White
            .ovlWIPWR_STATUS_5.Register = &H1407
            .ovlWIPWR_STATUS_5.StartingBit = 5
            .ovlWIPWR_STATUS_5.NumOfBits = 1
            .ovlWIPWR_STATUS_5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWIPWR_STATUS_5.PartFamilyList = "SMB1380"
            .ovlWIPWR_STATUS_5.HiddenInGUI = False
            .ovlWIPWR_STATUS_5.PartModule = "smb2chg_dc"

            .ovlWIPWR_STATUS_6.TrueColor = System.Drawing.Color.Lime
            .ovlWIPWR_STATUS_6.FalseColor = System.Drawing.Color.White
            .ovlWIPWR_STATUS_6.Register = &H1407
            .ovlWIPWR_STATUS_6.StartingBit = 6
            .ovlWIPWR_STATUS_6.NumOfBits = 1
            .ovlWIPWR_STATUS_6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWIPWR_STATUS_6.PartFamilyList = "SMB1380"
            .ovlWIPWR_STATUS_6.HiddenInGUI = False
            .ovlWIPWR_STATUS_6.PartModule = "smb2chg_dc"

            .ovlWIPWR_STATUS_7.TrueColor = System.Drawing.Color.Lime
            .ovlWIPWR_STATUS_7.FalseColor = System.Drawing.Color.White
            .ovlWIPWR_STATUS_7.Register = &H1407
            .ovlWIPWR_STATUS_7.StartingBit = 7
            .ovlWIPWR_STATUS_7.NumOfBits = 1
            .ovlWIPWR_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWIPWR_STATUS_7.PartFamilyList = "SMB1380"
            .ovlWIPWR_STATUS_7.HiddenInGUI = False
            .ovlWIPWR_STATUS_7.PartModule = "smb2chg_dc"

            .ovlDCIN_COLLAPSE_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_COLLAPSE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_COLLAPSE_RT_STS.Register = &H1410
            .ovlDCIN_COLLAPSE_RT_STS.StartingBit = 0
            .ovlDCIN_COLLAPSE_RT_STS.NumOfBits = 1
            .ovlDCIN_COLLAPSE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_COLLAPSE_RT_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_COLLAPSE_RT_STS.HiddenInGUI = False
            .ovlDCIN_COLLAPSE_RT_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_LT_3P6V_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_LT_3P6V_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_LT_3P6V_RT_STS.Register = &H1410
            .ovlDCIN_LT_3P6V_RT_STS.StartingBit = 1
            .ovlDCIN_LT_3P6V_RT_STS.NumOfBits = 1
            .ovlDCIN_LT_3P6V_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_LT_3P6V_RT_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_LT_3P6V_RT_STS.HiddenInGUI = False
            .ovlDCIN_LT_3P6V_RT_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_UV_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_UV_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_UV_RT_STS.Register = &H1410
            .ovlDCIN_UV_RT_STS.StartingBit = 2
            .ovlDCIN_UV_RT_STS.NumOfBits = 1
            .ovlDCIN_UV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_UV_RT_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_UV_RT_STS.HiddenInGUI = False
            .ovlDCIN_UV_RT_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_OV_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_OV_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_OV_RT_STS.Register = &H1410
            .ovlDCIN_OV_RT_STS.StartingBit = 3
            .ovlDCIN_OV_RT_STS.NumOfBits = 1
            .ovlDCIN_OV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_OV_RT_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_OV_RT_STS.HiddenInGUI = False
            .ovlDCIN_OV_RT_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_Plugin_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_Plugin_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_Plugin_RT_STS.Register = &H1410
            .ovlDCIN_Plugin_RT_STS.StartingBit = 4
            .ovlDCIN_Plugin_RT_STS.NumOfBits = 1
            .ovlDCIN_Plugin_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_Plugin_RT_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_Plugin_RT_STS.HiddenInGUI = False
            .ovlDCIN_Plugin_RT_STS.PartModule = "smb2chg_dc"

            .ovlDIV2_EN_DG_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlDIV2_EN_DG_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlDIV2_EN_DG_RT_STS.Register = &H1410
            .ovlDIV2_EN_DG_RT_STS.StartingBit = 5
            .ovlDIV2_EN_DG_RT_STS.NumOfBits = 1
            .ovlDIV2_EN_DG_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDIV2_EN_DG_RT_STS.PartFamilyList = "SMB1380"
            .ovlDIV2_EN_DG_RT_STS.HiddenInGUI = False
            .ovlDIV2_EN_DG_RT_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_ICL_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_ICL_CHANGE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_ICL_CHANGE_RT_STS.Register = &H1410
            .ovlDCIN_ICL_CHANGE_RT_STS.StartingBit = 6
            .ovlDCIN_ICL_CHANGE_RT_STS.NumOfBits = 1
            .ovlDCIN_ICL_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_ICL_CHANGE_RT_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_ICL_CHANGE_RT_STS.HiddenInGUI = False
            .ovlDCIN_ICL_CHANGE_RT_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_COLLAPSE_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_COLLAPSE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_COLLAPSE_LATCHED_STS.Register = &H1418
            .ovlDCIN_COLLAPSE_LATCHED_STS.StartingBit = 0
            .ovlDCIN_COLLAPSE_LATCHED_STS.NumOfBits = 1
            .ovlDCIN_COLLAPSE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_COLLAPSE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_COLLAPSE_LATCHED_STS.HiddenInGUI = False
            .ovlDCIN_COLLAPSE_LATCHED_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_LT_3P6V_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_LT_3P6V_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_LT_3P6V_LATCHED_STS.Register = &H1418
            .ovlDCIN_LT_3P6V_LATCHED_STS.StartingBit = 1
            .ovlDCIN_LT_3P6V_LATCHED_STS.NumOfBits = 1
            .ovlDCIN_LT_3P6V_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_LT_3P6V_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_LT_3P6V_LATCHED_STS.HiddenInGUI = False
            .ovlDCIN_LT_3P6V_LATCHED_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_UV_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_UV_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_UV_LATCHED_STS.Register = &H1418
            .ovlDCIN_UV_LATCHED_STS.StartingBit = 2
            .ovlDCIN_UV_LATCHED_STS.NumOfBits = 1
            .ovlDCIN_UV_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_UV_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_UV_LATCHED_STS.HiddenInGUI = False
            .ovlDCIN_UV_LATCHED_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_OV_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_OV_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_OV_LATCHED_STS.Register = &H1418
            .ovlDCIN_OV_LATCHED_STS.StartingBit = 3
            .ovlDCIN_OV_LATCHED_STS.NumOfBits = 1
            .ovlDCIN_OV_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_OV_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_OV_LATCHED_STS.HiddenInGUI = False
            .ovlDCIN_OV_LATCHED_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_Plugin_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_Plugin_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_Plugin_LATCHED_STS.Register = &H1418
            .ovlDCIN_Plugin_LATCHED_STS.StartingBit = 4
            .ovlDCIN_Plugin_LATCHED_STS.NumOfBits = 1
            .ovlDCIN_Plugin_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_Plugin_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_Plugin_LATCHED_STS.HiddenInGUI = False
            .ovlDCIN_Plugin_LATCHED_STS.PartModule = "smb2chg_dc"

            .ovlDIV2_EN_DG_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlDIV2_EN_DG_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlDIV2_EN_DG_LATCHED_STS.Register = &H1418
            .ovlDIV2_EN_DG_LATCHED_STS.StartingBit = 5
            .ovlDIV2_EN_DG_LATCHED_STS.NumOfBits = 1
            .ovlDIV2_EN_DG_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDIV2_EN_DG_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlDIV2_EN_DG_LATCHED_STS.HiddenInGUI = False
            .ovlDIV2_EN_DG_LATCHED_STS.PartModule = "smb2chg_dc"

            .ovlDCIN_ICL_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.Register = &H1418
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.StartingBit = 6
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.NumOfBits = 1
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.HiddenInGUI = False
            .ovlDCIN_ICL_CHANGE_LATCHED_STS.PartModule = "smb2chg_dc"

            .chkCommandDCINCmdSD.Text = "DCINCmdSD"
            .chkCommandDCINCmdSD.InversePolarity = False
            .chkCommandDCINCmdSD.Register = &H1440
            .chkCommandDCINCmdSD.StartingBit = 0
            .chkCommandDCINCmdSD.NumOfBits = 1
            .chkCommandDCINCmdSD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandDCINCmdSD.PartFamilyList = "SMB1380"
            .chkCommandDCINCmdSD.HiddenInGUI = False
            .chkCommandDCINCmdSD.PartModule = "smb2chg_dc"

            .chkCommandWirelessChargingDisabled.Text = "Wireless Charging Disabled (more text)"
            .chkCommandWirelessChargingDisabled.InversePolarity = False
            .chkCommandWirelessChargingDisabled.Register = &H1440
            .chkCommandWirelessChargingDisabled.StartingBit = 1
            .chkCommandWirelessChargingDisabled.NumOfBits = 1
            .chkCommandWirelessChargingDisabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandWirelessChargingDisabled.PartFamilyList = "SMB1380"
            .chkCommandWirelessChargingDisabled.HiddenInGUI = False
            .chkCommandWirelessChargingDisabled.PartModule = "smb2chg_dc"

            .chkCommandSetShutdownLatch.Text = "Command Set Shutdown Latch"
            .chkCommandSetShutdownLatch.InversePolarity = False
            .chkCommandSetShutdownLatch.Register = &H1440
            .chkCommandSetShutdownLatch.StartingBit = 2
            .chkCommandSetShutdownLatch.NumOfBits = 1
            .chkCommandSetShutdownLatch.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandSetShutdownLatch.PartFamilyList = "SMB1380"
            .chkCommandSetShutdownLatch.HiddenInGUI = False
            .chkCommandSetShutdownLatch.PartModule = "smb2chg_dc"

            .chkCommandClearShutdownLatch.Text = "Clear Shutdown Latch"
            .chkCommandClearShutdownLatch.InversePolarity = False
            .chkCommandClearShutdownLatch.Register = &H1440
            .chkCommandClearShutdownLatch.StartingBit = 3
            .chkCommandClearShutdownLatch.NumOfBits = 1
            .chkCommandClearShutdownLatch.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandClearShutdownLatch.PartFamilyList = "SMB1380"
            .chkCommandClearShutdownLatch.HiddenInGUI = False
            .chkCommandClearShutdownLatch.PartModule = "smb2chg_dc"

            .pnlDCINAdapterAllowance.Tag = "Allowed Adapters"
            objSecCtrl.SetCaption(frm.pnlDCINAdapterAllowance)
            .pnlDCINAdapterAllowance.Register = &H1460
            .pnlDCINAdapterAllowance.StartingBit = 3
            .pnlDCINAdapterAllowance.NumOfBits = 4
            .pnlDCINAdapterAllowance.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCINAdapterAllowance.PartFamilyList = "SMB1380"
            .pnlDCINAdapterAllowance.HiddenInGUI = False
            .pnlDCINAdapterAllowance.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance8.SettingIndex = &H8
            .optDCINAdapterAllowance8.Register = &H1460
            .optDCINAdapterAllowance8.StartingBit = 3
            .optDCINAdapterAllowance8.NumOfBits = 4
            .optDCINAdapterAllowance8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance8.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance8.HiddenInGUI = False
            .optDCINAdapterAllowance8.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance6.SettingIndex = &H6
            .optDCINAdapterAllowance6.Register = &H1460
            .optDCINAdapterAllowance6.StartingBit = 3
            .optDCINAdapterAllowance6.NumOfBits = 4
            .optDCINAdapterAllowance6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance6.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance6.HiddenInGUI = False
            .optDCINAdapterAllowance6.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance4.SettingIndex = &H4
            .optDCINAdapterAllowance4.Register = &H1460
            .optDCINAdapterAllowance4.StartingBit = 3
            .optDCINAdapterAllowance4.NumOfBits = 4
            .optDCINAdapterAllowance4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance4.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance4.HiddenInGUI = False
            .optDCINAdapterAllowance4.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance5.SettingIndex = &H5
            .optDCINAdapterAllowance5.Register = &H1460
            .optDCINAdapterAllowance5.StartingBit = 3
            .optDCINAdapterAllowance5.NumOfBits = 4
            .optDCINAdapterAllowance5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance5.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance5.HiddenInGUI = False
            .optDCINAdapterAllowance5.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance7.SettingIndex = &H7
            .optDCINAdapterAllowance7.Register = &H1460
            .optDCINAdapterAllowance7.StartingBit = 3
            .optDCINAdapterAllowance7.NumOfBits = 4
            .optDCINAdapterAllowance7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance7.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance7.HiddenInGUI = False
            .optDCINAdapterAllowance7.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance2.SettingIndex = &H2
            .optDCINAdapterAllowance2.Register = &H1460
            .optDCINAdapterAllowance2.StartingBit = 3
            .optDCINAdapterAllowance2.NumOfBits = 4
            .optDCINAdapterAllowance2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance2.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance2.HiddenInGUI = False
            .optDCINAdapterAllowance2.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance3.SettingIndex = &H3
            .optDCINAdapterAllowance3.Register = &H1460
            .optDCINAdapterAllowance3.StartingBit = 3
            .optDCINAdapterAllowance3.NumOfBits = 4
            .optDCINAdapterAllowance3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance3.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance3.HiddenInGUI = False
            .optDCINAdapterAllowance3.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance0.SettingIndex = &H0
            .optDCINAdapterAllowance0.Register = &H1460
            .optDCINAdapterAllowance0.StartingBit = 3
            .optDCINAdapterAllowance0.NumOfBits = 4
            .optDCINAdapterAllowance0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance0.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance0.HiddenInGUI = False
            .optDCINAdapterAllowance0.PartModule = "smb2chg_dc"

            .optDCINAdapterAllowance1.SettingIndex = &H1
            .optDCINAdapterAllowance1.Register = &H1460
            .optDCINAdapterAllowance1.StartingBit = 3
            .optDCINAdapterAllowance1.NumOfBits = 4
            .optDCINAdapterAllowance1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAdapterAllowance1.PartFamilyList = "SMB1380"
            .optDCINAdapterAllowance1.HiddenInGUI = False
            .optDCINAdapterAllowance1.PartModule = "smb2chg_dc"

            .chkDCINInputCollapseHV.Text = "HV AICL Turns Off Switcher"
            .chkDCINInputCollapseHV.InversePolarity = False
            .chkDCINInputCollapseHV.Register = &H1465
            .chkDCINInputCollapseHV.StartingBit = 0
            .chkDCINInputCollapseHV.NumOfBits = 1
            .chkDCINInputCollapseHV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDCINInputCollapseHV.PartFamilyList = "SMB1380"
            .chkDCINInputCollapseHV.HiddenInGUI = False
            .chkDCINInputCollapseHV.PartModule = "smb2chg_dc"

            .chkDCINInputCollapseLV.Text = "LV AICL Turns Off Switcher"
            .chkDCINInputCollapseLV.InversePolarity = False
            .chkDCINInputCollapseLV.Register = &H1465
            .chkDCINInputCollapseLV.StartingBit = 1
            .chkDCINInputCollapseLV.NumOfBits = 1
            .chkDCINInputCollapseLV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDCINInputCollapseLV.PartFamilyList = "SMB1380"
            .chkDCINInputCollapseLV.HiddenInGUI = False
            .chkDCINInputCollapseLV.PartModule = "smb2chg_dc"

            .pnlDCINICGF.Tag = "DCINICGF"
            objSecCtrl.SetCaption(frm.pnlDCINICGF)
            .pnlDCINICGF.Register = &H1465
            .pnlDCINICGF.StartingBit = 3
            .pnlDCINICGF.NumOfBits = 2
            .pnlDCINICGF.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCINICGF.PartFamilyList = "SMB1380"
            .pnlDCINICGF.HiddenInGUI = False
            .pnlDCINICGF.PartModule = "smb2chg_dc"

            .optDCINICGF2.SettingIndex = &H2
            .optDCINICGF2.Register = &H1465
            .optDCINICGF2.StartingBit = 3
            .optDCINICGF2.NumOfBits = 2
            .optDCINICGF2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINICGF2.PartFamilyList = "SMB1380"
            .optDCINICGF2.HiddenInGUI = False
            .optDCINICGF2.PartModule = "smb2chg_dc"

            .optDCINICGF3.SettingIndex = &H3
            .optDCINICGF3.Register = &H1465
            .optDCINICGF3.StartingBit = 3
            .optDCINICGF3.NumOfBits = 2
            .optDCINICGF3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINICGF3.PartFamilyList = "SMB1380"
            .optDCINICGF3.HiddenInGUI = False
            .optDCINICGF3.PartModule = "smb2chg_dc"

            .optDCINICGF0.SettingIndex = &H0
            .optDCINICGF0.Register = &H1465
            .optDCINICGF0.StartingBit = 3
            .optDCINICGF0.NumOfBits = 2
            .optDCINICGF0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINICGF0.PartFamilyList = "SMB1380"
            .optDCINICGF0.HiddenInGUI = False
            .optDCINICGF0.PartModule = "smb2chg_dc"

            .optDCINICGF1.SettingIndex = &H1
            .optDCINICGF1.Register = &H1465
            .optDCINICGF1.StartingBit = 3
            .optDCINICGF1.NumOfBits = 2
            .optDCINICGF1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINICGF1.PartFamilyList = "SMB1380"
            .optDCINICGF1.HiddenInGUI = False
            .optDCINICGF1.PartModule = "smb2chg_dc"

            .chkDisableDCINonUSBINOV.Text = "Disable DCIN On USBIN OV"
            .chkDisableDCINonUSBINOV.InversePolarity = False
            .chkDisableDCINonUSBINOV.Register = &H1465
            .chkDisableDCINonUSBINOV.StartingBit = 4
            .chkDisableDCINonUSBINOV.NumOfBits = 1
            .chkDisableDCINonUSBINOV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableDCINonUSBINOV.PartFamilyList = "SMB1380"
            .chkDisableDCINonUSBINOV.HiddenInGUI = False
            .chkDisableDCINonUSBINOV.PartModule = "smb2chg_dc"

            .cboDCINICL.Tag = "Input Current Limit"
            .cboDCINICL.Register = &H1470
            .cboDCINICL.StartingBit = 7
            .cboDCINICL.NumOfBits = 8
            .cboDCINICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboDCINICL.PartFamilyList = "SMB1380"
            .cboDCINICL.HiddenInGUI = False
            .cboDCINICL.PartModule = "smb2chg_dc"
            UpdateControlsPerPart(frm, "DCIN_ICL")

            .chkEnableDCINAICL.Text = "Enable DCIN AICL"
            .chkEnableDCINAICL.InversePolarity = False
            .chkEnableDCINAICL.Register = &H1480
            .chkEnableDCINAICL.StartingBit = 0
            .chkEnableDCINAICL.NumOfBits = 1
            .chkEnableDCINAICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableDCINAICL.PartFamilyList = "SMB1380"
            .chkEnableDCINAICL.HiddenInGUI = False
            .chkEnableDCINAICL.PartModule = "smb2chg_dc"

            .chkAICLStartsAtICL_MAX.Text = "AICL Starts At ICL MAX"
            .chkAICLStartsAtICL_MAX.InversePolarity = False
            .chkAICLStartsAtICL_MAX.Register = &H1480
            .chkAICLStartsAtICL_MAX.StartingBit = 1
            .chkAICLStartsAtICL_MAX.NumOfBits = 1
            .chkAICLStartsAtICL_MAX.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAICLStartsAtICL_MAX.PartFamilyList = "SMB1380"
            .chkAICLStartsAtICL_MAX.HiddenInGUI = False
            .chkAICLStartsAtICL_MAX.PartModule = "smb2chg_dc"

            .chkDCINADCEnable.Text = "DCINADC Enable"
            .chkDCINADCEnable.InversePolarity = False
            .chkDCINADCEnable.Register = &H1480
            .chkDCINADCEnable.StartingBit = 2
            .chkDCINADCEnable.NumOfBits = 1
            .chkDCINADCEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDCINADCEnable.PartFamilyList = "SMB1380"
            .chkDCINADCEnable.HiddenInGUI = False
            .chkDCINADCEnable.PartModule = "smb2chg_dc"

            .chkDCRerunEnabled.Text = "DC Rerun Enabled"
            .chkDCRerunEnabled.InversePolarity = False
            .chkDCRerunEnabled.Register = &H1480
            .chkDCRerunEnabled.StartingBit = 3
            .chkDCRerunEnabled.NumOfBits = 1
            .chkDCRerunEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDCRerunEnabled.PartFamilyList = "SMB1380"
            .chkDCRerunEnabled.HiddenInGUI = False
            .chkDCRerunEnabled.PartModule = "smb2chg_dc"

            .chkAICLEntersSuspendOnICL_MIN.Text = "AICL Enters Suspend On ICL MIN"
            .chkAICLEntersSuspendOnICL_MIN.InversePolarity = False
            .chkAICLEntersSuspendOnICL_MIN.Register = &H1480
            .chkAICLEntersSuspendOnICL_MIN.StartingBit = 4
            .chkAICLEntersSuspendOnICL_MIN.NumOfBits = 1
            .chkAICLEntersSuspendOnICL_MIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAICLEntersSuspendOnICL_MIN.PartFamilyList = "SMB1380"
            .chkAICLEntersSuspendOnICL_MIN.HiddenInGUI = False
            .chkAICLEntersSuspendOnICL_MIN.PartModule = "smb2chg_dc"

            .chkDCIN_AICL_HDC_Enable.Text = "DCIN AICL HDC Enable"
            .chkDCIN_AICL_HDC_Enable.InversePolarity = False
            .chkDCIN_AICL_HDC_Enable.Register = &H1480
            .chkDCIN_AICL_HDC_Enable.StartingBit = 5
            .chkDCIN_AICL_HDC_Enable.NumOfBits = 1
            .chkDCIN_AICL_HDC_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDCIN_AICL_HDC_Enable.PartFamilyList = "SMB1380"
            .chkDCIN_AICL_HDC_Enable.HiddenInGUI = False
            .chkDCIN_AICL_HDC_Enable.PartModule = "smb2chg_dc"

            .pnlDCINAICLStepTimer.Tag = "DCINAICL Step Timer"
            objSecCtrl.SetCaption(frm.pnlDCINAICLStepTimer)
            .pnlDCINAICLStepTimer.Register = &H1480
            .pnlDCINAICLStepTimer.StartingBit = 7
            .pnlDCINAICLStepTimer.NumOfBits = 2
            .pnlDCINAICLStepTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCINAICLStepTimer.PartFamilyList = "SMB1380"
            .pnlDCINAICLStepTimer.HiddenInGUI = False
            .pnlDCINAICLStepTimer.PartModule = "smb2chg_dc"

            .optACINAICLStepTimer2.SettingIndex = &H2
            .optACINAICLStepTimer2.Register = &H1480
            .optACINAICLStepTimer2.StartingBit = 7
            .optACINAICLStepTimer2.NumOfBits = 2
            .optACINAICLStepTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optACINAICLStepTimer2.PartFamilyList = "SMB1380"
            .optACINAICLStepTimer2.HiddenInGUI = False
            .optACINAICLStepTimer2.PartModule = "smb2chg_dc"

            .optACINAICLStepTimer3.SettingIndex = &H3
            .optACINAICLStepTimer3.Register = &H1480
            .optACINAICLStepTimer3.StartingBit = 7
            .optACINAICLStepTimer3.NumOfBits = 2
            .optACINAICLStepTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optACINAICLStepTimer3.PartFamilyList = "SMB1380"
            .optACINAICLStepTimer3.HiddenInGUI = False
            .optACINAICLStepTimer3.PartModule = "smb2chg_dc"

            .optACINAICLStepTimer0.SettingIndex = &H0
            .optACINAICLStepTimer0.Register = &H1480
            .optACINAICLStepTimer0.StartingBit = 7
            .optACINAICLStepTimer0.NumOfBits = 2
            .optACINAICLStepTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optACINAICLStepTimer0.PartFamilyList = "SMB1380"
            .optACINAICLStepTimer0.HiddenInGUI = False
            .optACINAICLStepTimer0.PartModule = "smb2chg_dc"

            .optACINAICLStepTimer1.SettingIndex = &H1
            .optACINAICLStepTimer1.Register = &H1480
            .optACINAICLStepTimer1.StartingBit = 7
            .optACINAICLStepTimer1.NumOfBits = 2
            .optACINAICLStepTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optACINAICLStepTimer1.PartFamilyList = "SMB1380"
            .optACINAICLStepTimer1.HiddenInGUI = False
            .optACINAICLStepTimer1.PartModule = "smb2chg_dc"

            .pnlDCIN59AICLThreshold.Tag = "5V-9V AICL Threshold"
            objSecCtrl.SetCaption(frm.pnlDCIN59AICLThreshold)
            .pnlDCIN59AICLThreshold.Register = &H1481
            .pnlDCIN59AICLThreshold.StartingBit = 1
            .pnlDCIN59AICLThreshold.NumOfBits = 2
            .pnlDCIN59AICLThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCIN59AICLThreshold.PartFamilyList = "SMB1380"
            .pnlDCIN59AICLThreshold.HiddenInGUI = False
            .pnlDCIN59AICLThreshold.PartModule = "smb2chg_dc"

            .optDCIN59AICLThreshold2.SettingIndex = &H2
            .optDCIN59AICLThreshold2.Register = &H1481
            .optDCIN59AICLThreshold2.StartingBit = 1
            .optDCIN59AICLThreshold2.NumOfBits = 2
            .optDCIN59AICLThreshold2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCIN59AICLThreshold2.PartFamilyList = "SMB1380"
            .optDCIN59AICLThreshold2.HiddenInGUI = False
            .optDCIN59AICLThreshold2.PartModule = "smb2chg_dc"

            .optDCIN59AICLThreshold3.SettingIndex = &H3
            .optDCIN59AICLThreshold3.Register = &H1481
            .optDCIN59AICLThreshold3.StartingBit = 1
            .optDCIN59AICLThreshold3.NumOfBits = 2
            .optDCIN59AICLThreshold3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCIN59AICLThreshold3.PartFamilyList = "SMB1380"
            .optDCIN59AICLThreshold3.HiddenInGUI = False
            .optDCIN59AICLThreshold3.PartModule = "smb2chg_dc"

            .optDCIN59AICLThreshold0.SettingIndex = &H0
            .optDCIN59AICLThreshold0.Register = &H1481
            .optDCIN59AICLThreshold0.StartingBit = 1
            .optDCIN59AICLThreshold0.NumOfBits = 2
            .optDCIN59AICLThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCIN59AICLThreshold0.PartFamilyList = "SMB1380"
            .optDCIN59AICLThreshold0.HiddenInGUI = False
            .optDCIN59AICLThreshold0.PartModule = "smb2chg_dc"

            .optDCIN59AICLThreshold1.SettingIndex = &H1
            .optDCIN59AICLThreshold1.Register = &H1481
            .optDCIN59AICLThreshold1.StartingBit = 1
            .optDCIN59AICLThreshold1.NumOfBits = 2
            .optDCIN59AICLThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCIN59AICLThreshold1.PartFamilyList = "SMB1380"
            .optDCIN59AICLThreshold1.HiddenInGUI = False
            .optDCIN59AICLThreshold1.PartModule = "smb2chg_dc"

            .pnlDCIN5VAICLThreshold.Tag = "5V AICL Threshold"
            objSecCtrl.SetCaption(frm.pnlDCIN5VAICLThreshold)
            .pnlDCIN5VAICLThreshold.Register = &H1481
            .pnlDCIN5VAICLThreshold.StartingBit = 2
            .pnlDCIN5VAICLThreshold.NumOfBits = 1
            .pnlDCIN5VAICLThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCIN5VAICLThreshold.PartFamilyList = "SMB1380"
            .pnlDCIN5VAICLThreshold.HiddenInGUI = False
            .pnlDCIN5VAICLThreshold.PartModule = "smb2chg_dc"

            .optDCIN5VAICLThreshold0.SettingIndex = &H0
            .optDCIN5VAICLThreshold0.Register = &H1481
            .optDCIN5VAICLThreshold0.StartingBit = 2
            .optDCIN5VAICLThreshold0.NumOfBits = 1
            .optDCIN5VAICLThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCIN5VAICLThreshold0.PartFamilyList = "SMB1380"
            .optDCIN5VAICLThreshold0.HiddenInGUI = False
            .optDCIN5VAICLThreshold0.PartModule = "smb2chg_dc"

            .optDCIN5VAICLThreshold1.SettingIndex = &H1
            .optDCIN5VAICLThreshold1.Register = &H1481
            .optDCIN5VAICLThreshold1.StartingBit = 2
            .optDCIN5VAICLThreshold1.NumOfBits = 1
            .optDCIN5VAICLThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCIN5VAICLThreshold1.PartFamilyList = "SMB1380"
            .optDCIN5VAICLThreshold1.HiddenInGUI = False
            .optDCIN5VAICLThreshold1.PartModule = "smb2chg_dc"

            .pnlDCINAICLStart.Tag = "DCINAICL Start"
            objSecCtrl.SetCaption(frm.pnlDCINAICLStart)
            .pnlDCINAICLStart.Register = &H1482
            .pnlDCINAICLStart.StartingBit = 0
            .pnlDCINAICLStart.NumOfBits = 1
            .pnlDCINAICLStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCINAICLStart.PartFamilyList = "SMB1380"
            .pnlDCINAICLStart.HiddenInGUI = False
            .pnlDCINAICLStart.PartModule = "smb2chg_dc"

            .optDCINAICLStart0.SettingIndex = &H0
            .optDCINAICLStart0.Register = &H1482
            .optDCINAICLStart0.StartingBit = 0
            .optDCINAICLStart0.NumOfBits = 1
            .optDCINAICLStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAICLStart0.PartFamilyList = "SMB1380"
            .optDCINAICLStart0.HiddenInGUI = False
            .optDCINAICLStart0.PartModule = "smb2chg_dc"

            .optDCINAICLStart1.SettingIndex = &H1
            .optDCINAICLStart1.Register = &H1482
            .optDCINAICLStart1.StartingBit = 0
            .optDCINAICLStart1.NumOfBits = 1
            .optDCINAICLStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINAICLStart1.PartFamilyList = "SMB1380"
            .optDCINAICLStart1.HiddenInGUI = False
            .optDCINAICLStart1.PartModule = "smb2chg_dc"

            .pnlDIV2DGSEL.Tag = "DIV2 Falling Edge DG Time"
            objSecCtrl.SetCaption(frm.pnlDIV2DGSEL)
            .pnlDIV2DGSEL.Register = &H1490
            .pnlDIV2DGSEL.StartingBit = 1
            .pnlDIV2DGSEL.NumOfBits = 2
            .pnlDIV2DGSEL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDIV2DGSEL.PartFamilyList = "SMB1380"
            .pnlDIV2DGSEL.HiddenInGUI = False
            .pnlDIV2DGSEL.PartModule = "smb2chg_dc"

            .optDIV2DGSEL3.SettingIndex = &H3
            .optDIV2DGSEL3.Register = &H1490
            .optDIV2DGSEL3.StartingBit = 1
            .optDIV2DGSEL3.NumOfBits = 2
            .optDIV2DGSEL3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDIV2DGSEL3.PartFamilyList = "SMB1380"
            .optDIV2DGSEL3.HiddenInGUI = False
            .optDIV2DGSEL3.PartModule = "smb2chg_dc"

            .optDIV2DGSEL2.SettingIndex = &H2
            .optDIV2DGSEL2.Register = &H1490
            .optDIV2DGSEL2.StartingBit = 1
            .optDIV2DGSEL2.NumOfBits = 2
            .optDIV2DGSEL2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDIV2DGSEL2.PartFamilyList = "SMB1380"
            .optDIV2DGSEL2.HiddenInGUI = False
            .optDIV2DGSEL2.PartModule = "smb2chg_dc"

            .optDIV2DGSEL0.SettingIndex = &H0
            .optDIV2DGSEL0.Register = &H1490
            .optDIV2DGSEL0.StartingBit = 1
            .optDIV2DGSEL0.NumOfBits = 2
            .optDIV2DGSEL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDIV2DGSEL0.PartFamilyList = "SMB1380"
            .optDIV2DGSEL0.HiddenInGUI = False
            .optDIV2DGSEL0.PartModule = "smb2chg_dc"

            .optDIV2DGSEL1.SettingIndex = &H1
            .optDIV2DGSEL1.Register = &H1490
            .optDIV2DGSEL1.StartingBit = 1
            .optDIV2DGSEL1.NumOfBits = 2
            .optDIV2DGSEL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDIV2DGSEL1.PartFamilyList = "SMB1380"
            .optDIV2DGSEL1.HiddenInGUI = False
            .optDIV2DGSEL1.PartModule = "smb2chg_dc"

            .pnlWiPwrIRQTimer.Tag = "Wi Power IRQ Timer"
            objSecCtrl.SetCaption(frm.pnlWiPwrIRQTimer)
            .pnlWiPwrIRQTimer.Register = &H1491
            .pnlWiPwrIRQTimer.StartingBit = 2
            .pnlWiPwrIRQTimer.NumOfBits = 3
            .pnlWiPwrIRQTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlWiPwrIRQTimer.PartFamilyList = "SMB1380"
            .pnlWiPwrIRQTimer.HiddenInGUI = False
            .pnlWiPwrIRQTimer.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer4.SettingIndex = &H4
            .optWiPwrIRQTimer4.Register = &H1491
            .optWiPwrIRQTimer4.StartingBit = 2
            .optWiPwrIRQTimer4.NumOfBits = 3
            .optWiPwrIRQTimer4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer4.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer4.HiddenInGUI = False
            .optWiPwrIRQTimer4.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer7.SettingIndex = &H7
            .optWiPwrIRQTimer7.Register = &H1491
            .optWiPwrIRQTimer7.StartingBit = 2
            .optWiPwrIRQTimer7.NumOfBits = 3
            .optWiPwrIRQTimer7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer7.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer7.HiddenInGUI = False
            .optWiPwrIRQTimer7.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer6.SettingIndex = &H6
            .optWiPwrIRQTimer6.Register = &H1491
            .optWiPwrIRQTimer6.StartingBit = 2
            .optWiPwrIRQTimer6.NumOfBits = 3
            .optWiPwrIRQTimer6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer6.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer6.HiddenInGUI = False
            .optWiPwrIRQTimer6.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer5.SettingIndex = &H5
            .optWiPwrIRQTimer5.Register = &H1491
            .optWiPwrIRQTimer5.StartingBit = 2
            .optWiPwrIRQTimer5.NumOfBits = 3
            .optWiPwrIRQTimer5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer5.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer5.HiddenInGUI = False
            .optWiPwrIRQTimer5.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer0.SettingIndex = &H0
            .optWiPwrIRQTimer0.Register = &H1491
            .optWiPwrIRQTimer0.StartingBit = 2
            .optWiPwrIRQTimer0.NumOfBits = 3
            .optWiPwrIRQTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer0.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer0.HiddenInGUI = False
            .optWiPwrIRQTimer0.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer3.SettingIndex = &H3
            .optWiPwrIRQTimer3.Register = &H1491
            .optWiPwrIRQTimer3.StartingBit = 2
            .optWiPwrIRQTimer3.NumOfBits = 3
            .optWiPwrIRQTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer3.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer3.HiddenInGUI = False
            .optWiPwrIRQTimer3.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer2.SettingIndex = &H2
            .optWiPwrIRQTimer2.Register = &H1491
            .optWiPwrIRQTimer2.StartingBit = 2
            .optWiPwrIRQTimer2.NumOfBits = 3
            .optWiPwrIRQTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer2.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer2.HiddenInGUI = False
            .optWiPwrIRQTimer2.PartModule = "smb2chg_dc"

            .optWiPwrIRQTimer1.SettingIndex = &H1
            .optWiPwrIRQTimer1.Register = &H1491
            .optWiPwrIRQTimer1.StartingBit = 2
            .optWiPwrIRQTimer1.NumOfBits = 3
            .optWiPwrIRQTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optWiPwrIRQTimer1.PartFamilyList = "SMB1380"
            .optWiPwrIRQTimer1.HiddenInGUI = False
            .optWiPwrIRQTimer1.PartModule = "smb2chg_dc"

            .cboZINICLPT.Tag = "DIV2_EN = 0"
            .cboZINICLPT.Register = &H1492
            .cboZINICLPT.StartingBit = 7
            .cboZINICLPT.NumOfBits = 8
            .cboZINICLPT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboZINICLPT.PartFamilyList = "SMB1380"
            .cboZINICLPT.HiddenInGUI = False
            .cboZINICLPT.PartModule = "smb2chg_dc"
            UpdateControlsPerPart(frm, "ZINICL_PT")

            .cboZINICLLV.Tag = "DIV2_EN = 1 and DCIN < 6.5V"
            .cboZINICLLV.Register = &H1493
            .cboZINICLLV.StartingBit = 7
            .cboZINICLLV.NumOfBits = 8
            .cboZINICLLV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboZINICLLV.PartFamilyList = "SMB1380"
            .cboZINICLLV.HiddenInGUI = False
            .cboZINICLLV.PartModule = "smb2chg_dc"
            UpdateControlsPerPart(frm, "ZINICL_LV")

            .cboZINICLHV.Tag = "DIV2_EN = 1 and DCIN > 6.5V"
            .cboZINICLHV.Register = &H1494
            .cboZINICLHV.StartingBit = 7
            .cboZINICLHV.NumOfBits = 8
            .cboZINICLHV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboZINICLHV.PartFamilyList = "SMB1380"
            .cboZINICLHV.HiddenInGUI = False
            .cboZINICLHV.PartModule = "smb2chg_dc"
            UpdateControlsPerPart(frm, "ZINICL_HV")

            .chkChargeFunctionEnabled.Text = "WiPower CHG_OK Function Enabled"
            .chkChargeFunctionEnabled.InversePolarity = False
            .chkChargeFunctionEnabled.Register = &H1495
            .chkChargeFunctionEnabled.StartingBit = 0
            .chkChargeFunctionEnabled.NumOfBits = 1
            .chkChargeFunctionEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkChargeFunctionEnabled.PartFamilyList = "SMB1380"
            .chkChargeFunctionEnabled.HiddenInGUI = False
            .chkChargeFunctionEnabled.PartModule = "smb2chg_dc"

            .pnlChgOKControl.Tag = "CHG_OK Controlled By HW SW"
            objSecCtrl.SetCaption(frm.pnlChgOKControl)
            .pnlChgOKControl.Register = &H1495
            .pnlChgOKControl.StartingBit = 1
            .pnlChgOKControl.NumOfBits = 1
            .pnlChgOKControl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlChgOKControl.PartFamilyList = "SMB1380"
            .pnlChgOKControl.HiddenInGUI = False
            .pnlChgOKControl.PartModule = "smb2chg_dc"

            .optChgOKControl0.SettingIndex = &H0
            .optChgOKControl0.Register = &H1495
            .optChgOKControl0.StartingBit = 1
            .optChgOKControl0.NumOfBits = 1
            .optChgOKControl0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChgOKControl0.PartFamilyList = "SMB1380"
            .optChgOKControl0.HiddenInGUI = False
            .optChgOKControl0.PartModule = "smb2chg_dc"

            .optChgOKControl1.SettingIndex = &H1
            .optChgOKControl1.Register = &H1495
            .optChgOKControl1.StartingBit = 1
            .optChgOKControl1.NumOfBits = 1
            .optChgOKControl1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optChgOKControl1.PartFamilyList = "SMB1380"
            .optChgOKControl1.HiddenInGUI = False
            .optChgOKControl1.PartModule = "smb2chg_dc"

            .chkUVLODependentOnCHGOK.Text = "UVLO Dependent On CHG_OK"
            .chkUVLODependentOnCHGOK.InversePolarity = False
            .chkUVLODependentOnCHGOK.Register = &H1495
            .chkUVLODependentOnCHGOK.StartingBit = 2
            .chkUVLODependentOnCHGOK.NumOfBits = 1
            .chkUVLODependentOnCHGOK.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUVLODependentOnCHGOK.PartFamilyList = "SMB1380"
            .chkUVLODependentOnCHGOK.HiddenInGUI = False
            .chkUVLODependentOnCHGOK.PartModule = "smb2chg_dc"

            .pnlZINICLEnable.Tag = "ZIN ICL Enable Source"
            objSecCtrl.SetCaption(frm.pnlZINICLEnable)
            .pnlZINICLEnable.Register = &H1495
            .pnlZINICLEnable.StartingBit = 3
            .pnlZINICLEnable.NumOfBits = 1
            .pnlZINICLEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlZINICLEnable.PartFamilyList = "SMB1380"
            .pnlZINICLEnable.HiddenInGUI = False
            .pnlZINICLEnable.PartModule = "smb2chg_dc"

            .optZINICLEnable0.SettingIndex = &H0
            .optZINICLEnable0.Register = &H1495
            .optZINICLEnable0.StartingBit = 3
            .optZINICLEnable0.NumOfBits = 1
            .optZINICLEnable0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optZINICLEnable0.PartFamilyList = "SMB1380"
            .optZINICLEnable0.HiddenInGUI = False
            .optZINICLEnable0.PartModule = "smb2chg_dc"

            .optZINICLEnable1.SettingIndex = &H1
            .optZINICLEnable1.Register = &H1495
            .optZINICLEnable1.StartingBit = 3
            .optZINICLEnable1.NumOfBits = 1
            .optZINICLEnable1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optZINICLEnable1.PartFamilyList = "SMB1380"
            .optZINICLEnable1.HiddenInGUI = False
            .optZINICLEnable1.PartModule = "smb2chg_dc"

            .chkAICLEnableControl.Text = "AICL Enable Control"
            .chkAICLEnableControl.InversePolarity = False
            .chkAICLEnableControl.Register = &H1495
            .chkAICLEnableControl.StartingBit = 4
            .chkAICLEnableControl.NumOfBits = 1
            .chkAICLEnableControl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAICLEnableControl.PartFamilyList = "SMB1380"
            .chkAICLEnableControl.HiddenInGUI = False
            .chkAICLEnableControl.PartModule = "smb2chg_dc"

            .pnlDCINWiPwrIRQSelect.Tag = "DCIN Wipwr irq select"
            objSecCtrl.SetCaption(frm.pnlDCINWiPwrIRQSelect)
            .pnlDCINWiPwrIRQSelect.Register = &H1495
            .pnlDCINWiPwrIRQSelect.StartingBit = 5
            .pnlDCINWiPwrIRQSelect.NumOfBits = 1
            .pnlDCINWiPwrIRQSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCINWiPwrIRQSelect.PartFamilyList = "SMB1380"
            .pnlDCINWiPwrIRQSelect.HiddenInGUI = False
            .pnlDCINWiPwrIRQSelect.PartModule = "smb2chg_dc"

            .optDCINWiPwrIRQSelect0.SettingIndex = &H0
            .optDCINWiPwrIRQSelect0.Register = &H1495
            .optDCINWiPwrIRQSelect0.StartingBit = 5
            .optDCINWiPwrIRQSelect0.NumOfBits = 1
            .optDCINWiPwrIRQSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINWiPwrIRQSelect0.PartFamilyList = "SMB1380"
            .optDCINWiPwrIRQSelect0.HiddenInGUI = False
            .optDCINWiPwrIRQSelect0.PartModule = "smb2chg_dc"

            .optDCINWiPwrIRQSelect1.SettingIndex = &H1
            .optDCINWiPwrIRQSelect1.Register = &H1495
            .optDCINWiPwrIRQSelect1.StartingBit = 5
            .optDCINWiPwrIRQSelect1.NumOfBits = 1
            .optDCINWiPwrIRQSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCINWiPwrIRQSelect1.PartFamilyList = "SMB1380"
            .optDCINWiPwrIRQSelect1.HiddenInGUI = False
            .optDCINWiPwrIRQSelect1.PartModule = "smb2chg_dc"

            .chkWiPwrResetEnabled.Text = "Wi Pwr Reset Enabled"
            .chkWiPwrResetEnabled.InversePolarity = False
            .chkWiPwrResetEnabled.Register = &H1495
            .chkWiPwrResetEnabled.StartingBit = 6
            .chkWiPwrResetEnabled.NumOfBits = 1
            .chkWiPwrResetEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkWiPwrResetEnabled.PartFamilyList = "SMB1380"
            .chkWiPwrResetEnabled.HiddenInGUI = False
            .chkWiPwrResetEnabled.PartModule = "smb2chg_dc"

            .chkWiPwrBuckHoldOffModeEnabled.Text = "Wi Pwr Buck Hold Off Mode Enabled"
            .chkWiPwrBuckHoldOffModeEnabled.InversePolarity = False
            .chkWiPwrBuckHoldOffModeEnabled.Register = &H1495
            .chkWiPwrBuckHoldOffModeEnabled.StartingBit = 7
            .chkWiPwrBuckHoldOffModeEnabled.NumOfBits = 1
            .chkWiPwrBuckHoldOffModeEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkWiPwrBuckHoldOffModeEnabled.PartFamilyList = "SMB1380"
            .chkWiPwrBuckHoldOffModeEnabled.HiddenInGUI = False
            .chkWiPwrBuckHoldOffModeEnabled.PartModule = "smb2chg_dc"

            .pnlSwitchRef.Tag = "Switch Ref"
            objSecCtrl.SetCaption(frm.pnlSwitchRef)
            .pnlSwitchRef.Register = &H14C0
            .pnlSwitchRef.StartingBit = 0
            .pnlSwitchRef.NumOfBits = 1
            .pnlSwitchRef.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSwitchRef.PartFamilyList = "SMB1380"
            .pnlSwitchRef.HiddenInGUI = False
            .pnlSwitchRef.PartModule = "smb2chg_dc"

            .optSwitchRef0.SettingIndex = &H0
            .optSwitchRef0.Register = &H14C0
            .optSwitchRef0.StartingBit = 0
            .optSwitchRef0.NumOfBits = 1
            .optSwitchRef0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitchRef0.PartFamilyList = "SMB1380"
            .optSwitchRef0.HiddenInGUI = False
            .optSwitchRef0.PartModule = "smb2chg_dc"

            .optSwitchRef1.SettingIndex = &H1
            .optSwitchRef1.Register = &H14C0
            .optSwitchRef1.StartingBit = 0
            .optSwitchRef1.NumOfBits = 1
            .optSwitchRef1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitchRef1.PartFamilyList = "SMB1380"
            .optSwitchRef1.HiddenInGUI = False
            .optSwitchRef1.PartModule = "smb2chg_dc"

            .pnlTHERM2Selection.Tag = "THERM2Selection"
            objSecCtrl.SetCaption(frm.pnlTHERM2Selection)
            .pnlTHERM2Selection.Register = &H14C0
            .pnlTHERM2Selection.StartingBit = 1
            .pnlTHERM2Selection.NumOfBits = 1
            .pnlTHERM2Selection.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTHERM2Selection.PartFamilyList = "SMB1380"
            .pnlTHERM2Selection.HiddenInGUI = False
            .pnlTHERM2Selection.PartModule = "smb2chg_dc"

            .optTHERM2Selection0.SettingIndex = &H0
            .optTHERM2Selection0.Register = &H14C0
            .optTHERM2Selection0.StartingBit = 1
            .optTHERM2Selection0.NumOfBits = 1
            .optTHERM2Selection0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTHERM2Selection0.PartFamilyList = "SMB1380"
            .optTHERM2Selection0.HiddenInGUI = False
            .optTHERM2Selection0.PartModule = "smb2chg_dc"

            .optTHERM2Selection1.SettingIndex = &H1
            .optTHERM2Selection1.Register = &H14C0
            .optTHERM2Selection1.StartingBit = 1
            .optTHERM2Selection1.NumOfBits = 1
            .optTHERM2Selection1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTHERM2Selection1.PartFamilyList = "SMB1380"
            .optTHERM2Selection1.HiddenInGUI = False
            .optTHERM2Selection1.PartModule = "smb2chg_dc"

            .chkPerformClockGating.Text = "Perform Clock Gating"
            .chkPerformClockGating.InversePolarity = False
            .chkPerformClockGating.Register = &H14DE
            .chkPerformClockGating.StartingBit = 0
            .chkPerformClockGating.NumOfBits = 1
            .chkPerformClockGating.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkPerformClockGating.PartFamilyList = "SMB1380"
            .chkPerformClockGating.HiddenInGUI = False
            .chkPerformClockGating.PartModule = "smb2chg_dc"

            ' SMB2CHG_MISC 0x1600

            .ovlALERT_LEVEL.TrueColor = System.Drawing.Color.Red
            .ovlALERT_LEVEL.FalseColor = System.Drawing.Color.White
            .ovlALERT_LEVEL.Register = &H1606
            .ovlALERT_LEVEL.StartingBit = 0
            .ovlALERT_LEVEL.NumOfBits = 1
            .ovlALERT_LEVEL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlALERT_LEVEL.PartFamilyList = "SMB1380"
            .ovlALERT_LEVEL.HiddenInGUI = False
            .ovlALERT_LEVEL.PartModule = "smb2chg_misc"

            .ovlTLIM.TrueColor = System.Drawing.Color.Red
            .ovlTLIM.FalseColor = System.Drawing.Color.White
            .ovlTLIM.Register = &H1606
            .ovlTLIM.StartingBit = 1
            .ovlTLIM.NumOfBits = 1
            .ovlTLIM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTLIM.PartFamilyList = "SMB1380"
            .ovlTLIM.HiddenInGUI = False
            .ovlTLIM.PartModule = "smb2chg_misc"

            .ovlTEMP_ABOVE_RANGE.TrueColor = System.Drawing.Color.Lime
            .ovlTEMP_ABOVE_RANGE.FalseColor = System.Drawing.Color.White
            .ovlTEMP_ABOVE_RANGE.Register = &H1606
            .ovlTEMP_ABOVE_RANGE.StartingBit = 2
            .ovlTEMP_ABOVE_RANGE.NumOfBits = 1
            .ovlTEMP_ABOVE_RANGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTEMP_ABOVE_RANGE.PartFamilyList = "SMB1380"
            .ovlTEMP_ABOVE_RANGE.HiddenInGUI = False
            .ovlTEMP_ABOVE_RANGE.PartModule = "smb2chg_misc"

            .ovlTEMP_WITHIN_RANGE.TrueColor = System.Drawing.Color.Lime
            .ovlTEMP_WITHIN_RANGE.FalseColor = System.Drawing.Color.White
            .ovlTEMP_WITHIN_RANGE.Register = &H1606
            .ovlTEMP_WITHIN_RANGE.StartingBit = 3
            .ovlTEMP_WITHIN_RANGE.NumOfBits = 1
            .ovlTEMP_WITHIN_RANGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTEMP_WITHIN_RANGE.PartFamilyList = "SMB1380"
            .ovlTEMP_WITHIN_RANGE.HiddenInGUI = False
            .ovlTEMP_WITHIN_RANGE.PartModule = "smb2chg_misc"

            .ovlTEMP_BELOW_RANGE.TrueColor = System.Drawing.Color.Lime
            .ovlTEMP_BELOW_RANGE.FalseColor = System.Drawing.Color.White
            .ovlTEMP_BELOW_RANGE.Register = &H1606
            .ovlTEMP_BELOW_RANGE.StartingBit = 4
            .ovlTEMP_BELOW_RANGE.NumOfBits = 1
            .ovlTEMP_BELOW_RANGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTEMP_BELOW_RANGE.PartFamilyList = "SMB1380"
            .ovlTEMP_BELOW_RANGE.HiddenInGUI = False
            .ovlTEMP_BELOW_RANGE.PartModule = "smb2chg_misc"

            .ovlTHERMREG_DISABLED.TrueColor = System.Drawing.Color.Lime
            .ovlTHERMREG_DISABLED.FalseColor = System.Drawing.Color.White
            .ovlTHERMREG_DISABLED.Register = &H1606
            .ovlTHERMREG_DISABLED.StartingBit = 5
            .ovlTHERMREG_DISABLED.NumOfBits = 1
            .ovlTHERMREG_DISABLED.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTHERMREG_DISABLED.PartFamilyList = "SMB1380"
            .ovlTHERMREG_DISABLED.HiddenInGUI = False
            .ovlTHERMREG_DISABLED.PartModule = "smb2chg_misc"

            .ovlThermRegActive.TrueColor = System.Drawing.Color.Lime
            .ovlThermRegActive.FalseColor = System.Drawing.Color.White
            .ovlThermRegActive.Register = &H1606
            .ovlThermRegActive.StartingBit = 6
            .ovlThermRegActive.NumOfBits = 1
            .ovlThermRegActive.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlThermRegActive.PartFamilyList = "SMB1380"
            .ovlThermRegActive.HiddenInGUI = False
            .ovlThermRegActive.PartModule = "smb2chg_misc"

            .lblICLStatus.Register = &H1607
            .lblICLStatus.StartingBit = 7
            .lblICLStatus.NumOfBits = 8
            .lblICLStatus.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblICLStatus.PartFamilyList = "SMB1380"
            .lblICLStatus.HiddenInGUI = False
            .lblICLStatus.PartModule = "smb2chg_misc"
            UpdateControlsPerPart(frm, "ICLStatus")

            .lblICLStatus5V.Register = &H1608
            .lblICLStatus5V.StartingBit = 7
            .lblICLStatus5V.NumOfBits = 8
            .lblICLStatus5V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblICLStatus5V.PartFamilyList = "SMB1380"
            .lblICLStatus5V.HiddenInGUI = False
            .lblICLStatus5V.PartModule = "smb2chg_misc"
            UpdateControlsPerPart(frm, "ICL5VStatus")

            .lblICLStatus9V.Register = &H1609
            .lblICLStatus9V.StartingBit = 7
            .lblICLStatus9V.NumOfBits = 8
            .lblICLStatus9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .lblICLStatus9V.PartFamilyList = "SMB1380"
            .lblICLStatus9V.HiddenInGUI = False
            .lblICLStatus9V.PartModule = "smb2chg_misc"
            UpdateControlsPerPart(frm, "ICL9VStatus")

            .ovlAICL_DONE.TrueColor = System.Drawing.Color.Lime
            .ovlAICL_DONE.FalseColor = System.Drawing.Color.White
            .ovlAICL_DONE.Register = &H160A
            .ovlAICL_DONE.StartingBit = 0
            .ovlAICL_DONE.NumOfBits = 1
            .ovlAICL_DONE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAICL_DONE.PartFamilyList = "SMB1380"
            .ovlAICL_DONE.HiddenInGUI = False
            .ovlAICL_DONE.PartModule = "smb2chg_misc"

            .ovlAICL_FAIL.TrueColor = System.Drawing.Color.Red
            .ovlAICL_FAIL.FalseColor = System.Drawing.Color.White
            .ovlAICL_FAIL.Register = &H160A
            .ovlAICL_FAIL.StartingBit = 1
            .ovlAICL_FAIL.NumOfBits = 1
            .ovlAICL_FAIL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAICL_FAIL.PartFamilyList = "SMB1380"
            .ovlAICL_FAIL.HiddenInGUI = False
            .ovlAICL_FAIL.PartModule = "smb2chg_misc"

            .ovlICL_IMIN.TrueColor = System.Drawing.Color.Lime
            .ovlICL_IMIN.FalseColor = System.Drawing.Color.White
            .ovlICL_IMIN.Register = &H160A
            .ovlICL_IMIN.StartingBit = 2
            .ovlICL_IMIN.NumOfBits = 1
            .ovlICL_IMIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlICL_IMIN.PartFamilyList = "SMB1380"
            .ovlICL_IMIN.HiddenInGUI = False
            .ovlICL_IMIN.PartModule = "smb2chg_misc"

            .ovlDCIN_CH_COLLAPSE.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_CH_COLLAPSE.FalseColor = System.Drawing.Color.White
            .ovlDCIN_CH_COLLAPSE.Register = &H160A
            .ovlDCIN_CH_COLLAPSE.StartingBit = 3
            .ovlDCIN_CH_COLLAPSE.NumOfBits = 1
            .ovlDCIN_CH_COLLAPSE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_CH_COLLAPSE.PartFamilyList = "SMB1380"
            .ovlDCIN_CH_COLLAPSE.HiddenInGUI = False
            .ovlDCIN_CH_COLLAPSE.PartModule = "smb2chg_misc"

            .ovlUSBIN_CH_COLLAPSE.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_CH_COLLAPSE.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_CH_COLLAPSE.Register = &H160A
            .ovlUSBIN_CH_COLLAPSE.StartingBit = 4
            .ovlUSBIN_CH_COLLAPSE.NumOfBits = 1
            .ovlUSBIN_CH_COLLAPSE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_CH_COLLAPSE.PartFamilyList = "SMB1380"
            .ovlUSBIN_CH_COLLAPSE.HiddenInGUI = False
            .ovlUSBIN_CH_COLLAPSE.PartModule = "smb2chg_misc"

            .ovlHIGHEST_DC.TrueColor = System.Drawing.Color.Lime
            .ovlHIGHEST_DC.FalseColor = System.Drawing.Color.White
            .ovlHIGHEST_DC.Register = &H160A
            .ovlHIGHEST_DC.StartingBit = 5
            .ovlHIGHEST_DC.NumOfBits = 1
            .ovlHIGHEST_DC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlHIGHEST_DC.PartFamilyList = "SMB1380"
            .ovlHIGHEST_DC.HiddenInGUI = False
            .ovlHIGHEST_DC.PartModule = "smb2chg_misc"

            .ovlSOFT_ILIMIT.TrueColor = System.Drawing.Color.Lime
            .ovlSOFT_ILIMIT.FalseColor = System.Drawing.Color.White
            .ovlSOFT_ILIMIT.Register = &H160A
            .ovlSOFT_ILIMIT.StartingBit = 6
            .ovlSOFT_ILIMIT.NumOfBits = 1
            .ovlSOFT_ILIMIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSOFT_ILIMIT.PartFamilyList = "SMB1380"
            .ovlSOFT_ILIMIT.HiddenInGUI = False
            .ovlSOFT_ILIMIT.PartModule = "smb2chg_misc"

            .ovlAICL_STATUS_7.TrueColor = System.Drawing.Color.Lime
            .ovlAICL_STATUS_7.FalseColor = System.Drawing.Color.White
            .ovlAICL_STATUS_7.Register = &H160A
            .ovlAICL_STATUS_7.StartingBit = 7
            .ovlAICL_STATUS_7.NumOfBits = 1
            .ovlAICL_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAICL_STATUS_7.PartFamilyList = "SMB1380"
            .ovlAICL_STATUS_7.HiddenInGUI = False
            .ovlAICL_STATUS_7.PartModule = "smb2chg_misc"

            .ovlUSE_USBIN.TrueColor = System.Drawing.Color.Lime
            .ovlUSE_USBIN.FalseColor = System.Drawing.Color.White
            .ovlUSE_USBIN.Register = &H160B
            .ovlUSE_USBIN.StartingBit = 0
            .ovlUSE_USBIN.NumOfBits = 1
            .ovlUSE_USBIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSE_USBIN.PartFamilyList = "SMB1380"
            .ovlUSE_USBIN.HiddenInGUI = False
            .ovlUSE_USBIN.PartModule = "smb2chg_misc"

            .ovlUSE_DCIN.TrueColor = System.Drawing.Color.Lime
            .ovlUSE_DCIN.FalseColor = System.Drawing.Color.White
            .ovlUSE_DCIN.Register = &H160B
            .ovlUSE_DCIN.StartingBit = 1
            .ovlUSE_DCIN.NumOfBits = 1
            .ovlUSE_DCIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSE_DCIN.PartFamilyList = "SMB1380"
            .ovlUSE_DCIN.HiddenInGUI = False
            .ovlUSE_DCIN.PartModule = "smb2chg_misc"

            .ovlUSBIN_SUSPEND.TrueColor = System.Drawing.Color.Red
            .ovlUSBIN_SUSPEND.FalseColor = System.Drawing.Color.White
            .ovlUSBIN_SUSPEND.Register = &H160B
            .ovlUSBIN_SUSPEND.StartingBit = 2
            .ovlUSBIN_SUSPEND.NumOfBits = 1
            .ovlUSBIN_SUSPEND.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlUSBIN_SUSPEND.PartFamilyList = "SMB1380"
            .ovlUSBIN_SUSPEND.HiddenInGUI = False
            .ovlUSBIN_SUSPEND.PartModule = "smb2chg_misc"

            .ovlDCIN_SUSPEND.TrueColor = System.Drawing.Color.Red
            .ovlDCIN_SUSPEND.FalseColor = System.Drawing.Color.White
            .ovlDCIN_SUSPEND.Register = &H160B
            .ovlDCIN_SUSPEND.StartingBit = 3
            .ovlDCIN_SUSPEND.NumOfBits = 1
            .ovlDCIN_SUSPEND.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlDCIN_SUSPEND.PartFamilyList = "SMB1380"
            .ovlDCIN_SUSPEND.HiddenInGUI = False
            .ovlDCIN_SUSPEND.PartModule = "smb2chg_misc"

            .ovlINPUT_SS_DONE.TrueColor = System.Drawing.Color.Lime
            .ovlINPUT_SS_DONE.FalseColor = System.Drawing.Color.White
            .ovlINPUT_SS_DONE.Register = &H160B
            .ovlINPUT_SS_DONE.StartingBit = 4
            .ovlINPUT_SS_DONE.NumOfBits = 1
            .ovlINPUT_SS_DONE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlINPUT_SS_DONE.PartFamilyList = "SMB1380"
            .ovlINPUT_SS_DONE.HiddenInGUI = False
            .ovlINPUT_SS_DONE.PartModule = "smb2chg_misc"

            .ovlVALID_INPUT_POWER_SOURCE.TrueColor = System.Drawing.Color.Lime
            .ovlVALID_INPUT_POWER_SOURCE.FalseColor = System.Drawing.Color.White
            .ovlVALID_INPUT_POWER_SOURCE.Register = &H160B
            .ovlVALID_INPUT_POWER_SOURCE.StartingBit = 5
            .ovlVALID_INPUT_POWER_SOURCE.NumOfBits = 1
            .ovlVALID_INPUT_POWER_SOURCE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlVALID_INPUT_POWER_SOURCE.PartFamilyList = "SMB1380"
            .ovlVALID_INPUT_POWER_SOURCE.HiddenInGUI = False
            .ovlVALID_INPUT_POWER_SOURCE.PartModule = "smb2chg_misc"

            .ovlBuckOC.TrueColor = System.Drawing.Color.Red
            .ovlBuckOC.FalseColor = System.Drawing.Color.White
            .ovlBuckOC.Register = &H160B
            .ovlBuckOC.StartingBit = 6
            .ovlBuckOC.NumOfBits = 1
            .ovlBuckOC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlBuckOC.PartFamilyList = "SMB1380"
            .ovlBuckOC.HiddenInGUI = False
            .ovlBuckOC.PartModule = "smb2chg_misc"

            .ovlWDOG_SNARL_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlWDOG_SNARL_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlWDOG_SNARL_RT_STS.Register = &H1610
            .ovlWDOG_SNARL_RT_STS.StartingBit = 0
            .ovlWDOG_SNARL_RT_STS.NumOfBits = 1
            .ovlWDOG_SNARL_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWDOG_SNARL_RT_STS.PartFamilyList = "SMB1380"
            .ovlWDOG_SNARL_RT_STS.HiddenInGUI = False
            .ovlWDOG_SNARL_RT_STS.PartModule = "smb2chg_misc"

            .ovlWDOG_BARK_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlWDOG_BARK_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlWDOG_BARK_RT_STS.Register = &H1610
            .ovlWDOG_BARK_RT_STS.StartingBit = 1
            .ovlWDOG_BARK_RT_STS.NumOfBits = 1
            .ovlWDOG_BARK_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWDOG_BARK_RT_STS.PartFamilyList = "SMB1380"
            .ovlWDOG_BARK_RT_STS.HiddenInGUI = False
            .ovlWDOG_BARK_RT_STS.PartModule = "smb2chg_misc"

            .ovlAICL_FAIL_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlAICL_FAIL_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlAICL_FAIL_RT_STS.Register = &H1610
            .ovlAICL_FAIL_RT_STS.StartingBit = 2
            .ovlAICL_FAIL_RT_STS.NumOfBits = 1
            .ovlAICL_FAIL_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAICL_FAIL_RT_STS.PartFamilyList = "SMB1380"
            .ovlAICL_FAIL_RT_STS.HiddenInGUI = False
            .ovlAICL_FAIL_RT_STS.PartModule = "smb2chg_misc"

            .ovlAICL_DONE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlAICL_DONE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlAICL_DONE_RT_STS.Register = &H1610
            .ovlAICL_DONE_RT_STS.StartingBit = 3
            .ovlAICL_DONE_RT_STS.NumOfBits = 1
            .ovlAICL_DONE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAICL_DONE_RT_STS.PartFamilyList = "SMB1380"
            .ovlAICL_DONE_RT_STS.HiddenInGUI = False
            .ovlAICL_DONE_RT_STS.PartModule = "smb2chg_misc"

            .ovlHIGH_DUTY_CYCLE_RT_STS.TrueColor = System.Drawing.Color.Red
            .ovlHIGH_DUTY_CYCLE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlHIGH_DUTY_CYCLE_RT_STS.Register = &H1610
            .ovlHIGH_DUTY_CYCLE_RT_STS.StartingBit = 4
            .ovlHIGH_DUTY_CYCLE_RT_STS.NumOfBits = 1
            .ovlHIGH_DUTY_CYCLE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlHIGH_DUTY_CYCLE_RT_STS.PartFamilyList = "SMB1380"
            .ovlHIGH_DUTY_CYCLE_RT_STS.HiddenInGUI = False
            .ovlHIGH_DUTY_CYCLE_RT_STS.PartModule = "smb2chg_misc"

            .ovlINPUT_CURRENT_LIMITING_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlINPUT_CURRENT_LIMITING_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlINPUT_CURRENT_LIMITING_RT_STS.Register = &H1610
            .ovlINPUT_CURRENT_LIMITING_RT_STS.StartingBit = 5
            .ovlINPUT_CURRENT_LIMITING_RT_STS.NumOfBits = 1
            .ovlINPUT_CURRENT_LIMITING_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlINPUT_CURRENT_LIMITING_RT_STS.PartFamilyList = "SMB1380"
            .ovlINPUT_CURRENT_LIMITING_RT_STS.HiddenInGUI = False
            .ovlINPUT_CURRENT_LIMITING_RT_STS.PartModule = "smb2chg_misc"

            .ovlTEMPERATURE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlTEMPERATURE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlTEMPERATURE_CHANGE_RT_STS.Register = &H1610
            .ovlTEMPERATURE_CHANGE_RT_STS.StartingBit = 6
            .ovlTEMPERATURE_CHANGE_RT_STS.NumOfBits = 1
            .ovlTEMPERATURE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTEMPERATURE_CHANGE_RT_STS.PartFamilyList = "SMB1380"
            .ovlTEMPERATURE_CHANGE_RT_STS.HiddenInGUI = False
            .ovlTEMPERATURE_CHANGE_RT_STS.PartModule = "smb2chg_misc"

            .ovlSWITCHER_POWER_OK_RT_STS.TrueColor = System.Drawing.Color.Lime
            .ovlSWITCHER_POWER_OK_RT_STS.FalseColor = System.Drawing.Color.White
            .ovlSWITCHER_POWER_OK_RT_STS.Register = &H1610
            .ovlSWITCHER_POWER_OK_RT_STS.StartingBit = 7
            .ovlSWITCHER_POWER_OK_RT_STS.NumOfBits = 1
            .ovlSWITCHER_POWER_OK_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSWITCHER_POWER_OK_RT_STS.PartFamilyList = "SMB1380"
            .ovlSWITCHER_POWER_OK_RT_STS.HiddenInGUI = False
            .ovlSWITCHER_POWER_OK_RT_STS.PartModule = "smb2chg_misc"

            .ovlWDOG_SNARL_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlWDOG_SNARL_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlWDOG_SNARL_LATCHED_STS.Register = &H1618
            .ovlWDOG_SNARL_LATCHED_STS.StartingBit = 0
            .ovlWDOG_SNARL_LATCHED_STS.NumOfBits = 1
            .ovlWDOG_SNARL_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWDOG_SNARL_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlWDOG_SNARL_LATCHED_STS.HiddenInGUI = False
            .ovlWDOG_SNARL_LATCHED_STS.PartModule = "smb2chg_misc"

            .ovlWDOG_BARK_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlWDOG_BARK_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlWDOG_BARK_LATCHED_STS.Register = &H1618
            .ovlWDOG_BARK_LATCHED_STS.StartingBit = 1
            .ovlWDOG_BARK_LATCHED_STS.NumOfBits = 1
            .ovlWDOG_BARK_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlWDOG_BARK_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlWDOG_BARK_LATCHED_STS.HiddenInGUI = False
            .ovlWDOG_BARK_LATCHED_STS.PartModule = "smb2chg_misc"

            .ovlAICL_FAIL_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlAICL_FAIL_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlAICL_FAIL_LATCHED_STS.Register = &H1618
            .ovlAICL_FAIL_LATCHED_STS.StartingBit = 2
            .ovlAICL_FAIL_LATCHED_STS.NumOfBits = 1
            .ovlAICL_FAIL_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAICL_FAIL_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlAICL_FAIL_LATCHED_STS.HiddenInGUI = False
            .ovlAICL_FAIL_LATCHED_STS.PartModule = "smb2chg_misc"

            .ovlAICL_DONE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlAICL_DONE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlAICL_DONE_LATCHED_STS.Register = &H1618
            .ovlAICL_DONE_LATCHED_STS.StartingBit = 3
            .ovlAICL_DONE_LATCHED_STS.NumOfBits = 1
            .ovlAICL_DONE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlAICL_DONE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlAICL_DONE_LATCHED_STS.HiddenInGUI = False
            .ovlAICL_DONE_LATCHED_STS.PartModule = "smb2chg_misc"

            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.TrueColor = System.Drawing.Color.Red
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.Register = &H1618
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.StartingBit = 4
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.NumOfBits = 1
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.HiddenInGUI = False
            .ovlHIGH_DUTY_CYCLE_LATCHED_STS.PartModule = "smb2chg_misc"

            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.Register = &H1618
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.StartingBit = 5
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.NumOfBits = 1
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.HiddenInGUI = False
            .ovlINPUT_CURRENT_LIMITING_LATCHED_STS.PartModule = "smb2chg_misc"

            .ovlTEMPERATURE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.Register = &H1618
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.StartingBit = 6
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.NumOfBits = 1
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.HiddenInGUI = False
            .ovlTEMPERATURE_CHANGE_LATCHED_STS.PartModule = "smb2chg_misc"

            .ovlSWITCHER_POWER_OK_LATCHED_STS.TrueColor = System.Drawing.Color.Lime
            .ovlSWITCHER_POWER_OK_LATCHED_STS.FalseColor = System.Drawing.Color.White
            .ovlSWITCHER_POWER_OK_LATCHED_STS.Register = &H1618
            .ovlSWITCHER_POWER_OK_LATCHED_STS.StartingBit = 7
            .ovlSWITCHER_POWER_OK_LATCHED_STS.NumOfBits = 1
            .ovlSWITCHER_POWER_OK_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Status
            .ovlSWITCHER_POWER_OK_LATCHED_STS.PartFamilyList = "SMB1380"
            .ovlSWITCHER_POWER_OK_LATCHED_STS.HiddenInGUI = False
            .ovlSWITCHER_POWER_OK_LATCHED_STS.PartModule = "smb2chg_misc"

            .chkCommandAFP_Mode.Text = "Command AFP Mode"
            .chkCommandAFP_Mode.InversePolarity = False
            .chkCommandAFP_Mode.Register = &H1641
            .chkCommandAFP_Mode.StartingBit = 0
            .chkCommandAFP_Mode.NumOfBits = 1
            .chkCommandAFP_Mode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandAFP_Mode.PartFamilyList = "SMB1380"
            .chkCommandAFP_Mode.HiddenInGUI = False
            .chkCommandAFP_Mode.PartModule = "smb2chg_misc"

            .chkCommandGSM_PA_ON_ADJ_EN.Text = "Command GSM PA ON ADJ EN"
            .chkCommandGSM_PA_ON_ADJ_EN.InversePolarity = False
            .chkCommandGSM_PA_ON_ADJ_EN.Register = &H1642
            .chkCommandGSM_PA_ON_ADJ_EN.StartingBit = 0
            .chkCommandGSM_PA_ON_ADJ_EN.NumOfBits = 1
            .chkCommandGSM_PA_ON_ADJ_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandGSM_PA_ON_ADJ_EN.PartFamilyList = "SMB1380"
            .chkCommandGSM_PA_ON_ADJ_EN.HiddenInGUI = False
            .chkCommandGSM_PA_ON_ADJ_EN.PartModule = "smb2chg_misc"

            .chkCommandBarkBiteWD.Text = "Command Bark Bite WD"
            .chkCommandBarkBiteWD.InversePolarity = False
            .chkCommandBarkBiteWD.Register = &H1643
            .chkCommandBarkBiteWD.StartingBit = 0
            .chkCommandBarkBiteWD.NumOfBits = 1
            .chkCommandBarkBiteWD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandBarkBiteWD.PartFamilyList = "SMB1380"
            .chkCommandBarkBiteWD.HiddenInGUI = False
            .chkCommandBarkBiteWD.PartModule = "smb2chg_misc"

            .chkCommandPHYON.Text = "Command PHYON"
            .chkCommandPHYON.InversePolarity = False
            .chkCommandPHYON.Register = &H1644
            .chkCommandPHYON.StartingBit = 0
            .chkCommandPHYON.NumOfBits = 1
            .chkCommandPHYON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Command
            .chkCommandPHYON.PartFamilyList = "SMB1380"
            .chkCommandPHYON.HiddenInGUI = False
            .chkCommandPHYON.PartModule = "smb2chg_misc"

            .chkWatchdogTimerEnabled.Text = "Watchdog Timer Enabled"
            .chkWatchdogTimerEnabled.InversePolarity = False
            .chkWatchdogTimerEnabled.Register = &H1651
            .chkWatchdogTimerEnabled.StartingBit = 0
            .chkWatchdogTimerEnabled.NumOfBits = 1
            .chkWatchdogTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkWatchdogTimerEnabled.PartFamilyList = "SMB1380"
            .chkWatchdogTimerEnabled.HiddenInGUI = False
            .chkWatchdogTimerEnabled.PartModule = "smb2chg_misc"

            .chkWDTimerOnPluginEnable.Text = "WD Timer On Plugin Enable"
            .chkWDTimerOnPluginEnable.InversePolarity = False
            .chkWDTimerOnPluginEnable.Register = &H1651
            .chkWDTimerOnPluginEnable.StartingBit = 1
            .chkWDTimerOnPluginEnable.NumOfBits = 1
            .chkWDTimerOnPluginEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkWDTimerOnPluginEnable.PartFamilyList = "SMB1380"
            .chkWDTimerOnPluginEnable.HiddenInGUI = False
            .chkWDTimerOnPluginEnable.PartModule = "smb2chg_misc"

            .chkBarkWatchdogIntEnabled.Text = "Bark Watchdog Int Enabled"
            .chkBarkWatchdogIntEnabled.InversePolarity = False
            .chkBarkWatchdogIntEnabled.Register = &H1651
            .chkBarkWatchdogIntEnabled.StartingBit = 2
            .chkBarkWatchdogIntEnabled.NumOfBits = 1
            .chkBarkWatchdogIntEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBarkWatchdogIntEnabled.PartFamilyList = "SMB1380"
            .chkBarkWatchdogIntEnabled.HiddenInGUI = False
            .chkBarkWatchdogIntEnabled.PartModule = "smb2chg_misc"

            .chkBiteWatchdogIntEnabled.Text = "Bite Watchdog Int Enabled"
            .chkBiteWatchdogIntEnabled.InversePolarity = False
            .chkBiteWatchdogIntEnabled.Register = &H1651
            .chkBiteWatchdogIntEnabled.StartingBit = 3
            .chkBiteWatchdogIntEnabled.NumOfBits = 1
            .chkBiteWatchdogIntEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBiteWatchdogIntEnabled.PartFamilyList = "SMB1380"
            .chkBiteWatchdogIntEnabled.HiddenInGUI = False
            .chkBiteWatchdogIntEnabled.PartModule = "smb2chg_misc"

            .chkStopChgBiteWDogExpiryEnable.Text = "Stop Chg Bite W Dog Expiry Enable"
            .chkStopChgBiteWDogExpiryEnable.InversePolarity = False
            .chkStopChgBiteWDogExpiryEnable.Register = &H1651
            .chkStopChgBiteWDogExpiryEnable.StartingBit = 4
            .chkStopChgBiteWDogExpiryEnable.NumOfBits = 1
            .chkStopChgBiteWDogExpiryEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkStopChgBiteWDogExpiryEnable.PartFamilyList = "SMB1380"
            .chkStopChgBiteWDogExpiryEnable.HiddenInGUI = False
            .chkStopChgBiteWDogExpiryEnable.PartModule = "smb2chg_misc"

            .chkAFPWatchdogTimerEnabled.Text = "AFP Watchdog Timer Enabled"
            .chkAFPWatchdogTimerEnabled.InversePolarity = False
            .chkAFPWatchdogTimerEnabled.Register = &H1651
            .chkAFPWatchdogTimerEnabled.StartingBit = 5
            .chkAFPWatchdogTimerEnabled.NumOfBits = 1
            .chkAFPWatchdogTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAFPWatchdogTimerEnabled.PartFamilyList = "SMB1380"
            .chkAFPWatchdogTimerEnabled.HiddenInGUI = False
            .chkAFPWatchdogTimerEnabled.PartModule = "smb2chg_misc"

            .pnlUSBPHYONConfig.Tag = "USBPHYON Config"
            objSecCtrl.SetCaption(frm.pnlUSBPHYONConfig)
            .pnlUSBPHYONConfig.Register = &H1652
            .pnlUSBPHYONConfig.StartingBit = 0
            .pnlUSBPHYONConfig.NumOfBits = 1
            .pnlUSBPHYONConfig.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBPHYONConfig.PartFamilyList = "SMB1380"
            .pnlUSBPHYONConfig.HiddenInGUI = False
            .pnlUSBPHYONConfig.PartModule = "smb2chg_misc"

            .optUSBPHYONConfig0.SettingIndex = &H0
            .optUSBPHYONConfig0.Register = &H1652
            .optUSBPHYONConfig0.StartingBit = 0
            .optUSBPHYONConfig0.NumOfBits = 1
            .optUSBPHYONConfig0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBPHYONConfig0.PartFamilyList = "SMB1380"
            .optUSBPHYONConfig0.HiddenInGUI = False
            .optUSBPHYONConfig0.PartModule = "smb2chg_misc"

            .optUSBPHYONConfig1.SettingIndex = &H1
            .optUSBPHYONConfig1.Register = &H1652
            .optUSBPHYONConfig1.StartingBit = 0
            .optUSBPHYONConfig1.NumOfBits = 1
            .optUSBPHYONConfig1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBPHYONConfig1.PartFamilyList = "SMB1380"
            .optUSBPHYONConfig1.HiddenInGUI = False
            .optUSBPHYONConfig1.PartModule = "smb2chg_misc"

            .chkDisableShipModeSHDN.Text = "Disable Ship Mode SHDN"
            .chkDisableShipModeSHDN.InversePolarity = False
            .chkDisableShipModeSHDN.Register = &H1652
            .chkDisableShipModeSHDN.StartingBit = 3
            .chkDisableShipModeSHDN.NumOfBits = 1
            .chkDisableShipModeSHDN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableShipModeSHDN.PartFamilyList = "SMB1380"
            .chkDisableShipModeSHDN.HiddenInGUI = False
            .chkDisableShipModeSHDN.PartModule = "smb2chg_misc"

            .chkAllowShipShdn.Text = "Allow Ship Shdn"
            .chkAllowShipShdn.InversePolarity = False
            .chkAllowShipShdn.Register = &H1652
            .chkAllowShipShdn.StartingBit = 4
            .chkAllowShipShdn.NumOfBits = 1
            .chkAllowShipShdn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAllowShipShdn.PartFamilyList = "SMB1380"
            .chkAllowShipShdn.HiddenInGUI = False
            .chkAllowShipShdn.PartModule = "smb2chg_misc"

            .pnlUSBEnablePolarity.Tag = "USB Enable Polarity"
            objSecCtrl.SetCaption(frm.pnlUSBEnablePolarity)
            .pnlUSBEnablePolarity.Register = &H1652
            .pnlUSBEnablePolarity.StartingBit = 5
            .pnlUSBEnablePolarity.NumOfBits = 1
            .pnlUSBEnablePolarity.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlUSBEnablePolarity.PartFamilyList = "SMB1380"
            .pnlUSBEnablePolarity.HiddenInGUI = False
            .pnlUSBEnablePolarity.PartModule = "smb2chg_misc"

            .optUSBEnablePolarity0.SettingIndex = &H0
            .optUSBEnablePolarity0.Register = &H1652
            .optUSBEnablePolarity0.StartingBit = 5
            .optUSBEnablePolarity0.NumOfBits = 1
            .optUSBEnablePolarity0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBEnablePolarity0.PartFamilyList = "SMB1380"
            .optUSBEnablePolarity0.HiddenInGUI = False
            .optUSBEnablePolarity0.PartModule = "smb2chg_misc"

            .optUSBEnablePolarity1.SettingIndex = &H1
            .optUSBEnablePolarity1.Register = &H1652
            .optUSBEnablePolarity1.StartingBit = 5
            .optUSBEnablePolarity1.NumOfBits = 1
            .optUSBEnablePolarity1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optUSBEnablePolarity1.PartFamilyList = "SMB1380"
            .optUSBEnablePolarity1.HiddenInGUI = False
            .optUSBEnablePolarity1.PartModule = "smb2chg_misc"

            .pnlDCEnablePolarity.Tag = "DC Enable Polarity"
            objSecCtrl.SetCaption(frm.pnlDCEnablePolarity)
            .pnlDCEnablePolarity.Register = &H1652
            .pnlDCEnablePolarity.StartingBit = 6
            .pnlDCEnablePolarity.NumOfBits = 1
            .pnlDCEnablePolarity.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlDCEnablePolarity.PartFamilyList = "SMB1380"
            .pnlDCEnablePolarity.HiddenInGUI = False
            .pnlDCEnablePolarity.PartModule = "smb2chg_misc"

            .optDCEnablePolarity0.SettingIndex = &H0
            .optDCEnablePolarity0.Register = &H1652
            .optDCEnablePolarity0.StartingBit = 6
            .optDCEnablePolarity0.NumOfBits = 1
            .optDCEnablePolarity0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCEnablePolarity0.PartFamilyList = "SMB1380"
            .optDCEnablePolarity0.HiddenInGUI = False
            .optDCEnablePolarity0.PartModule = "smb2chg_misc"

            .optDCEnablePolarity1.SettingIndex = &H1
            .optDCEnablePolarity1.Register = &H1652
            .optDCEnablePolarity1.StartingBit = 6
            .optDCEnablePolarity1.NumOfBits = 1
            .optDCEnablePolarity1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optDCEnablePolarity1.PartFamilyList = "SMB1380"
            .optDCEnablePolarity1.HiddenInGUI = False
            .optDCEnablePolarity1.PartModule = "smb2chg_misc"

            .pnlBuckOCDG.Tag = "Buck OCDG"
            objSecCtrl.SetCaption(frm.pnlBuckOCDG)
            .pnlBuckOCDG.Register = &H1652
            .pnlBuckOCDG.StartingBit = 7
            .pnlBuckOCDG.NumOfBits = 1
            .pnlBuckOCDG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBuckOCDG.PartFamilyList = "SMB1380"
            .pnlBuckOCDG.HiddenInGUI = False
            .pnlBuckOCDG.PartModule = "smb2chg_misc"

            .optBuckOCDG0.SettingIndex = &H0
            .optBuckOCDG0.Register = &H1652
            .optBuckOCDG0.StartingBit = 7
            .optBuckOCDG0.NumOfBits = 1
            .optBuckOCDG0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckOCDG0.PartFamilyList = "SMB1380"
            .optBuckOCDG0.HiddenInGUI = False
            .optBuckOCDG0.PartModule = "smb2chg_misc"

            .optBuckOCDG1.SettingIndex = &H1
            .optBuckOCDG1.Register = &H1652
            .optBuckOCDG1.StartingBit = 7
            .optBuckOCDG1.NumOfBits = 1
            .optBuckOCDG1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckOCDG1.PartFamilyList = "SMB1380"
            .optBuckOCDG1.HiddenInGUI = False
            .optBuckOCDG1.PartModule = "smb2chg_misc"

            .pnlSnarlWDTimer.Tag = "Snarl WD Timer"
            objSecCtrl.SetCaption(frm.pnlSnarlWDTimer)
            .pnlSnarlWDTimer.Register = &H1653
            .pnlSnarlWDTimer.StartingBit = 2
            .pnlSnarlWDTimer.NumOfBits = 3
            .pnlSnarlWDTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSnarlWDTimer.PartFamilyList = "SMB1380"
            .pnlSnarlWDTimer.HiddenInGUI = False
            .pnlSnarlWDTimer.PartModule = "smb2chg_misc"

            .optSnarlWDTimer6.SettingIndex = &H6
            .optSnarlWDTimer6.Register = &H1653
            .optSnarlWDTimer6.StartingBit = 2
            .optSnarlWDTimer6.NumOfBits = 3
            .optSnarlWDTimer6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer6.PartFamilyList = "SMB1380"
            .optSnarlWDTimer6.HiddenInGUI = False
            .optSnarlWDTimer6.PartModule = "smb2chg_misc"

            .optSnarlWDTimer7.SettingIndex = &H7
            .optSnarlWDTimer7.Register = &H1653
            .optSnarlWDTimer7.StartingBit = 2
            .optSnarlWDTimer7.NumOfBits = 3
            .optSnarlWDTimer7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer7.PartFamilyList = "SMB1380"
            .optSnarlWDTimer7.HiddenInGUI = False
            .optSnarlWDTimer7.PartModule = "smb2chg_misc"

            .optSnarlWDTimer4.SettingIndex = &H4
            .optSnarlWDTimer4.Register = &H1653
            .optSnarlWDTimer4.StartingBit = 2
            .optSnarlWDTimer4.NumOfBits = 3
            .optSnarlWDTimer4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer4.PartFamilyList = "SMB1380"
            .optSnarlWDTimer4.HiddenInGUI = False
            .optSnarlWDTimer4.PartModule = "smb2chg_misc"

            .optSnarlWDTimer5.SettingIndex = &H5
            .optSnarlWDTimer5.Register = &H1653
            .optSnarlWDTimer5.StartingBit = 2
            .optSnarlWDTimer5.NumOfBits = 3
            .optSnarlWDTimer5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer5.PartFamilyList = "SMB1380"
            .optSnarlWDTimer5.HiddenInGUI = False
            .optSnarlWDTimer5.PartModule = "smb2chg_misc"

            .optSnarlWDTimer2.SettingIndex = &H2
            .optSnarlWDTimer2.Register = &H1653
            .optSnarlWDTimer2.StartingBit = 2
            .optSnarlWDTimer2.NumOfBits = 3
            .optSnarlWDTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer2.PartFamilyList = "SMB1380"
            .optSnarlWDTimer2.HiddenInGUI = False
            .optSnarlWDTimer2.PartModule = "smb2chg_misc"

            .optSnarlWDTimer3.SettingIndex = &H3
            .optSnarlWDTimer3.Register = &H1653
            .optSnarlWDTimer3.StartingBit = 2
            .optSnarlWDTimer3.NumOfBits = 3
            .optSnarlWDTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer3.PartFamilyList = "SMB1380"
            .optSnarlWDTimer3.HiddenInGUI = False
            .optSnarlWDTimer3.PartModule = "smb2chg_misc"

            .optSnarlWDTimer0.SettingIndex = &H0
            .optSnarlWDTimer0.Register = &H1653
            .optSnarlWDTimer0.StartingBit = 2
            .optSnarlWDTimer0.NumOfBits = 3
            .optSnarlWDTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer0.PartFamilyList = "SMB1380"
            .optSnarlWDTimer0.HiddenInGUI = False
            .optSnarlWDTimer0.PartModule = "smb2chg_misc"

            .optSnarlWDTimer1.SettingIndex = &H1
            .optSnarlWDTimer1.Register = &H1653
            .optSnarlWDTimer1.StartingBit = 2
            .optSnarlWDTimer1.NumOfBits = 3
            .optSnarlWDTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSnarlWDTimer1.PartFamilyList = "SMB1380"
            .optSnarlWDTimer1.HiddenInGUI = False
            .optSnarlWDTimer1.PartModule = "smb2chg_misc"

            .pnlBarkWDTimer.Tag = "Bark WD Timer"
            objSecCtrl.SetCaption(frm.pnlBarkWDTimer)
            .pnlBarkWDTimer.Register = &H1653
            .pnlBarkWDTimer.StartingBit = 4
            .pnlBarkWDTimer.NumOfBits = 2
            .pnlBarkWDTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBarkWDTimer.PartFamilyList = "SMB1380"
            .pnlBarkWDTimer.HiddenInGUI = False
            .pnlBarkWDTimer.PartModule = "smb2chg_misc"

            .optBarkWDTimer2.SettingIndex = &H2
            .optBarkWDTimer2.Register = &H1653
            .optBarkWDTimer2.StartingBit = 4
            .optBarkWDTimer2.NumOfBits = 2
            .optBarkWDTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBarkWDTimer2.PartFamilyList = "SMB1380"
            .optBarkWDTimer2.HiddenInGUI = False
            .optBarkWDTimer2.PartModule = "smb2chg_misc"

            .optBarkWDTimer3.SettingIndex = &H3
            .optBarkWDTimer3.Register = &H1653
            .optBarkWDTimer3.StartingBit = 4
            .optBarkWDTimer3.NumOfBits = 2
            .optBarkWDTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBarkWDTimer3.PartFamilyList = "SMB1380"
            .optBarkWDTimer3.HiddenInGUI = False
            .optBarkWDTimer3.PartModule = "smb2chg_misc"

            .optBarkWDTimer0.SettingIndex = &H0
            .optBarkWDTimer0.Register = &H1653
            .optBarkWDTimer0.StartingBit = 4
            .optBarkWDTimer0.NumOfBits = 2
            .optBarkWDTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBarkWDTimer0.PartFamilyList = "SMB1380"
            .optBarkWDTimer0.HiddenInGUI = False
            .optBarkWDTimer0.PartModule = "smb2chg_misc"

            .optBarkWDTimer1.SettingIndex = &H1
            .optBarkWDTimer1.Register = &H1653
            .optBarkWDTimer1.StartingBit = 4
            .optBarkWDTimer1.NumOfBits = 2
            .optBarkWDTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBarkWDTimer1.PartFamilyList = "SMB1380"
            .optBarkWDTimer1.HiddenInGUI = False
            .optBarkWDTimer1.PartModule = "smb2chg_misc"

            .pnlBiteWDTimer.Tag = "Bite WD Timer"
            objSecCtrl.SetCaption(frm.pnlBiteWDTimer)
            .pnlBiteWDTimer.Register = &H1653
            .pnlBiteWDTimer.StartingBit = 6
            .pnlBiteWDTimer.NumOfBits = 2
            .pnlBiteWDTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBiteWDTimer.PartFamilyList = "SMB1380"
            .pnlBiteWDTimer.HiddenInGUI = False
            .pnlBiteWDTimer.PartModule = "smb2chg_misc"

            .optBiteWDTimer2.SettingIndex = &H2
            .optBiteWDTimer2.Register = &H1653
            .optBiteWDTimer2.StartingBit = 6
            .optBiteWDTimer2.NumOfBits = 2
            .optBiteWDTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBiteWDTimer2.PartFamilyList = "SMB1380"
            .optBiteWDTimer2.HiddenInGUI = False
            .optBiteWDTimer2.PartModule = "smb2chg_misc"

            .optBiteWDTimer3.SettingIndex = &H3
            .optBiteWDTimer3.Register = &H1653
            .optBiteWDTimer3.StartingBit = 6
            .optBiteWDTimer3.NumOfBits = 2
            .optBiteWDTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBiteWDTimer3.PartFamilyList = "SMB1380"
            .optBiteWDTimer3.HiddenInGUI = False
            .optBiteWDTimer3.PartModule = "smb2chg_misc"

            .optBiteWDTimer0.SettingIndex = &H0
            .optBiteWDTimer0.Register = &H1653
            .optBiteWDTimer0.StartingBit = 6
            .optBiteWDTimer0.NumOfBits = 2
            .optBiteWDTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBiteWDTimer0.PartFamilyList = "SMB1380"
            .optBiteWDTimer0.HiddenInGUI = False
            .optBiteWDTimer0.PartModule = "smb2chg_misc"

            .optBiteWDTimer1.SettingIndex = &H1
            .optBiteWDTimer1.Register = &H1653
            .optBiteWDTimer1.StartingBit = 6
            .optBiteWDTimer1.NumOfBits = 2
            .optBiteWDTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBiteWDTimer1.PartFamilyList = "SMB1380"
            .optBiteWDTimer1.HiddenInGUI = False
            .optBiteWDTimer1.PartModule = "smb2chg_misc"

            .pnlPHYONSelect.Tag = "PHYON Select"
            objSecCtrl.SetCaption(frm.pnlPHYONSelect)
            .pnlPHYONSelect.Register = &H1654
            .pnlPHYONSelect.StartingBit = 0
            .pnlPHYONSelect.NumOfBits = 1
            .pnlPHYONSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlPHYONSelect.PartFamilyList = "SMB1380"
            .pnlPHYONSelect.HiddenInGUI = False
            .pnlPHYONSelect.PartModule = "smb2chg_misc"

            .optPHYONSelect0.SettingIndex = &H0
            .optPHYONSelect0.Register = &H1654
            .optPHYONSelect0.StartingBit = 0
            .optPHYONSelect0.NumOfBits = 1
            .optPHYONSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPHYONSelect0.PartFamilyList = "SMB1380"
            .optPHYONSelect0.HiddenInGUI = False
            .optPHYONSelect0.PartModule = "smb2chg_misc"

            .optPHYONSelect1.SettingIndex = &H1
            .optPHYONSelect1.Register = &H1654
            .optPHYONSelect1.StartingBit = 0
            .optPHYONSelect1.NumOfBits = 1
            .optPHYONSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPHYONSelect1.PartFamilyList = "SMB1380"
            .optPHYONSelect1.HiddenInGUI = False
            .optPHYONSelect1.PartModule = "smb2chg_misc"

            .chkPHYONFunctionEnabled.Text = "PHYON Function Enabled"
            .chkPHYONFunctionEnabled.InversePolarity = False
            .chkPHYONFunctionEnabled.Register = &H1654
            .chkPHYONFunctionEnabled.StartingBit = 1
            .chkPHYONFunctionEnabled.NumOfBits = 1
            .chkPHYONFunctionEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkPHYONFunctionEnabled.PartFamilyList = "SMB1380"
            .chkPHYONFunctionEnabled.HiddenInGUI = False
            .chkPHYONFunctionEnabled.PartModule = "smb2chg_misc"

            .chkChgOptionPinTrim.Text = "Chg Option Pin Trim"
            .chkChgOptionPinTrim.InversePolarity = False
            .chkChgOptionPinTrim.Register = &H1655
            .chkChgOptionPinTrim.StartingBit = 0
            .chkChgOptionPinTrim.NumOfBits = 1
            .chkChgOptionPinTrim.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkChgOptionPinTrim.PartFamilyList = "SMB1380"
            .chkChgOptionPinTrim.HiddenInGUI = False
            .chkChgOptionPinTrim.PartModule = "smb2chg_misc"

            .chkOV_OPTION_TBIT.Text = "OV OPTION TBIT"
            .chkOV_OPTION_TBIT.InversePolarity = False
            .chkOV_OPTION_TBIT.Register = &H1655
            .chkOV_OPTION_TBIT.StartingBit = 1
            .chkOV_OPTION_TBIT.NumOfBits = 1
            .chkOV_OPTION_TBIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkOV_OPTION_TBIT.PartFamilyList = "SMB1380"
            .chkOV_OPTION_TBIT.HiddenInGUI = False
            .chkOV_OPTION_TBIT.PartModule = "smb2chg_misc"

            .chkTLIM_DIS_TBIT.Text = "TLIM DIS TBIT"
            .chkTLIM_DIS_TBIT.InversePolarity = False
            .chkTLIM_DIS_TBIT.Register = &H1655
            .chkTLIM_DIS_TBIT.StartingBit = 2
            .chkTLIM_DIS_TBIT.NumOfBits = 1
            .chkTLIM_DIS_TBIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTLIM_DIS_TBIT.PartFamilyList = "SMB1380"
            .chkTLIM_DIS_TBIT.HiddenInGUI = False
            .chkTLIM_DIS_TBIT.PartModule = "smb2chg_misc"

            .chkTBIT_IMP_EN.Text = "TBIT IMP EN"
            .chkTBIT_IMP_EN.InversePolarity = False
            .chkTBIT_IMP_EN.Register = &H1655
            .chkTBIT_IMP_EN.StartingBit = 3
            .chkTBIT_IMP_EN.NumOfBits = 1
            .chkTBIT_IMP_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTBIT_IMP_EN.PartFamilyList = "SMB1380"
            .chkTBIT_IMP_EN.HiddenInGUI = False
            .chkTBIT_IMP_EN.PartModule = "smb2chg_misc"

            .chkHVHighDCProtectionEnable.Text = "HV High DC Protection Enable"
            .chkHVHighDCProtectionEnable.InversePolarity = False
            .chkHVHighDCProtectionEnable.Register = &H1656
            .chkHVHighDCProtectionEnable.StartingBit = 0
            .chkHVHighDCProtectionEnable.NumOfBits = 1
            .chkHVHighDCProtectionEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHVHighDCProtectionEnable.PartFamilyList = "SMB1380"
            .chkHVHighDCProtectionEnable.HiddenInGUI = False
            .chkHVHighDCProtectionEnable.PartModule = "smb2chg_misc"

            .chkAICLRerunEnabled.Text = "AICL Rerun Enabled"
            .chkAICLRerunEnabled.InversePolarity = False
            .chkAICLRerunEnabled.Register = &H1660
            .chkAICLRerunEnabled.StartingBit = 0
            .chkAICLRerunEnabled.NumOfBits = 1
            .chkAICLRerunEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkAICLRerunEnabled.PartFamilyList = "SMB1380"
            .chkAICLRerunEnabled.HiddenInGUI = False
            .chkAICLRerunEnabled.PartModule = "smb2chg_misc"

            .pnlInputPriority.Tag = "Input Priority"
            objSecCtrl.SetCaption(frm.pnlInputPriority)
            .pnlInputPriority.Register = &H1660
            .pnlInputPriority.StartingBit = 1
            .pnlInputPriority.NumOfBits = 1
            .pnlInputPriority.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlInputPriority.PartFamilyList = "SMB1380"
            .pnlInputPriority.HiddenInGUI = False
            .pnlInputPriority.PartModule = "smb2chg_misc"

            .optInputPriority0.SettingIndex = &H0
            .optInputPriority0.Register = &H1660
            .optInputPriority0.StartingBit = 1
            .optInputPriority0.NumOfBits = 1
            .optInputPriority0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optInputPriority0.PartFamilyList = "SMB1380"
            .optInputPriority0.HiddenInGUI = False
            .optInputPriority0.PartModule = "smb2chg_misc"

            .optInputPriority1.SettingIndex = &H1
            .optInputPriority1.Register = &H1660
            .optInputPriority1.StartingBit = 1
            .optInputPriority1.NumOfBits = 1
            .optInputPriority1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optInputPriority1.PartFamilyList = "SMB1380"
            .optInputPriority1.HiddenInGUI = False
            .optInputPriority1.PartModule = "smb2chg_misc"

            .chkBlockHighDCAICLICL.Text = "Block High DCAICLICL"
            .chkBlockHighDCAICLICL.InversePolarity = False
            .chkBlockHighDCAICLICL.Register = &H1660
            .chkBlockHighDCAICLICL.StartingBit = 2
            .chkBlockHighDCAICLICL.NumOfBits = 1
            .chkBlockHighDCAICLICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBlockHighDCAICLICL.PartFamilyList = "SMB1380"
            .chkBlockHighDCAICLICL.HiddenInGUI = False
            .chkBlockHighDCAICLICL.PartModule = "smb2chg_misc"

            .pnlAICLRerunDelay.Tag = "AICL Rerun Delay"
            objSecCtrl.SetCaption(frm.pnlAICLRerunDelay)
            .pnlAICLRerunDelay.Register = &H1661
            .pnlAICLRerunDelay.StartingBit = 1
            .pnlAICLRerunDelay.NumOfBits = 2
            .pnlAICLRerunDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlAICLRerunDelay.PartFamilyList = "SMB1380"
            .pnlAICLRerunDelay.HiddenInGUI = False
            .pnlAICLRerunDelay.PartModule = "smb2chg_misc"

            .optAICLRerunDelay1.SettingIndex = &H1
            .optAICLRerunDelay1.Register = &H1661
            .optAICLRerunDelay1.StartingBit = 1
            .optAICLRerunDelay1.NumOfBits = 2
            .optAICLRerunDelay1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunDelay1.PartFamilyList = "SMB1380"
            .optAICLRerunDelay1.HiddenInGUI = False
            .optAICLRerunDelay1.PartModule = "smb2chg_misc"

            .optAICLRerunDelay3.SettingIndex = &H3
            .optAICLRerunDelay3.Register = &H1661
            .optAICLRerunDelay3.StartingBit = 1
            .optAICLRerunDelay3.NumOfBits = 2
            .optAICLRerunDelay3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunDelay3.PartFamilyList = "SMB1380"
            .optAICLRerunDelay3.HiddenInGUI = False
            .optAICLRerunDelay3.PartModule = "smb2chg_misc"

            .optAICLRerunDelay0.SettingIndex = &H0
            .optAICLRerunDelay0.Register = &H1661
            .optAICLRerunDelay0.StartingBit = 1
            .optAICLRerunDelay0.NumOfBits = 2
            .optAICLRerunDelay0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunDelay0.PartFamilyList = "SMB1380"
            .optAICLRerunDelay0.HiddenInGUI = False
            .optAICLRerunDelay0.PartModule = "smb2chg_misc"

            .optAICLRerunDelay2.SettingIndex = &H2
            .optAICLRerunDelay2.Register = &H1661
            .optAICLRerunDelay2.StartingBit = 1
            .optAICLRerunDelay2.NumOfBits = 2
            .optAICLRerunDelay2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunDelay2.PartFamilyList = "SMB1380"
            .optAICLRerunDelay2.HiddenInGUI = False
            .optAICLRerunDelay2.PartModule = "smb2chg_misc"

            .pnlAICLRerunTempTime.Tag = "AICL Rerun Temp Time"
            objSecCtrl.SetCaption(frm.pnlAICLRerunTempTime)
            .pnlAICLRerunTempTime.Register = &H1662
            .pnlAICLRerunTempTime.StartingBit = 1
            .pnlAICLRerunTempTime.NumOfBits = 2
            .pnlAICLRerunTempTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlAICLRerunTempTime.PartFamilyList = "SMB1380"
            .pnlAICLRerunTempTime.HiddenInGUI = False
            .pnlAICLRerunTempTime.PartModule = "smb2chg_misc"

            .optAICLRerunTempTime1.SettingIndex = &H1
            .optAICLRerunTempTime1.Register = &H1662
            .optAICLRerunTempTime1.StartingBit = 1
            .optAICLRerunTempTime1.NumOfBits = 2
            .optAICLRerunTempTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunTempTime1.PartFamilyList = "SMB1380"
            .optAICLRerunTempTime1.HiddenInGUI = False
            .optAICLRerunTempTime1.PartModule = "smb2chg_misc"

            .optAICLRerunTempTime3.SettingIndex = &H3
            .optAICLRerunTempTime3.Register = &H1662
            .optAICLRerunTempTime3.StartingBit = 1
            .optAICLRerunTempTime3.NumOfBits = 2
            .optAICLRerunTempTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunTempTime3.PartFamilyList = "SMB1380"
            .optAICLRerunTempTime3.HiddenInGUI = False
            .optAICLRerunTempTime3.PartModule = "smb2chg_misc"

            .optAICLRerunTempTime0.SettingIndex = &H0
            .optAICLRerunTempTime0.Register = &H1662
            .optAICLRerunTempTime0.StartingBit = 1
            .optAICLRerunTempTime0.NumOfBits = 2
            .optAICLRerunTempTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunTempTime0.PartFamilyList = "SMB1380"
            .optAICLRerunTempTime0.HiddenInGUI = False
            .optAICLRerunTempTime0.PartModule = "smb2chg_misc"

            .optAICLRerunTempTime2.SettingIndex = &H2
            .optAICLRerunTempTime2.Register = &H1662
            .optAICLRerunTempTime2.StartingBit = 1
            .optAICLRerunTempTime2.NumOfBits = 2
            .optAICLRerunTempTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optAICLRerunTempTime2.PartFamilyList = "SMB1380"
            .optAICLRerunTempTime2.HiddenInGUI = False
            .optAICLRerunTempTime2.PartModule = "smb2chg_misc"

            .chkThermRegSkinTempEnable.Text = "Therm Reg Skin Temp Enable"
            .chkThermRegSkinTempEnable.InversePolarity = False
            .chkThermRegSkinTempEnable.Register = &H1670
            .chkThermRegSkinTempEnable.StartingBit = 0
            .chkThermRegSkinTempEnable.NumOfBits = 1
            .chkThermRegSkinTempEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkThermRegSkinTempEnable.PartFamilyList = "SMB1380"
            .chkThermRegSkinTempEnable.HiddenInGUI = False
            .chkThermRegSkinTempEnable.PartModule = "smb2chg_misc"

            .chkThermRegDieTempEnable.Text = "Therm Reg Die Temp Enable"
            .chkThermRegDieTempEnable.InversePolarity = False
            .chkThermRegDieTempEnable.Register = &H1670
            .chkThermRegDieTempEnable.StartingBit = 1
            .chkThermRegDieTempEnable.NumOfBits = 1
            .chkThermRegDieTempEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkThermRegDieTempEnable.PartFamilyList = "SMB1380"
            .chkThermRegDieTempEnable.HiddenInGUI = False
            .chkThermRegDieTempEnable.PartModule = "smb2chg_misc"

            .chkThermRegDieCompEnable.Text = "Therm Reg Die Comp Enable"
            .chkThermRegDieCompEnable.InversePolarity = False
            .chkThermRegDieCompEnable.Register = &H1670
            .chkThermRegDieCompEnable.StartingBit = 2
            .chkThermRegDieCompEnable.NumOfBits = 1
            .chkThermRegDieCompEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkThermRegDieCompEnable.PartFamilyList = "SMB1380"
            .chkThermRegDieCompEnable.HiddenInGUI = False
            .chkThermRegDieCompEnable.PartModule = "smb2chg_misc"

            .chkTREGAllowDecrease.Text = "TREG Allow Decrease"
            .chkTREGAllowDecrease.InversePolarity = False
            .chkTREGAllowDecrease.Register = &H1670
            .chkTREGAllowDecrease.StartingBit = 3
            .chkTREGAllowDecrease.NumOfBits = 1
            .chkTREGAllowDecrease.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkTREGAllowDecrease.PartFamilyList = "SMB1380"
            .chkTREGAllowDecrease.HiddenInGUI = False
            .chkTREGAllowDecrease.PartModule = "smb2chg_misc"

            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.Tag = "TREG DIE CMP INC CYCLE TIME"
            objSecCtrl.SetCaption(frm.pnlTREG_DIE_CMP_INC_CYCLE_TIME)
            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.Register = &H1671
            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.StartingBit = 1
            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.NumOfBits = 2
            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.PartFamilyList = "SMB1380"
            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.HiddenInGUI = False
            .pnlTREG_DIE_CMP_INC_CYCLE_TIME.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_INC_CYCLE_TIME0.SettingIndex = &H0
            .optTREG_DIE_CMP_INC_CYCLE_TIME0.Register = &H1671
            .optTREG_DIE_CMP_INC_CYCLE_TIME0.StartingBit = 1
            .optTREG_DIE_CMP_INC_CYCLE_TIME0.NumOfBits = 2
            .optTREG_DIE_CMP_INC_CYCLE_TIME0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_INC_CYCLE_TIME0.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_INC_CYCLE_TIME0.HiddenInGUI = False
            .optTREG_DIE_CMP_INC_CYCLE_TIME0.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_INC_CYCLE_TIME3.SettingIndex = &H3
            .optTREG_DIE_CMP_INC_CYCLE_TIME3.Register = &H1671
            .optTREG_DIE_CMP_INC_CYCLE_TIME3.StartingBit = 1
            .optTREG_DIE_CMP_INC_CYCLE_TIME3.NumOfBits = 2
            .optTREG_DIE_CMP_INC_CYCLE_TIME3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_INC_CYCLE_TIME3.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_INC_CYCLE_TIME3.HiddenInGUI = False
            .optTREG_DIE_CMP_INC_CYCLE_TIME3.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_INC_CYCLE_TIME2.SettingIndex = &H2
            .optTREG_DIE_CMP_INC_CYCLE_TIME2.Register = &H1671
            .optTREG_DIE_CMP_INC_CYCLE_TIME2.StartingBit = 1
            .optTREG_DIE_CMP_INC_CYCLE_TIME2.NumOfBits = 2
            .optTREG_DIE_CMP_INC_CYCLE_TIME2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_INC_CYCLE_TIME2.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_INC_CYCLE_TIME2.HiddenInGUI = False
            .optTREG_DIE_CMP_INC_CYCLE_TIME2.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_INC_CYCLE_TIME1.SettingIndex = &H1
            .optTREG_DIE_CMP_INC_CYCLE_TIME1.Register = &H1671
            .optTREG_DIE_CMP_INC_CYCLE_TIME1.StartingBit = 1
            .optTREG_DIE_CMP_INC_CYCLE_TIME1.NumOfBits = 2
            .optTREG_DIE_CMP_INC_CYCLE_TIME1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_INC_CYCLE_TIME1.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_INC_CYCLE_TIME1.HiddenInGUI = False
            .optTREG_DIE_CMP_INC_CYCLE_TIME1.PartModule = "smb2chg_misc"

            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Tag = "TREG DIE CMP DEC CYCLE TIME"
            objSecCtrl.SetCaption(frm.pnlTREG_DIE_CMP_DEC_CYCLE_TIME)
            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Register = &H1672
            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.StartingBit = 1
            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.NumOfBits = 2
            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.PartFamilyList = "SMB1380"
            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.HiddenInGUI = False
            .pnlTREG_DIE_CMP_DEC_CYCLE_TIME.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.SettingIndex = &H0
            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.Register = &H1672
            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.StartingBit = 1
            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.NumOfBits = 2
            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.HiddenInGUI = False
            .optTREG_DIE_CMP_DEC_CYCLE_TIME0.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.SettingIndex = &H3
            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.Register = &H1672
            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.StartingBit = 1
            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.NumOfBits = 2
            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.HiddenInGUI = False
            .optTREG_DIE_CMP_DEC_CYCLE_TIME3.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.SettingIndex = &H2
            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.Register = &H1672
            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.StartingBit = 1
            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.NumOfBits = 2
            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.HiddenInGUI = False
            .optTREG_DIE_CMP_DEC_CYCLE_TIME2.PartModule = "smb2chg_misc"

            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.SettingIndex = &H1
            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.Register = &H1672
            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.StartingBit = 1
            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.NumOfBits = 2
            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.PartFamilyList = "SMB1380"
            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.HiddenInGUI = False
            .optTREG_DIE_CMP_DEC_CYCLE_TIME1.PartModule = "smb2chg_misc"

            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.Tag = "TREG DIE ADC INC CYCLE TIME"
            objSecCtrl.SetCaption(frm.pnlTREG_DIE_ADC_INC_CYCLE_TIME)
            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.Register = &H1673
            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.StartingBit = 1
            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.NumOfBits = 2
            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.PartFamilyList = "SMB1380"
            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.HiddenInGUI = False
            .pnlTREG_DIE_ADC_INC_CYCLE_TIME.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_INC_CYCLE_TIME0.SettingIndex = &H0
            .optTREG_DIE_ADC_INC_CYCLE_TIME0.Register = &H1673
            .optTREG_DIE_ADC_INC_CYCLE_TIME0.StartingBit = 1
            .optTREG_DIE_ADC_INC_CYCLE_TIME0.NumOfBits = 2
            .optTREG_DIE_ADC_INC_CYCLE_TIME0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_INC_CYCLE_TIME0.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_INC_CYCLE_TIME0.HiddenInGUI = False
            .optTREG_DIE_ADC_INC_CYCLE_TIME0.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_INC_CYCLE_TIME3.SettingIndex = &H3
            .optTREG_DIE_ADC_INC_CYCLE_TIME3.Register = &H1673
            .optTREG_DIE_ADC_INC_CYCLE_TIME3.StartingBit = 1
            .optTREG_DIE_ADC_INC_CYCLE_TIME3.NumOfBits = 2
            .optTREG_DIE_ADC_INC_CYCLE_TIME3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_INC_CYCLE_TIME3.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_INC_CYCLE_TIME3.HiddenInGUI = False
            .optTREG_DIE_ADC_INC_CYCLE_TIME3.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_INC_CYCLE_TIME2.SettingIndex = &H2
            .optTREG_DIE_ADC_INC_CYCLE_TIME2.Register = &H1673
            .optTREG_DIE_ADC_INC_CYCLE_TIME2.StartingBit = 1
            .optTREG_DIE_ADC_INC_CYCLE_TIME2.NumOfBits = 2
            .optTREG_DIE_ADC_INC_CYCLE_TIME2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_INC_CYCLE_TIME2.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_INC_CYCLE_TIME2.HiddenInGUI = False
            .optTREG_DIE_ADC_INC_CYCLE_TIME2.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_INC_CYCLE_TIME1.SettingIndex = &H1
            .optTREG_DIE_ADC_INC_CYCLE_TIME1.Register = &H1673
            .optTREG_DIE_ADC_INC_CYCLE_TIME1.StartingBit = 1
            .optTREG_DIE_ADC_INC_CYCLE_TIME1.NumOfBits = 2
            .optTREG_DIE_ADC_INC_CYCLE_TIME1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_INC_CYCLE_TIME1.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_INC_CYCLE_TIME1.HiddenInGUI = False
            .optTREG_DIE_ADC_INC_CYCLE_TIME1.PartModule = "smb2chg_misc"

            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Tag = "TREG DIE ADC DEC CYCLE TIME"
            objSecCtrl.SetCaption(frm.pnlTREG_DIE_ADC_DEC_CYCLE_TIME)
            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Register = &H1674
            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.StartingBit = 1
            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.NumOfBits = 2
            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.PartFamilyList = "SMB1380"
            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.HiddenInGUI = False
            .pnlTREG_DIE_ADC_DEC_CYCLE_TIME.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.SettingIndex = &H0
            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.Register = &H1674
            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.StartingBit = 1
            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.NumOfBits = 2
            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.HiddenInGUI = False
            .optTREG_DIE_ADC_DEC_CYCLE_TIME0.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.SettingIndex = &H3
            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.Register = &H1674
            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.StartingBit = 1
            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.NumOfBits = 2
            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.HiddenInGUI = False
            .optTREG_DIE_ADC_DEC_CYCLE_TIME3.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.SettingIndex = &H2
            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.Register = &H1674
            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.StartingBit = 1
            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.NumOfBits = 2
            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.HiddenInGUI = False
            .optTREG_DIE_ADC_DEC_CYCLE_TIME2.PartModule = "smb2chg_misc"

            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.SettingIndex = &H1
            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.Register = &H1674
            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.StartingBit = 1
            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.NumOfBits = 2
            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.PartFamilyList = "SMB1380"
            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.HiddenInGUI = False
            .optTREG_DIE_ADC_DEC_CYCLE_TIME1.PartModule = "smb2chg_misc"

            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Tag = "TREG SKIN ADC INC CYCLE TIME"
            objSecCtrl.SetCaption(frm.pnlTREG_SKIN_ADC_INC_CYCLE_TIME)
            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Register = &H1675
            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.StartingBit = 1
            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.NumOfBits = 2
            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.PartFamilyList = "SMB1380"
            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.HiddenInGUI = False
            .pnlTREG_SKIN_ADC_INC_CYCLE_TIME.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.SettingIndex = &H0
            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.Register = &H1675
            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.StartingBit = 1
            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.NumOfBits = 2
            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.HiddenInGUI = False
            .optTREG_SKIN_ADC_INC_CYCLE_TIME0.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.SettingIndex = &H3
            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.Register = &H1675
            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.StartingBit = 1
            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.NumOfBits = 2
            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.HiddenInGUI = False
            .optTREG_SKIN_ADC_INC_CYCLE_TIME3.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.SettingIndex = &H2
            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.Register = &H1675
            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.StartingBit = 1
            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.NumOfBits = 2
            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.HiddenInGUI = False
            .optTREG_SKIN_ADC_INC_CYCLE_TIME2.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.SettingIndex = &H1
            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.Register = &H1675
            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.StartingBit = 1
            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.NumOfBits = 2
            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.HiddenInGUI = False
            .optTREG_SKIN_ADC_INC_CYCLE_TIME1.PartModule = "smb2chg_misc"

            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Tag = "TREG SKIN ADC DEC CYCLE TIME"
            objSecCtrl.SetCaption(frm.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME)
            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Register = &H1676
            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.StartingBit = 1
            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.NumOfBits = 2
            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.PartFamilyList = "SMB1380"
            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.HiddenInGUI = False
            .pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.SettingIndex = &H0
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.Register = &H1676
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.StartingBit = 1
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.NumOfBits = 2
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.HiddenInGUI = False
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME0.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.SettingIndex = &H3
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.Register = &H1676
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.StartingBit = 1
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.NumOfBits = 2
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.HiddenInGUI = False
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME3.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.SettingIndex = &H2
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.Register = &H1676
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.StartingBit = 1
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.NumOfBits = 2
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.HiddenInGUI = False
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME2.PartModule = "smb2chg_misc"

            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.SettingIndex = &H1
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.Register = &H1676
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.StartingBit = 1
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.NumOfBits = 2
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.PartFamilyList = "SMB1380"
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.HiddenInGUI = False
            .optTREG_SKIN_ADC_DEC_CYCLE_TIME1.PartModule = "smb2chg_misc"

            .chkBuckOCProtectionEnable.Text = "Buck OC Protection Enable"
            .chkBuckOCProtectionEnable.InversePolarity = False
            .chkBuckOCProtectionEnable.Register = &H1680
            .chkBuckOCProtectionEnable.StartingBit = 0
            .chkBuckOCProtectionEnable.NumOfBits = 1
            .chkBuckOCProtectionEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBuckOCProtectionEnable.PartFamilyList = "SMB1380"
            .chkBuckOCProtectionEnable.HiddenInGUI = False
            .chkBuckOCProtectionEnable.PartModule = "smb2chg_misc"

            .chkSoftstartICLEnable.Text = "Softstart ICL Enable"
            .chkSoftstartICLEnable.InversePolarity = False
            .chkSoftstartICLEnable.Register = &H1680
            .chkSoftstartICLEnable.StartingBit = 1
            .chkSoftstartICLEnable.NumOfBits = 1
            .chkSoftstartICLEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkSoftstartICLEnable.PartFamilyList = "SMB1380"
            .chkSoftstartICLEnable.HiddenInGUI = False
            .chkSoftstartICLEnable.PartModule = "smb2chg_misc"

            .pnlVout.Tag = "Vout"
            objSecCtrl.SetCaption(frm.pnlVout)
            .pnlVout.Register = &H1680
            .pnlVout.StartingBit = 3
            .pnlVout.NumOfBits = 2
            .pnlVout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlVout.PartFamilyList = "SMB1380"
            .pnlVout.HiddenInGUI = False
            .pnlVout.PartModule = "smb2chg_misc"

            .optVout1.SettingIndex = &H1
            .optVout1.Register = &H1680
            .optVout1.StartingBit = 3
            .optVout1.NumOfBits = 2
            .optVout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVout1.PartFamilyList = "SMB1380"
            .optVout1.HiddenInGUI = False
            .optVout1.PartModule = "smb2chg_misc"

            .optVout3.SettingIndex = &H3
            .optVout3.Register = &H1680
            .optVout3.StartingBit = 3
            .optVout3.NumOfBits = 2
            .optVout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVout3.PartFamilyList = "SMB1380"
            .optVout3.HiddenInGUI = False
            .optVout3.PartModule = "smb2chg_misc"

            .optVout0.SettingIndex = &H0
            .optVout0.Register = &H1680
            .optVout0.StartingBit = 3
            .optVout0.NumOfBits = 2
            .optVout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVout0.PartFamilyList = "SMB1380"
            .optVout0.HiddenInGUI = False
            .optVout0.PartModule = "smb2chg_misc"

            .optVout2.SettingIndex = &H2
            .optVout2.Register = &H1680
            .optVout2.StartingBit = 3
            .optVout2.NumOfBits = 2
            .optVout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optVout2.PartFamilyList = "SMB1380"
            .optVout2.HiddenInGUI = False
            .optVout2.PartModule = "smb2chg_misc"

            .pnlICLSoftstartRate.Tag = "ICL Softstart Rate"
            objSecCtrl.SetCaption(frm.pnlICLSoftstartRate)
            .pnlICLSoftstartRate.Register = &H1681
            .pnlICLSoftstartRate.StartingBit = 1
            .pnlICLSoftstartRate.NumOfBits = 2
            .pnlICLSoftstartRate.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlICLSoftstartRate.PartFamilyList = "SMB1380"
            .pnlICLSoftstartRate.HiddenInGUI = False
            .pnlICLSoftstartRate.PartModule = "smb2chg_misc"

            .optICLSoftstartRate1.SettingIndex = &H1
            .optICLSoftstartRate1.Register = &H1681
            .optICLSoftstartRate1.StartingBit = 1
            .optICLSoftstartRate1.NumOfBits = 2
            .optICLSoftstartRate1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstartRate1.PartFamilyList = "SMB1380"
            .optICLSoftstartRate1.HiddenInGUI = False
            .optICLSoftstartRate1.PartModule = "smb2chg_misc"

            .optICLSoftstartRate3.SettingIndex = &H3
            .optICLSoftstartRate3.Register = &H1681
            .optICLSoftstartRate3.StartingBit = 1
            .optICLSoftstartRate3.NumOfBits = 2
            .optICLSoftstartRate3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstartRate3.PartFamilyList = "SMB1380"
            .optICLSoftstartRate3.HiddenInGUI = False
            .optICLSoftstartRate3.PartModule = "smb2chg_misc"

            .optICLSoftstartRate0.SettingIndex = &H0
            .optICLSoftstartRate0.Register = &H1681
            .optICLSoftstartRate0.StartingBit = 1
            .optICLSoftstartRate0.NumOfBits = 2
            .optICLSoftstartRate0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstartRate0.PartFamilyList = "SMB1380"
            .optICLSoftstartRate0.HiddenInGUI = False
            .optICLSoftstartRate0.PartModule = "smb2chg_misc"

            .optICLSoftstartRate2.SettingIndex = &H2
            .optICLSoftstartRate2.Register = &H1681
            .optICLSoftstartRate2.StartingBit = 1
            .optICLSoftstartRate2.NumOfBits = 2
            .optICLSoftstartRate2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstartRate2.PartFamilyList = "SMB1380"
            .optICLSoftstartRate2.HiddenInGUI = False
            .optICLSoftstartRate2.PartModule = "smb2chg_misc"

            .pnlICLSoftstopRate.Tag = "ICL Softstop Rate"
            objSecCtrl.SetCaption(frm.pnlICLSoftstopRate)
            .pnlICLSoftstopRate.Register = &H1682
            .pnlICLSoftstopRate.StartingBit = 1
            .pnlICLSoftstopRate.NumOfBits = 2
            .pnlICLSoftstopRate.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlICLSoftstopRate.PartFamilyList = "SMB1380"
            .pnlICLSoftstopRate.HiddenInGUI = False
            .pnlICLSoftstopRate.PartModule = "smb2chg_misc"

            .optICLSoftstopRate1.SettingIndex = &H1
            .optICLSoftstopRate1.Register = &H1682
            .optICLSoftstopRate1.StartingBit = 1
            .optICLSoftstopRate1.NumOfBits = 2
            .optICLSoftstopRate1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstopRate1.PartFamilyList = "SMB1380"
            .optICLSoftstopRate1.HiddenInGUI = False
            .optICLSoftstopRate1.PartModule = "smb2chg_misc"

            .optICLSoftstopRate3.SettingIndex = &H3
            .optICLSoftstopRate3.Register = &H1682
            .optICLSoftstopRate3.StartingBit = 1
            .optICLSoftstopRate3.NumOfBits = 2
            .optICLSoftstopRate3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstopRate3.PartFamilyList = "SMB1380"
            .optICLSoftstopRate3.HiddenInGUI = False
            .optICLSoftstopRate3.PartModule = "smb2chg_misc"

            .optICLSoftstopRate0.SettingIndex = &H0
            .optICLSoftstopRate0.Register = &H1682
            .optICLSoftstopRate0.StartingBit = 1
            .optICLSoftstopRate0.NumOfBits = 2
            .optICLSoftstopRate0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstopRate0.PartFamilyList = "SMB1380"
            .optICLSoftstopRate0.HiddenInGUI = False
            .optICLSoftstopRate0.PartModule = "smb2chg_misc"

            .optICLSoftstopRate2.SettingIndex = &H2
            .optICLSoftstopRate2.Register = &H1682
            .optICLSoftstopRate2.StartingBit = 1
            .optICLSoftstopRate2.NumOfBits = 2
            .optICLSoftstopRate2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optICLSoftstopRate2.PartFamilyList = "SMB1380"
            .optICLSoftstopRate2.HiddenInGUI = False
            .optICLSoftstopRate2.PartModule = "smb2chg_misc"

            .pnlMinVSYS.Tag = "Minimum System Voltage"
            objSecCtrl.SetCaption(frm.pnlMinVSYS)
            .pnlMinVSYS.Register = &H1683
            .pnlMinVSYS.StartingBit = 1
            .pnlMinVSYS.NumOfBits = 2
            .pnlMinVSYS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlMinVSYS.PartFamilyList = "SMB1380"
            .pnlMinVSYS.HiddenInGUI = False
            .pnlMinVSYS.PartModule = "smb2chg_misc"

            .optMinVSYS0.SettingIndex = &H0
            .optMinVSYS0.Register = &H1683
            .optMinVSYS0.StartingBit = 1
            .optMinVSYS0.NumOfBits = 2
            .optMinVSYS0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optMinVSYS0.PartFamilyList = "SMB1380"
            .optMinVSYS0.HiddenInGUI = False
            .optMinVSYS0.PartModule = "smb2chg_misc"

            .optMinVSYS3.SettingIndex = &H3
            .optMinVSYS3.Register = &H1683
            .optMinVSYS3.StartingBit = 1
            .optMinVSYS3.NumOfBits = 2
            .optMinVSYS3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optMinVSYS3.PartFamilyList = "SMB1380"
            .optMinVSYS3.HiddenInGUI = False
            .optMinVSYS3.PartModule = "smb2chg_misc"

            .optMinVSYS2.SettingIndex = &H2
            .optMinVSYS2.Register = &H1683
            .optMinVSYS2.StartingBit = 1
            .optMinVSYS2.NumOfBits = 2
            .optMinVSYS2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optMinVSYS2.PartFamilyList = "SMB1380"
            .optMinVSYS2.HiddenInGUI = False
            .optMinVSYS2.PartModule = "smb2chg_misc"

            .optMinVSYS1.SettingIndex = &H1
            .optMinVSYS1.Register = &H1683
            .optMinVSYS1.StartingBit = 1
            .optMinVSYS1.NumOfBits = 2
            .optMinVSYS1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optMinVSYS1.PartFamilyList = "SMB1380"
            .optMinVSYS1.HiddenInGUI = False
            .optMinVSYS1.PartModule = "smb2chg_misc"

            .pnlSTATType.Tag = "Type"
            objSecCtrl.SetCaption(frm.pnlSTATType)
            .pnlSTATType.Register = &H1690
            .pnlSTATType.StartingBit = 0
            .pnlSTATType.NumOfBits = 1
            .pnlSTATType.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSTATType.PartFamilyList = "SMB1380"
            .pnlSTATType.HiddenInGUI = False
            .pnlSTATType.PartModule = "smb2chg_misc"

            .optSTATType0.SettingIndex = &H0
            .optSTATType0.Register = &H1690
            .optSTATType0.StartingBit = 0
            .optSTATType0.NumOfBits = 1
            .optSTATType0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSTATType0.PartFamilyList = "SMB1380"
            .optSTATType0.HiddenInGUI = False
            .optSTATType0.PartModule = "smb2chg_misc"

            .optSTATType1.SettingIndex = &H1
            .optSTATType1.Register = &H1690
            .optSTATType1.StartingBit = 0
            .optSTATType1.NumOfBits = 1
            .optSTATType1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSTATType1.PartFamilyList = "SMB1380"
            .optSTATType1.HiddenInGUI = False
            .optSTATType1.PartModule = "smb2chg_misc"

            .chkLEDBlinkingEnable.Text = "LED Blinking Enable"
            .chkLEDBlinkingEnable.InversePolarity = False
            .chkLEDBlinkingEnable.Register = &H1691
            .chkLEDBlinkingEnable.StartingBit = 0
            .chkLEDBlinkingEnable.NumOfBits = 1
            .chkLEDBlinkingEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkLEDBlinkingEnable.PartFamilyList = "SMB1380"
            .chkLEDBlinkingEnable.HiddenInGUI = False
            .chkLEDBlinkingEnable.PartModule = "smb2chg_misc"

            .chkLEDBlinkingDurChgEnable.Text = "LED Blinking Dur Chg Enable"
            .chkLEDBlinkingDurChgEnable.InversePolarity = False
            .chkLEDBlinkingDurChgEnable.Register = &H1691
            .chkLEDBlinkingDurChgEnable.StartingBit = 1
            .chkLEDBlinkingDurChgEnable.NumOfBits = 1
            .chkLEDBlinkingDurChgEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkLEDBlinkingDurChgEnable.PartFamilyList = "SMB1380"
            .chkLEDBlinkingDurChgEnable.HiddenInGUI = False
            .chkLEDBlinkingDurChgEnable.PartModule = "smb2chg_misc"

            .pnlLEDBlinkingPeriod.Tag = "LED Blinking Period"
            objSecCtrl.SetCaption(frm.pnlLEDBlinkingPeriod)
            .pnlLEDBlinkingPeriod.Register = &H1692
            .pnlLEDBlinkingPeriod.StartingBit = 2
            .pnlLEDBlinkingPeriod.NumOfBits = 3
            .pnlLEDBlinkingPeriod.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlLEDBlinkingPeriod.PartFamilyList = "SMB1380"
            .pnlLEDBlinkingPeriod.HiddenInGUI = False
            .pnlLEDBlinkingPeriod.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod6.SettingIndex = &H6
            .optLEDBlinkingPeriod6.Register = &H1692
            .optLEDBlinkingPeriod6.StartingBit = 2
            .optLEDBlinkingPeriod6.NumOfBits = 3
            .optLEDBlinkingPeriod6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod6.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod6.HiddenInGUI = False
            .optLEDBlinkingPeriod6.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod7.SettingIndex = &H7
            .optLEDBlinkingPeriod7.Register = &H1692
            .optLEDBlinkingPeriod7.StartingBit = 2
            .optLEDBlinkingPeriod7.NumOfBits = 3
            .optLEDBlinkingPeriod7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod7.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod7.HiddenInGUI = False
            .optLEDBlinkingPeriod7.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod4.SettingIndex = &H4
            .optLEDBlinkingPeriod4.Register = &H1692
            .optLEDBlinkingPeriod4.StartingBit = 2
            .optLEDBlinkingPeriod4.NumOfBits = 3
            .optLEDBlinkingPeriod4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod4.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod4.HiddenInGUI = False
            .optLEDBlinkingPeriod4.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod5.SettingIndex = &H5
            .optLEDBlinkingPeriod5.Register = &H1692
            .optLEDBlinkingPeriod5.StartingBit = 2
            .optLEDBlinkingPeriod5.NumOfBits = 3
            .optLEDBlinkingPeriod5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod5.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod5.HiddenInGUI = False
            .optLEDBlinkingPeriod5.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod2.SettingIndex = &H2
            .optLEDBlinkingPeriod2.Register = &H1692
            .optLEDBlinkingPeriod2.StartingBit = 2
            .optLEDBlinkingPeriod2.NumOfBits = 3
            .optLEDBlinkingPeriod2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod2.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod2.HiddenInGUI = False
            .optLEDBlinkingPeriod2.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod3.SettingIndex = &H3
            .optLEDBlinkingPeriod3.Register = &H1692
            .optLEDBlinkingPeriod3.StartingBit = 2
            .optLEDBlinkingPeriod3.NumOfBits = 3
            .optLEDBlinkingPeriod3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod3.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod3.HiddenInGUI = False
            .optLEDBlinkingPeriod3.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod0.SettingIndex = &H0
            .optLEDBlinkingPeriod0.Register = &H1692
            .optLEDBlinkingPeriod0.StartingBit = 2
            .optLEDBlinkingPeriod0.NumOfBits = 3
            .optLEDBlinkingPeriod0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod0.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod0.HiddenInGUI = False
            .optLEDBlinkingPeriod0.PartModule = "smb2chg_misc"

            .optLEDBlinkingPeriod1.SettingIndex = &H1
            .optLEDBlinkingPeriod1.Register = &H1692
            .optLEDBlinkingPeriod1.StartingBit = 2
            .optLEDBlinkingPeriod1.NumOfBits = 3
            .optLEDBlinkingPeriod1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingPeriod1.PartFamilyList = "SMB1380"
            .optLEDBlinkingPeriod1.HiddenInGUI = False
            .optLEDBlinkingPeriod1.PartModule = "smb2chg_misc"

            .pnlLEDBlinkingDC.Tag = "LED Blinking DC"
            objSecCtrl.SetCaption(frm.pnlLEDBlinkingDC)
            .pnlLEDBlinkingDC.Register = &H1693
            .pnlLEDBlinkingDC.StartingBit = 2
            .pnlLEDBlinkingDC.NumOfBits = 3
            .pnlLEDBlinkingDC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlLEDBlinkingDC.PartFamilyList = "SMB1380"
            .pnlLEDBlinkingDC.HiddenInGUI = False
            .pnlLEDBlinkingDC.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC6.SettingIndex = &H6
            .optLEDBlinkingDC6.Register = &H1693
            .optLEDBlinkingDC6.StartingBit = 2
            .optLEDBlinkingDC6.NumOfBits = 3
            .optLEDBlinkingDC6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC6.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC6.HiddenInGUI = False
            .optLEDBlinkingDC6.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC7.SettingIndex = &H7
            .optLEDBlinkingDC7.Register = &H1693
            .optLEDBlinkingDC7.StartingBit = 2
            .optLEDBlinkingDC7.NumOfBits = 3
            .optLEDBlinkingDC7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC7.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC7.HiddenInGUI = False
            .optLEDBlinkingDC7.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC4.SettingIndex = &H4
            .optLEDBlinkingDC4.Register = &H1693
            .optLEDBlinkingDC4.StartingBit = 2
            .optLEDBlinkingDC4.NumOfBits = 3
            .optLEDBlinkingDC4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC4.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC4.HiddenInGUI = False
            .optLEDBlinkingDC4.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC5.SettingIndex = &H5
            .optLEDBlinkingDC5.Register = &H1693
            .optLEDBlinkingDC5.StartingBit = 2
            .optLEDBlinkingDC5.NumOfBits = 3
            .optLEDBlinkingDC5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC5.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC5.HiddenInGUI = False
            .optLEDBlinkingDC5.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC2.SettingIndex = &H2
            .optLEDBlinkingDC2.Register = &H1693
            .optLEDBlinkingDC2.StartingBit = 2
            .optLEDBlinkingDC2.NumOfBits = 3
            .optLEDBlinkingDC2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC2.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC2.HiddenInGUI = False
            .optLEDBlinkingDC2.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC3.SettingIndex = &H3
            .optLEDBlinkingDC3.Register = &H1693
            .optLEDBlinkingDC3.StartingBit = 2
            .optLEDBlinkingDC3.NumOfBits = 3
            .optLEDBlinkingDC3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC3.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC3.HiddenInGUI = False
            .optLEDBlinkingDC3.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC0.SettingIndex = &H0
            .optLEDBlinkingDC0.Register = &H1693
            .optLEDBlinkingDC0.StartingBit = 2
            .optLEDBlinkingDC0.NumOfBits = 3
            .optLEDBlinkingDC0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC0.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC0.HiddenInGUI = False
            .optLEDBlinkingDC0.PartModule = "smb2chg_misc"

            .optLEDBlinkingDC1.SettingIndex = &H1
            .optLEDBlinkingDC1.Register = &H1693
            .optLEDBlinkingDC1.StartingBit = 2
            .optLEDBlinkingDC1.NumOfBits = 3
            .optLEDBlinkingDC1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLEDBlinkingDC1.PartFamilyList = "SMB1380"
            .optLEDBlinkingDC1.HiddenInGUI = False
            .optLEDBlinkingDC1.PartModule = "smb2chg_misc"

            .pnlSysOptions.Tag = "SYSOK Options"
            objSecCtrl.SetCaption(frm.pnlSysOptions)
            .pnlSysOptions.Register = &H1694
            .pnlSysOptions.StartingBit = 2
            .pnlSysOptions.NumOfBits = 3
            .pnlSysOptions.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSysOptions.PartFamilyList = "SMB1380"
            .pnlSysOptions.HiddenInGUI = False
            .pnlSysOptions.PartModule = "smb2chg_misc"

            .optSysOptions4.SettingIndex = &H4
            .optSysOptions4.Register = &H1694
            .optSysOptions4.StartingBit = 2
            .optSysOptions4.NumOfBits = 3
            .optSysOptions4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions4.PartFamilyList = "SMB1380"
            .optSysOptions4.HiddenInGUI = False
            .optSysOptions4.PartModule = "smb2chg_misc"

            .optSysOptions7.SettingIndex = &H7
            .optSysOptions7.Register = &H1694
            .optSysOptions7.StartingBit = 2
            .optSysOptions7.NumOfBits = 3
            .optSysOptions7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions7.PartFamilyList = "SMB1380"
            .optSysOptions7.HiddenInGUI = False
            .optSysOptions7.PartModule = "smb2chg_misc"

            .optSysOptions6.SettingIndex = &H6
            .optSysOptions6.Register = &H1694
            .optSysOptions6.StartingBit = 2
            .optSysOptions6.NumOfBits = 3
            .optSysOptions6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions6.PartFamilyList = "SMB1380"
            .optSysOptions6.HiddenInGUI = False
            .optSysOptions6.PartModule = "smb2chg_misc"

            .optSysOptions5.SettingIndex = &H5
            .optSysOptions5.Register = &H1694
            .optSysOptions5.StartingBit = 2
            .optSysOptions5.NumOfBits = 3
            .optSysOptions5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions5.PartFamilyList = "SMB1380"
            .optSysOptions5.HiddenInGUI = False
            .optSysOptions5.PartModule = "smb2chg_misc"

            .optSysOptions0.SettingIndex = &H0
            .optSysOptions0.Register = &H1694
            .optSysOptions0.StartingBit = 2
            .optSysOptions0.NumOfBits = 3
            .optSysOptions0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions0.PartFamilyList = "SMB1380"
            .optSysOptions0.HiddenInGUI = False
            .optSysOptions0.PartModule = "smb2chg_misc"

            .optSysOptions3.SettingIndex = &H3
            .optSysOptions3.Register = &H1694
            .optSysOptions3.StartingBit = 2
            .optSysOptions3.NumOfBits = 3
            .optSysOptions3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions3.PartFamilyList = "SMB1380"
            .optSysOptions3.HiddenInGUI = False
            .optSysOptions3.PartModule = "smb2chg_misc"

            .optSysOptions2.SettingIndex = &H2
            .optSysOptions2.Register = &H1694
            .optSysOptions2.StartingBit = 2
            .optSysOptions2.NumOfBits = 3
            .optSysOptions2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions2.PartFamilyList = "SMB1380"
            .optSysOptions2.HiddenInGUI = False
            .optSysOptions2.PartModule = "smb2chg_misc"

            .optSysOptions1.SettingIndex = &H1
            .optSysOptions1.Register = &H1694
            .optSysOptions1.StartingBit = 2
            .optSysOptions1.NumOfBits = 3
            .optSysOptions1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOptions1.PartFamilyList = "SMB1380"
            .optSysOptions1.HiddenInGUI = False
            .optSysOptions1.PartModule = "smb2chg_misc"

            .pnlSysOKINOKPolarity.Tag = "Polarity"
            objSecCtrl.SetCaption(frm.pnlSysOKINOKPolarity)
            .pnlSysOKINOKPolarity.Register = &H1694
            .pnlSysOKINOKPolarity.StartingBit = 3
            .pnlSysOKINOKPolarity.NumOfBits = 1
            .pnlSysOKINOKPolarity.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSysOKINOKPolarity.PartFamilyList = "SMB1380"
            .pnlSysOKINOKPolarity.HiddenInGUI = False
            .pnlSysOKINOKPolarity.PartModule = "smb2chg_misc"

            .optSysOKINOKPolarity0.SettingIndex = &H0
            .optSysOKINOKPolarity0.Register = &H1694
            .optSysOKINOKPolarity0.StartingBit = 3
            .optSysOKINOKPolarity0.NumOfBits = 1
            .optSysOKINOKPolarity0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOKINOKPolarity0.PartFamilyList = "SMB1380"
            .optSysOKINOKPolarity0.HiddenInGUI = False
            .optSysOKINOKPolarity0.PartModule = "smb2chg_misc"

            .optSysOKINOKPolarity1.SettingIndex = &H1
            .optSysOKINOKPolarity1.Register = &H1694
            .optSysOKINOKPolarity1.StartingBit = 3
            .optSysOKINOKPolarity1.NumOfBits = 1
            .optSysOKINOKPolarity1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysOKINOKPolarity1.PartFamilyList = "SMB1380"
            .optSysOKINOKPolarity1.HiddenInGUI = False
            .optSysOKINOKPolarity1.PartModule = "smb2chg_misc"

            .pnlSYSOKDCINSelect.Tag = "SYSOK DCIN Select"
            objSecCtrl.SetCaption(frm.pnlSYSOKDCINSelect)
            .pnlSYSOKDCINSelect.Register = &H1694
            .pnlSYSOKDCINSelect.StartingBit = 4
            .pnlSYSOKDCINSelect.NumOfBits = 1
            .pnlSYSOKDCINSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSYSOKDCINSelect.PartFamilyList = "SMB1380"
            .pnlSYSOKDCINSelect.HiddenInGUI = False
            .pnlSYSOKDCINSelect.PartModule = "smb2chg_misc"

            .optSYSOKDCINSelect0.SettingIndex = &H0
            .optSYSOKDCINSelect0.Register = &H1694
            .optSYSOKDCINSelect0.StartingBit = 4
            .optSYSOKDCINSelect0.NumOfBits = 1
            .optSYSOKDCINSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSYSOKDCINSelect0.PartFamilyList = "SMB1380"
            .optSYSOKDCINSelect0.HiddenInGUI = False
            .optSYSOKDCINSelect0.PartModule = "smb2chg_misc"

            .optSYSOKDCINSelect1.SettingIndex = &H1
            .optSYSOKDCINSelect1.Register = &H1694
            .optSYSOKDCINSelect1.StartingBit = 4
            .optSYSOKDCINSelect1.NumOfBits = 1
            .optSYSOKDCINSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSYSOKDCINSelect1.PartFamilyList = "SMB1380"
            .optSYSOKDCINSelect1.HiddenInGUI = False
            .optSYSOKDCINSelect1.PartModule = "smb2chg_misc"

            .pnlSYSOKLDOFunctionEnabled.Tag = "sysok 1.8v pushpull enable"
            objSecCtrl.SetCaption(frm.pnlSYSOKLDOFunctionEnabled)
            .pnlSYSOKLDOFunctionEnabled.Register = &H1694
            .pnlSYSOKLDOFunctionEnabled.StartingBit = 5
            .pnlSYSOKLDOFunctionEnabled.NumOfBits = 1
            .pnlSYSOKLDOFunctionEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSYSOKLDOFunctionEnabled.PartFamilyList = "SMB1380"
            .pnlSYSOKLDOFunctionEnabled.HiddenInGUI = False
            .pnlSYSOKLDOFunctionEnabled.PartModule = "smb2chg_misc"

            .optSYSOKLDOFunctionEnabled0.SettingIndex = &H0
            .optSYSOKLDOFunctionEnabled0.Register = &H1694
            .optSYSOKLDOFunctionEnabled0.StartingBit = 5
            .optSYSOKLDOFunctionEnabled0.NumOfBits = 1
            .optSYSOKLDOFunctionEnabled0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSYSOKLDOFunctionEnabled0.PartFamilyList = "SMB1380"
            .optSYSOKLDOFunctionEnabled0.HiddenInGUI = False
            .optSYSOKLDOFunctionEnabled0.PartModule = "smb2chg_misc"

            .optSYSOKLDOFunctionEnabled1.SettingIndex = &H1
            .optSYSOKLDOFunctionEnabled1.Register = &H1694
            .optSYSOKLDOFunctionEnabled1.StartingBit = 5
            .optSYSOKLDOFunctionEnabled1.NumOfBits = 1
            .optSYSOKLDOFunctionEnabled1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSYSOKLDOFunctionEnabled1.PartFamilyList = "SMB1380"
            .optSYSOKLDOFunctionEnabled1.HiddenInGUI = False
            .optSYSOKLDOFunctionEnabled1.PartModule = "smb2chg_misc"

            frm.lblSwitcherFreq.Text = "Switcher Freq"
            .cboSwitcherFreq.Tag = "Switcher Freq"
            .cboSwitcherFreq.Register = &H16A0
            .cboSwitcherFreq.StartingBit = 3
            .cboSwitcherFreq.NumOfBits = 4
            .cboSwitcherFreq.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboSwitcherFreq.PartFamilyList = "SMB1380"
            .cboSwitcherFreq.HiddenInGUI = False
            .cboSwitcherFreq.PartModule = "smb2chg_misc"
            UpdateControlsPerPart(frm, "ClockFrequency")

            .pnlSwitcherILIM.Tag = "Switcher ILIM"
            objSecCtrl.SetCaption(frm.pnlSwitcherILIM)
            .pnlSwitcherILIM.Register = &H16A1
            .pnlSwitcherILIM.StartingBit = 1
            .pnlSwitcherILIM.NumOfBits = 2
            .pnlSwitcherILIM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSwitcherILIM.PartFamilyList = "SMB1380"
            .pnlSwitcherILIM.HiddenInGUI = False
            .pnlSwitcherILIM.PartModule = "smb2chg_misc"

            .optSwitcherILIM1.SettingIndex = &H1
            .optSwitcherILIM1.Register = &H16A1
            .optSwitcherILIM1.StartingBit = 1
            .optSwitcherILIM1.NumOfBits = 2
            .optSwitcherILIM1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitcherILIM1.PartFamilyList = "SMB1380"
            .optSwitcherILIM1.HiddenInGUI = False
            .optSwitcherILIM1.PartModule = "smb2chg_misc"

            .optSwitcherILIM3.SettingIndex = &H3
            .optSwitcherILIM3.Register = &H16A1
            .optSwitcherILIM3.StartingBit = 1
            .optSwitcherILIM3.NumOfBits = 2
            .optSwitcherILIM3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitcherILIM3.PartFamilyList = "SMB1380"
            .optSwitcherILIM3.HiddenInGUI = False
            .optSwitcherILIM3.PartModule = "smb2chg_misc"

            .optSwitcherILIM0.SettingIndex = &H0
            .optSwitcherILIM0.Register = &H16A1
            .optSwitcherILIM0.StartingBit = 1
            .optSwitcherILIM0.NumOfBits = 2
            .optSwitcherILIM0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitcherILIM0.PartFamilyList = "SMB1380"
            .optSwitcherILIM0.HiddenInGUI = False
            .optSwitcherILIM0.PartModule = "smb2chg_misc"

            .optSwitcherILIM2.SettingIndex = &H2
            .optSwitcherILIM2.Register = &H16A1
            .optSwitcherILIM2.StartingBit = 1
            .optSwitcherILIM2.NumOfBits = 2
            .optSwitcherILIM2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSwitcherILIM2.PartFamilyList = "SMB1380"
            .optSwitcherILIM2.HiddenInGUI = False
            .optSwitcherILIM2.PartModule = "smb2chg_misc"

            .pnlBoostRefVoltage.Tag = "Boost Ref Voltage"
            objSecCtrl.SetCaption(frm.pnlBoostRefVoltage)
            .pnlBoostRefVoltage.Register = &H16A2
            .pnlBoostRefVoltage.StartingBit = 1
            .pnlBoostRefVoltage.NumOfBits = 2
            .pnlBoostRefVoltage.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBoostRefVoltage.PartFamilyList = "SMB1380"
            .pnlBoostRefVoltage.HiddenInGUI = False
            .pnlBoostRefVoltage.PartModule = "smb2chg_misc"

            .optBoostRefVoltage1.SettingIndex = &H1
            .optBoostRefVoltage1.Register = &H16A2
            .optBoostRefVoltage1.StartingBit = 1
            .optBoostRefVoltage1.NumOfBits = 2
            .optBoostRefVoltage1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefVoltage1.PartFamilyList = "SMB1380"
            .optBoostRefVoltage1.HiddenInGUI = False
            .optBoostRefVoltage1.PartModule = "smb2chg_misc"

            .optBoostRefVoltage3.SettingIndex = &H3
            .optBoostRefVoltage3.Register = &H16A2
            .optBoostRefVoltage3.StartingBit = 1
            .optBoostRefVoltage3.NumOfBits = 2
            .optBoostRefVoltage3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefVoltage3.PartFamilyList = "SMB1380"
            .optBoostRefVoltage3.HiddenInGUI = False
            .optBoostRefVoltage3.PartModule = "smb2chg_misc"

            .optBoostRefVoltage0.SettingIndex = &H0
            .optBoostRefVoltage0.Register = &H16A2
            .optBoostRefVoltage0.StartingBit = 1
            .optBoostRefVoltage0.NumOfBits = 2
            .optBoostRefVoltage0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefVoltage0.PartFamilyList = "SMB1380"
            .optBoostRefVoltage0.HiddenInGUI = False
            .optBoostRefVoltage0.PartModule = "smb2chg_misc"

            .optBoostRefVoltage2.SettingIndex = &H2
            .optBoostRefVoltage2.Register = &H16A2
            .optBoostRefVoltage2.StartingBit = 1
            .optBoostRefVoltage2.NumOfBits = 2
            .optBoostRefVoltage2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefVoltage2.PartFamilyList = "SMB1380"
            .optBoostRefVoltage2.HiddenInGUI = False
            .optBoostRefVoltage2.PartModule = "smb2chg_misc"

            .pnlPartSelect.Tag = "Part Select"
            objSecCtrl.SetCaption(frm.pnlPartSelect)
            .pnlPartSelect.Register = &H16C8
            .pnlPartSelect.StartingBit = 0
            .pnlPartSelect.NumOfBits = 1
            .pnlPartSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlPartSelect.PartFamilyList = "SMB1380"
            .pnlPartSelect.HiddenInGUI = False
            .pnlPartSelect.PartModule = "smb2chg_misc"

            .optPartSelect0.SettingIndex = &H0
            .optPartSelect0.Register = &H16C8
            .optPartSelect0.StartingBit = 0
            .optPartSelect0.NumOfBits = 1
            .optPartSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPartSelect0.PartFamilyList = "SMB1380"
            .optPartSelect0.HiddenInGUI = False
            .optPartSelect0.PartModule = "smb2chg_misc"

            .optPartSelect1.SettingIndex = &H1
            .optPartSelect1.Register = &H16C8
            .optPartSelect1.StartingBit = 0
            .optPartSelect1.NumOfBits = 1
            .optPartSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optPartSelect1.PartFamilyList = "SMB1380"
            .optPartSelect1.HiddenInGUI = False
            .optPartSelect1.PartModule = "smb2chg_misc"

            ' I2C_SS_DIG 0x0E00

            .cboSlaveAddressPart.Tag = "I2C Slave Address (5 MSBs)"
            .cboSlaveAddressPart.Register = &HE44
            .cboSlaveAddressPart.StartingBit = 4
            .cboSlaveAddressPart.NumOfBits = 5
            .cboSlaveAddressPart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboSlaveAddressPart.PartFamilyList = "SMB1380"
            .cboSlaveAddressPart.HiddenInGUI = False
            .cboSlaveAddressPart.PartModule = "i2c_ss_dig"
            ' Entry x is the 8-bit address whose five most significant bits are x.
            For x As Integer = 0 To 31
                .cboSlaveAddressPart.Items.Add(New BadgerList(Hex(x * 8).PadLeft(2, "0"c), x, ""))
            Next

            .chkI2CSID0.Text = "I2C SID Bit 0"
            .chkI2CSID0.InversePolarity = False
            .chkI2CSID0.Register = &HE45
            .chkI2CSID0.StartingBit = 0
            .chkI2CSID0.NumOfBits = 1
            .chkI2CSID0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkI2CSID0.PartFamilyList = "SMB1380"
            .chkI2CSID0.HiddenInGUI = False
            .chkI2CSID0.PartModule = "i2c_ss_dig"

            .chkI2CSID1.Text = "I2C SID Bit 1"
            .chkI2CSID1.InversePolarity = False
            .chkI2CSID1.Register = &HE45
            .chkI2CSID1.StartingBit = 1
            .chkI2CSID1.NumOfBits = 1
            .chkI2CSID1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkI2CSID1.PartFamilyList = "SMB1380"
            .chkI2CSID1.HiddenInGUI = False
            .chkI2CSID1.PartModule = "i2c_ss_dig"

            .chkI2CSID2.Text = "I2C SID Bit 2"
            .chkI2CSID2.InversePolarity = False
            .chkI2CSID2.Register = &HE45
            .chkI2CSID2.StartingBit = 2
            .chkI2CSID2.NumOfBits = 1
            .chkI2CSID2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkI2CSID2.PartFamilyList = "SMB1380"
            .chkI2CSID2.HiddenInGUI = False
            .chkI2CSID2.PartModule = "i2c_ss_dig"

            .chkI2CSID3.Text = "I2C SID Bit 3"
            .chkI2CSID3.InversePolarity = False
            .chkI2CSID3.Register = &HE45
            .chkI2CSID3.StartingBit = 3
            .chkI2CSID3.NumOfBits = 1
            .chkI2CSID3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkI2CSID3.PartFamilyList = "SMB1380"
            .chkI2CSID3.HiddenInGUI = False
            .chkI2CSID3.PartModule = "i2c_ss_dig"

            .pnlI2CSampleEdge.Tag = "I2C Sample Edge"
            objSecCtrl.SetCaption(frm.pnlI2CSampleEdge)
            .pnlI2CSampleEdge.Register = &HE46
            .pnlI2CSampleEdge.StartingBit = 7
            .pnlI2CSampleEdge.NumOfBits = 1
            .pnlI2CSampleEdge.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlI2CSampleEdge.PartFamilyList = "SMB1380"
            .pnlI2CSampleEdge.HiddenInGUI = False
            .pnlI2CSampleEdge.PartModule = "i2c_ss_dig"

            .optI2CSampleEdge0.SettingIndex = &H0
            .optI2CSampleEdge0.Register = &HE46
            .optI2CSampleEdge0.StartingBit = 7
            .optI2CSampleEdge0.NumOfBits = 1
            .optI2CSampleEdge0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optI2CSampleEdge0.PartFamilyList = "SMB1380"
            .optI2CSampleEdge0.HiddenInGUI = False
            .optI2CSampleEdge0.PartModule = "i2c_ss_dig"

            .optI2CSampleEdge1.SettingIndex = &H1
            .optI2CSampleEdge1.Register = &HE46
            .optI2CSampleEdge1.StartingBit = 7
            .optI2CSampleEdge1.NumOfBits = 1
            .optI2CSampleEdge1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optI2CSampleEdge1.PartFamilyList = "SMB1380"
            .optI2CSampleEdge1.HiddenInGUI = False
            .optI2CSampleEdge1.PartModule = "i2c_ss_dig"

            .chkI2CLOWIDisable.Text = "I2C LOWI Disable"
            .chkI2CLOWIDisable.InversePolarity = False
            .chkI2CLOWIDisable.Register = &HE47
            .chkI2CLOWIDisable.StartingBit = 0
            .chkI2CLOWIDisable.NumOfBits = 1
            .chkI2CLOWIDisable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkI2CLOWIDisable.PartFamilyList = "SMB1380"
            .chkI2CLOWIDisable.HiddenInGUI = False
            .chkI2CLOWIDisable.PartModule = "i2c_ss_dig"

            ' engineering switcher settings

            frm.lblChargeCurrentSense.Text = "Charge Current Sense"
            .cboChargeCurrentSense.Tag = "Charge Current Sense"
            .cboChargeCurrentSense.Register = &H10C3
            .cboChargeCurrentSense.StartingBit = 7
            .cboChargeCurrentSense.NumOfBits = 2
            .cboChargeCurrentSense.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboChargeCurrentSense.PartFamilyList = "SMB1380"
            .cboChargeCurrentSense.HiddenInGUI = False
            .cboChargeCurrentSense.PartModule = "smb2chg_chgr"
            ' No decoding is known for this field; each entry shows its code.
            For x As Integer = 0 To 3
                .cboChargeCurrentSense.Items.Add(New BadgerList("&H" & Hex(x), x, ""))
            Next

            .pnlLoopBWBuckCtrlLoop.Tag = "Loop BW Buck Ctrl Loop"
            objSecCtrl.SetCaption(frm.pnlLoopBWBuckCtrlLoop)
            .pnlLoopBWBuckCtrlLoop.Register = &H16C0
            .pnlLoopBWBuckCtrlLoop.StartingBit = 2
            .pnlLoopBWBuckCtrlLoop.NumOfBits = 3
            .pnlLoopBWBuckCtrlLoop.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlLoopBWBuckCtrlLoop.PartFamilyList = "SMB1380"
            .pnlLoopBWBuckCtrlLoop.HiddenInGUI = False
            .pnlLoopBWBuckCtrlLoop.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop6.SettingIndex = &H6
            .optLoopBWBuckCtrlLoop6.Register = &H16C0
            .optLoopBWBuckCtrlLoop6.StartingBit = 2
            .optLoopBWBuckCtrlLoop6.NumOfBits = 3
            .optLoopBWBuckCtrlLoop6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop6.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop6.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop6.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop7.SettingIndex = &H7
            .optLoopBWBuckCtrlLoop7.Register = &H16C0
            .optLoopBWBuckCtrlLoop7.StartingBit = 2
            .optLoopBWBuckCtrlLoop7.NumOfBits = 3
            .optLoopBWBuckCtrlLoop7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop7.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop7.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop7.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop2.SettingIndex = &H2
            .optLoopBWBuckCtrlLoop2.Register = &H16C0
            .optLoopBWBuckCtrlLoop2.StartingBit = 2
            .optLoopBWBuckCtrlLoop2.NumOfBits = 3
            .optLoopBWBuckCtrlLoop2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop2.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop2.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop2.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop3.SettingIndex = &H3
            .optLoopBWBuckCtrlLoop3.Register = &H16C0
            .optLoopBWBuckCtrlLoop3.StartingBit = 2
            .optLoopBWBuckCtrlLoop3.NumOfBits = 3
            .optLoopBWBuckCtrlLoop3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop3.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop3.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop3.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop4.SettingIndex = &H4
            .optLoopBWBuckCtrlLoop4.Register = &H16C0
            .optLoopBWBuckCtrlLoop4.StartingBit = 2
            .optLoopBWBuckCtrlLoop4.NumOfBits = 3
            .optLoopBWBuckCtrlLoop4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop4.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop4.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop4.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop5.SettingIndex = &H5
            .optLoopBWBuckCtrlLoop5.Register = &H16C0
            .optLoopBWBuckCtrlLoop5.StartingBit = 2
            .optLoopBWBuckCtrlLoop5.NumOfBits = 3
            .optLoopBWBuckCtrlLoop5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop5.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop5.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop5.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop0.SettingIndex = &H0
            .optLoopBWBuckCtrlLoop0.Register = &H16C0
            .optLoopBWBuckCtrlLoop0.StartingBit = 2
            .optLoopBWBuckCtrlLoop0.NumOfBits = 3
            .optLoopBWBuckCtrlLoop0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop0.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop0.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop0.PartModule = "smb2chg_misc"

            .optLoopBWBuckCtrlLoop1.SettingIndex = &H1
            .optLoopBWBuckCtrlLoop1.Register = &H16C0
            .optLoopBWBuckCtrlLoop1.StartingBit = 2
            .optLoopBWBuckCtrlLoop1.NumOfBits = 3
            .optLoopBWBuckCtrlLoop1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optLoopBWBuckCtrlLoop1.PartFamilyList = "SMB1380"
            .optLoopBWBuckCtrlLoop1.HiddenInGUI = False
            .optLoopBWBuckCtrlLoop1.PartModule = "smb2chg_misc"

            .pnlBSTBW.Tag = "BSTBW"
            objSecCtrl.SetCaption(frm.pnlBSTBW)
            .pnlBSTBW.Register = &H16C0
            .pnlBSTBW.StartingBit = 4
            .pnlBSTBW.NumOfBits = 2
            .pnlBSTBW.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBSTBW.PartFamilyList = "SMB1380"
            .pnlBSTBW.HiddenInGUI = False
            .pnlBSTBW.PartModule = "smb2chg_misc"

            .optBSTBW2.SettingIndex = &H2
            .optBSTBW2.Register = &H16C0
            .optBSTBW2.StartingBit = 4
            .optBSTBW2.NumOfBits = 2
            .optBSTBW2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBSTBW2.PartFamilyList = "SMB1380"
            .optBSTBW2.HiddenInGUI = False
            .optBSTBW2.PartModule = "smb2chg_misc"

            .optBSTBW3.SettingIndex = &H3
            .optBSTBW3.Register = &H16C0
            .optBSTBW3.StartingBit = 4
            .optBSTBW3.NumOfBits = 2
            .optBSTBW3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBSTBW3.PartFamilyList = "SMB1380"
            .optBSTBW3.HiddenInGUI = False
            .optBSTBW3.PartModule = "smb2chg_misc"

            .optBSTBW0.SettingIndex = &H0
            .optBSTBW0.Register = &H16C0
            .optBSTBW0.StartingBit = 4
            .optBSTBW0.NumOfBits = 2
            .optBSTBW0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBSTBW0.PartFamilyList = "SMB1380"
            .optBSTBW0.HiddenInGUI = False
            .optBSTBW0.PartModule = "smb2chg_misc"

            .optBSTBW1.SettingIndex = &H1
            .optBSTBW1.Register = &H16C0
            .optBSTBW1.StartingBit = 4
            .optBSTBW1.NumOfBits = 2
            .optBSTBW1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBSTBW1.PartFamilyList = "SMB1380"
            .optBSTBW1.HiddenInGUI = False
            .optBSTBW1.PartModule = "smb2chg_misc"

            .pnlOOBVTH.Tag = "OOBVTH"
            objSecCtrl.SetCaption(frm.pnlOOBVTH)
            .pnlOOBVTH.Register = &H16C0
            .pnlOOBVTH.StartingBit = 5
            .pnlOOBVTH.NumOfBits = 1
            .pnlOOBVTH.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlOOBVTH.PartFamilyList = "SMB1380"
            .pnlOOBVTH.HiddenInGUI = False
            .pnlOOBVTH.PartModule = "smb2chg_misc"

            .optOOBVTH0.SettingIndex = &H0
            .optOOBVTH0.Register = &H16C0
            .optOOBVTH0.StartingBit = 5
            .optOOBVTH0.NumOfBits = 1
            .optOOBVTH0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOOBVTH0.PartFamilyList = "SMB1380"
            .optOOBVTH0.HiddenInGUI = False
            .optOOBVTH0.PartModule = "smb2chg_misc"

            .optOOBVTH1.SettingIndex = &H1
            .optOOBVTH1.Register = &H16C0
            .optOOBVTH1.StartingBit = 5
            .optOOBVTH1.NumOfBits = 1
            .optOOBVTH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optOOBVTH1.PartFamilyList = "SMB1380"
            .optOOBVTH1.HiddenInGUI = False
            .optOOBVTH1.PartModule = "smb2chg_misc"

            .chkStrongEnable.Text = "Strong Enable"
            .chkStrongEnable.InversePolarity = False
            .chkStrongEnable.Register = &H16C0
            .chkStrongEnable.StartingBit = 6
            .chkStrongEnable.NumOfBits = 1
            .chkStrongEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkStrongEnable.PartFamilyList = "SMB1380"
            .chkStrongEnable.HiddenInGUI = False
            .chkStrongEnable.PartModule = "smb2chg_misc"

            .pnlCurrentSenseSlopeGain.Tag = "Current Sense Slope Gain"
            objSecCtrl.SetCaption(frm.pnlCurrentSenseSlopeGain)
            .pnlCurrentSenseSlopeGain.Register = &H16C0
            .pnlCurrentSenseSlopeGain.StartingBit = 7
            .pnlCurrentSenseSlopeGain.NumOfBits = 1
            .pnlCurrentSenseSlopeGain.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlCurrentSenseSlopeGain.PartFamilyList = "SMB1380"
            .pnlCurrentSenseSlopeGain.HiddenInGUI = False
            .pnlCurrentSenseSlopeGain.PartModule = "smb2chg_misc"

            .optCurrentSenseSlopeGain0.SettingIndex = &H0
            .optCurrentSenseSlopeGain0.Register = &H16C0
            .optCurrentSenseSlopeGain0.StartingBit = 7
            .optCurrentSenseSlopeGain0.NumOfBits = 1
            .optCurrentSenseSlopeGain0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurrentSenseSlopeGain0.PartFamilyList = "SMB1380"
            .optCurrentSenseSlopeGain0.HiddenInGUI = False
            .optCurrentSenseSlopeGain0.PartModule = "smb2chg_misc"

            .optCurrentSenseSlopeGain1.SettingIndex = &H1
            .optCurrentSenseSlopeGain1.Register = &H16C0
            .optCurrentSenseSlopeGain1.StartingBit = 7
            .optCurrentSenseSlopeGain1.NumOfBits = 1
            .optCurrentSenseSlopeGain1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optCurrentSenseSlopeGain1.PartFamilyList = "SMB1380"
            .optCurrentSenseSlopeGain1.HiddenInGUI = False
            .optCurrentSenseSlopeGain1.PartModule = "smb2chg_misc"

            frm.lblSlopeCompGain.Text = "Slope Comp Gain"
            .cboSlopeCompGain.Tag = "Slope Comp Gain"
            .cboSlopeCompGain.Register = &H16C1
            .cboSlopeCompGain.StartingBit = 3
            .cboSlopeCompGain.NumOfBits = 4
            .cboSlopeCompGain.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboSlopeCompGain.PartFamilyList = "SMB1380"
            .cboSlopeCompGain.HiddenInGUI = False
            .cboSlopeCompGain.PartModule = "smb2chg_misc"
            ' No decoding is known for this field; each entry shows its code.
            For x As Integer = 0 To 15
                .cboSlopeCompGain.Items.Add(New BadgerList("&H" & Hex(x), x, ""))
            Next

            .pnlFoldbackCount.Tag = "Foldback Count"
            objSecCtrl.SetCaption(frm.pnlFoldbackCount)
            .pnlFoldbackCount.Register = &H16C1
            .pnlFoldbackCount.StartingBit = 5
            .pnlFoldbackCount.NumOfBits = 2
            .pnlFoldbackCount.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFoldbackCount.PartFamilyList = "SMB1380"
            .pnlFoldbackCount.HiddenInGUI = False
            .pnlFoldbackCount.PartModule = "smb2chg_misc"

            .optFoldbackCount1.SettingIndex = &H1
            .optFoldbackCount1.Register = &H16C1
            .optFoldbackCount1.StartingBit = 5
            .optFoldbackCount1.NumOfBits = 2
            .optFoldbackCount1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackCount1.PartFamilyList = "SMB1380"
            .optFoldbackCount1.HiddenInGUI = False
            .optFoldbackCount1.PartModule = "smb2chg_misc"

            .optFoldbackCount3.SettingIndex = &H3
            .optFoldbackCount3.Register = &H16C1
            .optFoldbackCount3.StartingBit = 5
            .optFoldbackCount3.NumOfBits = 2
            .optFoldbackCount3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackCount3.PartFamilyList = "SMB1380"
            .optFoldbackCount3.HiddenInGUI = False
            .optFoldbackCount3.PartModule = "smb2chg_misc"

            .optFoldbackCount0.SettingIndex = &H0
            .optFoldbackCount0.Register = &H16C1
            .optFoldbackCount0.StartingBit = 5
            .optFoldbackCount0.NumOfBits = 2
            .optFoldbackCount0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackCount0.PartFamilyList = "SMB1380"
            .optFoldbackCount0.HiddenInGUI = False
            .optFoldbackCount0.PartModule = "smb2chg_misc"

            .optFoldbackCount2.SettingIndex = &H2
            .optFoldbackCount2.Register = &H16C1
            .optFoldbackCount2.StartingBit = 5
            .optFoldbackCount2.NumOfBits = 2
            .optFoldbackCount2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackCount2.PartFamilyList = "SMB1380"
            .optFoldbackCount2.HiddenInGUI = False
            .optFoldbackCount2.PartModule = "smb2chg_misc"

            .pnlSysonIBIAS.Tag = "Syson IBIAS"
            objSecCtrl.SetCaption(frm.pnlSysonIBIAS)
            .pnlSysonIBIAS.Register = &H16C1
            .pnlSysonIBIAS.StartingBit = 7
            .pnlSysonIBIAS.NumOfBits = 2
            .pnlSysonIBIAS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSysonIBIAS.PartFamilyList = "SMB1380"
            .pnlSysonIBIAS.HiddenInGUI = False
            .pnlSysonIBIAS.PartModule = "smb2chg_misc"

            .optSysonIBIAS1.SettingIndex = &H1
            .optSysonIBIAS1.Register = &H16C1
            .optSysonIBIAS1.StartingBit = 7
            .optSysonIBIAS1.NumOfBits = 2
            .optSysonIBIAS1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonIBIAS1.PartFamilyList = "SMB1380"
            .optSysonIBIAS1.HiddenInGUI = False
            .optSysonIBIAS1.PartModule = "smb2chg_misc"

            .optSysonIBIAS3.SettingIndex = &H3
            .optSysonIBIAS3.Register = &H16C1
            .optSysonIBIAS3.StartingBit = 7
            .optSysonIBIAS3.NumOfBits = 2
            .optSysonIBIAS3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonIBIAS3.PartFamilyList = "SMB1380"
            .optSysonIBIAS3.HiddenInGUI = False
            .optSysonIBIAS3.PartModule = "smb2chg_misc"

            .optSysonIBIAS0.SettingIndex = &H0
            .optSysonIBIAS0.Register = &H16C1
            .optSysonIBIAS0.StartingBit = 7
            .optSysonIBIAS0.NumOfBits = 2
            .optSysonIBIAS0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonIBIAS0.PartFamilyList = "SMB1380"
            .optSysonIBIAS0.HiddenInGUI = False
            .optSysonIBIAS0.PartModule = "smb2chg_misc"

            .optSysonIBIAS2.SettingIndex = &H2
            .optSysonIBIAS2.Register = &H16C1
            .optSysonIBIAS2.StartingBit = 7
            .optSysonIBIAS2.NumOfBits = 2
            .optSysonIBIAS2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonIBIAS2.PartFamilyList = "SMB1380"
            .optSysonIBIAS2.HiddenInGUI = False
            .optSysonIBIAS2.PartModule = "smb2chg_misc"

            .pnlRefreshCycleLSON.Tag = "Refresh Cycle LSON"
            objSecCtrl.SetCaption(frm.pnlRefreshCycleLSON)
            .pnlRefreshCycleLSON.Register = &H16C2
            .pnlRefreshCycleLSON.StartingBit = 2
            .pnlRefreshCycleLSON.NumOfBits = 3
            .pnlRefreshCycleLSON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlRefreshCycleLSON.PartFamilyList = "SMB1380"
            .pnlRefreshCycleLSON.HiddenInGUI = False
            .pnlRefreshCycleLSON.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON6.SettingIndex = &H6
            .optRefreshCycleLSON6.Register = &H16C2
            .optRefreshCycleLSON6.StartingBit = 2
            .optRefreshCycleLSON6.NumOfBits = 3
            .optRefreshCycleLSON6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON6.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON6.HiddenInGUI = False
            .optRefreshCycleLSON6.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON7.SettingIndex = &H7
            .optRefreshCycleLSON7.Register = &H16C2
            .optRefreshCycleLSON7.StartingBit = 2
            .optRefreshCycleLSON7.NumOfBits = 3
            .optRefreshCycleLSON7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON7.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON7.HiddenInGUI = False
            .optRefreshCycleLSON7.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON2.SettingIndex = &H2
            .optRefreshCycleLSON2.Register = &H16C2
            .optRefreshCycleLSON2.StartingBit = 2
            .optRefreshCycleLSON2.NumOfBits = 3
            .optRefreshCycleLSON2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON2.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON2.HiddenInGUI = False
            .optRefreshCycleLSON2.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON3.SettingIndex = &H3
            .optRefreshCycleLSON3.Register = &H16C2
            .optRefreshCycleLSON3.StartingBit = 2
            .optRefreshCycleLSON3.NumOfBits = 3
            .optRefreshCycleLSON3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON3.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON3.HiddenInGUI = False
            .optRefreshCycleLSON3.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON4.SettingIndex = &H4
            .optRefreshCycleLSON4.Register = &H16C2
            .optRefreshCycleLSON4.StartingBit = 2
            .optRefreshCycleLSON4.NumOfBits = 3
            .optRefreshCycleLSON4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON4.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON4.HiddenInGUI = False
            .optRefreshCycleLSON4.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON5.SettingIndex = &H5
            .optRefreshCycleLSON5.Register = &H16C2
            .optRefreshCycleLSON5.StartingBit = 2
            .optRefreshCycleLSON5.NumOfBits = 3
            .optRefreshCycleLSON5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON5.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON5.HiddenInGUI = False
            .optRefreshCycleLSON5.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON0.SettingIndex = &H0
            .optRefreshCycleLSON0.Register = &H16C2
            .optRefreshCycleLSON0.StartingBit = 2
            .optRefreshCycleLSON0.NumOfBits = 3
            .optRefreshCycleLSON0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON0.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON0.HiddenInGUI = False
            .optRefreshCycleLSON0.PartModule = "smb2chg_misc"

            .optRefreshCycleLSON1.SettingIndex = &H1
            .optRefreshCycleLSON1.Register = &H16C2
            .optRefreshCycleLSON1.StartingBit = 2
            .optRefreshCycleLSON1.NumOfBits = 3
            .optRefreshCycleLSON1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCycleLSON1.PartFamilyList = "SMB1380"
            .optRefreshCycleLSON1.HiddenInGUI = False
            .optRefreshCycleLSON1.PartModule = "smb2chg_misc"

            .pnlShortMinOffTime.Tag = "Short Min Off Time"
            objSecCtrl.SetCaption(frm.pnlShortMinOffTime)
            .pnlShortMinOffTime.Register = &H16C2
            .pnlShortMinOffTime.StartingBit = 5
            .pnlShortMinOffTime.NumOfBits = 3
            .pnlShortMinOffTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlShortMinOffTime.PartFamilyList = "SMB1380"
            .pnlShortMinOffTime.HiddenInGUI = False
            .pnlShortMinOffTime.PartModule = "smb2chg_misc"

            .optShortMinOffTime6.SettingIndex = &H6
            .optShortMinOffTime6.Register = &H16C2
            .optShortMinOffTime6.StartingBit = 5
            .optShortMinOffTime6.NumOfBits = 3
            .optShortMinOffTime6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime6.PartFamilyList = "SMB1380"
            .optShortMinOffTime6.HiddenInGUI = False
            .optShortMinOffTime6.PartModule = "smb2chg_misc"

            .optShortMinOffTime7.SettingIndex = &H7
            .optShortMinOffTime7.Register = &H16C2
            .optShortMinOffTime7.StartingBit = 5
            .optShortMinOffTime7.NumOfBits = 3
            .optShortMinOffTime7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime7.PartFamilyList = "SMB1380"
            .optShortMinOffTime7.HiddenInGUI = False
            .optShortMinOffTime7.PartModule = "smb2chg_misc"

            .optShortMinOffTime4.SettingIndex = &H4
            .optShortMinOffTime4.Register = &H16C2
            .optShortMinOffTime4.StartingBit = 5
            .optShortMinOffTime4.NumOfBits = 3
            .optShortMinOffTime4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime4.PartFamilyList = "SMB1380"
            .optShortMinOffTime4.HiddenInGUI = False
            .optShortMinOffTime4.PartModule = "smb2chg_misc"

            .optShortMinOffTime5.SettingIndex = &H5
            .optShortMinOffTime5.Register = &H16C2
            .optShortMinOffTime5.StartingBit = 5
            .optShortMinOffTime5.NumOfBits = 3
            .optShortMinOffTime5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime5.PartFamilyList = "SMB1380"
            .optShortMinOffTime5.HiddenInGUI = False
            .optShortMinOffTime5.PartModule = "smb2chg_misc"

            .optShortMinOffTime2.SettingIndex = &H2
            .optShortMinOffTime2.Register = &H16C2
            .optShortMinOffTime2.StartingBit = 5
            .optShortMinOffTime2.NumOfBits = 3
            .optShortMinOffTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime2.PartFamilyList = "SMB1380"
            .optShortMinOffTime2.HiddenInGUI = False
            .optShortMinOffTime2.PartModule = "smb2chg_misc"

            .optShortMinOffTime3.SettingIndex = &H3
            .optShortMinOffTime3.Register = &H16C2
            .optShortMinOffTime3.StartingBit = 5
            .optShortMinOffTime3.NumOfBits = 3
            .optShortMinOffTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime3.PartFamilyList = "SMB1380"
            .optShortMinOffTime3.HiddenInGUI = False
            .optShortMinOffTime3.PartModule = "smb2chg_misc"

            .optShortMinOffTime0.SettingIndex = &H0
            .optShortMinOffTime0.Register = &H16C2
            .optShortMinOffTime0.StartingBit = 5
            .optShortMinOffTime0.NumOfBits = 3
            .optShortMinOffTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime0.PartFamilyList = "SMB1380"
            .optShortMinOffTime0.HiddenInGUI = False
            .optShortMinOffTime0.PartModule = "smb2chg_misc"

            .optShortMinOffTime1.SettingIndex = &H1
            .optShortMinOffTime1.Register = &H16C2
            .optShortMinOffTime1.StartingBit = 5
            .optShortMinOffTime1.NumOfBits = 3
            .optShortMinOffTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOffTime1.PartFamilyList = "SMB1380"
            .optShortMinOffTime1.HiddenInGUI = False
            .optShortMinOffTime1.PartModule = "smb2chg_misc"

            .pnlShortMinOnTime.Tag = "Short Min On Time"
            objSecCtrl.SetCaption(frm.pnlShortMinOnTime)
            .pnlShortMinOnTime.Register = &H16C2
            .pnlShortMinOnTime.StartingBit = 6
            .pnlShortMinOnTime.NumOfBits = 1
            .pnlShortMinOnTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlShortMinOnTime.PartFamilyList = "SMB1380"
            .pnlShortMinOnTime.HiddenInGUI = False
            .pnlShortMinOnTime.PartModule = "smb2chg_misc"

            .optShortMinOnTime0.SettingIndex = &H0
            .optShortMinOnTime0.Register = &H16C2
            .optShortMinOnTime0.StartingBit = 6
            .optShortMinOnTime0.NumOfBits = 1
            .optShortMinOnTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOnTime0.PartFamilyList = "SMB1380"
            .optShortMinOnTime0.HiddenInGUI = False
            .optShortMinOnTime0.PartModule = "smb2chg_misc"

            .optShortMinOnTime1.SettingIndex = &H1
            .optShortMinOnTime1.Register = &H16C2
            .optShortMinOnTime1.StartingBit = 6
            .optShortMinOnTime1.NumOfBits = 1
            .optShortMinOnTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optShortMinOnTime1.PartFamilyList = "SMB1380"
            .optShortMinOnTime1.HiddenInGUI = False
            .optShortMinOnTime1.PartModule = "smb2chg_misc"

            .chkShortMinOff.Text = "Short Min Off"
            .chkShortMinOff.InversePolarity = False
            .chkShortMinOff.Register = &H16C2
            .chkShortMinOff.StartingBit = 7
            .chkShortMinOff.NumOfBits = 1
            .chkShortMinOff.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkShortMinOff.PartFamilyList = "SMB1380"
            .chkShortMinOff.HiddenInGUI = False
            .chkShortMinOff.PartModule = "smb2chg_misc"

            .pnlSysonFB.Tag = "Syson FB"
            objSecCtrl.SetCaption(frm.pnlSysonFB)
            .pnlSysonFB.Register = &H16C3
            .pnlSysonFB.StartingBit = 2
            .pnlSysonFB.NumOfBits = 2
            .pnlSysonFB.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlSysonFB.PartFamilyList = "SMB1380"
            .pnlSysonFB.HiddenInGUI = False
            .pnlSysonFB.PartModule = "smb2chg_misc"

            .optSysonFB1.SettingIndex = &H1
            .optSysonFB1.Register = &H16C3
            .optSysonFB1.StartingBit = 2
            .optSysonFB1.NumOfBits = 2
            .optSysonFB1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonFB1.PartFamilyList = "SMB1380"
            .optSysonFB1.HiddenInGUI = False
            .optSysonFB1.PartModule = "smb2chg_misc"

            .optSysonFB3.SettingIndex = &H3
            .optSysonFB3.Register = &H16C3
            .optSysonFB3.StartingBit = 2
            .optSysonFB3.NumOfBits = 2
            .optSysonFB3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonFB3.PartFamilyList = "SMB1380"
            .optSysonFB3.HiddenInGUI = False
            .optSysonFB3.PartModule = "smb2chg_misc"

            .optSysonFB0.SettingIndex = &H0
            .optSysonFB0.Register = &H16C3
            .optSysonFB0.StartingBit = 2
            .optSysonFB0.NumOfBits = 2
            .optSysonFB0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonFB0.PartFamilyList = "SMB1380"
            .optSysonFB0.HiddenInGUI = False
            .optSysonFB0.PartModule = "smb2chg_misc"

            .optSysonFB2.SettingIndex = &H2
            .optSysonFB2.Register = &H16C3
            .optSysonFB2.StartingBit = 2
            .optSysonFB2.NumOfBits = 2
            .optSysonFB2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optSysonFB2.PartFamilyList = "SMB1380"
            .optSysonFB2.HiddenInGUI = False
            .optSysonFB2.PartModule = "smb2chg_misc"

            .pnlFoldbackLevel.Tag = "Foldback Level"
            objSecCtrl.SetCaption(frm.pnlFoldbackLevel)
            .pnlFoldbackLevel.Register = &H16C3
            .pnlFoldbackLevel.StartingBit = 4
            .pnlFoldbackLevel.NumOfBits = 2
            .pnlFoldbackLevel.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFoldbackLevel.PartFamilyList = "SMB1380"
            .pnlFoldbackLevel.HiddenInGUI = False
            .pnlFoldbackLevel.PartModule = "smb2chg_misc"

            .optFoldbackLevel1.SettingIndex = &H1
            .optFoldbackLevel1.Register = &H16C3
            .optFoldbackLevel1.StartingBit = 4
            .optFoldbackLevel1.NumOfBits = 2
            .optFoldbackLevel1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackLevel1.PartFamilyList = "SMB1380"
            .optFoldbackLevel1.HiddenInGUI = False
            .optFoldbackLevel1.PartModule = "smb2chg_misc"

            .optFoldbackLevel3.SettingIndex = &H3
            .optFoldbackLevel3.Register = &H16C3
            .optFoldbackLevel3.StartingBit = 4
            .optFoldbackLevel3.NumOfBits = 2
            .optFoldbackLevel3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackLevel3.PartFamilyList = "SMB1380"
            .optFoldbackLevel3.HiddenInGUI = False
            .optFoldbackLevel3.PartModule = "smb2chg_misc"

            .optFoldbackLevel0.SettingIndex = &H0
            .optFoldbackLevel0.Register = &H16C3
            .optFoldbackLevel0.StartingBit = 4
            .optFoldbackLevel0.NumOfBits = 2
            .optFoldbackLevel0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackLevel0.PartFamilyList = "SMB1380"
            .optFoldbackLevel0.HiddenInGUI = False
            .optFoldbackLevel0.PartModule = "smb2chg_misc"

            .optFoldbackLevel2.SettingIndex = &H2
            .optFoldbackLevel2.Register = &H16C3
            .optFoldbackLevel2.StartingBit = 4
            .optFoldbackLevel2.NumOfBits = 2
            .optFoldbackLevel2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFoldbackLevel2.PartFamilyList = "SMB1380"
            .optFoldbackLevel2.HiddenInGUI = False
            .optFoldbackLevel2.PartModule = "smb2chg_misc"

            .pnlRefreshCyclePeriod.Tag = "Refresh Cycle Period"
            objSecCtrl.SetCaption(frm.pnlRefreshCyclePeriod)
            .pnlRefreshCyclePeriod.Register = &H16C3
            .pnlRefreshCyclePeriod.StartingBit = 6
            .pnlRefreshCyclePeriod.NumOfBits = 2
            .pnlRefreshCyclePeriod.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlRefreshCyclePeriod.PartFamilyList = "SMB1380"
            .pnlRefreshCyclePeriod.HiddenInGUI = False
            .pnlRefreshCyclePeriod.PartModule = "smb2chg_misc"

            .optRefreshCyclePeriod2.SettingIndex = &H2
            .optRefreshCyclePeriod2.Register = &H16C3
            .optRefreshCyclePeriod2.StartingBit = 6
            .optRefreshCyclePeriod2.NumOfBits = 2
            .optRefreshCyclePeriod2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCyclePeriod2.PartFamilyList = "SMB1380"
            .optRefreshCyclePeriod2.HiddenInGUI = False
            .optRefreshCyclePeriod2.PartModule = "smb2chg_misc"

            .optRefreshCyclePeriod3.SettingIndex = &H3
            .optRefreshCyclePeriod3.Register = &H16C3
            .optRefreshCyclePeriod3.StartingBit = 6
            .optRefreshCyclePeriod3.NumOfBits = 2
            .optRefreshCyclePeriod3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCyclePeriod3.PartFamilyList = "SMB1380"
            .optRefreshCyclePeriod3.HiddenInGUI = False
            .optRefreshCyclePeriod3.PartModule = "smb2chg_misc"

            .optRefreshCyclePeriod0.SettingIndex = &H0
            .optRefreshCyclePeriod0.Register = &H16C3
            .optRefreshCyclePeriod0.StartingBit = 6
            .optRefreshCyclePeriod0.NumOfBits = 2
            .optRefreshCyclePeriod0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCyclePeriod0.PartFamilyList = "SMB1380"
            .optRefreshCyclePeriod0.HiddenInGUI = False
            .optRefreshCyclePeriod0.PartModule = "smb2chg_misc"

            .optRefreshCyclePeriod1.SettingIndex = &H1
            .optRefreshCyclePeriod1.Register = &H16C3
            .optRefreshCyclePeriod1.StartingBit = 6
            .optRefreshCyclePeriod1.NumOfBits = 2
            .optRefreshCyclePeriod1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRefreshCyclePeriod1.PartFamilyList = "SMB1380"
            .optRefreshCyclePeriod1.HiddenInGUI = False
            .optRefreshCyclePeriod1.PartModule = "smb2chg_misc"

            .chkHSUVLOEnable.Text = "HSUVLO Enable"
            .chkHSUVLOEnable.InversePolarity = False
            .chkHSUVLOEnable.Register = &H16C3
            .chkHSUVLOEnable.StartingBit = 7
            .chkHSUVLOEnable.NumOfBits = 1
            .chkHSUVLOEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkHSUVLOEnable.PartFamilyList = "SMB1380"
            .chkHSUVLOEnable.HiddenInGUI = False
            .chkHSUVLOEnable.PartModule = "smb2chg_misc"

            frm.lblPCLBlankingTime.Text = "PCL Blanking Time"
            .cboPCLBlankingTime.Tag = "PCL Blanking Time"
            .cboPCLBlankingTime.Register = &H16C4
            .cboPCLBlankingTime.StartingBit = 2
            .cboPCLBlankingTime.NumOfBits = 3
            .cboPCLBlankingTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboPCLBlankingTime.PartFamilyList = "SMB1380"
            .cboPCLBlankingTime.HiddenInGUI = False
            .cboPCLBlankingTime.PartModule = "smb2chg_misc"
            ' No decoding is known for this field; each entry shows its code.
            For x As Integer = 0 To 7
                .cboPCLBlankingTime.Items.Add(New BadgerList("&H" & Hex(x), x, ""))
            Next

            frm.lblLSControlLimit.Text = "LS Control Limit"
            .cboLSControlLimit.Tag = "LS Control Limit"
            .cboLSControlLimit.Register = &H16C4
            .cboLSControlLimit.StartingBit = 5
            .cboLSControlLimit.NumOfBits = 3
            .cboLSControlLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboLSControlLimit.PartFamilyList = "SMB1380"
            .cboLSControlLimit.HiddenInGUI = False
            .cboLSControlLimit.PartModule = "smb2chg_misc"
            ' No decoding is known for this field; each entry shows its code.
            For x As Integer = 0 To 7
                .cboLSControlLimit.Items.Add(New BadgerList("&H" & Hex(x), x, ""))
            Next

            .chkDisSlope.Text = "Dis Slope"
            .chkDisSlope.InversePolarity = False
            .chkDisSlope.Register = &H16C4
            .chkDisSlope.StartingBit = 6
            .chkDisSlope.NumOfBits = 1
            .chkDisSlope.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisSlope.PartFamilyList = "SMB1380"
            .chkDisSlope.HiddenInGUI = False
            .chkDisSlope.PartModule = "smb2chg_misc"

            .chkUseAltBuckFb.Text = "Use Alt Buck Fb"
            .chkUseAltBuckFb.InversePolarity = False
            .chkUseAltBuckFb.Register = &H16C4
            .chkUseAltBuckFb.StartingBit = 7
            .chkUseAltBuckFb.NumOfBits = 1
            .chkUseAltBuckFb.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkUseAltBuckFb.PartFamilyList = "SMB1380"
            .chkUseAltBuckFb.HiddenInGUI = False
            .chkUseAltBuckFb.PartModule = "smb2chg_misc"

            .chkExtraCompCap.Text = "Extra Comp Cap"
            .chkExtraCompCap.InversePolarity = False
            .chkExtraCompCap.Register = &H16C5
            .chkExtraCompCap.StartingBit = 0
            .chkExtraCompCap.NumOfBits = 1
            .chkExtraCompCap.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkExtraCompCap.PartFamilyList = "SMB1380"
            .chkExtraCompCap.HiddenInGUI = False
            .chkExtraCompCap.PartModule = "smb2chg_misc"

            .chkDisableZeroCross.Text = "Disable Zero Cross"
            .chkDisableZeroCross.InversePolarity = False
            .chkDisableZeroCross.Register = &H16C5
            .chkDisableZeroCross.StartingBit = 1
            .chkDisableZeroCross.NumOfBits = 1
            .chkDisableZeroCross.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableZeroCross.PartFamilyList = "SMB1380"
            .chkDisableZeroCross.HiddenInGUI = False
            .chkDisableZeroCross.PartModule = "smb2chg_misc"

            .chkDisableDualZeroCross.Text = "Disable Dual Zero Cross"
            .chkDisableDualZeroCross.InversePolarity = False
            .chkDisableDualZeroCross.Register = &H16C5
            .chkDisableDualZeroCross.StartingBit = 2
            .chkDisableDualZeroCross.NumOfBits = 1
            .chkDisableDualZeroCross.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableDualZeroCross.PartFamilyList = "SMB1380"
            .chkDisableDualZeroCross.HiddenInGUI = False
            .chkDisableDualZeroCross.PartModule = "smb2chg_misc"

            .pnlRisingEdgeDeadTime.Tag = "Rising Edge Dead Time"
            objSecCtrl.SetCaption(frm.pnlRisingEdgeDeadTime)
            .pnlRisingEdgeDeadTime.Register = &H16C5
            .pnlRisingEdgeDeadTime.StartingBit = 4
            .pnlRisingEdgeDeadTime.NumOfBits = 2
            .pnlRisingEdgeDeadTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlRisingEdgeDeadTime.PartFamilyList = "SMB1380"
            .pnlRisingEdgeDeadTime.HiddenInGUI = False
            .pnlRisingEdgeDeadTime.PartModule = "smb2chg_misc"

            .optRisingEdgeDeadTime1.SettingIndex = &H1
            .optRisingEdgeDeadTime1.Register = &H16C5
            .optRisingEdgeDeadTime1.StartingBit = 4
            .optRisingEdgeDeadTime1.NumOfBits = 2
            .optRisingEdgeDeadTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRisingEdgeDeadTime1.PartFamilyList = "SMB1380"
            .optRisingEdgeDeadTime1.HiddenInGUI = False
            .optRisingEdgeDeadTime1.PartModule = "smb2chg_misc"

            .optRisingEdgeDeadTime3.SettingIndex = &H3
            .optRisingEdgeDeadTime3.Register = &H16C5
            .optRisingEdgeDeadTime3.StartingBit = 4
            .optRisingEdgeDeadTime3.NumOfBits = 2
            .optRisingEdgeDeadTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRisingEdgeDeadTime3.PartFamilyList = "SMB1380"
            .optRisingEdgeDeadTime3.HiddenInGUI = False
            .optRisingEdgeDeadTime3.PartModule = "smb2chg_misc"

            .optRisingEdgeDeadTime0.SettingIndex = &H0
            .optRisingEdgeDeadTime0.Register = &H16C5
            .optRisingEdgeDeadTime0.StartingBit = 4
            .optRisingEdgeDeadTime0.NumOfBits = 2
            .optRisingEdgeDeadTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRisingEdgeDeadTime0.PartFamilyList = "SMB1380"
            .optRisingEdgeDeadTime0.HiddenInGUI = False
            .optRisingEdgeDeadTime0.PartModule = "smb2chg_misc"

            .optRisingEdgeDeadTime2.SettingIndex = &H2
            .optRisingEdgeDeadTime2.Register = &H16C5
            .optRisingEdgeDeadTime2.StartingBit = 4
            .optRisingEdgeDeadTime2.NumOfBits = 2
            .optRisingEdgeDeadTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optRisingEdgeDeadTime2.PartFamilyList = "SMB1380"
            .optRisingEdgeDeadTime2.HiddenInGUI = False
            .optRisingEdgeDeadTime2.PartModule = "smb2chg_misc"

            .pnlFallingEdgeDeadTime.Tag = "Falling Edge Dead Time"
            objSecCtrl.SetCaption(frm.pnlFallingEdgeDeadTime)
            .pnlFallingEdgeDeadTime.Register = &H16C5
            .pnlFallingEdgeDeadTime.StartingBit = 6
            .pnlFallingEdgeDeadTime.NumOfBits = 2
            .pnlFallingEdgeDeadTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlFallingEdgeDeadTime.PartFamilyList = "SMB1380"
            .pnlFallingEdgeDeadTime.HiddenInGUI = False
            .pnlFallingEdgeDeadTime.PartModule = "smb2chg_misc"

            .optFallingEdgeDeadTime1.SettingIndex = &H1
            .optFallingEdgeDeadTime1.Register = &H16C5
            .optFallingEdgeDeadTime1.StartingBit = 6
            .optFallingEdgeDeadTime1.NumOfBits = 2
            .optFallingEdgeDeadTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFallingEdgeDeadTime1.PartFamilyList = "SMB1380"
            .optFallingEdgeDeadTime1.HiddenInGUI = False
            .optFallingEdgeDeadTime1.PartModule = "smb2chg_misc"

            .optFallingEdgeDeadTime3.SettingIndex = &H3
            .optFallingEdgeDeadTime3.Register = &H16C5
            .optFallingEdgeDeadTime3.StartingBit = 6
            .optFallingEdgeDeadTime3.NumOfBits = 2
            .optFallingEdgeDeadTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFallingEdgeDeadTime3.PartFamilyList = "SMB1380"
            .optFallingEdgeDeadTime3.HiddenInGUI = False
            .optFallingEdgeDeadTime3.PartModule = "smb2chg_misc"

            .optFallingEdgeDeadTime0.SettingIndex = &H0
            .optFallingEdgeDeadTime0.Register = &H16C5
            .optFallingEdgeDeadTime0.StartingBit = 6
            .optFallingEdgeDeadTime0.NumOfBits = 2
            .optFallingEdgeDeadTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFallingEdgeDeadTime0.PartFamilyList = "SMB1380"
            .optFallingEdgeDeadTime0.HiddenInGUI = False
            .optFallingEdgeDeadTime0.PartModule = "smb2chg_misc"

            .optFallingEdgeDeadTime2.SettingIndex = &H2
            .optFallingEdgeDeadTime2.Register = &H16C5
            .optFallingEdgeDeadTime2.StartingBit = 6
            .optFallingEdgeDeadTime2.NumOfBits = 2
            .optFallingEdgeDeadTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optFallingEdgeDeadTime2.PartFamilyList = "SMB1380"
            .optFallingEdgeDeadTime2.HiddenInGUI = False
            .optFallingEdgeDeadTime2.PartModule = "smb2chg_misc"

            .chkBypassDriverDelayLSON.Text = "Bypass Driver Delay to Detect LSON Signal"
            .chkBypassDriverDelayLSON.InversePolarity = False
            .chkBypassDriverDelayLSON.Register = &H16C5
            .chkBypassDriverDelayLSON.StartingBit = 7
            .chkBypassDriverDelayLSON.NumOfBits = 1
            .chkBypassDriverDelayLSON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkBypassDriverDelayLSON.PartFamilyList = "SMB1380"
            .chkBypassDriverDelayLSON.HiddenInGUI = False
            .chkBypassDriverDelayLSON.PartModule = "smb2chg_misc"

            .pnlBuckSoftStartTime.Tag = "Buck Soft Start Time"
            objSecCtrl.SetCaption(frm.pnlBuckSoftStartTime)
            .pnlBuckSoftStartTime.Register = &H16C6
            .pnlBuckSoftStartTime.StartingBit = 2
            .pnlBuckSoftStartTime.NumOfBits = 3
            .pnlBuckSoftStartTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBuckSoftStartTime.PartFamilyList = "SMB1380"
            .pnlBuckSoftStartTime.HiddenInGUI = False
            .pnlBuckSoftStartTime.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime6.SettingIndex = &H6
            .optBuckSoftStartTime6.Register = &H16C6
            .optBuckSoftStartTime6.StartingBit = 2
            .optBuckSoftStartTime6.NumOfBits = 3
            .optBuckSoftStartTime6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime6.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime6.HiddenInGUI = False
            .optBuckSoftStartTime6.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime7.SettingIndex = &H7
            .optBuckSoftStartTime7.Register = &H16C6
            .optBuckSoftStartTime7.StartingBit = 2
            .optBuckSoftStartTime7.NumOfBits = 3
            .optBuckSoftStartTime7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime7.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime7.HiddenInGUI = False
            .optBuckSoftStartTime7.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime2.SettingIndex = &H2
            .optBuckSoftStartTime2.Register = &H16C6
            .optBuckSoftStartTime2.StartingBit = 2
            .optBuckSoftStartTime2.NumOfBits = 3
            .optBuckSoftStartTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime2.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime2.HiddenInGUI = False
            .optBuckSoftStartTime2.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime3.SettingIndex = &H3
            .optBuckSoftStartTime3.Register = &H16C6
            .optBuckSoftStartTime3.StartingBit = 2
            .optBuckSoftStartTime3.NumOfBits = 3
            .optBuckSoftStartTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime3.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime3.HiddenInGUI = False
            .optBuckSoftStartTime3.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime4.SettingIndex = &H4
            .optBuckSoftStartTime4.Register = &H16C6
            .optBuckSoftStartTime4.StartingBit = 2
            .optBuckSoftStartTime4.NumOfBits = 3
            .optBuckSoftStartTime4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime4.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime4.HiddenInGUI = False
            .optBuckSoftStartTime4.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime5.SettingIndex = &H5
            .optBuckSoftStartTime5.Register = &H16C6
            .optBuckSoftStartTime5.StartingBit = 2
            .optBuckSoftStartTime5.NumOfBits = 3
            .optBuckSoftStartTime5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime5.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime5.HiddenInGUI = False
            .optBuckSoftStartTime5.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime0.SettingIndex = &H0
            .optBuckSoftStartTime0.Register = &H16C6
            .optBuckSoftStartTime0.StartingBit = 2
            .optBuckSoftStartTime0.NumOfBits = 3
            .optBuckSoftStartTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime0.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime0.HiddenInGUI = False
            .optBuckSoftStartTime0.PartModule = "smb2chg_misc"

            .optBuckSoftStartTime1.SettingIndex = &H1
            .optBuckSoftStartTime1.Register = &H16C6
            .optBuckSoftStartTime1.StartingBit = 2
            .optBuckSoftStartTime1.NumOfBits = 3
            .optBuckSoftStartTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBuckSoftStartTime1.PartFamilyList = "SMB1380"
            .optBuckSoftStartTime1.HiddenInGUI = False
            .optBuckSoftStartTime1.PartModule = "smb2chg_misc"

            .chkDisableBuckSoftStart.Text = "Disable Buck Soft Start"
            .chkDisableBuckSoftStart.InversePolarity = False
            .chkDisableBuckSoftStart.Register = &H16C6
            .chkDisableBuckSoftStart.StartingBit = 3
            .chkDisableBuckSoftStart.NumOfBits = 1
            .chkDisableBuckSoftStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableBuckSoftStart.PartFamilyList = "SMB1380"
            .chkDisableBuckSoftStart.HiddenInGUI = False
            .chkDisableBuckSoftStart.PartModule = "smb2chg_misc"

            .pnlBostSoftStartTime.Tag = "Bost Soft Start Time"
            objSecCtrl.SetCaption(frm.pnlBostSoftStartTime)
            .pnlBostSoftStartTime.Register = &H16C6
            .pnlBostSoftStartTime.StartingBit = 6
            .pnlBostSoftStartTime.NumOfBits = 3
            .pnlBostSoftStartTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBostSoftStartTime.PartFamilyList = "SMB1380"
            .pnlBostSoftStartTime.HiddenInGUI = False
            .pnlBostSoftStartTime.PartModule = "smb2chg_misc"

            .optBostSoftStartTime6.SettingIndex = &H6
            .optBostSoftStartTime6.Register = &H16C6
            .optBostSoftStartTime6.StartingBit = 6
            .optBostSoftStartTime6.NumOfBits = 3
            .optBostSoftStartTime6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime6.PartFamilyList = "SMB1380"
            .optBostSoftStartTime6.HiddenInGUI = False
            .optBostSoftStartTime6.PartModule = "smb2chg_misc"

            .optBostSoftStartTime7.SettingIndex = &H7
            .optBostSoftStartTime7.Register = &H16C6
            .optBostSoftStartTime7.StartingBit = 6
            .optBostSoftStartTime7.NumOfBits = 3
            .optBostSoftStartTime7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime7.PartFamilyList = "SMB1380"
            .optBostSoftStartTime7.HiddenInGUI = False
            .optBostSoftStartTime7.PartModule = "smb2chg_misc"

            .optBostSoftStartTime2.SettingIndex = &H2
            .optBostSoftStartTime2.Register = &H16C6
            .optBostSoftStartTime2.StartingBit = 6
            .optBostSoftStartTime2.NumOfBits = 3
            .optBostSoftStartTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime2.PartFamilyList = "SMB1380"
            .optBostSoftStartTime2.HiddenInGUI = False
            .optBostSoftStartTime2.PartModule = "smb2chg_misc"

            .optBostSoftStartTime3.SettingIndex = &H3
            .optBostSoftStartTime3.Register = &H16C6
            .optBostSoftStartTime3.StartingBit = 6
            .optBostSoftStartTime3.NumOfBits = 3
            .optBostSoftStartTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime3.PartFamilyList = "SMB1380"
            .optBostSoftStartTime3.HiddenInGUI = False
            .optBostSoftStartTime3.PartModule = "smb2chg_misc"

            .optBostSoftStartTime4.SettingIndex = &H4
            .optBostSoftStartTime4.Register = &H16C6
            .optBostSoftStartTime4.StartingBit = 6
            .optBostSoftStartTime4.NumOfBits = 3
            .optBostSoftStartTime4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime4.PartFamilyList = "SMB1380"
            .optBostSoftStartTime4.HiddenInGUI = False
            .optBostSoftStartTime4.PartModule = "smb2chg_misc"

            .optBostSoftStartTime5.SettingIndex = &H5
            .optBostSoftStartTime5.Register = &H16C6
            .optBostSoftStartTime5.StartingBit = 6
            .optBostSoftStartTime5.NumOfBits = 3
            .optBostSoftStartTime5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime5.PartFamilyList = "SMB1380"
            .optBostSoftStartTime5.HiddenInGUI = False
            .optBostSoftStartTime5.PartModule = "smb2chg_misc"

            .optBostSoftStartTime0.SettingIndex = &H0
            .optBostSoftStartTime0.Register = &H16C6
            .optBostSoftStartTime0.StartingBit = 6
            .optBostSoftStartTime0.NumOfBits = 3
            .optBostSoftStartTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime0.PartFamilyList = "SMB1380"
            .optBostSoftStartTime0.HiddenInGUI = False
            .optBostSoftStartTime0.PartModule = "smb2chg_misc"

            .optBostSoftStartTime1.SettingIndex = &H1
            .optBostSoftStartTime1.Register = &H16C6
            .optBostSoftStartTime1.StartingBit = 6
            .optBostSoftStartTime1.NumOfBits = 3
            .optBostSoftStartTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBostSoftStartTime1.PartFamilyList = "SMB1380"
            .optBostSoftStartTime1.HiddenInGUI = False
            .optBostSoftStartTime1.PartModule = "smb2chg_misc"

            .chkDisableBypassSoftStart.Text = "Disable Bypass Soft Start"
            .chkDisableBypassSoftStart.InversePolarity = False
            .chkDisableBypassSoftStart.Register = &H16C6
            .chkDisableBypassSoftStart.StartingBit = 7
            .chkDisableBypassSoftStart.NumOfBits = 1
            .chkDisableBypassSoftStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableBypassSoftStart.PartFamilyList = "SMB1380"
            .chkDisableBypassSoftStart.HiddenInGUI = False
            .chkDisableBypassSoftStart.PartModule = "smb2chg_misc"

            .pnlBoostSetPointConcurrentOTG.Tag = "Boost Set Point Concurrent OTG"
            objSecCtrl.SetCaption(frm.pnlBoostSetPointConcurrentOTG)
            .pnlBoostSetPointConcurrentOTG.Register = &H16C7
            .pnlBoostSetPointConcurrentOTG.StartingBit = 1
            .pnlBoostSetPointConcurrentOTG.NumOfBits = 2
            .pnlBoostSetPointConcurrentOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBoostSetPointConcurrentOTG.PartFamilyList = "SMB1380"
            .pnlBoostSetPointConcurrentOTG.HiddenInGUI = False
            .pnlBoostSetPointConcurrentOTG.PartModule = "smb2chg_misc"

            .optBoostSetPointConcurrentOTG1.SettingIndex = &H1
            .optBoostSetPointConcurrentOTG1.Register = &H16C7
            .optBoostSetPointConcurrentOTG1.StartingBit = 1
            .optBoostSetPointConcurrentOTG1.NumOfBits = 2
            .optBoostSetPointConcurrentOTG1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostSetPointConcurrentOTG1.PartFamilyList = "SMB1380"
            .optBoostSetPointConcurrentOTG1.HiddenInGUI = False
            .optBoostSetPointConcurrentOTG1.PartModule = "smb2chg_misc"

            .optBoostSetPointConcurrentOTG3.SettingIndex = &H3
            .optBoostSetPointConcurrentOTG3.Register = &H16C7
            .optBoostSetPointConcurrentOTG3.StartingBit = 1
            .optBoostSetPointConcurrentOTG3.NumOfBits = 2
            .optBoostSetPointConcurrentOTG3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostSetPointConcurrentOTG3.PartFamilyList = "SMB1380"
            .optBoostSetPointConcurrentOTG3.HiddenInGUI = False
            .optBoostSetPointConcurrentOTG3.PartModule = "smb2chg_misc"

            .optBoostSetPointConcurrentOTG0.SettingIndex = &H0
            .optBoostSetPointConcurrentOTG0.Register = &H16C7
            .optBoostSetPointConcurrentOTG0.StartingBit = 1
            .optBoostSetPointConcurrentOTG0.NumOfBits = 2
            .optBoostSetPointConcurrentOTG0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostSetPointConcurrentOTG0.PartFamilyList = "SMB1380"
            .optBoostSetPointConcurrentOTG0.HiddenInGUI = False
            .optBoostSetPointConcurrentOTG0.PartModule = "smb2chg_misc"

            .optBoostSetPointConcurrentOTG2.SettingIndex = &H2
            .optBoostSetPointConcurrentOTG2.Register = &H16C7
            .optBoostSetPointConcurrentOTG2.StartingBit = 1
            .optBoostSetPointConcurrentOTG2.NumOfBits = 2
            .optBoostSetPointConcurrentOTG2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostSetPointConcurrentOTG2.PartFamilyList = "SMB1380"
            .optBoostSetPointConcurrentOTG2.HiddenInGUI = False
            .optBoostSetPointConcurrentOTG2.PartModule = "smb2chg_misc"

            .pnlBoostRefConcurrentOTG.Tag = "Boost Ref Concurrent OTG"
            objSecCtrl.SetCaption(frm.pnlBoostRefConcurrentOTG)
            .pnlBoostRefConcurrentOTG.Register = &H16C7
            .pnlBoostRefConcurrentOTG.StartingBit = 3
            .pnlBoostRefConcurrentOTG.NumOfBits = 2
            .pnlBoostRefConcurrentOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBoostRefConcurrentOTG.PartFamilyList = "SMB1380"
            .pnlBoostRefConcurrentOTG.HiddenInGUI = False
            .pnlBoostRefConcurrentOTG.PartModule = "smb2chg_misc"

            .optBoostRefConcurrentOTG1.SettingIndex = &H1
            .optBoostRefConcurrentOTG1.Register = &H16C7
            .optBoostRefConcurrentOTG1.StartingBit = 3
            .optBoostRefConcurrentOTG1.NumOfBits = 2
            .optBoostRefConcurrentOTG1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefConcurrentOTG1.PartFamilyList = "SMB1380"
            .optBoostRefConcurrentOTG1.HiddenInGUI = False
            .optBoostRefConcurrentOTG1.PartModule = "smb2chg_misc"

            .optBoostRefConcurrentOTG3.SettingIndex = &H3
            .optBoostRefConcurrentOTG3.Register = &H16C7
            .optBoostRefConcurrentOTG3.StartingBit = 3
            .optBoostRefConcurrentOTG3.NumOfBits = 2
            .optBoostRefConcurrentOTG3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefConcurrentOTG3.PartFamilyList = "SMB1380"
            .optBoostRefConcurrentOTG3.HiddenInGUI = False
            .optBoostRefConcurrentOTG3.PartModule = "smb2chg_misc"

            .optBoostRefConcurrentOTG0.SettingIndex = &H0
            .optBoostRefConcurrentOTG0.Register = &H16C7
            .optBoostRefConcurrentOTG0.StartingBit = 3
            .optBoostRefConcurrentOTG0.NumOfBits = 2
            .optBoostRefConcurrentOTG0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefConcurrentOTG0.PartFamilyList = "SMB1380"
            .optBoostRefConcurrentOTG0.HiddenInGUI = False
            .optBoostRefConcurrentOTG0.PartModule = "smb2chg_misc"

            .optBoostRefConcurrentOTG2.SettingIndex = &H2
            .optBoostRefConcurrentOTG2.Register = &H16C7
            .optBoostRefConcurrentOTG2.StartingBit = 3
            .optBoostRefConcurrentOTG2.NumOfBits = 2
            .optBoostRefConcurrentOTG2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBoostRefConcurrentOTG2.PartFamilyList = "SMB1380"
            .optBoostRefConcurrentOTG2.HiddenInGUI = False
            .optBoostRefConcurrentOTG2.PartModule = "smb2chg_misc"

            .pnlIsenseGainOTG.Tag = "Isense Gain OTG"
            objSecCtrl.SetCaption(frm.pnlIsenseGainOTG)
            .pnlIsenseGainOTG.Register = &H16C7
            .pnlIsenseGainOTG.StartingBit = 5
            .pnlIsenseGainOTG.NumOfBits = 2
            .pnlIsenseGainOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlIsenseGainOTG.PartFamilyList = "SMB1380"
            .pnlIsenseGainOTG.HiddenInGUI = False
            .pnlIsenseGainOTG.PartModule = "smb2chg_misc"

            .optIsenseGainOTG1.SettingIndex = &H1
            .optIsenseGainOTG1.Register = &H16C7
            .optIsenseGainOTG1.StartingBit = 5
            .optIsenseGainOTG1.NumOfBits = 2
            .optIsenseGainOTG1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optIsenseGainOTG1.PartFamilyList = "SMB1380"
            .optIsenseGainOTG1.HiddenInGUI = False
            .optIsenseGainOTG1.PartModule = "smb2chg_misc"

            .optIsenseGainOTG3.SettingIndex = &H3
            .optIsenseGainOTG3.Register = &H16C7
            .optIsenseGainOTG3.StartingBit = 5
            .optIsenseGainOTG3.NumOfBits = 2
            .optIsenseGainOTG3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optIsenseGainOTG3.PartFamilyList = "SMB1380"
            .optIsenseGainOTG3.HiddenInGUI = False
            .optIsenseGainOTG3.PartModule = "smb2chg_misc"

            .optIsenseGainOTG0.SettingIndex = &H0
            .optIsenseGainOTG0.Register = &H16C7
            .optIsenseGainOTG0.StartingBit = 5
            .optIsenseGainOTG0.NumOfBits = 2
            .optIsenseGainOTG0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optIsenseGainOTG0.PartFamilyList = "SMB1380"
            .optIsenseGainOTG0.HiddenInGUI = False
            .optIsenseGainOTG0.PartModule = "smb2chg_misc"

            .optIsenseGainOTG2.SettingIndex = &H2
            .optIsenseGainOTG2.Register = &H16C7
            .optIsenseGainOTG2.StartingBit = 5
            .optIsenseGainOTG2.NumOfBits = 2
            .optIsenseGainOTG2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optIsenseGainOTG2.PartFamilyList = "SMB1380"
            .optIsenseGainOTG2.HiddenInGUI = False
            .optIsenseGainOTG2.PartModule = "smb2chg_misc"

            .pnlReduceEAMPBW.Tag = "Reduce EAMPBW"
            objSecCtrl.SetCaption(frm.pnlReduceEAMPBW)
            .pnlReduceEAMPBW.Register = &H16C7
            .pnlReduceEAMPBW.StartingBit = 7
            .pnlReduceEAMPBW.NumOfBits = 2
            .pnlReduceEAMPBW.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlReduceEAMPBW.PartFamilyList = "SMB1380"
            .pnlReduceEAMPBW.HiddenInGUI = False
            .pnlReduceEAMPBW.PartModule = "smb2chg_misc"

            .optReduceEAMPBW1.SettingIndex = &H1
            .optReduceEAMPBW1.Register = &H16C7
            .optReduceEAMPBW1.StartingBit = 7
            .optReduceEAMPBW1.NumOfBits = 2
            .optReduceEAMPBW1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optReduceEAMPBW1.PartFamilyList = "SMB1380"
            .optReduceEAMPBW1.HiddenInGUI = False
            .optReduceEAMPBW1.PartModule = "smb2chg_misc"

            .optReduceEAMPBW3.SettingIndex = &H3
            .optReduceEAMPBW3.Register = &H16C7
            .optReduceEAMPBW3.StartingBit = 7
            .optReduceEAMPBW3.NumOfBits = 2
            .optReduceEAMPBW3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optReduceEAMPBW3.PartFamilyList = "SMB1380"
            .optReduceEAMPBW3.HiddenInGUI = False
            .optReduceEAMPBW3.PartModule = "smb2chg_misc"

            .optReduceEAMPBW0.SettingIndex = &H0
            .optReduceEAMPBW0.Register = &H16C7
            .optReduceEAMPBW0.StartingBit = 7
            .optReduceEAMPBW0.NumOfBits = 2
            .optReduceEAMPBW0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optReduceEAMPBW0.PartFamilyList = "SMB1380"
            .optReduceEAMPBW0.HiddenInGUI = False
            .optReduceEAMPBW0.PartModule = "smb2chg_misc"

            .optReduceEAMPBW2.SettingIndex = &H2
            .optReduceEAMPBW2.Register = &H16C7
            .optReduceEAMPBW2.StartingBit = 7
            .optReduceEAMPBW2.NumOfBits = 2
            .optReduceEAMPBW2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optReduceEAMPBW2.PartFamilyList = "SMB1380"
            .optReduceEAMPBW2.HiddenInGUI = False
            .optReduceEAMPBW2.PartModule = "smb2chg_misc"

            .chkEnableHSUVLOCircuit.Text = "Enable HSUVLO Circuit"
            .chkEnableHSUVLOCircuit.InversePolarity = False
            .chkEnableHSUVLOCircuit.Register = &H16C8
            .chkEnableHSUVLOCircuit.StartingBit = 6
            .chkEnableHSUVLOCircuit.NumOfBits = 1
            .chkEnableHSUVLOCircuit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableHSUVLOCircuit.PartFamilyList = "SMB1380"
            .chkEnableHSUVLOCircuit.HiddenInGUI = False
            .chkEnableHSUVLOCircuit.PartModule = "smb2chg_misc"

            .chkDisableVDDCAPReady.Text = "Disable VDDCAP Ready"
            .chkDisableVDDCAPReady.InversePolarity = False
            .chkDisableVDDCAPReady.Register = &H16C8
            .chkDisableVDDCAPReady.StartingBit = 7
            .chkDisableVDDCAPReady.NumOfBits = 1
            .chkDisableVDDCAPReady.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableVDDCAPReady.PartFamilyList = "SMB1380"
            .chkDisableVDDCAPReady.HiddenInGUI = False
            .chkDisableVDDCAPReady.PartModule = "smb2chg_misc"

            .chkEnableScaling.Text = "Enable Scaling"
            .chkEnableScaling.InversePolarity = False
            .chkEnableScaling.Register = &H13E2
            .chkEnableScaling.StartingBit = 0
            .chkEnableScaling.NumOfBits = 1
            .chkEnableScaling.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkEnableScaling.PartFamilyList = "SMB1380"
            .chkEnableScaling.HiddenInGUI = False
            .chkEnableScaling.PartModule = "smb2chg_usb"

            .chkScale10.Text = "Scale 10"
            .chkScale10.InversePolarity = False
            .chkScale10.Register = &H13E2
            .chkScale10.StartingBit = 1
            .chkScale10.NumOfBits = 1
            .chkScale10.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkScale10.PartFamilyList = "SMB1380"
            .chkScale10.HiddenInGUI = False
            .chkScale10.PartModule = "smb2chg_usb"

            .chkScale20.Text = "Scale 20"
            .chkScale20.InversePolarity = False
            .chkScale20.Register = &H13E2
            .chkScale20.StartingBit = 2
            .chkScale20.NumOfBits = 1
            .chkScale20.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkScale20.PartFamilyList = "SMB1380"
            .chkScale20.HiddenInGUI = False
            .chkScale20.PartModule = "smb2chg_usb"

            .chkScale33.Text = "Scale 33"
            .chkScale33.InversePolarity = False
            .chkScale33.Register = &H13E2
            .chkScale33.StartingBit = 3
            .chkScale33.NumOfBits = 1
            .chkScale33.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkScale33.PartFamilyList = "SMB1380"
            .chkScale33.HiddenInGUI = False
            .chkScale33.PartModule = "smb2chg_usb"

            .pnlBypassCapRCBW.Tag = "Bypass Cap RCBW"
            objSecCtrl.SetCaption(frm.pnlBypassCapRCBW)
            .pnlBypassCapRCBW.Register = &H16E9
            .pnlBypassCapRCBW.StartingBit = 1
            .pnlBypassCapRCBW.NumOfBits = 2
            .pnlBypassCapRCBW.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .pnlBypassCapRCBW.PartFamilyList = "SMB1380"
            .pnlBypassCapRCBW.HiddenInGUI = False
            .pnlBypassCapRCBW.PartModule = "smb2chg_misc"

            .optBypassCapRCBW1.SettingIndex = &H1
            .optBypassCapRCBW1.Register = &H16E9
            .optBypassCapRCBW1.StartingBit = 1
            .optBypassCapRCBW1.NumOfBits = 2
            .optBypassCapRCBW1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBypassCapRCBW1.PartFamilyList = "SMB1380"
            .optBypassCapRCBW1.HiddenInGUI = False
            .optBypassCapRCBW1.PartModule = "smb2chg_misc"

            .optBypassCapRCBW3.SettingIndex = &H3
            .optBypassCapRCBW3.Register = &H16E9
            .optBypassCapRCBW3.StartingBit = 1
            .optBypassCapRCBW3.NumOfBits = 2
            .optBypassCapRCBW3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBypassCapRCBW3.PartFamilyList = "SMB1380"
            .optBypassCapRCBW3.HiddenInGUI = False
            .optBypassCapRCBW3.PartModule = "smb2chg_misc"

            .optBypassCapRCBW0.SettingIndex = &H0
            .optBypassCapRCBW0.Register = &H16E9
            .optBypassCapRCBW0.StartingBit = 1
            .optBypassCapRCBW0.NumOfBits = 2
            .optBypassCapRCBW0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBypassCapRCBW0.PartFamilyList = "SMB1380"
            .optBypassCapRCBW0.HiddenInGUI = False
            .optBypassCapRCBW0.PartModule = "smb2chg_misc"

            .optBypassCapRCBW2.SettingIndex = &H2
            .optBypassCapRCBW2.Register = &H16E9
            .optBypassCapRCBW2.StartingBit = 1
            .optBypassCapRCBW2.NumOfBits = 2
            .optBypassCapRCBW2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .optBypassCapRCBW2.PartFamilyList = "SMB1380"
            .optBypassCapRCBW2.HiddenInGUI = False
            .optBypassCapRCBW2.PartModule = "smb2chg_misc"

            frm.lblOTGSlopeCompAdj.Text = "OTG Slope Comp Adj"
            .cboOTGSlopeCompAdj.Tag = "OTG Slope Comp Adj"
            .cboOTGSlopeCompAdj.Register = &H16E9
            .cboOTGSlopeCompAdj.StartingBit = 5
            .cboOTGSlopeCompAdj.NumOfBits = 4
            .cboOTGSlopeCompAdj.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .cboOTGSlopeCompAdj.PartFamilyList = "SMB1380"
            .cboOTGSlopeCompAdj.HiddenInGUI = False
            .cboOTGSlopeCompAdj.PartModule = "smb2chg_misc"
            ' No decoding is known for this field; each entry shows its code.
            For x As Integer = 0 To 15
                .cboOTGSlopeCompAdj.Items.Add(New BadgerList("&H" & Hex(x), x, ""))
            Next

            .chkDisableAZCL.Text = "Disable AZCL"
            .chkDisableAZCL.InversePolarity = False
            .chkDisableAZCL.Register = &H16E9
            .chkDisableAZCL.StartingBit = 6
            .chkDisableAZCL.NumOfBits = 1
            .chkDisableAZCL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableAZCL.PartFamilyList = "SMB1380"
            .chkDisableAZCL.HiddenInGUI = False
            .chkDisableAZCL.PartModule = "smb2chg_misc"

            .chkDisableAZZC.Text = "Disable AZZC"
            .chkDisableAZZC.InversePolarity = False
            .chkDisableAZZC.Register = &H16E9
            .chkDisableAZZC.StartingBit = 7
            .chkDisableAZZC.NumOfBits = 1
            .chkDisableAZZC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableAZZC.PartFamilyList = "SMB1380"
            .chkDisableAZZC.HiddenInGUI = False
            .chkDisableAZZC.PartModule = "smb2chg_misc"

            .chkDisableAZPWM.Text = "Disable AZPWM"
            .chkDisableAZPWM.InversePolarity = False
            .chkDisableAZPWM.Register = &H16EA
            .chkDisableAZPWM.StartingBit = 0
            .chkDisableAZPWM.NumOfBits = 1
            .chkDisableAZPWM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
            .chkDisableAZPWM.PartFamilyList = "SMB1380"
            .chkDisableAZPWM.HiddenInGUI = False
            .chkDisableAZPWM.PartModule = "smb2chg_misc"

        End With

    End Sub

End Class
