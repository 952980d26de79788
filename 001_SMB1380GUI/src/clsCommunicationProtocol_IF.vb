''' <summary>
''' Declares the interface callers use for device access: checking the dongle, choosing and deriving
''' slave addresses, unlocking, and reading or writing BadgerRegister values singly, in pairs, or as
''' pages at a full Long address.
''' </summary>
Public Class clsCommunicationProtocol_IF
    Public Interface CommunicationProtocol

        Function DongleConnected() As Boolean

        Property SlaveAddress() As Integer

        Function GetSlaveAddressFromFullAddress(ByVal lngFullAddress As Long) As Integer()

        Sub SEC_ACCESS_UNLOCK(ByVal intSlaveAddress As Integer, ByVal intRegisterAddress As Integer)

        Function ReadByte(ByVal br As BadgerRegister) As Byte()
        Function ReadPage(ByVal lngFullAddress As Long, ByVal intCount As Integer) As Byte()

        Function WriteByte(ByVal br As BadgerRegister) As BadgerRegister
        Sub WritePage(ByVal lngFullAddress As Long, ByVal intDataArray() As Integer)

        Sub Write2Bytes(ByVal br As BadgerRegister, ByVal br1 As BadgerRegister)

    End Interface


End Class
