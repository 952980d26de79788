' Singleton that the rest of the program uses to talk to the dongle. ConnectDongle opens the HID
' device through clsSummitHIDInterface and gives clsIO a FileStream over its handle. SendCommand
' sends a packet through clsIO, then spins until clsIO's read callback stores the reply in
' InputPacketBuffer and clears DataPending, or until 6 seconds pass.
Imports System.IO
Imports SPMIDongle.USBHID.clsIO
Imports SPMIDongle.USBHID.clsSummitHIDInterface

Class clsTalk
    'singleton object
    Private USBDongle As SPMIDongle.USBHID.clsSummitHIDInterface = SPMIDongle.USBHID.clsSummitHIDInterface.GetHIDInterface
    Private SummitIO As SPMIDongle.USBHID.clsIO = SPMIDongle.USBHID.clsIO.GetSummitIO

    Private Shared Talk2Part As clsTalk
    Private blnDongleFound As Boolean
    Private _USBDongleStatus As Boolean
    ''' <summary>
    ''' The array bound is the last index, so this holds USBIOBUFFERSIZE + 1 = 65 bytes; its length
    ''' also sets the FileStream buffer size in ConnectDongle.
    ''' </summary>
    Private _InputPacketBuffer As Byte() = New Byte(USBIOBUFFERSIZE) {}
    Private _blnDataPending As Boolean
    Private Sub New()

    End Sub

    Public Shared Function GetTalk() As clsTalk
        If Talk2Part Is Nothing Then
            Talk2Part = New clsTalk
        End If
        Return Talk2Part
    End Function


    Public ReadOnly Property USBDongleStatus() As Boolean
        Get
            ' Reads the interface's found flag, not blnDongleFound, so a timed-out SendCommand
            ' doesn't change this value.
            Return USBDongle.DongleFound
        End Get
    End Property

    Public Property InputPacketBuffer() As Byte()
        Get
            Return _InputPacketBuffer
        End Get
        Set(ByVal value As Byte())
            _InputPacketBuffer = value
        End Set
    End Property

    Public Property DataPending() As Boolean
        Get
            Return _blnDataPending
        End Get
        Set(ByVal value As Boolean)
            _blnDataPending = value
        End Set
    End Property

    Public Function SendCommand(ByVal OutputPacketBuffer() As Byte, ByVal blnReadBack As Boolean) As Boolean
        Try
            If USBDongle.HandleStatus Then
                ' Set before sending so a fast reply, whose callback sets this back to False,
                ' can't be overwritten and leave the wait loop spinning.
                Talk2Part.DataPending = True 'assume a reply is coming
                'send the command out
                SummitIO.SendCommand(OutputPacketBuffer, blnReadBack)
                'now wait for the current data to be retrieved
                Dim myTimer As New Stopwatch
                myTimer.Start()
                Do While Talk2Part.DataPending
                    ' The 6000 ms limit outlasts clsIO's 2000 ms read timer; on expiry the dongle
                    ' is marked not found.
                    If myTimer.ElapsedMilliseconds > 6000 Then
                        myTimer.Stop()
                        myTimer.Reset()
                        blnDongleFound = False
                        Return False
                    End If
                Loop
                blnDongleFound = True
            Else
                blnDongleFound = False
            End If
            OutputPacketBuffer = New Byte() {}
        Catch ex As Exception
            blnDongleFound = False
        End Try
        Return blnDongleFound
    End Function

    Public Sub ConnectDongle()
        Try
            Call USBDongle.Connect()
            ' Connect's result code is ignored; an exception from it or from wrapping the handle
            ' in a synchronous FileStream leaves blnDongleFound False.
            SummitIO.fsFileStream = New FileStream(USBDongle.DeviceHandle, FileAccess.ReadWrite, _InputPacketBuffer.Length, False)
            blnDongleFound = True
        Catch ex As Exception
            blnDongleFound = False
        End Try
    End Sub

    Public Sub DisconnectDongle()
        USBDongle.Disconnect()
    End Sub
End Class
