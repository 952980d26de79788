''' <summary>
''' Holds a named module, a flag and its list of BadgerPeripheral objects, and answers lookups over
''' that list. GetPeripheral matches on InstanceName rather than Name, comparing both sides
''' upper-cased, and returns the first match or Nothing. GetAllRegisters builds a new list by
''' appending each peripheral's Registers in order, keeping duplicates. Peripherals, and each
''' peripheral's Registers, must be assigned before these members are read, since the lists are used
''' directly.
''' </summary>
Public Class BadgerModule

    Private _Name As String
    Private _lstPeripherals As List(Of BadgerPeripheral)
    Private _IsBadgerModule As Boolean

    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Public Property IsBadgerModule As Boolean
        Get
            Return _IsBadgerModule
        End Get
        Set(value As Boolean)
            _IsBadgerModule = value
        End Set
    End Property

    Public ReadOnly Property NumberOfPeripherals As Integer
        Get
            Return _lstPeripherals.Count
        End Get
    End Property

    Public Property Peripherals As List(Of BadgerPeripheral)
        Get
            Return _lstPeripherals
        End Get
        Set(ByVal value As List(Of BadgerPeripheral))
            _lstPeripherals = value
        End Set
    End Property

    Public ReadOnly Property GetPeripheral(ByVal strPeripheralName As String) As BadgerPeripheral
        Get
            For Each objPeripheral As BadgerPeripheral In _lstPeripherals
                If objPeripheral.InstanceName.ToUpper = strPeripheralName.ToUpper Then
                    Return objPeripheral
                End If
            Next
            Return Nothing

        End Get
    End Property

    Public ReadOnly Property GetAllRegisters As List(Of BadgerRegister)
        Get
            Dim lstRegisters As New List(Of BadgerRegister)

            For Each objPeripheral As BadgerPeripheral In _lstPeripherals
                lstRegisters.AddRange(objPeripheral.Registers)
            Next

            Return lstRegisters

        End Get
    End Property


End Class
