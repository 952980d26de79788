Option Explicit On 

Imports System.IO

''' <summary>
''' Standard SPMI Dongle interface DLL Logging singleton class
''' </summary>
''' <remarks></remarks>
Public Class clsLog

    ''' <summary>
    ''' This is the single shared instance. The constructor is private, so GetDLLLog is the only way
    ''' to obtain it, and it creates the instance on first use.
    ''' </summary>
    Private Shared DLLLog As clsLog

    Public ReadOnly Property DLLLogInitialized As Boolean
        Get
            Return _blnLogInitialized
        End Get
    End Property

    Private strDongleDLLLogFile As String = "", _blnLogInitialized As Boolean
    Private _strApplicationPath As String

    Private Sub New()
        _strApplicationPath = My.Application.Info.DirectoryPath

        ' The LogFiles folder is created once, when the singleton is built. LogInit and LogLine
        ' both assume it exists.
        If Not Directory.Exists(_strApplicationPath & "\LogFiles") Then
            Directory.CreateDirectory(_strApplicationPath & "\LogFiles")
        End If
        _blnLogInitialized = False
    End Sub
    Public Shared Function GetDLLLog() As clsLog

        If DLLLog Is Nothing Then
            DLLLog = New clsLog
        End If

        Return DLLLog

    End Function

    Public Sub LogInit(ByVal oDongleInit As clsDongleInit)
        ' HH is the 24-hour clock, so runs at different times of the same day get distinct file
        ' names. AppendText adds to an existing file of the same name.
        strDongleDLLLogFile = _strApplicationPath & "\LogFiles\DongleDLL_Log_" & Format(Now, "MMddyyyy_HHmmss") & ".txt"
        ' The initialized flag is set only after the header has been written, so a failed open
        ' leaves DLLLogInitialized False.
        Using fsDLLOpLog As StreamWriter = File.AppendText(strDongleDLLLogFile)
            With fsDLLOpLog
                .WriteLine("----------------------------------------") 'skip single line for readability
                .WriteLine(Now.ToString)
                .WriteLine("Dongle Connected: " & oDongleInit.DongleConnected.ToString & ", FW Ver: " & oDongleInit.FirmwareVersion(0) & ", " & oDongleInit.FirmwareVersion(1) & ", DLL Ver: " & oDongleInit.DLLVersion)
                .WriteLine("Type: " & oDongleInit.ProtocolType.ToString & "; Clock Multiplier: " & oDongleInit.SpeedFactor.ToString)
                .WriteLine("----------------------------------------")
                .WriteLine("")
                .Flush()
                .Close()

                'indicate that log is writable and ready for messages
                _blnLogInitialized = True
            End With

        End Using

    End Sub

    'wrap our File writer class, call from in house CLASSES, and front end
    Public Sub LogLine(ByVal strLine As String)
        ' Each line reopens, flushes and closes the file, so every entry is on disk when the call
        ' returns. HWI2C calls this only after checking DLLLogInitialized.
        Using fsDLLOpLog As StreamWriter = File.AppendText(strDongleDLLLogFile)
            With fsDLLOpLog
                .WriteLine(strLine)
                .Flush()
                .Close()
            End With
        End Using
    End Sub


End Class
