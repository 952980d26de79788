' Turns raw register indexes into display strings for charger settings. GetValue dispatches on
' ChargerEncodingType to one formatter per kind of setting. Each formatter clamps the index at its
' top value and applies a linear step from a fixed base or a caller-supplied one. Several types
' share one formatter, and dblOptional is read only for the charge inhibit, JEITA float voltage
' and JEITA current settings. Negative indexes are not clamped and go straight into the formulas.
Option Strict On
Option Explicit On
Public Class clsChargerEncoding

    ''' <summary>
    ''' Members listed together in one Case of GetValue share a formatter and therefore a range.
    ''' </summary>
    Public Enum ChargerEncodingType
        PreChargeCurrent
        FastChargeCurrent
        TCCC
        FloatVoltage
        ChargeInhibitThreshold
        RechargeThreshold
        Pre2FastThreshold
        FullOn
        JeitaFloatVoltage
        JeitaCC
        VBATT_SOCThreshold1
        VBATT_SOCThreshold2
        VBATT_SOCThreshold3
        VBATT_SOCThreshold4
        SOC_VBATT_V
        CurrentDelta1
        CurrentDelta2
        CurrentDelta3
        CurrentDelta4
        CurrentDelta5
        FVDelta1
        FVDelta2
        FVDelta3
        FVDelta4
        USBINICL
        DCINICL
        ZINICL_PT
        ZINICL_LV
        ZINICL_HV
        ClockFrequency
    End Enum

    ''' <summary>
    ''' Unknown types return an empty string. Example: (FastChargeCurrent, 40) gives "1000mA", and
    ''' (ChargeInhibitThreshold, 5, 4.1) gives "4.15V".
    ''' </summary>
    Public Function GetValue(ByVal intType As ChargerEncodingType, ByVal Index As Integer, Optional ByVal dblOptional As Double = 0) As String

        Select Case intType
            Case ChargerEncodingType.PreChargeCurrent
                Return GetPreChargeCurrent(Index)
            Case ChargerEncodingType.FastChargeCurrent
                Return GetFastChargeCurrent(Index)
            Case ChargerEncodingType.TCCC
                Return GetTCCC(Index)
            Case ChargerEncodingType.FloatVoltage
                Return GetFloatVoltage_Thresholds(Index)
            Case ChargerEncodingType.ChargeInhibitThreshold
                Return GetChargeInhibitThreshold(Index, dblOptional)
            Case ChargerEncodingType.RechargeThreshold
                ' RechargeThreshold, Pre2FastThreshold and FullOn all use the float voltage scale
                ' of 2.45V plus 0.01V per step.
                Return GetFloatVoltage_Thresholds(Index)
            Case ChargerEncodingType.Pre2FastThreshold
                Return GetFloatVoltage_Thresholds(Index)
            Case ChargerEncodingType.FullOn
                Return GetFloatVoltage_Thresholds(Index)
            Case ChargerEncodingType.JeitaFloatVoltage
                Return GetJeitaFloatVoltage(Index, dblOptional)
            Case ChargerEncodingType.JeitaCC
                Return GetJeitaCC(Index, dblOptional)
            Case ChargerEncodingType.VBATT_SOCThreshold1, _
                    ChargerEncodingType.VBATT_SOCThreshold2, _
                    ChargerEncodingType.VBATT_SOCThreshold3, _
                    ChargerEncodingType.VBATT_SOCThreshold4, _
                    ChargerEncodingType.SOC_VBATT_V
                Return GetVBATT_SOCThreshold(Index)
            Case ChargerEncodingType.CurrentDelta1, _
                    ChargerEncodingType.CurrentDelta2, _
                    ChargerEncodingType.CurrentDelta3, _
                    ChargerEncodingType.CurrentDelta4, _
                    ChargerEncodingType.CurrentDelta5
                Return GetCurrentDelta(Index)
            Case ChargerEncodingType.FVDelta1, _
                    ChargerEncodingType.FVDelta2, _
                    ChargerEncodingType.FVDelta3, _
                    ChargerEncodingType.FVDelta4
                Return GetFVDelta(Index)
            Case ChargerEncodingType.USBINICL, _
                    ChargerEncodingType.DCINICL, _
                    ChargerEncodingType.ZINICL_PT, _
                    ChargerEncodingType.ZINICL_LV, _
                    ChargerEncodingType.ZINICL_HV
                Return GetICL(Index)
            Case ChargerEncodingType.ClockFrequency
                Return GetClockFrequency(Index)
            Case Else
                Return ""
        End Select
    End Function

    Private Function GetPreChargeCurrent(ByVal Index As Integer) As String

        'ignore bit 7.  Always 0
        'current range limited to 25mA -Â­ 1600mA
        If Index > 63 Then Index = 63

        ' The clamp sets the top at 25 × 63 = 1575mA.
        Return CStr(25 * Index) & "mA"

    End Function

    Private Function GetFastChargeCurrent(ByVal Index As Integer) As String

               'ignore bit 7 .  Always 0.
        'if Index>240 -> current range limited to 25mA -Â­ 50mA, Iterm=0
        If Index > 240 Then Index = 240

        ' The clamp sets the top at 25 × 240 = 6000mA.
        Return CStr(25 * Index) & "mA"

    End Function

    Private Function GetTCCC(ByVal Index As Integer) As String

        'range is from 0 to 1550
        'Isweep=Index*50mA
        'if Index > 31 Then Isweep=25mA
        If Index > 31 Then Index = 31

        ' The clamp sets the top at 50 × 31 = 1550mA.
        Return CStr(50 * Index) & "mA"

    End Function

    Private Function GetFloatVoltage_Thresholds(ByVal Index As Integer) As String

        'voltage range=2.45 to 4.95V
        'limit at 4.95V
        If Index > 250 Then Index = 250

        ' Index 0 gives 2.45V, 175 gives 4.20V, and the clamp at 250 gives 4.95V.
        Dim dblVoltage As Double = CDbl(Index) * 0.01 + 2.45


        ' The format rounds to two decimal places, so floating noise such as 2.4499999 does not
        ' show.
        Return Format(dblVoltage, "#0.#0") & "V"

    End Function

    Private Function GetChargeInhibitThreshold(ByVal Index As Integer, ByVal dblRechargeTh As Double) As String

        'Vth=RechargeTh+(indexX0.01)
        'if index>63, limited to RechargeTh+0.63V
        If Index > 63 Then Index = 63

        ' dblRechargeTh arrives through GetValue's dblOptional; e.g. 4.10 + 63 × 0.01 = 4.73V.
        Dim dblVoltage As Double = CDbl(Index) * 0.01 + dblRechargeTh

        Return Format(dblVoltage, "#0.#0") & "V"
    End Function

    Private Function GetRechargeThreshold(ByVal Index As Integer) As String

        'voltage range=2.45 to 4.95
        'limit at 4.95V
        If Index > 250 Then Index = 250

        ' Same scale and clamp as GetFloatVoltage_Thresholds.
        Dim dblVoltage As Double = CDbl(Index) * 0.01 + 2.45

        Return Format(dblVoltage, "#0.#0") & "V"

    End Function

    Private Function GetJeitaFloatVoltage(ByVal Index As Integer, ByVal dblFV As Double) As String
        'range is 4.2 down to 1.705
        'SDC121=JEITAFV - (index*0.01)
        'if Index > 255 then Index=255 (weird glitch in register gives same response as 0xFF0)
        If Index > 255 Then Index = 255

        ' Counts down from the caller's float voltage: 4.20 − 20 × 0.01 = 4.00V.
        Dim dblVoltage As Double = dblFV - (CDbl(Index) * 0.01)

        Return Format(dblVoltage, "#0.#0") & "V"

    End Function

    Private Function GetJeitaCC(ByVal Index As Integer, ByVal dblFCC As Double) As String
        'range is 1.5-.05=1.45A to 1.5-12.75=-11.25A
        'SDC121=FCC-(0.05X index)
        'index 0x00=1.5A, index 0x01=1.45A... index 0xFF=-11.25A
        'if index>0xFF, current = -11.25A
        If Index > 255 Then Index = 255
        ' Example: 1.5 − 10 × 0.05 = 1.00A; with a 1.5 base, indexes above 30 give negative
        ' currents.
        Dim dblCurrent As Double = dblFCC - CDbl(Index) * 0.05

        Return Format(dblCurrent, "#0.#0") & "A"
    End Function

    Private Function GetVBATT_SOCThreshold(ByVal Index As Integer) As String
        'range is 2.45 to 4.95V
        'Vbatt=2.45+(0.02V)(Index)
        'Index>125 gives 4.95
        If Index > 125 Then Index = 125
        ' Steps are 0.02V, so index 87 gives 2.45 + 1.74 = 4.19V.
        Dim dblVoltage As Double = CDbl(Index) * 0.02 + 2.45

        Return Format(dblVoltage, "#0.#0") & "V"
    End Function

    Private Function GetCurrentDelta(ByVal Index As Integer) As String
        'range is -3.1A to +3.2A
        'Delta=Index(0.1)+0.1
        'if Index>=32, take two's complement of Index
        If Index > 63 Then Index = 63
        Dim dblCurrent As Double
        Dim intComp As Integer
        ' Indexes 32–63 are read as negative 6-bit values. For 40, TwosComplement gives 24, so the
        ' current is −2.4 + 0.1 = −2.30A. Index 5 gives 0.60A, 32 gives −3.10A, 31 gives 3.20A and
        ' 63 gives 0.00A.
        If Index >= 32 Then
            ' The And 63 keeps the magnitude within six bits; 32 maps to 32, the largest negative
            ' magnitude.
            intComp = CInt(TwosComplement(Index, CByte(6)) And 63)
            dblCurrent = -(intComp * 0.1)
        Else
            intComp = Index
            dblCurrent = intComp * 0.1
        End If
        dblCurrent += 0.1

        Return Format(dblCurrent, "#0.#0") & "A"
    End Function

    Private Function GetFVDelta(ByVal Index As Integer) As String
        'range is 0 to 0.63V
        'FV=Index x 0.01
        If Index > 63 Then Index = 63

        ' Index 63 gives 0.63V.
        Dim dblVoltage As Double = CDbl(Index) * 0.01

        Return Format(dblVoltage, "#0.#0") & "V"

    End Function

    Private Function GetICL(ByVal Index As Integer) As String
        'range is 0 to 6.375A
        'ICL=25mA*Index
        'if Index > 255 Index=255
        If Index > 255 Then Index = 255
        ' Index 255 gives 6375mA.
        Return CStr(25 * Index) & "mA"
    End Function

    Private Function GetClockFrequency(ByVal Index As Integer) As String
        'range is 500 to 2000
        'FOSC=500+(Index(0x00-0x0F)x100)KHz
        If Index > 15 Then Index = 15
        ' Index 15 gives 2000KHz.
        Return CStr(100 * Index + 500) & "KHz"
    End Function

    ''' <summary>
    ''' Returns (Not input, masked to byteBitCount bits) + 1, the magnitude of a negative value of
    ''' that width. With 6 bits, 40 gives 24 and 0 gives 64.
    ''' </summary>
    Private Function TwosComplement(ByVal lngInput As Long, ByVal byteBitCount As Byte) As Long
        'streamlined to accept input anticipating a negative value

        'Take requested Bit Count and generate negative equivalent mask

        Dim lngMask As Long = CLng(2 ^ byteBitCount - 1)
        'Take complement
        Dim lngOutput As Long = (Not (lngInput) And lngMask) + 1

        Return lngOutput
    End Function
End Class
