''' <summary>
''' Builds a table of register-type names and inclusive offset ranges, then maps addresses, ids and
''' names to each other. An FTRIM value of 0 adds a single Control range &amp;H40-&amp;HDF. Any
''' other value splits that span into Control &amp;H40-&amp;H4F, Config &amp;H50-&amp;HCF and
''' Control2 &amp;HD0-&amp;HDF. Address lookups use only the low byte, and every byte falls in one
''' loaded range, so &amp;H1234 resolves through &amp;H34 to Reserved. GetRegisterTypeFromId returns
''' Nothing for ids that are not loaded, such as CONFIG when FTRIM is 0. GetRegisterTypeFromName
''' expects the "Name Register: " text and otherwise returns STATUS.
''' </summary>
Public Class BadgerRegisterType

    Public Enum BadgerRegisterTypes
        STATUS = 0
        INTERRUPT = 1
        RESERVED = 2
        CONTROL = 3
        TEST = 4
        TRIM = 5
        CONFIG = 6
        CONTROL2 = 7
        ' Module names for the types above: each module's own registers (CHGR_CFG*, CONV_REQ and
        ' CHn_ADC_*, SBL_ID and REV_ID_SPARE) are CONFIG; SEC_ACCESS and PERPH_RESET_CTL at
        ' 0xD0-0xDB are CONTROL2; the ADC's error flag MBG_ERR is a STATUS register.
        APP_CONFIG = CONFIG
        ADC = CONFIG
        REV_ID = CONFIG
        PROTECTION = CONTROL2
        FAULT = STATUS
        ' No register in the module tables carries this type, so reads skip none of them.
        VIRTUAL = 8
    End Enum

    Private _ListBadgerRegisterType As New List(Of clsBadgerGlobals.BadgerRegisterTypeStructure)
    Private _FTRIM As Integer = 0

    Public Sub New(ByVal intFTRIM As Integer)
        _FTRIM = intFTRIM
        LoadRegisterTypes()
    End Sub
    Private Sub LoadRegisterTypes()
        Dim Status As New clsBadgerGlobals.BadgerRegisterTypeStructure
        Dim Interrupt As New clsBadgerGlobals.BadgerRegisterTypeStructure
        Dim Reserved As New clsBadgerGlobals.BadgerRegisterTypeStructure
        Dim Test As New clsBadgerGlobals.BadgerRegisterTypeStructure
        Dim Trim As New clsBadgerGlobals.BadgerRegisterTypeStructure
        Dim objMapPeriph As New clsPeripheralMapping

        Status.Name = "Status"
        Status.Id = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Status.StartAddress = objMapPeriph.StatusStart
        Status.EndAddress = objMapPeriph.StatusEnd
        _ListBadgerRegisterType.Add(Status)

        Interrupt.Name = "Interrupt"
        Interrupt.Id = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT
        Interrupt.StartAddress = objMapPeriph.InterruptStart
        Interrupt.EndAddress = objMapPeriph.InterruptEnd
        _ListBadgerRegisterType.Add(Interrupt)

        Reserved.Name = "Reserved"
        Reserved.Id = BadgerRegisterType.BadgerRegisterTypes.RESERVED
        Reserved.StartAddress = objMapPeriph.ReservedStart
        Reserved.EndAddress = objMapPeriph.ReservedEnd
        _ListBadgerRegisterType.Add(Reserved)

        If _FTRIM = 0 Then
            Dim objReg As New clsBadgerGlobals.BadgerRegisterTypeStructure
            objReg.Name = "Control"
            objReg.Id = BadgerRegisterType.BadgerRegisterTypes.CONTROL
            objReg.StartAddress = objMapPeriph.ControlStart
            objReg.EndAddress = objMapPeriph.ControlEnd
            _ListBadgerRegisterType.Add(objReg)
        Else
            Dim objRegCtrl As New clsBadgerGlobals.BadgerRegisterTypeStructure
            objRegCtrl.Name = "Control"
            objRegCtrl.Id = BadgerRegisterType.BadgerRegisterTypes.CONTROL
            objRegCtrl.StartAddress = objMapPeriph.CommandFTRIMStart
            objRegCtrl.EndAddress = objMapPeriph.CommandFTRIMEnd
            _ListBadgerRegisterType.Add(objRegCtrl)

            Dim objConfig As New clsBadgerGlobals.BadgerRegisterTypeStructure
            objConfig.Name = "Config"
            objConfig.Id = BadgerRegisterType.BadgerRegisterTypes.CONFIG
            objConfig.StartAddress = objMapPeriph.ConfigStart
            objConfig.EndAddress = objMapPeriph.ConfigEnd
            _ListBadgerRegisterType.Add(objConfig)

            Dim objControl2 As New clsBadgerGlobals.BadgerRegisterTypeStructure
            objControl2.Name = "Control2"
            objControl2.Id = BadgerRegisterType.BadgerRegisterTypes.CONTROL2
            objControl2.StartAddress = objMapPeriph.ControlFTRIMStart
            objControl2.EndAddress = objMapPeriph.ControlFTRIMEnd
            _ListBadgerRegisterType.Add(objControl2)


        End If

        Test.Name = "Test"
        Test.Id = BadgerRegisterType.BadgerRegisterTypes.TEST
        Test.StartAddress = objMapPeriph.TestStart
        Test.EndAddress = objMapPeriph.TestEnd
        _ListBadgerRegisterType.Add(Test)

        Trim.Name = "Trim"
        Trim.Id = BadgerRegisterType.BadgerRegisterTypes.TRIM
        Trim.StartAddress = objMapPeriph.TrimStart
        Trim.EndAddress = objMapPeriph.TrimEnd
        _ListBadgerRegisterType.Add(Trim)

    End Sub


    Public Function GetRegisterTypeFromAddress(ByVal lngRegNum As Long) As Integer
        Dim intAddress As Integer

        For Each reg As clsBadgerGlobals.BadgerRegisterTypeStructure In _ListBadgerRegisterType
            intAddress = CInt(lngRegNum And 255)

            If intAddress >= reg.StartAddress AndAlso intAddress <= reg.EndAddress Then
                Return reg.Id
            End If
        Next

        Return BadgerRegisterTypes.STATUS 'Error
    End Function
    Public Function GetRegisterTypeDescriptionFromAddress(ByVal lngRegNum As Long) As String
        Dim intAddress As Integer

        For Each reg As clsBadgerGlobals.BadgerRegisterTypeStructure In _ListBadgerRegisterType
            intAddress = CInt(lngRegNum And 255)

            If intAddress >= reg.StartAddress AndAlso intAddress <= reg.EndAddress Then
                Return reg.Name & " Register: "
            End If
        Next

        Return Nothing
    End Function
    Public Function GetRegisterTypeFromId(ByVal Id As Integer) As String
        For Each reg As clsBadgerGlobals.BadgerRegisterTypeStructure In _ListBadgerRegisterType
            If Id = reg.Id Then
                Return reg.Name
            End If
        Next

        Return Nothing
    End Function
    Public Function GetRegisterTypeFromName(ByVal strName As String) As Integer
        For Each reg As clsBadgerGlobals.BadgerRegisterTypeStructure In _ListBadgerRegisterType
            If strName = reg.Name & " Register: " Then
                Return reg.Id
            End If
        Next

        Return BadgerRegisterTypes.STATUS 'Error
    End Function

    Public ReadOnly Property GetRegisterTypes() As List(Of clsBadgerGlobals.BadgerRegisterTypeStructure)
        Get
            Return _ListBadgerRegisterType
        End Get
    End Property

End Class

''' <summary>
''' Register types as the charger read and write loops name them.
''' </summary>
Public Enum eRegisterType
    Status = BadgerRegisterType.BadgerRegisterTypes.STATUS
    Interrupt = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT
    SummitTrim = BadgerRegisterType.BadgerRegisterTypes.CONFIG
    I2C = BadgerRegisterType.BadgerRegisterTypes.VIRTUAL
End Enum
