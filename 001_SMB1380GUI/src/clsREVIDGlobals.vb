''' <summary>
''' Shared REVID module state; gblnIsModuleFormLoaded gates register edits made in
''' clsRegisterUpdatesREVID.
''' </summary>
Public Class clsREVIDGlobals

    Public Shared strModuleName As String = "REVID"
    Public Shared gblnIsModuleFormLoaded As Boolean
    Public Shared gblnAutoGenStarted As Boolean = False

End Class
