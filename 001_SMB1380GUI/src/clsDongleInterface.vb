' Keeps a single shared dongle connection: GetDongleInterface builds it on first use, and the
' private constructor initializes the module with the protocol, speed and 5V flag chosen from
' project globals. The constructor also fetches the HID interface and composes a version string,
' both exposed read-only. DisconnectDongle drops the shared reference, so the next
' GetDongleInterface call initializes again. DongleConnected reports connected only while both the
' init object and the stored result agree.
Imports SPMIDongle
Imports SPMIDongle.USBHID

Public Class clsDongleInterface
    ''' <summary>
    ''' Nothing before the first GetDongleInterface call and again after DisconnectDongle.
    ''' </summary>
    Private Shared objDongleInterface As clsDongleInterface
    Private objDongleInit As New clsDongleInit
    Private _blnDongleConnected As Boolean
    Private oLog As clsLog
    Private _DongleVersionInfo As String = ""
    Private _USBDongle As clsSummitHIDInterface

    Dim _blnLogDongleTx As Boolean = False

    Public Shared Function GetDongleInterface() As clsDongleInterface

        '| Create dongle interface object if it doesn't exist
        If IsNothing(objDongleInterface) Then
            objDongleInterface = New clsDongleInterface()
        Else

        End If
        Return objDongleInterface
    End Function

    Private Sub New()

        Dim bln5V As Boolean
        ' Only the _5P0 level selects 5V; every other level passes False.
        If clsProjectGlobals.gintI2CLevel = clsProjectGlobals.I2CLevel._5P0 Then
            bln5V = True
        Else
            bln5V = False
        End If

        If clsProjectGlobals.gblnI2CHW Then
            _blnDongleConnected = objDongleInit.InitModule(clsGlobals.ProtocolType.I2CHW, clsProjectGlobals.gintI2CSpeedHW, bln5V)
        Else
            _blnDongleConnected = objDongleInit.InitModule(clsGlobals.ProtocolType.SPMI, clsProjectGlobals.gintI2CSpeed, bln5V)
        End If

        _USBDongle = clsSummitHIDInterface.GetHIDInterface
        Dim strDongleFWVersion As String() = objDongleInit.FirmwareVersion
        Dim strDLLVersion As String = objDongleInit.DLLVersion

        ' Expects FirmwareVersion to hold at least two entries, shown as first(second).
        _DongleVersionInfo = "Dongle Firmware Version: " & strDongleFWVersion(0) & "(" & strDongleFWVersion(1) & ")" & vbTab & "DLL Version: " & strDLLVersion


        If _blnLogDongleTx Then
            oLog = clsLog.GetDLLLog
            oLog.LogInit(objDongleInit)
        End If
    End Sub

    Public Sub DisconnectDongle()
        objDongleInterface = Nothing
    End Sub

    Public ReadOnly Property DongleVersionInfo As String
        Get
            Return _DongleVersionInfo
        End Get
    End Property

    Public ReadOnly Property USBDongle As clsSummitHIDInterface
        Get
            Return _USBDongle
        End Get
    End Property

    Public Property DongleConnected As Boolean
        Get
            ' The setter changes only the stored flag, so setting True still reads False while
            ' objDongleInit reports no dongle.
            Return objDongleInit.DongleConnected And _blnDongleConnected
        End Get
        Set(ByVal value As Boolean)
            _blnDongleConnected = value
        End Set
    End Property


End Class
