Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles
Imports System.Timers
Imports SPMIDongle.USBHID.clsSummitHIDInterface

Namespace USBHID
    ''' <summary>
    ''' Singleton that owns the FileStream to the adapter. It writes packets and starts one async
    ''' read per command. A 2000 ms timer closes the connection if no reply arrives.
    ''' </summary>
    Public Class clsIO
        'singleton object
        Private mySummitHIDIF As clsSummitHIDInterface = clsSummitHIDInterface.GetHIDInterface
        Private Shared tmrReadTimeout As Timer
        Private fs As FileStream
        Private _inputBuffer As Byte()
        Const MODULE_NAME As String = "SUMMIT IO"
        Private myHid As New clsHID
        Private _blnError As Boolean
        Private _LastSlaveAddressUsed As Integer
        Private ReadOnly ioLock As New Object

        Private Shared SummitIO As clsIO
        Private Sub New()
            ' The 2000 ms timeout is shorter than clsTalk's 6000 ms wait, so the connection is
            ' closed before the caller gives up. Elapsed fires on a thread-pool thread.
            tmrReadTimeout = New Timer(2000)
            AddHandler tmrReadTimeout.Elapsed, AddressOf OnReadTimeout
            tmrReadTimeout.Stop()
        End Sub

        Public Shared Function GetSummitIO() As clsIO
            If SummitIO Is Nothing Then
                SummitIO = New clsIO
            End If
            Return SummitIO
        End Function

        Public ReadOnly Property InputBuffer() As Byte()
            Get
                Return _inputBuffer
            End Get
        End Property

        'Property to set the File Stream object as it is created by clsDevice and passed here so the opened connection is not 
        'disposed of properly in the app and can be reused again when the device is physically reconnected.
        Public Property fsFileStream() As System.IO.FileStream
            Get
                Return fs
            End Get
            Set(value As System.IO.FileStream)
                fs = value
            End Set
        End Property

        'Read timeout handler, close everything
        Private Sub OnReadTimeout(ByVal source As Object, ByVal e As ElapsedEventArgs)
            ' The timer is stopped after closing; AutoReset would otherwise fire again every 2000
            ' ms.
            SyncLock ioLock
                CloseCommunications()
                tmrReadTimeout.Stop()
            End SyncLock
        End Sub

        'returns the status of the dongle communication status
        Public ReadOnly Property IOError() As Boolean
            Get
                Return _blnError
            End Get
        End Property

        ''' <summary>
        ''' obj must be a type Marshal.SizeOf accepts. The result has exactly that many bytes.
        ''' </summary>
        Private Function StructureToByteArray(ByVal obj As Object) As Byte()
            Dim Length As Integer = Marshal.SizeOf(obj)
            ' The total number of bytes we'll be sending to the device.
            'If we choose a report length of 65, the first byte holds the ReportID.
            ' and we'll have 64 bytes for the structure.
            Dim outBuffer As Byte() = New Byte(Length - 1) {}
            ' Allocate some unmanaged memory.
            Dim buffer As IntPtr = Marshal.AllocHGlobal(Length)
            ' Copy the structure into the memory block.
            Marshal.StructureToPtr(obj, buffer, True)
            ' Copy the data in the unmanaged memory to the managed ByteArray.
            Marshal.Copy(buffer, outBuffer, 0, Length)
            ' Free the allocated memory.
            Marshal.FreeHGlobal(buffer)
            ' Clean up.
            Return (outBuffer)

        End Function
        ''' <summary>
        ''' bytearray must hold at least Marshal.SizeOf(obj) bytes, or Marshal.Copy throws.
        ''' </summary>
        Private Sub ByteArrayToStructure(ByVal bytearray As Byte(), ByRef obj As Object)
            Dim Length As Integer = Marshal.SizeOf(obj)
            ' Allocate temp memory.
            Dim buffer As IntPtr = Marshal.AllocHGlobal(Length)
            ' copy data from byte array to pointer
            Marshal.Copy(bytearray, 0, buffer, Length)
            'Place data into structure object
            obj = Marshal.PtrToStructure(buffer, obj.GetType())
            ' Free the allocated memory.
            Marshal.FreeHGlobal(buffer)
        End Sub

        ''' <summary>
        ''' The packet is written unchanged as one report. Windows HID writes must match the
        ''' device's output report length, report ID byte included.
        ''' </summary>
        Sub SendCommand(ByVal OutputPacketBuffer As Byte(), ByVal blnReadBack As Boolean)

            '64 bytes of data plus a command between 0x00 and 0xFF
            Dim InputPacketBuffer As Byte() = New Byte(USBIOBUFFERSIZE) {}
            Dim blnreturn As Boolean

            Try
                _blnError = False
                If mySummitHIDIF.DeviceHandle.IsInvalid = False Then
                    ''Write the Output Packet Buffer
                    If fs.CanWrite Then
                        fs.Write(OutputPacketBuffer, 0, OutputPacketBuffer.Length)
                        blnreturn = True
                    Else
                        CloseCommunications()
                        blnreturn = False
                    End If
                    'get back 64 bytes of data and a command
                    If blnReadBack Then
                        'ok now prime the read
                        blnreturn = False
                        ' Started before BeginRead so that a read which never completes still
                        ' times out.
                        tmrReadTimeout.Start()
                        If fs.CanRead Then
                            ' A new array for each command is passed as the state. The callback
                            ' then gets the buffer this read fills, and earlier replies are left
                            ' untouched.
                            fs.BeginRead(InputPacketBuffer, 0, InputPacketBuffer.Length, AddressOf GetInputReportData, InputPacketBuffer)
                            blnreturn = True
                        Else
                            CloseCommunications()
                            blnreturn = False
                        End If
                    End If
                End If

            Catch ex As Exception
                ' Failures only show a message and set IOError. Nothing is returned, so the caller
                ' learns of them through DataPending staying True.
                MsgBox("Error communicating with dongle", MsgBoxStyle.Critical)
                _blnError = True
            Finally
                'we are done with the command
            End Try

        End Sub

        'called when the Read completes
        Private Sub GetInputReportData(ByVal ar As IAsyncResult)
            Try
                ' Runs on an I/O thread. If EndRead throws, DataPending is never cleared and
                ' clsTalk waits out its 6000 ms limit.
                _inputBuffer = CType(ar.AsyncState, Byte())

                SyncLock ioLock
                    fs.EndRead(ar)
                    ' Stopping the timer here cancels the pending 2000 ms close.
                    tmrReadTimeout.Stop()
                End SyncLock
                Dim myDongleTalk As clsTalk = clsTalk.GetTalk

                If ar.IsCompleted Then
                    myDongleTalk.InputPacketBuffer = _inputBuffer
                End If
                myDongleTalk.DataPending = False    'we were not waiting for more data

            Catch ex As Exception
                MsgBox("Dongle Error")
            Finally

            End Try

        End Sub


        'close all file handles
        Private Sub CloseCommunications()
            ' The stream is closed before the raw handle it wraps.
            If (fs IsNot Nothing) Then
                fs.Close()
                fs.Dispose()
            End If

            If ((mySummitHIDIF.DeviceHandle IsNot Nothing) And (mySummitHIDIF.DeviceHandle.IsInvalid = False)) Then
                mySummitHIDIF.DeviceHandle.Close()
            End If

        End Sub
    End Class
End Namespace
