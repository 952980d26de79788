''' <summary>
''' Converts raw ADC register bytes into volts, amps and degrees Celsius, and converts such values
''' back into register indexes, all through one shared instance. ReturnDataTypeObject picks a nested
''' calculator for a DataType; each calculator implements clsBadgerIF.IEncodingDataType, with
''' GetValue decoding bytes and GetIndexValue encoding a value. GetValueGeneric splits an index into
''' bytes, decodes them with that calculator and formats the text. The calculators reach
''' CalculateADC, GetIndexValueADC and the thermistor constants through the shared field, so
''' GetADCEncoding must have run and the constants must be set before a calculator is built.
''' </summary>
Public Class clsADCEncoding

#Region "Constants"
    ''' <summary>
    ''' The one instance handed out by GetADCEncoding. Nested calculators call through this field,
    ''' so they throw a NullReferenceException while it is still Nothing.
    ''' </summary>
    Private Shared ADCEncoding As clsADCEncoding

    'Thermistor data
    Private _Batt_Temp_R1 As Long
    ''' <summary>
    ''' Battery thermistor constants, together with _Batt_Temp_R1 above. They are read when a
    ''' BATTERY_TEMP or HYSTERESIS calculator is built, and they stay 0 until their properties are
    ''' set.
    ''' </summary>
    Private _Batt_Temp_RT0 As Long
    Private Batt_Temp_Beta As Long

    ''' <summary>
    ''' Skin thermistor constants, read only when a SKIN_TEMP calculator is built.
    ''' </summary>
    Private _Skin_Temp_R1 As Long
    Private _Skin_Temp_RT0 As Long
    Private _Skin_Temp_Beta As Long

#End Region

#Region "Construction"
    ''' <summary>
    ''' Private, so every caller shares the instance from GetADCEncoding and the constants set on
    ''' it.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Creates the instance on the first call and returns the same object afterwards, so constants
    ''' set through one caller are seen by all others.
    ''' </summary>
    Public Shared Function GetADCEncoding() As clsADCEncoding
        If ADCEncoding Is Nothing Then
            ADCEncoding = New clsADCEncoding
        End If
        Return ADCEncoding
    End Function
#End Region

#Region "Public Properties"

    Public Property Battery_Temp_R1() As Long
        Get
            Return _Batt_Temp_R1
        End Get
        Set(ByVal Value As Long)
            _Batt_Temp_R1 = Value
        End Set
    End Property
    Public Property Battery_Temp_RT0() As Long
        Get
            Return _Batt_Temp_RT0
        End Get
        Set(ByVal Value As Long)
            _Batt_Temp_RT0 = Value
        End Set
    End Property
    Public Property Battery_Temp_Beta() As Long
        Get
            Return Batt_Temp_Beta
        End Get
        Set(ByVal Value As Long)
            Batt_Temp_Beta = Value
        End Set
    End Property

    Public Property Skin_Temp_R1() As Long
        Get
            Return _Skin_Temp_R1
        End Get
        Set(ByVal Value As Long)
            _Skin_Temp_R1 = Value
        End Set
    End Property
    Public Property Skin_Temp_RT0() As Long
        Get
            Return _Skin_Temp_RT0
        End Get
        Set(ByVal Value As Long)
            _Skin_Temp_RT0 = Value
        End Set
    End Property
    Public Property Skin_Temp_Beta() As Long
        Get
            Return _Skin_Temp_Beta
        End Get
        Set(ByVal Value As Long)
            _Skin_Temp_Beta = Value
        End Set
    End Property
#End Region

#Region "Enumerations"
    ''' <summary>
    ''' Only eight members get a calculator from ReturnDataTypeObject: the four voltage and current
    ''' inputs, BATTERY_TEMP, SKIN_TEMP, DIE_TEMP and HYSTERESIS. Every other member yields Nothing.
    ''' </summary>
    Enum DataType
        NONE
        BATTERY_TEMP
        SKIN_TEMP
        DIE_TEMP
        BATTERY_CURRENT
        BATTERY_VOLTAGE
        INPUT_CURRENT
        INPUT_VOLTAGE
        CHANNEL_8
        HYSTERESIS
        VOLT
        VOLT_IGNORE_OVERFLOW
        TEMP
        TEMP_IGNORE_OVERFLOW
        CURRENT
        COULOMB
        UV_OV_UPPER
        UV_OV_LOWER
    End Enum

    ''' <summary>
    ''' Builds a new calculator on each call, so thermistor constants are captured at that moment.
    ''' For ADC_Calculation the third argument is the value that 1023 counts map to; for example, 5
    ''' V for BATTERY_VOLTAGE gives about 4.888 mV per count.
    ''' </summary>
    Public Function ReturnDataTypeObject(ByVal dt As DataType, Optional ByVal lngParams() As Long = Nothing) As Object
        Dim ob As clsBadgerIF.IEncodingDataType
        Select Case dt
            Case DataType.INPUT_VOLTAGE
                ob = New ADC_Calculation(dt, "V", 25)
            Case DataType.INPUT_CURRENT
                ob = New ADC_Calculation(dt, "A", 14.284983633387888)
            Case DataType.BATTERY_VOLTAGE
                ob = New ADC_Calculation(dt, "V", 5)
            Case DataType.BATTERY_CURRENT
                ob = New ADC_Calculation(dt, "A", 20)
            Case DataType.BATTERY_TEMP
                ob = New Thermistor_Calculation(dt)
            Case DataType.SKIN_TEMP
                ob = New Thermistor_Calculation(dt)
            Case DataType.DIE_TEMP
                ob = New Die_Temperature_Calculation(dt)
            Case DataType.HYSTERESIS
                ob = New Hysteresis_Thermistor_Calculation(dt)
            Case Else
                ob = Nothing
        End Select
        Return ob
    End Function

    ''' <summary>
    ''' Returns two strings: element 0 is the formatted value followed by its unit, and element 1 is
    ''' the value alone. Both are empty for a type without a calculator. Example: BATTERY_VOLTAGE
    ''' with index 512 gives bytes 0 and 2, a count of 512, and 512 * 5 / 1023 = 2.50244, so the
    ''' result is "2.5024V" and "2.5024".
    ''' </summary>
    Public Function GetValueGeneric(ByVal dt As DataType, ByVal lngIndex As Long) As String()
        Dim clsADC As clsADCEncoding = clsADCEncoding.GetADCEncoding

        Dim strReturn(1) As String
        ' Always four elements, each masked to at most 8 bits, so CByte below cannot overflow. The
        ' calculators read only the first one or two.
        Dim arrayIDX As Integer() = Me.GetDataArrayFromIndex(dt, lngIndex)
        Dim count As Integer = arrayIDX.Count

        Dim b(count - 1) As Byte

        For idx As Integer = 0 To count - 1
            b(idx) = CByte(arrayIDX(idx))
        Next

        ' The calculator's GetValue masks b in place, which only affects this local array.
        Dim ob As clsBadgerIF.IEncodingDataType = CType(Me.ReturnDataTypeObject(dt), clsBadgerIF.IEncodingDataType)

        If ob Is Nothing Then
            strReturn(0) = ""
            strReturn(1) = ""
        Else
            Dim strForm As String = ob.FormatString
            Dim strUnit As String = ob.Unit
            Dim strVal As String = Format(ob.GetValue(b), strForm)
            strReturn(0) = strVal & strUnit
            strReturn(1) = strVal
        End If

        Return strReturn

    End Function

    ''' <summary>
    ''' For the ADC-style types the index is split into its low byte and bits 8-10; for example,
    ''' &amp;H5A3 gives &amp;HA3 and 5. Any other type keeps only the low byte, where the 5-bit
    ''' HYSTERESIS value fits. Elements 2 and 3 are always 0.
    ''' </summary>
    Public Function GetDataArrayFromIndex(ByVal dt As DataType, ByVal lngIndex As Long) As Integer()
        Dim intRegValue(3) As Integer

        Select Case dt
            Case DataType.BATTERY_VOLTAGE, DataType.SKIN_TEMP, DataType.DIE_TEMP, DataType.BATTERY_CURRENT, _
                DataType.INPUT_CURRENT, DataType.INPUT_VOLTAGE, DataType.BATTERY_TEMP
                intRegValue(0) = lngIndex And &HFF
                intRegValue(1) = (lngIndex >> 8) And &H7
            Case Else
                intRegValue(0) = lngIndex And &HFF
        End Select

        Return intRegValue
    End Function

    ''' <summary>
    ''' Default property, so obj(DataType.X) works. It gives 2 for the ADC, thermistor and die
    ''' types, 1 for HYSTERESIS, and 0 for types without a calculator.
    ''' </summary>
    Default Public ReadOnly Property NumOfBytes(ByVal dt As DataType) As Integer
        Get
            Dim obj As clsBadgerIF.IEncodingDataType = CType(ReturnDataTypeObject(dt), clsBadgerIF.IEncodingDataType)
            If obj Is Nothing Then
                Return 0
            Else
                Return obj.ByteCount
            End If
        End Get
    End Property

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Gives the magnitude of a negative value held in byteBitCount bits by inverting, masking to
    ''' that width and adding 1; for example, &amp;H3FF with 10 bits gives 1. The same steps turn a
    ''' magnitude back into its encoding. An input of 0 yields 2^n, for example 1024.
    ''' </summary>
    Public Function TwosComplement(ByVal lngInput As Long, ByVal byteBitCount As Byte) As Long
        Dim lngOne As Long = CLng((2 ^ byteBitCount) - 1)
        Return ((Not lngInput) And lngOne) + 1
    End Function

    ''' <summary>
    ''' Joins the bytes into a count, takes bit 2 of byte1 (bit 10 of the count) as the sign, and
    ''' scales so that 2^n-1 counts equal dblMaxValue. Example for BATTERY_CURRENT: bytes &amp;HFF
    ''' and &amp;H07 give &amp;H7FF with sign 1, a magnitude of TwosComplement(&amp;H7FF, 10) = 1,
    ''' and a result of -20/1023, about -0.01955 A.
    ''' </summary>
    Private Function CalculateADC(ByVal byte0 As Byte, ByVal byte1 As Byte, ByVal dblMaxValue As Double, ByVal byteBitCount As Byte) As Double
        Dim dblValue As Double
        Dim lngValue As Long
        Dim lngSign As Integer = 0

        Dim lngA As Long = byte0
        Dim lngB As Long = byte1

        lngSign = (byte1 And &H4) / &H4

        lngValue = (lngB << 8) Or lngA

        'Given current value [A] = Number of counts(bits), max range aka total bit count
        'Get the max count
        Dim value_Per_unit As Double = dblMaxValue / ((2 ^ byteBitCount) - 1)

        'if it is negative, reverse twos complement
        If lngSign = 1 Then
            ' TwosComplement masks to byteBitCount bits, which drops the sign bit itself; the
            ' negative sign is applied through value_Per_unit instead.
            lngValue = ADCEncoding.TwosComplement(lngValue, byteBitCount)
            value_Per_unit = value_Per_unit * -1
        End If

        'Multiply the max unit by the input bit perentage
        dblValue = lngValue * value_Per_unit

        Return dblValue
    End Function

    ''' <summary>
    ''' Inverse of CalculateADC. It divides the magnitude by the size of one count, and the
    ''' Double-to-Long assignment rounds halves to even; for example, 2.5 V at 5 V full scale is
    ''' 511.5 counts and becomes 512. A negative value becomes the two's complement plus the sign
    ''' bit; for example, -0.01955 A at 20 A gives 1, then 1023, then 2047 (&amp;H7FF), matching the
    ''' CalculateADC example.
    ''' </summary>
    Public Function GetIndexValueADC(ByVal dblValue As Double, ByVal intBitCount As Integer, ByVal dblMaxValue As Double) As Long
        Dim dblUnits As Double
        Dim lngIndexValue As Long
        dblUnits = dblMaxValue / ((2 ^ intBitCount) - 1)
        lngIndexValue = Math.Abs(dblValue) / dblUnits

        ' A negative value that rounds to 0 counts takes the Else branch, so it encodes as a plain
        ' 0 without the sign bit.
        If dblValue < 0 AndAlso lngIndexValue <> 0 Then
            lngIndexValue = ADCEncoding.TwosComplement(lngIndexValue, intBitCount)
            lngIndexValue = lngIndexValue Or (2 ^ intBitCount)
        Else
            ' Positive counts keep only bits 0-9, so a value above full scale wraps; for example,
            ' 6 V at 5 V gives 1228, which is stored as 204.
            lngIndexValue = lngIndexValue And &H3FF
        End If

        Return lngIndexValue
    End Function

#End Region

#Region "Nested Class"

    ''' <summary>
    ''' Linear scaling of a 10-bit, two-byte reading to volts or amps, with the full-scale value
    ''' chosen by ReturnDataTypeObject.
    ''' </summary>
    Public Class ADC_Calculation
        Implements clsBadgerIF.IEncodingDataType

        Private _bitCount As Integer = 10
        Private _unit As String
        Private _strFormatString As String = "0.0000"
        Private _byteCount As Integer = 2
        Private _MaxValue As Double
        Private _dt As DataType
        Public Sub New(ByVal dt As DataType, ByVal strUnit As String, ByVal dblMaxValue As Double)
            _dt = dt
            _unit = strUnit
            _MaxValue = dblMaxValue
        End Sub
        Public ReadOnly Property ByteCount() As Integer Implements clsBadgerIF.IEncodingDataType.ByteCount
            Get
                Return _byteCount
            End Get
        End Property

        Public ReadOnly Property FormatString() As String Implements clsBadgerIF.IEncodingDataType.FormatString
            Get
                Return _strFormatString
            End Get
        End Property
        ''' <summary>
        ''' Masks byte1 in the caller's array before decoding: currents keep bits 0-6 and the other
        ''' types keep bits 0-5. Both masks keep bit 2, so a reading of any type decodes as negative
        ''' when that bit is set.
        ''' </summary>
        Public Function GetValue(ByVal bytes() As Byte) As Double Implements clsBadgerIF.IEncodingDataType.GetValue
            Select Case _dt
                Case DataType.BATTERY_CURRENT, DataType.INPUT_CURRENT
                    bytes(1) = CByte(bytes(1) And &H7F)
                Case Else
                    bytes(1) = CByte((bytes(1) And &H3F))
            End Select

            Return ADCEncoding.CalculateADC(bytes(0), bytes(1), _MaxValue, _bitCount)
        End Function
        Public ReadOnly Property Unit() As String Implements clsBadgerIF.IEncodingDataType.Unit
            Get
                Return _unit
            End Get
        End Property
        Public Function GetIndexValue(ByVal dblValue As Double) As Long Implements clsBadgerIF.IEncodingDataType.GetIndexValue
            ' Uses the same 10-bit width and full scale as GetValue, so for values inside full
            ' scale, encoding and then decoding gives the value back to within half a count.
            Dim lngReturn As Long = ADCEncoding.GetIndexValueADC(dblValue, _bitCount, _MaxValue)
            Return lngReturn
        End Function
    End Class

    ''' <summary>
    ''' Turns a 10-bit reading into a thermistor temperature. The count is scaled to a percentage of
    ''' full scale, made a fraction (gamma) and passed through the Beta equation. Constants come
    ''' from the battery set for BATTERY_TEMP and HYSTERESIS and from the skin set for SKIN_TEMP;
    ''' any other type leaves them at 0, which makes GetValue return -1.
    ''' </summary>
    Public Class Thermistor_Calculation
        Implements clsBadgerIF.IEncodingDataType

        Private _bitCount As Integer = 10
        Private _unit As String = "C"
        Private _strFormatString As String = "0.00"
        Private _byteCount As Integer = 2
        Private _MaxValue As Integer = 100

        Private _dt As DataType
        Private _R1 As Long
        Private _RT0 As Long
        Private _Beta As Long

        Public Sub New(ByVal dt As DataType)
            'Beta_Ext_Thermistor  = [3423]
            'Rtotal_Ext_Thermistor = [10000][Ohms]
            'R1_SMB = [10000][Ohms]

            _dt = dt

            Select Case _dt
                Case DataType.BATTERY_TEMP, DataType.HYSTERESIS
                    _R1 = ADCEncoding.Battery_Temp_R1
                    _RT0 = ADCEncoding.Battery_Temp_RT0
                    _Beta = ADCEncoding.Battery_Temp_Beta
                Case DataType.SKIN_TEMP
                    _R1 = ADCEncoding.Skin_Temp_R1
                    _RT0 = ADCEncoding.Skin_Temp_RT0
                    _Beta = ADCEncoding.Skin_Temp_Beta
            End Select
            ' Only warns, and only when the module form is loaded and all three constants are 0;
            ' the object is built either way.
            If clsADCGlobals.gblnIsModuleFormLoaded Then
                If _Beta = 0 And _R1 = 0 And _RT0 = 0 Then
                    MsgBox("Thermistor constants not set", MsgBoxStyle.Critical)
                End If
            End If
        End Sub

        Public ReadOnly Property ByteCount() As Integer Implements clsBadgerIF.IEncodingDataType.ByteCount
            Get
                Return _byteCount
            End Get
        End Property

        Public ReadOnly Property FormatString() As String Implements clsBadgerIF.IEncodingDataType.FormatString
            Get
                Return _strFormatString
            End Get
        End Property

        Public ReadOnly Property Unit() As String Implements clsBadgerIF.IEncodingDataType.Unit
            Get
                Return _unit
            End Get
        End Property

        ''' <summary>
        ''' Example with R1 = RT0 = 10000 and Beta 3423: a count of 512 gives 512 * 100 / 1023 =
        ''' 50.049 %, so gamma is 0.50049, RT/R1 is 1.00196, the log is 0.00196, and the result is
        ''' about 24.95 °C.
        ''' </summary>
        Public Function GetValue(ByVal bytes() As Byte) As Double Implements clsBadgerIF.IEncodingDataType.GetValue
            ' Bit 2 survives this mask, so a set bit 2 gives a negative gamma, which
            ' ThermCalculation turns into 0.
            bytes(1) = CByte((bytes(1) And &H3F))
            Dim dblGamma As Double = ADCEncoding.CalculateADC(bytes(0), bytes(1), _MaxValue, _bitCount)

            'convert to percent adc
            dblGamma = dblGamma / 100.0

            Dim dblTemp As Double = ThermCalculation(_R1, 0, _RT0, _Beta, dblGamma)
            Return dblTemp
        End Function

        ''' <summary>
        ''' Inverse of GetValue: the temperature goes to a resistance by the Beta equation, then to
        ''' the divider fraction RT/(R1+RT), then to a percentage, then to a count. Example with R1
        ''' = RT0: 25 °C gives RT = RT0, gamma 0.5, 50 %, and 511.5 counts, rounded to 512.
        ''' </summary>
        Public Function GetIndexValue(ByVal dblValue As Double) As Long Implements clsBadgerIF.IEncodingDataType.GetIndexValue
            Dim dblGamma As Double = CalculateGamma(dblValue, _Beta, _RT0, _R1)
            Dim lngIndex As Long = ADCEncoding.GetIndexValueADC(dblGamma * 100, _bitCount, _MaxValue)
            Return lngIndex
        End Function

        ''' <summary>
        ''' Solves RT/R1 = gamma/(1-gamma) for RT, then the Beta equation for T. It returns -1 when
        ''' RT0 or Beta is 0, and 0 when the result is NaN, for example with a negative gamma. With
        ''' a nonzero R1, a gamma of 0 or 1 gives an infinite log and ends at -273.15.
        ''' </summary>
        Private Function ThermCalculation(ByVal lngR1 As Long, ByVal lngR2 As Long, ByVal lngRT As Long, ByVal lngBeta As Long, ByVal dblGamma As Double) As Double
            'Given Gamma, beta, and RT, find the temp
            'RT/R1 = gamma/(1-gamma)
            'RT = beta*(1/(T+273.15)-1/298.15)
            'gamma=ADC[%]
            'T = Thermistor Temperature in Celcius

            Dim dblTemp As Double
            If lngRT = 0 Then Return -1
            If lngBeta = 0 Then Return -1

            ' Long / Long in Visual Basic gives a Double, so the resistor ratio is not truncated.
            dblTemp = (lngR1 / lngRT) * (dblGamma / (1 - dblGamma)) - (lngR2 / lngRT)
            dblTemp = Math.Log(dblTemp)
            dblTemp = dblTemp / lngBeta
            dblTemp = dblTemp + (1 / 298.15)
            dblTemp = (1 / dblTemp) - 273.15

            If Double.IsNaN(dblTemp) Then
                Return 0
            Else
                Return dblTemp
            End If

        End Function
        ''' <summary>
        ''' Returns the thermistor resistance at dblT by the Beta equation; at 25 °C the exponent is
        ''' 0, so the result is exactly RT0.
        ''' </summary>
        Private Function CalculateRT(ByVal dblT As Double, ByVal lngBeta As Long, ByVal lngRT0 As Long, ByVal lngR1 As Long) As Double
            'RT = beta*(1/(T+273.15)-1/298.15)
            'gamma=ADC[%]
            'T = Thermistor Temperature in Celcius
            Dim dblT1 As Double = lngBeta * ((1 / (dblT + 273.15)) - (1 / 298.15))
            Dim dblRT As Double = Math.Exp(dblT1) * lngRT0

            Return dblRT
        End Function

        ''' <summary>
        ''' Computes the same resistance as CalculateRT, then the fraction RT/(R1+RT), which is the
        ''' share of full scale the reading would show.
        ''' </summary>
        Private Function CalculateGamma(ByVal dblT As Double, ByVal lngBeta As Long, ByVal lngRT0 As Long, ByVal lngR1 As Long) As Double
            'RT = beta*(1/(T+273.15)-1/298.15)
            'gamma=ADC[%]
            'T = Thermistor Temperature in Celcius
            Dim dblT1 As Double = lngBeta * ((1 / (dblT + 273.15)) - (1 / 298.15))
            Dim dblRT As Double = Math.Exp(dblT1) * lngRT0
            Dim dblGamma As Double = dblRT / (lngR1 + dblRT)

            Return dblGamma
        End Function
    End Class

    ''' <summary>
    ''' Converts a 10-bit die reading linearly: 284 counts is 27 °C, and each count below that adds
    ''' 1.30626 °C. For example, 250 counts gives 27 + 34 * 1.30626 = 71.41 °C.
    ''' </summary>
    Public Class Die_Temperature_Calculation
        Implements clsBadgerIF.IEncodingDataType

        Private _bitCount As Integer = 10
        Private _unit As String = "C"
        Private _strFormatString As String = "0.00"
        Private _byteCount As Integer = 2
        Private _MaxValue As Integer = 5
        Private _dt As DataType

        Public Sub New(ByVal dt As DataType)
            _dt = dt
        End Sub

        Public ReadOnly Property ByteCount() As Integer Implements clsBadgerIF.IEncodingDataType.ByteCount
            Get
                Return _byteCount
            End Get
        End Property

        Public ReadOnly Property FormatString() As String Implements clsBadgerIF.IEncodingDataType.FormatString
            Get
                Return _strFormatString
            End Get
        End Property

        Public Function GetValue(ByVal bytes() As Byte) As Double Implements clsBadgerIF.IEncodingDataType.GetValue
            ' Masks byte1 in the caller's array to bits 0-5 and treats the count as unsigned.
            bytes(1) = CByte(bytes(1) And &H3F)
            Dim dblTemp As Double
            Dim lngB As Integer
            Dim lngA As Integer
            Dim lngMessage As Long
            lngB = bytes(1)
            lngA = bytes(0)

            lngMessage = (lngB << 8) Or lngA
            dblTemp = 27 + ((284 - lngMessage) * 1.30626)

            Return dblTemp
        End Function

        Public ReadOnly Property Unit() As String Implements clsBadgerIF.IEncodingDataType.Unit
            Get
                Return _unit
            End Get
        End Property

        ''' <summary>
        ''' Inverse of GetValue, with CInt rounding halves to even; for example, 71.41 °C gives
        ''' 33.998, rounded to 34, and 284 - 34 = 250. The result is not masked, so temperatures
        ''' beyond the 10-bit range give indexes outside it.
        ''' </summary>
        Public Function GetIndexValue(ByVal dblValue As Double) As Long Implements clsBadgerIF.IEncodingDataType.GetIndexValue
            Dim lngReturn As Long
            lngReturn = 284 - CInt((dblValue - 27) / 1.30626)
            Return lngReturn
        End Function

    End Class

    ''' <summary>
    ''' Uses the same thermistor math as Thermistor_Calculation, always with the battery constants,
    ''' but for a 5-bit value in one byte, where 31 counts are 100 %.
    ''' </summary>
    Public Class Hysteresis_Thermistor_Calculation
        Implements clsBadgerIF.IEncodingDataType

        Private _bitCount As Integer = 5
        Private _unit As String = "C"
        Private _strFormatString As String = "0.00"
        Private _byteCount As Integer = 1
        Private _MaxValue As Integer = 100

        Private _dt As DataType
        Private _R1 As Long
        Private _RT0 As Long
        Private _Beta As Long

        Public Sub New(ByVal dt As DataType)
            'Beta_Ext_Thermistor  = [3423]
            'Rtotal_Ext_Thermistor = [10000][Ohms]
            'R1_SMB = [10000][Ohms]

            _dt = dt

            _R1 = ADCEncoding.Battery_Temp_R1
            _RT0 = ADCEncoding.Battery_Temp_RT0
            _Beta = ADCEncoding.Battery_Temp_Beta

            If clsADCGlobals.gblnIsModuleFormLoaded Then
                If _Beta = 0 And _R1 = 0 And _RT0 = 0 Then
                    MsgBox("Thermistor constants not set", MsgBoxStyle.Critical)
                End If
            End If
        End Sub

        Public ReadOnly Property ByteCount() As Integer Implements clsBadgerIF.IEncodingDataType.ByteCount
            Get
                Return _byteCount
            End Get
        End Property

        Public ReadOnly Property FormatString() As String Implements clsBadgerIF.IEncodingDataType.FormatString
            Get
                Return _strFormatString
            End Get
        End Property

        Public ReadOnly Property Unit() As String Implements clsBadgerIF.IEncodingDataType.Unit
            Get
                Return _unit
            End Get
        End Property

        Public Function GetValue(ByVal bytes() As Byte) As Double Implements clsBadgerIF.IEncodingDataType.GetValue
            ' Keeps bits 0-4 and passes 0 as the high byte, so the sign is never set. For example,
            ' 16 counts give 16 * 100 / 31 = 51.61 %, so gamma is 0.5161.
            bytes(0) = CByte((bytes(0) And &H1F))
            Dim dblGamma As Double = ADCEncoding.CalculateADC(bytes(0), 0, _MaxValue, _bitCount)

            'convert to percent adc
            dblGamma = dblGamma / 100.0

            Dim dblTemp As Double = ThermCalculation(_R1, 0, _RT0, _Beta, dblGamma)
            Return dblTemp
        End Function

        ''' <summary>
        ''' Example with R1 = RT0: 25 °C gives gamma 0.5, 50 %, and 50 / (100 / 31) = 15.5 counts,
        ''' rounded to 16.
        ''' </summary>
        Public Function GetIndexValue(ByVal dblValue As Double) As Long Implements clsBadgerIF.IEncodingDataType.GetIndexValue
            Dim dblGamma As Double = CalculateGamma(dblValue, _Beta, _RT0, _R1)
            Dim lngIndex As Long = ADCEncoding.GetIndexValueADC(dblGamma * 100, _bitCount, _MaxValue)
            Return lngIndex
        End Function

        ''' <summary>
        ''' Behaves like Thermistor_Calculation.ThermCalculation: it returns -1 for a zero RT0 or
        ''' Beta, and 0 for a NaN result.
        ''' </summary>
        Private Function ThermCalculation(ByVal lngR1 As Long, ByVal lngR2 As Long, ByVal lngRT As Long, ByVal lngBeta As Long, ByVal dblGamma As Double) As Double
            'Given Gamma, beta, and RT, find the temp
            'RT/R1 = gamma/(1-gamma)
            'RT = beta*(1/(T+273.15)-1/298.15)
            'gamma=ADC[%]
            'T = Thermistor Temperature in Celcius

            Dim dblTemp As Double
            If lngRT = 0 Then Return -1
            If lngBeta = 0 Then Return -1

            dblTemp = (lngR1 / lngRT) * (dblGamma / (1 - dblGamma)) - (lngR2 / lngRT)
            dblTemp = Math.Log(dblTemp)
            dblTemp = dblTemp / lngBeta
            dblTemp = dblTemp + (1 / 298.15)
            dblTemp = (1 / dblTemp) - 273.15

            If Double.IsNaN(dblTemp) Then
                Return 0
            Else
                Return dblTemp
            End If

        End Function
        Private Function CalculateRT(ByVal dblT As Double, ByVal lngBeta As Long, ByVal lngRT0 As Long, ByVal lngR1 As Long) As Double
            'RT = beta*(1/(T+273.15)-1/298.15)
            'gamma=ADC[%]
            'T = Thermistor Temperature in Celcius
            Dim dblT1 As Double = lngBeta * ((1 / (dblT + 273.15)) - (1 / 298.15))
            Dim dblRT As Double = Math.Exp(dblT1) * lngRT0

            Return dblRT
        End Function

        Private Function CalculateGamma(ByVal dblT As Double, ByVal lngBeta As Long, ByVal lngRT0 As Long, ByVal lngR1 As Long) As Double
            'RT = beta*(1/(T+273.15)-1/298.15)
            'gamma=ADC[%]
            'T = Thermistor Temperature in Celcius
            Dim dblT1 As Double = lngBeta * ((1 / (dblT + 273.15)) - (1 / 298.15))
            Dim dblRT As Double = Math.Exp(dblT1) * lngRT0
            Dim dblGamma As Double = dblRT / (lngR1 + dblRT)

            Return dblGamma
        End Function
    End Class


#End Region

End Class
