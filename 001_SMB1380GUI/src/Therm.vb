' Converts between temperatures and gamma ratios, and turns resistor values plus a gamma into a
' Celsius reading. The constructor fills one shared table, which Search and ValidateThermParams
' both scan.
Option Explicit On
Option Infer Off

Public Class Therm
    Private alTherm As New ArrayList

    Public Sub New()
        LoadThermLookupTable()
    End Sub

    Private Structure ThermLookupRow
        Dim Gamma As Double
        Dim Temperature As Integer
    End Structure

    Public Function Search(intTemperature As Integer) As Double
        Dim row As ThermLookupRow

        ' Only an exact temperature match counts, so 12 or anything from 20 to 35 falls through to
        ' -1.
        For Each row In alTherm
            If row.Temperature = intTemperature Then
                Return row.Gamma
            End If
        Next

        ' Every table gamma is positive, so -1 cannot be confused with a real value.
        Return -1 'failed to find the temperature in the lookup table
    End Function

    Private Function LoadThermLookupTable() As ArrayList
        Dim row As ThermLookupRow

        'temperature  gamma
        row.Temperature = -5
        row.Gamma = 0.8033
        ' ArrayList boxes the structure, so reusing row adds an independent copy each time.
        alTherm.Add(row)
        row.Temperature = 0
        row.Gamma = 0.7597
        alTherm.Add(row)
        row.Temperature = 5
        row.Gamma = 0.7118
        alTherm.Add(row)
        row.Temperature = 10
        row.Gamma = 0.6607
        alTherm.Add(row)
        row.Temperature = 15
        row.Gamma = 0.6074
        alTherm.Add(row)
        row.Temperature = 40
        row.Gamma = 0.3538
        alTherm.Add(row)
        row.Temperature = 45
        row.Gamma = 0.312
        alTherm.Add(row)
        row.Temperature = 50
        row.Gamma = 0.2743
        alTherm.Add(row)
        row.Temperature = 55
        row.Gamma = 0.2405
        alTherm.Add(row)
        row.Temperature = 60
        row.Gamma = 0.2106
        alTherm.Add(row)
        row.Temperature = 65
        row.Gamma = 0.1842
        alTherm.Add(row)

        Return alTherm

    End Function

    Public Function ThermCalculation(lngR1 As Long, lngR2 As Long, lngRT As Long, lngBeta As Long, dblGamma As Double) As String
        Dim dblRL As Double

        If lngRT = 0 Then
            ' In this String function the caller receives "-1".
            Return -1
        End If

        If lngBeta = 0 Then
            Return -1
        End If

        dblRL = ((lngR1 / lngRT) * (dblGamma / (1 - dblGamma))) - (lngR2 / lngRT)
        ' This is the thermistor beta equation: 1/T = 1/298.15 + ln(ratio)/Beta, with 298.15 K
        ' being 25 °C.
        dblRL = System.Math.Log(dblRL)
        dblRL = dblRL / lngBeta
        dblRL = dblRL + (1 / 298.15)
        dblRL = (1 / dblRL) - 273.15
        ' A negative log argument gives NaN, which is shown as "00C".
        If Double.IsNaN(dblRL) Then dblRL = 0.0
        ' PadLeft turns 7 into "07C", while -5 stays "-5C".
        ThermCalculation = CInt(dblRL).ToString.PadLeft(2, "0"c) & ChrW(&H43) ' deg C

    End Function

    Public Function ValidateThermParams(lngR1 As Long, lngR2 As Long, lngRT As Long) As Integer
        Dim gamma As Double
        Dim dblDenom As Double
        Dim row As ThermLookupRow

        For Each row In alTherm
            gamma = row.Gamma
            ' This repeats the log argument from ThermCalculation, so a zero or negative value for
            ' any table gamma rejects the resistor set.
            dblDenom = ((lngR1 / lngRT) * ((gamma) / (1 - gamma))) - (lngR2 / lngRT)
            If dblDenom <= 0.0 Then
                Return -1
            End If
        Next

        Return 0
    End Function

End Class
