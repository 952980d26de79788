Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices

Namespace USBHID
    ''' <summary>
    ''' Singleton that finds the adapter among HID devices by vendor and product ID and holds its
    ''' open handle.
    ''' </summary>
    Public Class clsSummitHIDInterface

        Private Shared HIDInterface As clsSummitHIDInterface

        Private myDeviceDetected As Boolean
        Private myDevicePathName As String

        Const MODULE_NAME As String = "SUMMIT USB"
        Private MatchingDevicesFound As UInteger = CUInt(0)
        Private _blnDongleFound As Boolean
        Private _blnDongleOpen As Boolean
        Private hidHandle As SafeFileHandle

        Private Sub New()
            'hide the constructor
        End Sub

        Public Shared Function GetHIDInterface() As clsSummitHIDInterface
            If (HIDInterface Is Nothing) Then
                HIDInterface = New clsSummitHIDInterface()
            End If
            Return HIDInterface
        End Function

        Public ReadOnly Property DongleFound() As Boolean
            Get
                Return (_blnDongleFound)
            End Get
        End Property
        Public ReadOnly Property DongleConnected() As Boolean
            Get
                Return (_blnDongleOpen And _blnDongleFound)
            End Get
        End Property
        Public ReadOnly Property DeviceHandle() As SafeHandle
            Get
                Return (hidHandle)
            End Get
        End Property
        Public ReadOnly Property HandleStatus() As Boolean
            'This boolean value is used to check if there is a valid handle ( connection) to the usb dongle
            Get
                If IsNothing(hidHandle) Then
                    'This usually occurs when the program first opens.
                    Return False
                Else
                    'The hidHandle is set when the OpenNthDevice method is run.
                    Return Not (hidHandle.IsClosed Or hidHandle.IsInvalid)
                End If
            End Get
        End Property

        ''' <summary>
        ''' Returns 0 after closing, or when the handle was already closed. Returns 2 when no handle
        ''' was ever created or when Close throws.
        ''' </summary>
        Public Function Disconnect() As UInteger
            Try
                'Name of function misleading. What it actually does is; it closes
                'the handle to the device. If this function is not called, then your application could
                'lock a connected usb device and also prevent re-connection of the device.

                If (hidHandle Is Nothing) Then
                    _blnDongleFound = False
                    _blnDongleOpen = False
                    Return 2UI
                End If
                If (Not hidHandle.IsClosed) Then
                    Call hidHandle.Close()
                    _blnDongleOpen = False
                End If
                _blnDongleOpen = False
                Return 0UI
            Catch ex As Exception
                Disconnect = 2UI
            End Try


        End Function

        ''' <summary>
        ''' Returns OpenNthDevice's code: 0 opened, 1 no matching device, 2 CreateFile failed.
        ''' </summary>
        Public Function Connect() As UInteger
            'Try to connect to the top-most USB device in the system.
            'Changes to this procedure are probably unnecessary.

            Connect = OpenNthDevice(1UI)
            'successfully opened device
            If (Connect = 0) Then
                _blnDongleFound = True
            Else
                _blnDongleFound = False
                _blnDongleOpen = False
            End If
            Return (Connect)
        End Function
        ''' <summary>
        ''' FindTheHid does not use NthDevice; the first matching device found is the one opened.
        ''' </summary>
        Private Function OpenNthDevice(ByVal NthDevice As UInteger) As UInteger

            'If there is a current connection to a device, disconnect from it first

            'if you change vendor ID or product ID, then disconnect the device because it will still be
            'connected to the old vendor /product ID.

            If (Not hidHandle Is Nothing) Then
                ' The old handle is released before FindTheHid assigns hidHandle again.
                Call Disconnect()
            End If

            'Look for all the matching devices and get the path name of the 
            'newly connected device at MyDevicePathName.

            If (Not FindTheHid(NthDevice)) Then
                OpenNthDevice = &H1UI
                Exit Function
            End If

            'Connect to the device using a Shared, synchronous read.

            Call hidHandle.Close()
            hidHandle = FileIO.CreateFile(myDevicePathName, (FileIO.GENERIC_READ Or FileIO.GENERIC_WRITE), FileIO.FILE_SHARE_READ Or FileIO.FILE_SHARE_WRITE, _
            IntPtr.Zero, FileIO.OPEN_EXISTING, 0, 0)

            ' On failure the result is 2 and _blnDongleFound is cleared, so DongleConnected reads
            ' False.
            If (hidHandle.IsInvalid) Then
                _blnDongleFound = False
                'on INVALID handle
                OpenNthDevice = &H2UI
                Exit Function
            End If

            _blnDongleFound = True
            _blnDongleOpen = True
            OpenNthDevice = 0
        End Function

        Private Function GetDeviceName() As String
            'OpenNthDevice() must be run before running this function, 
            'myDevicePathName is returned at FindTheHid(). 
            GetDeviceName = myDevicePathName

        End Function


        ''' <summary>
        ''' Runs a full search only for its count. Because the search stops at the first match, the
        ''' count is 0 or 1.
        ''' </summary>
        Private Function GetDevicesCount() As UInteger
            'myDevicesCount is returned by a FindTheHid call
            FindTheHid(0UI)
            GetDevicesCount = MatchingDevicesFound

        End Function

        Private Function FindTheHid(ByVal NthDevice As UInteger) As Boolean
            ' 128 path slots. More HID interfaces than that makes FindDeviceFromGuid throw, and
            ' the exception is rethrown at the Catch below.
            Dim DevicePathName() As String = New String(127) {}
            Dim Index As Integer = 0
            Dim DevicesFound As Boolean = False
            Dim useThisDevice As Boolean
            Dim hidGuid As System.Guid = System.Guid.Empty
            Dim deviceIndex As UInteger
            Dim VENDOR_ID As System.UInt16 = 1478 '= &H05C6
            Dim PRODUCT_ID As System.UInt16 = 37005 '= &H908D
            Dim blnGotAttributes As Boolean = False

            deviceIndex = CUInt(0)

            Try
                myDeviceDetected = False

                'Get the system's HIDGuid from the OS. Set this way because, changing the from HidD_GetHidGuid(hidguid) to
                'HidD_GetHidGuid(ByRef hidGuid As Guid) causes the function to attempt to get the GUID into a CLR object without taking into account the memory alignment/allocation 
                'of the C object.

                clsHID.HidD_GetHidGuid(hidGuid)

                'Setup DiGetClassDevs returns a device information set (DeviceInfoSet) 
                'containing information about all devices in a specified class.
                'FindDeviceFromGuid uses SetupDiEnumDeviceInterfaces to look in DeviceInfoSet for 
                'devices of the specified class (here, by HidGuid)
                'and returns devicePathName, an array of 
                'PathNames for each device of the selected class.

                Dim dm As New clsDeviceManagement()
                DevicesFound = dm.FindDeviceFromGuid(hidGuid, DevicePathName)
                dm = Nothing

                If (DevicesFound) Then

                    ' successfully retrieved devicepathname for hid
                    ' now use this with createfile and loop through all hid devices
                    Index = 0

                    Do  ' loop through all devices

                        ' Zero access rights are enough for HidD_GetAttributes. This lets devices
                        ' that refuse read/write opens still be checked.
                        hidHandle = FileIO.CreateFile(DevicePathName(Index), 0, FileIO.FILE_SHARE_READ Or FileIO.FILE_SHARE_WRITE, _
                    IntPtr.Zero, FileIO.OPEN_EXISTING, 0, 0)

                        Dim HidOperations As New clsHID

                        ' Invalid handles, including those from unused Nothing slots, are skipped
                        ' without a Close.
                        If (Not hidHandle.IsInvalid) Then

                            'The returned handle is valid, 
                            'now try to get the device's VendorID and ProductID

                            HidOperations.DeviceAttributes.Size = Marshal.SizeOf(HidOperations.DeviceAttributes)
                            blnGotAttributes = clsHID.HidD_GetAttributes(hidHandle, HidOperations.DeviceAttributes)

                            If (blnGotAttributes) Then

                                'Is it the desired device?
                                useThisDevice = ((HidOperations.DeviceAttributes.VendorID = VENDOR_ID) And _
                                (HidOperations.DeviceAttributes.ProductID = PRODUCT_ID))

                                If (useThisDevice) Then
                                    ' Incremented only on a match, and the loop exits on that
                                    ' match.
                                    deviceIndex = deviceIndex + CUInt(1)

                                    'the device has been detected
                                    myDeviceDetected = True
                                    ' The matching handle stays open in hidHandle; only
                                    ' non-matching handles are closed.
                                    myDevicePathName = DevicePathName(Index)
                                Else
                                    myDeviceDetected = False
                                    ' close the handle and continue to look at the next device
                                    hidHandle.Close()
                                End If
                            Else
                                myDeviceDetected = False
                                'there was a problem in retrieving the information
                                hidHandle.Close()
                            End If
                        End If
                        ' The loop stops at the first match or after all 128 slots have been
                        ' tried.
                        Index += 1
                        'loop until you run out of devices
                    Loop Until ((myDeviceDetected) Or (Index = DevicePathName.Length)) 'devPathName.Length is the size of the path name array

                End If
                ' Either 0 or 1, since the search ends at the first match.
                MatchingDevicesFound = deviceIndex

                FindTheHid = myDeviceDetected

            Catch ex As Exception
                Throw
            End Try

        End Function

    End Class
End Namespace
