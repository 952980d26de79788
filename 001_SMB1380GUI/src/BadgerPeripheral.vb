''' <summary>
''' Describes one peripheral: base address, size, name, instance name, path, an FTRIM attribute flag
''' and its BadgerRegister list. Size is exposed as Long but stored as Integer, so the setter
''' narrows with CInt. Any value beyond the Integer range, such as &amp;H80000000, raises an
''' OverflowException. GetRegister returns the first register whose Name matches case-insensitively,
''' or Nothing, and needs Registers to be assigned first. BadgerModule finds peripherals by
''' InstanceName and gathers their Registers lists.
''' </summary>
Public Class BadgerPeripheral

    Private _BaseAddress As Long
    Private _Size As Integer
    Private _Name As String
    Private _InstanceName As String
    Private _lstRegisters As List(Of BadgerRegister)
    Private _PeripheralPath As String

    Private _Has_FTRIM_ATTRIB As Boolean = False

    Public Property HasFTRimAttribute As Boolean
        Get
            Return _Has_FTRIM_ATTRIB
        End Get
        Set(value As Boolean)
            _Has_FTRIM_ATTRIB = value
        End Set
    End Property


    Public Property Size As Long
        Get
            Return _Size
        End Get
        Set(ByVal value As Long)
            _Size = CInt(value)
        End Set
    End Property

    Public Property InstanceName As String
        Get
            Return _InstanceName
        End Get
        Set(ByVal value As String)
            _InstanceName = value
        End Set
    End Property

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property BaseAddress As Long
        Get
            Return _BaseAddress
        End Get
        Set(ByVal value As Long)
            _BaseAddress = value
        End Set
    End Property

    Public Property PeripheralPath As String
        Get
            Return _PeripheralPath
        End Get
        Set(value As String)
            _PeripheralPath = value
        End Set
    End Property

    Public Property Registers As List(Of BadgerRegister)
        Get
            Return _lstRegisters
        End Get
        Set(ByVal value As List(Of BadgerRegister))
            _lstRegisters = value
        End Set
    End Property

    Public ReadOnly Property GetRegister(ByVal strRegisterName As String) As BadgerRegister
        Get
            For Each objRegister As BadgerRegister In _lstRegisters
                If objRegister.Name.ToUpper = strRegisterName.ToUpper Then
                    Return objRegister
                End If
            Next
            Return Nothing

        End Get
    End Property

End Class
