''' <summary>
''' Wraps a hardware I2C dongle object behind the communication protocol interface and hands out one
''' shared instance through GetI2CWrapper. The instance stores a slave address, set directly or by
''' the FindSlaveAddress and FindNextSlaveAddress scans, and every read and write goes to that
''' stored address. Callers pass a full address, and its low 16 bits become the 16-bit register
''' address on the bus. Writes to registers flagged as security-locked first write 0xA5 to offset
''' 0xD0 of the same 256-byte block. ReadByte, ReadPage, Write2Bytes and the unlock step swallow
''' dongle exceptions, whereas WriteByte, WritePage, FindNextSlaveAddress and CheckForAck let them
''' reach the caller.
''' </summary>
Public Class clsI2CWrapperHW
    Implements clsCommunicationProtocol_IF.CommunicationProtocol

    'interface with Dongle class
    Private Shared objI2CWrapper As clsI2CWrapperHW
    ''' <summary>
    ''' Dongle driver object; because the constructor is private and only GetI2CWrapper calls it,
    ''' one driver instance serves the whole program.
    ''' </summary>
    Private objI2C As SPMIDongle.clsHWI2C
    ''' <summary>
    ''' Bus slave address used by every transfer; it stays 0 until it is set through SlaveAddress or
    ''' by a successful scan.
    ''' </summary>
    Private _SlaveAddress As Integer = &H0

    Private Sub New()
        Me.objI2C = New SPMIDongle.clsHWI2C
    End Sub

    ''' <summary>
    ''' This function returns a singleton object of clsI2CWrapper
    ''' </summary>
    ''' <returns>clsI2CWrapper object</returns>
    ''' <remarks></remarks>
    Public Shared Function GetI2CWrapper() As clsI2CWrapperHW
        ' The object is created lazily on the first call and later calls return the same object,
        ' so a slave address stored by one caller is seen by all.
        If IsNothing(objI2CWrapper) Then
            'create new singleton object of clsI2CWrapper
            objI2CWrapper = New clsI2CWrapperHW
        Else
            'return existing singleton object of class
        End If
        Return objI2CWrapper
    End Function

    Public Function DongleConnected() As Boolean Implements clsCommunicationProtocol_IF.CommunicationProtocol.DongleConnected
        Return objI2C.DongleFound
    End Function

    Public Property SlaveAddress() As Integer Implements clsCommunicationProtocol_IF.CommunicationProtocol.SlaveAddress
        Get
            Return _SlaveAddress
        End Get
        Set(ByVal Value As Integer)
            _SlaveAddress = Value
        End Set
    End Property

    ''' <summary>
    ''' This function returns the slave address based on the full address
    ''' </summary>
    ''' <param name="lngFullAddress"></param>
    ''' <returns>
    ''' return[0] = slave address
    ''' return[1] = register address
    ''' </returns>
    ''' <remarks></remarks>
    Private Function GetSlaveAddressFromFullAddress(ByVal lngFullAddress As Long) As Integer() Implements clsCommunicationProtocol_IF.CommunicationProtocol.GetSlaveAddressFromFullAddress
        'validate that address is < 0x1FFFF
        lngFullAddress = lngFullAddress And &H1FFFF
        'get slave address by bits 16 and 17 and register address by lower 16 bits
        Dim intSlaveZeroBased As Integer = lngFullAddress >> 16
        ' Example: full address 0x11234 masks to 0x11234, giving slave index 1 and register
        ' 0x1234; full address 0x21234 masks to 0x01234, giving index 0.
        Dim intRegAddress As Integer = lngFullAddress And &HFFFF

        Dim intReturn(1) As Integer
        ' The slave index is doubled and ORed into the stored address, so a stored 0x10 with index
        ' 1 gives 0x12; the callers in this class use only element 1.
        intReturn(0) = _SlaveAddress Or (intSlaveZeroBased * &H2)
        intReturn(1) = intRegAddress

        Return intReturn
    End Function

    ''' <summary>
    ''' Writes 0xA5 to register 0xD0 of the 256-byte block that holds the target register. For
    ''' target 0x1342, And binds tighter than Or, so the result is (0x1342 And 0xFF00) Or 0xD0 =
    ''' 0x13D0. Failures are swallowed, so the write that follows still proceeds.
    ''' </summary>
    Public Sub SEC_ACCESS_UNLOCK(ByVal intSlaveAddress As Integer, ByVal intRegisterAddress As Integer) Implements clsCommunicationProtocol_IF.CommunicationProtocol.SEC_ACCESS_UNLOCK
        Try
            'form register address for SEC_ACCESS (0xD0) with base address at which register is located
            Dim intSECAccessAddr As Integer = intRegisterAddress And &HFF00 Or &HD0
            'write 0xA5 to SEC_ACCESS location
            objI2C.WriteByte_16Bit(intSlaveAddress, intSECAccessAddr, &HA5)
        Catch ex As Exception

        End Try
    End Sub

    Public Function ReadByte(ByVal br As BadgerRegister) As Byte() Implements clsCommunicationProtocol_IF.CommunicationProtocol.ReadByte
        Dim bytResult() As Byte = New Byte() {}
        Try
            ' Only the register half of the split is used, and the transfer goes to the stored
            ' slave address.
            Dim intSA() As Integer = Me.GetSlaveAddressFromFullAddress(br.FullAddress)
            'read byte
            bytResult = objI2C.Read_Byte_16Bit(_SlaveAddress, intSA(1))
        Catch ex As Exception
            'DO NOTHING
        End Try
        ' An empty array is returned when the dongle call throws, so callers must check the length
        ' before indexing.
        Return bytResult
    End Function

    Public Function ReadPage(ByVal lngFullAddress As Long, ByVal intCount As Integer) As Byte() Implements clsCommunicationProtocol_IF.CommunicationProtocol.ReadPage
        Dim bytData() As Byte = New Byte() {}
        Try
            ' Requests over 16 bytes are cut to 16 rather than rejected, so asking for 20 returns
            ' at most 16 bytes; any exception yields an empty array.
            If intCount > 16 Then
                intCount = 16
            End If
            Dim intSA() As Integer = Me.GetSlaveAddressFromFullAddress(lngFullAddress)
            'read page
            bytData = objI2C.ReadPage_16Bit(_SlaveAddress, intSA(1), intCount)
        Catch ex As Exception
            'DO NOTHING
        End Try
        Return bytData
    End Function

    Public Function WriteByte(ByVal br As BadgerRegister) As BadgerRegister Implements clsCommunicationProtocol_IF.CommunicationProtocol.WriteByte
        Try
            Dim intSA() As Integer = Me.GetSlaveAddressFromFullAddress(br.FullAddress)
            ' A Sec_Lock_Access value of exactly 1 triggers the unlock write just before the data
            ' write, at the same slave and register block.
            If br.Sec_Lock_Access = 1 Then
                'execute sec_access_unlock before write to unlock the register
                Me.SEC_ACCESS_UNLOCK(_SlaveAddress, intSA(1))
            End If
            'write byte
            objI2C.WriteByte_16Bit(_SlaveAddress, intSA(1), br.RegisterValue)
        Catch ex As Exception
            ' Unlike the read methods, this method rethrows failures, so the caller sees a failed
            ' write.
            Throw
        End Try
        Return br
    End Function

    Public Sub WritePage(ByVal lngFullAddress As Long, ByVal intDataArray() As Integer) Implements clsCommunicationProtocol_IF.CommunicationProtocol.WritePage

        Dim bytData() As Byte
        Dim intCount As Integer = intDataArray.Length
        ' Arrays longer than 16 entries are dropped silently and nothing is written; there is no
        ' Try, so a Nothing array or a dongle exception propagates.
        If (intCount > 16) Then
            Exit Sub
        End If

        Dim intSA() As Integer = Me.GetSlaveAddressFromFullAddress(lngFullAddress)
        'write page
        bytData = objI2C.WritePage_16Bit(_SlaveAddress, intSA(1), intCount, intDataArray)
    End Sub

    Public Sub Write2Bytes(ByVal br As BadgerRegister, ByVal br1 As BadgerRegister) Implements clsCommunicationProtocol_IF.CommunicationProtocol.Write2Bytes
        Try
            Dim intDataArray(1) As Integer
            Dim bytData() As Byte

            Dim intSA() As Integer = Me.GetSlaveAddressFromFullAddress(br.FullAddress)
            If br.Sec_Lock_Access = 1 Then
                'execute sec_access_unlock before write to unlock the register
                Me.SEC_ACCESS_UNLOCK(_SlaveAddress, intSA(1))
            End If
            ' Only br's address and lock flag are used; br1 supplies just the value sent as the
            ' second byte of a two-byte page write starting at br's register, and any exception is
            ' swallowed.
            intDataArray(0) = br.RegisterValue
            intDataArray(1) = br1.RegisterValue
            'write page
            bytData = objI2C.WritePage_16Bit(_SlaveAddress, intSA(1), 2, intDataArray)
        Catch ex As Exception
            'DO NOTHING
        End Try
    End Sub

    Public Function FindSlaveAddress(ByVal blnShowMsg As Boolean, Optional ByVal blnFindNext As Boolean = False, Optional ByVal intGUISelectedIndex As Integer = 0) As Integer
        Try
            Dim intSlaveAddrFound As Integer
            ' A fresh scan starts at 0, while a find-next scan starts at twice the next list
            ' index, so selected index 3 starts at 8.
            If Not blnFindNext Then
                intSlaveAddrFound = objI2C.FindNextSlaveAddress(0)
            Else
                intSlaveAddrFound = objI2C.FindNextSlaveAddress((intGUISelectedIndex + 1) * 2)
            End If
            ' A result of 254 from the dongle is reported as not found (-1); only a found address
            ' replaces the stored one, so a failed scan keeps the previous slave.
            If intSlaveAddrFound = 254 Then
                intSlaveAddrFound = -1
            End If
            If Not (intSlaveAddrFound = -1) Then
                'memorize the slave address
                _SlaveAddress = intSlaveAddrFound
            End If
            FindSlaveAddress = intSlaveAddrFound
        Catch ex As Exception
            ' Any dongle exception also reports -1 and leaves the stored address unchanged.
            FindSlaveAddress = -1
        End Try
    End Function

    Public Function FindNextSlaveAddress(ByVal intGUISelectedIndex As Integer) As Integer
        'get next slave address
        Dim intSlaveAddrFound As Integer = objI2C.FindNextSlaveAddress(intGUISelectedIndex + 1)
        If intSlaveAddrFound = 254 Then
            intSlaveAddrFound = -1
        End If
        If Not (intSlaveAddrFound = -1) Then
            'memorize the slave address
            _SlaveAddress = intSlaveAddrFound
        End If

        Return intSlaveAddrFound
    End Function

    Public Function CheckForAck(ByVal intSlaveId As Integer) As Integer

        Dim ack As Boolean = False
        Dim intRetries As Integer = 5
        Dim intSlaveAddrFound As Integer
        ' Makes up to five attempts, and the first reply other than 0xFF counts as acknowledged
        ' and ends the loop. The method returns 0 when acknowledged and 1 otherwise.
        For i As Integer = 0 To intRetries - 1
            intSlaveAddrFound = objI2C.CheckForAck(intSlaveId)
            If Not intSlaveAddrFound = &HFF Then
                ack = True
                Exit For
            End If
        Next
        If ack Then
            'return good
            Return 0
        Else
            'return bad
            Return 1
        End If

    End Function

End Class
