''' <summary>
''' Connects the dongle and sets it up for one bus. InitModule sends the bus's INIT command and
''' then VERSION_NUMBER, both as 65-byte packets: byte 0 is 0, byte 1 the command code,
''' parameters follow and every unused byte is &amp;HFF. The reply echoes the command code at
''' byte 1; byte 2 is 0 when the command was taken.
''' </summary>
Public Class clsDongleInit

    Private _blnDongleConnected As Boolean
    Private _strFirmwareVersion As String() = New String() {"", ""}
    Private _ProtocolType As clsGlobals.ProtocolType
    Private _intSpeedFactor As Integer

    Public Sub New()

    End Sub

    Public ReadOnly Property DongleConnected As Boolean
        Get
            Return _blnDongleConnected
        End Get
    End Property

    ''' <summary>
    ''' Element 0 is the firmware's major.minor version, element 1 its build number.
    ''' </summary>
    Public ReadOnly Property FirmwareVersion As String()
        Get
            Return _strFirmwareVersion
        End Get
    End Property

    Public ReadOnly Property DLLVersion As String
        Get
            Return GetType(clsDongleInit).Assembly.GetName().Version.ToString
        End Get
    End Property

    Public ReadOnly Property ProtocolType As clsGlobals.ProtocolType
        Get
            Return _ProtocolType
        End Get
    End Property

    Public ReadOnly Property SpeedFactor As Integer
        Get
            Return _intSpeedFactor
        End Get
    End Property

    ''' <summary>
    ''' Opens the dongle, sends the INIT command of intType with the clock multiplier and the 5 V
    ''' flag, reads the firmware version and starts the log. Returns False, without sending
    ''' anything, when no dongle is found.
    ''' </summary>
    Public Function InitModule(ByVal intType As clsGlobals.ProtocolType, ByVal intSpeedFactor As Integer, ByVal bln5V As Boolean) As Boolean
        Dim oTalk As clsTalk = clsTalk.GetTalk
        Dim bytReply As Byte()

        _ProtocolType = intType
        _intSpeedFactor = intSpeedFactor
        _blnDongleConnected = False
        _strFirmwareVersion = New String() {"", ""}

        oTalk.ConnectDongle()
        If Not oTalk.USBDongleStatus Then Return False

        Select Case intType
            Case clsGlobals.ProtocolType.I2CHW
                bytReply = SendPacket(HWI2C_INIT, intSpeedFactor And &HFF, IIf(bln5V, 1, 0))
            Case clsGlobals.ProtocolType.I2CSW
                bytReply = SendPacket(SWI2C_INIT, intSpeedFactor And &HFF, IIf(bln5V, 1, 0))
            Case Else
                bytReply = SendPacket(SPMI_INIT, intSpeedFactor And &HFF, IIf(bln5V, 1, 0))
        End Select
        If bytReply Is Nothing OrElse bytReply(2) <> 0 Then Return False

        bytReply = SendPacket(VERSION_NUMBER)
        If bytReply Is Nothing Then Return False
        _strFirmwareVersion = New String() {bytReply(3) & "." & bytReply(4), CStr(bytReply(5))}
        _blnDongleConnected = True

        clsLog.GetDLLLog.LogInit(Me)
        Return True
    End Function

    ''' <summary>
    ''' Sends one command and returns its reply, or Nothing when the dongle did not answer.
    ''' </summary>
    Private Function SendPacket(ByVal intCommand As Integer, ByVal ParamArray intParams() As Integer) As Byte()
        Dim bytCommand As Byte() = New Byte(USBIOBUFFERSIZE) {}
        Dim X As Integer

        For X = 0 To USBIOBUFFERSIZE
            bytCommand(X) = &HFF
        Next X
        bytCommand(0) = 0
        bytCommand(1) = intCommand
        For X = 0 To intParams.Length - 1
            bytCommand(2 + X) = intParams(X)
        Next X

        With clsTalk.GetTalk
            If Not .SendCommand(bytCommand, True) Then Return Nothing
            Return .InputPacketBuffer
        End With
    End Function

End Class
