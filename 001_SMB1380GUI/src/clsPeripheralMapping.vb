''' <summary>
''' Supplies fixed register-offset boundaries, all inclusive and within one byte, as read-only
''' properties. Two layouts overlap here. The plain one uses Control &amp;H40-&amp;HDF, while the
''' FTRIM one divides that same span into CommandFTRIM &amp;H40-&amp;H4F, Config &amp;H50-&amp;HCF
''' and ControlFTRIM &amp;HD0-&amp;HDF, so a caller uses one set or the other. Status, Interrupt,
''' Reserved, Test and Trim are shared by both, and with either middle set they cover every offset
''' from &amp;H00 to &amp;HFF exactly once. BadgerRegisterType and BadgerRegister.GridColor compare
''' the low byte of an address against these values.
''' </summary>
Public Class clsPeripheralMapping
    Private _intStatus_Start As Integer = &H0
    Private _intStatus_End As Integer = &HF
    Private _intInterrupt_Start As Integer = &H10
    Private _intInterrupt_End As Integer = &H1F
    Private _intReserved_Start As Integer = &H20
    Private _intReserved_End As Integer = &H3F
    Private _intControl_Start As Integer = &H40
    Private _intControl_End As Integer = &HDF
    Private _intCommandFTRIM_Start As Integer = &H40
    Private _intCommandFTRIM_End As Integer = &H4F
    Private _intConfig_Start As Integer = &H50
    Private _intConfig_End As Integer = &HCF
    Private _intControlFTRIM_Start As Integer = &HD0
    Private _intControlFTRIM_End As Integer = &HDF
    Private _intTest_Start As Integer = &HE0
    Private _intTest_End As Integer = &HEF
    Private _intTrim_Start As Integer = &HF0
    Private _intTrim_End As Integer = &HFF


    Public ReadOnly Property StatusStart() As Integer
        Get
            Return _intStatus_Start
        End Get
    End Property
    Public ReadOnly Property StatusEnd() As Integer
        Get
            Return _intStatus_End
        End Get
    End Property
    Public ReadOnly Property InterruptStart() As Integer
        Get
            Return _intInterrupt_Start
        End Get
    End Property
    Public ReadOnly Property InterruptEnd() As Integer
        Get
            Return _intInterrupt_End
        End Get
    End Property
    Public ReadOnly Property ReservedStart() As Integer
        Get
            Return _intReserved_Start
        End Get
    End Property
    Public ReadOnly Property ReservedEnd() As Integer
        Get
            Return _intReserved_End
        End Get
    End Property

    'ControlStart=CommandFTRIM_Start
    'ControlEnd=ControlFTRIM_End
    Public ReadOnly Property ControlStart() As Integer
        Get
            Return _intControl_Start
        End Get
    End Property
    Public ReadOnly Property ControlEnd() As Integer
        Get
            Return _intControl_End
        End Get
    End Property

    Public ReadOnly Property CommandFTRIMStart() As Integer
        Get
            Return _intCommandFTRIM_Start
        End Get
    End Property
    Public ReadOnly Property CommandFTRIMEnd() As Integer
        Get
            Return _intCommandFTRIM_End
        End Get
    End Property
    Public ReadOnly Property ConfigStart() As Integer
        Get
            Return _intConfig_Start
        End Get
    End Property
    Public ReadOnly Property ConfigEnd() As Integer
        Get
            Return _intConfig_End
        End Get
    End Property


    Public ReadOnly Property ControlFTRIMStart() As Integer
        Get
            Return _intControlFTRIM_Start
        End Get
    End Property
    Public ReadOnly Property ControlFTRIMEnd() As Integer
        Get
            Return _intControlFTRIM_End
        End Get
    End Property


    Public ReadOnly Property TestStart() As Integer
        Get
            Return _intTest_Start
        End Get
    End Property
    Public ReadOnly Property TestEnd() As Integer
        Get
            Return _intTest_End
        End Get
    End Property
    Public ReadOnly Property TrimStart() As Integer
        Get
            Return _intTrim_Start
        End Get
    End Property
    Public ReadOnly Property TrimEnd() As Integer
        Get
            Return _intTrim_End
        End Get
    End Property

End Class
