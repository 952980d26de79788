Namespace BadgerControls

    ''' <summary>
    ''' Panel bound to a register bit field. It never writes to the device; it only shows the
    ''' field's description on hover.
    ''' </summary>
    Public Class BadgerPanel
        Inherits Panel
        Implements clsBadgerIF.IBadgerControlProperties, clsBadgerIF.IBadgerRegisterBit

#Region "Declarations"
        ''' <summary>
        ''' Address, first bit and width are used only to build the hover description.
        ''' </summary>
        Private _lngRegister As Long
        ''' <summary>
        ''' First bit of the field within the register. The setter stores any Byte from 0 to 255
        ''' without checking it against the width or the register.
        ''' </summary>
        Private _bytStartingBit As Byte
        ''' <summary>
        ''' Width of the field in bits. It is read together with the starting bit and the register
        ''' address each time a description is built, so a change takes effect at the next hover.
        ''' </summary>
        Private _bytNumOfBits As Byte
        Private _bytSettingIndex As Byte
        ''' <summary>
        ''' This and the next four fields are held only on behalf of the interface properties below.
        ''' None of the panel's own methods read them.
        ''' </summary>
        Private _Type As BadgerRegisterType.BadgerRegisterTypes
        Private _blnHiddenInGUI As Boolean
        Private _strPartFamilyList As String
        Private _strPartModule As String
        Private _SettingType As clsBadgerMain.SettingType
        Private _intOffset As Integer
        ''' <summary>
        ''' This is the only field that makes RegisterBitDesc differ from RegisterBitDescNoType,
        ''' because only the first one passes it on.
        ''' </summary>
        Private _SummitType As clsBadgerMain.SummitRegisterType
#End Region

        ''' <summary>
        ''' The category groups each property that carries it under one heading in the designer's
        ''' property grid. StartingBit, NumOfBits and Register feed the hover text, while the rest
        ''' are only stored.
        ''' </summary>
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property SummitRegisterType As clsBadgerMain.SummitRegisterType Implements clsBadgerIF.IBadgerControlProperties.SummitRegisterType
            Get
                Return _SummitType
            End Get
            Set(value As clsBadgerMain.SummitRegisterType)
                _SummitType = value
            End Set
        End Property


        <ComponentModel.Category("Badger Specific Settings")>
        Public Property PartModule As String Implements clsBadgerIF.IBadgerControlProperties.PartModule
            Get
                Return _strPartModule
            End Get
            Set(value As String)
                _strPartModule = value
            End Set
        End Property
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property PartFamilyList As String Implements clsBadgerIF.IBadgerControlProperties.PartFamilyList
            Get
                Return _strPartFamilyList
            End Get
            Set(value As String)
                _strPartFamilyList = value
            End Set
        End Property


        <ComponentModel.Category("Badger Specific Settings")>
        Public Property HiddenInGUI As Boolean Implements clsBadgerIF.IBadgerControlProperties.HiddenInGUI
            Get
                Return _blnHiddenInGUI
            End Get
            Set(ByVal value As Boolean)
                _blnHiddenInGUI = value
            End Set
        End Property
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property SettingType As clsBadgerMain.SettingType Implements clsBadgerIF.IBadgerControlProperties.SettingType
            Get
                Return _SettingType
            End Get
            Set(ByVal value As clsBadgerMain.SettingType)
                _SettingType = value
            End Set
        End Property
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property NumOfBits As Byte Implements clsBadgerIF.IBadgerRegisterBit.NumOfBits
            Get
                Return _bytNumOfBits
            End Get
            Set(ByVal value As Byte)
                ' This setter stores the value unchanged. A width of zero is accepted here and
                ' passed on as it stands.
                _bytNumOfBits = value
            End Set
        End Property
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property Register As Long Implements clsBadgerIF.IBadgerRegisterBit.Register
            Get
                Return _lngRegister
            End Get
            Set(value As Long)
                ' This setter stores the address as a Long without checking it. The value reaches
                ' the description only when RegisterBitDesc or RegisterBitDescNoType runs.
                _lngRegister = value
            End Set
        End Property
        ''' <summary>
        ''' Includes the Summit register type. RegisterBitDescNoType leaves it out.
        ''' </summary>
        Public Function RegisterBitDesc() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDesc
            ' A new clsBadgerControls is created on every call, because the panel keeps no helper
            ' instance. Each description therefore reflects the field values at that moment. For
            ' register &H10, starting bit 3 and width 2, the call passes the Summit type followed
            ' by 16, 3 and 2.
            Dim clsTemp As New clsBadgerControls
            Return clsTemp.RegisterBitDesc(_SummitType, _lngRegister, _bytStartingBit, _bytNumOfBits)
        End Function
        Public Function RegisterBitDescNoType() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDescNoType
            ' This works the same way but passes only the address, the first bit and the width.
            ' With the same example, it passes 16, 3 and 2.
            Dim clsTemp As New clsBadgerControls
            Return clsTemp.RegisterBitDescNoType(_lngRegister, _bytStartingBit, _bytNumOfBits)
        End Function
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property RegisterType As BadgerRegisterType.BadgerRegisterTypes Implements clsBadgerIF.IBadgerControlProperties.RegisterType
            Get
                Return _Type
            End Get
            Set(ByVal value As BadgerRegisterType.BadgerRegisterTypes)
                _Type = value
            End Set
        End Property

        ''' <summary>
        ''' The getter always returns 0, because Nothing for a Byte is 0, and the setter discards
        ''' the value. Without the category attribute, it appears outside "Badger Specific
        ''' Settings".
        ''' </summary>
        Public Property SettingIndex As Byte
            Get
                Return Nothing
            End Get
            Set(ByVal value As Byte)

            End Set
        End Property
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property StartingBit As Byte Implements clsBadgerIF.IBadgerRegisterBit.StartingBit
            Get
                Return _bytStartingBit
            End Get
            Set(ByVal value As Byte)
                _bytStartingBit = value
            End Set
        End Property
        ''' <summary>
        ''' FindForm returns Nothing until the panel is placed on a form, so hovering requires a
        ''' parent form.
        ''' </summary>
        Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
            ' The base call runs first so that any MouseMove handlers attached to the panel still
            ' fire before the description is handed off.
            MyBase.OnMouseMove(e)
            ' A fresh helper is made on each mouse move, so nothing is carried between moves.
            ' Every small pointer movement over the panel rebuilds the description string.
            Dim clsTemp As New clsBadgerControls
            ' The hover uses the typed description, so the Summit register type appears in what is
            ' shown. The form's Name is passed alongside the description text.
            clsTemp.ControlMouseMove(RegisterBitDesc(), Me.FindForm.Name)
        End Sub

    End Class

End Namespace
