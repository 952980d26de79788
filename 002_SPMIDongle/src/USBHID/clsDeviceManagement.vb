Imports System.Runtime.InteropServices

Namespace USBHID
    ''' <summary>
    ''' SetupAPI bindings, used to list the device interface paths for one interface class GUID.
    ''' </summary>
    Friend NotInheritable Class clsDeviceManagement

        Const MODULE_NAME As String = "DeviceManagement"

        'useful constants
        Friend Const DIGCF_PRESENT As Int32 = &H2
        ''' <summary>
        ''' At the call site the flags are combined by addition. This works only because their bits
        ''' don't overlap: 0x2 + 0x10 = 0x12.
        ''' </summary>
        Friend Const DIGCF_DEVICEINTERFACE As Int32 = &H10

        'DeviceManagement methods exported from the dll
        <DllImport("setupapi.dll", SetLastError:=True)> _
        Public Shared Function SetupDiDestroyDeviceInfoList(ByVal DeviceInfoSet As IntPtr) As Integer
        End Function

        <DllImport("setupapi.dll", SetLastError:=True)> _
         Public Shared Function SetupDiEnumDeviceInterfaces(ByVal DeviceInfoSet As IntPtr, _
         ByVal DeviceInfoData As IntPtr, ByRef InterfaceClassGuid As Guid, ByVal MemberIndex As Integer, _
         ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Boolean
        End Function

        <DllImport("setupapi.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
        Public Overloads Shared Function SetupDiGetClassDevs(ByRef ClassGuid As Guid, ByVal Enumerator As IntPtr, _
        ByVal hwndParent As IntPtr, ByVal Flags As Integer) As IntPtr
        End Function

        <DllImport("setupapi.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
        Public Shared Function SetupDiGetDeviceInterfaceDetail(ByVal DeviceInfoSet As IntPtr, _
         ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, _
         ByVal DeviceInterfaceDetailData As IntPtr, ByVal DeviceInterfaceDetailDataSize As Integer, _
         ByRef RequiredSize As Integer, ByVal DeviceInfoData As IntPtr) As Boolean
        End Function

#Region "Structures"
        ''' <summary>
        ''' The SP_DEVICE_INTERFACE_DATA structure defines a device interface 
        ''' in a device information set.
        ''' </summary>

        Public Structure SP_DEVICE_INTERFACE_DATA
            ''' <summary>
            ''' The field order and sizes must match the native SP_DEVICE_INTERFACE_DATA. cbSize has
            ''' to hold Marshal.SizeOf of this structure before enumeration, or the SetupAPI calls
            ''' reject it.
            ''' </summary>
            Public cbSize As Integer
            Public InterfaceClassGuid As Guid
            Public Flags As Integer
            Public Reserved As IntPtr
        End Structure

#End Region

#Region "Function Library"
        ''' <summary>
        '''     Searches for a device based on its GUID. If found the device
        '''     path name of the device is returned in devicePathName.
        ''' </summary>
        ''' 
        ''' <returns>
        ''' If a device is found True is returned and a device path name is 
        ''' returned in devicePathName.  Otherwise the return value is false.
        ''' </returns>

        Friend Function FindDeviceFromGuid(ByVal myGuid As System.Guid, ByRef devicePathName() As String) As Boolean

            ' Writes one path per interface into devicePathName at slot MemberIndex. The caller's
            ' array needs a slot for every present interface; an overflow throws and is rethrown
            ' to the caller.
            Dim deviceInfoListRequired As Integer
            Dim p As IntPtr
            Dim Success As Boolean
            Dim deviceInfoSet As IntPtr
            Dim Finished As Boolean
            Dim deviceInfoData As SP_DEVICE_INTERFACE_DATA
            Dim deviceFound As Boolean

            Try
                ' Only present devices that expose an interface of myGuid are included.
                deviceInfoSet = SetupDiGetClassDevs(myGuid, IntPtr.Zero, IntPtr.Zero, (DIGCF_PRESENT + DIGCF_DEVICEINTERFACE))
                deviceFound = False
                Dim MemberIndex As Integer = 0
                deviceInfoData.cbSize = Marshal.SizeOf(deviceInfoData)

                Do

                    ' The detail block's cbSize, written below, is 8 on 64-bit and 4 + char size
                    ' on 32-bit (6 with Unicode). Those are the sizes SetupAPI expects for the
                    ' fixed header, not the whole allocation.
                    Success = SetupDiEnumDeviceInterfaces(deviceInfoSet, IntPtr.Zero, myGuid, MemberIndex, deviceInfoData)

                    'the interfaces are enumerated by MemberIndex, which starts at zero here. SetupDiEnumDeviceInterfaces returns false
                    'when there are no more interfaces.
                    If (Not Success) Then
                        Finished = True
                    Else    'at least one interface was found

                        'call with IntPtr.Zero for the last pointer to find the 
                        'DeviceInterfaceDetailDataSize. (It will be returned in RequiredSize)
                        'Do not call with RequiredSize as the last pointer. Doing so results intermittent errors.
                        SetupDiGetDeviceInterfaceDetail(deviceInfoSet, deviceInfoData, IntPtr.Zero, 0, deviceInfoListRequired, IntPtr.Zero)

                        'allocate memory for the DeviceInterfaceDetailData
                        If (p <> IntPtr.Zero) Then
                            Marshal.FreeHGlobal(p)
                            p = IntPtr.Zero
                        End If
                        p = Marshal.AllocHGlobal(deviceInfoListRequired)
                        '(This part done in the 4th edition of the book only. Required for running under Vista/Win7)
                        'store the structure's size in the memory block (cbSize) 
                        Marshal.WriteInt32(p, Convert.ToInt32(IIf(IntPtr.Size = 4, 4 + Marshal.SystemDefaultCharSize, 8)))

                        'call SetupDiGetDeviceInterfaceDetail again.
                        'This time, pass a pointer to DeviceInterfaceDetailData
                        Success = SetupDiGetDeviceInterfaceDetail(deviceInfoSet, deviceInfoData, _
                        p, deviceInfoListRequired, deviceInfoListRequired, IntPtr.Zero)

                        'skip over cbsize (4 bytes) to get the address of the devicePathName.
                        Dim pDevicePathName As IntPtr = New IntPtr(p.ToInt64 + 4)

                        'get the DevicePathName (a null-terminated string)
                        devicePathName(MemberIndex) = Marshal.PtrToStringAuto(pDevicePathName)
                        ' The path begins 4 bytes in, right after the DWORD cbSize, and is read as
                        ' a null-terminated string in the platform character set.
                        deviceFound = True
                    End If

                    ' Advances after every success, so array slots line up with enumeration
                    ' indexes.
                    MemberIndex = MemberIndex + 1

                Loop Until Finished

                FindDeviceFromGuid = deviceFound

            Catch ex As Exception
                ' Rethrown so the Finally block still frees memory and the info set before the
                ' caller sees the error.
                Throw

            Finally
                ' clean up 
                If (p <> IntPtr.Zero) Then
                    Marshal.FreeHGlobal(p)
                End If
                ' The device information set is destroyed on every exit path, including
                ' exceptions.
                If (Not (deviceInfoSet = IntPtr.Zero)) Then
                    Call SetupDiDestroyDeviceInfoList(deviceInfoSet)
                End If
            End Try

        End Function
#End Region

    End Class

End Namespace
