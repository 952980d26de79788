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

End Class
