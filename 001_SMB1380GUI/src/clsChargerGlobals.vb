' Holds state shared across the charger module: the open forms, two flags, the module name, and
' the parameter set that clsBatteryChargerCalculations reads to build its curve.
Option Strict On
Option Explicit On
Public Class clsChargerGlobals

    Public Shared frmTherm As Therm
    Public Shared frmChart As frmChart
    Public Shared gblnAutoGenStarted As Boolean = False
    Public Shared gblnIsModuleFormLoaded As Boolean

    Public Shared strModuleName As String = "Battery Charger"

    ''' <summary>
    ''' A value type, so passing it to clsBatteryChargerCalculations hands over a copy.
    ''' </summary>
    Public Structure BatteryChargerParams
        Dim PreChargeCurrent As Double
        Dim Pre2FastThreshold As Double
        Dim FloatVoltage As Double
        Dim TerminationCurrent As Double
        Dim FastChargeCurrent As Double
        Dim InputCurrent As Double
        Dim ESR As Double
        Dim InputVoltage As Double
    End Structure


End Class
