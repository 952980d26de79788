''' <summary>
''' Holds shared ADC module flags and the module name.
''' </summary>
Public Class clsADCGlobals
    Public Shared gblnAutoGenStarted As Boolean = False
    Public Shared strModuleName As String = "ADC"
    Public Shared gblnIsModuleFormLoaded As Boolean
End Class
