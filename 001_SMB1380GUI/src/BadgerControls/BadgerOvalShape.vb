' Represents a register bit field as a PowerPacks oval shape. It carries the same register
' location and classification properties as the other Badger controls, plus TrueColor and
' FalseColor for the ISettingStatusOvalColor interface. The class holds these settings and
' produces the hover description. It writes nothing to the device and paints with neither colour
' itself. On each mouse move it reports the register-bit description together with its form's
' name.
Imports Microsoft.VisualBasic.PowerPacks
Namespace BadgerControls

    Public Class BadgerOvalShape
        Inherits OvalShape
        Implements clsBadgerIF.IBadgerControlProperties, clsBadgerIF.IBadgerRegisterBit, _
                    clsBadgerIF.ISettingStatusOvalColor
#Region "Declarations"

        ''' <summary>
        ''' Register, StartingBit and NumOfBits locate the bit field this shape stands for; here
        ''' they only feed the two description methods.
        ''' </summary>
        Private _lngRegister As Long
        Private _bytStartingBit As Byte
        Private _bytNumOfBits As Byte
        Private _bytSettingIndex As Byte
        Private _Type As BadgerRegisterType.BadgerRegisterTypes
        Private _blnHiddenInGUI As Boolean
        Private _strPartFamilyList As String
        ''' <summary>
        ''' _TrueColor and _FalseColor are only stored and returned through the
        ''' ISettingStatusOvalColor properties; nothing in this class draws with them.
        ''' </summary>
        Private _TrueColor As System.Drawing.Color
        Private _FalseColor As System.Drawing.Color
        Private _strPartModule As String
        Private _SettingType As clsBadgerMain.SettingType
        Private _intOffset As Integer
        Private _SummitType As clsBadgerMain.SummitRegisterType
#End Region
#Region "Properties"
        ''' <summary>
        ''' Unlike the up-down control, setting Status here changes nothing but the stored value,
        ''' since a shape has no inner controls to disable.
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

        ''' <summary>
        ''' RegisterType is kept for the interface only and does not change the shape's look or
        ''' behaviour in this class.
        ''' </summary>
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
        ''' Register holds an address as a Long; the shape neither reads nor writes the device at
        ''' that address itself.
        ''' </summary>
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property Register As Long _
        Implements clsBadgerIF.IBadgerRegisterBit.Register
            Get
                Return _lngRegister
            End Get
            Set(value As Long)
                _lngRegister = value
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

        <ComponentModel.Category("Badger Specific Settings")>
        Public Property NumOfBits As Byte Implements clsBadgerIF.IBadgerRegisterBit.NumOfBits
            Get
                Return _bytNumOfBits
            End Get
            Set(ByVal value As Byte)
                _bytNumOfBits = value
            End Set
        End Property

        ''' <summary>
        ''' SettingIndex belongs to neither Badger interface and is only stored.
        ''' </summary>
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property SettingIndex As Byte
            Get
                Return _bytSettingIndex
            End Get
            Set(ByVal value As Byte)
                _bytSettingIndex = value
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

        ''' <summary>
        ''' TrueColor and FalseColor are the two colours offered through ISettingStatusOvalColor;
        ''' until they are set, both hold the empty Color value.
        ''' </summary>
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property TrueColor As System.Drawing.Color Implements clsBadgerIF.ISettingStatusOvalColor.TrueColor
            Get
                Return _TrueColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                _TrueColor = value
            End Set
        End Property

        <ComponentModel.Category("Badger Specific Settings")>
        Public Property FalseColor As System.Drawing.Color Implements clsBadgerIF.ISettingStatusOvalColor.FalseColor
            Get
                Return _FalseColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                _FalseColor = value
            End Set
        End Property

#End Region

        ''' <summary>
        ''' Both description methods pass the current register location to a new clsBadgerControls.
        ''' RegisterBitDesc also passes the Summit register type and supplies the hover text.
        ''' </summary>
        Public Function RegisterBitDescNoType() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDescNoType
            Dim clsTemp As New clsBadgerControls
            Return clsTemp.RegisterBitDescNoType(_lngRegister, _bytStartingBit, _bytNumOfBits)
        End Function
        Public Function RegisterBitDesc() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDesc
            Dim clsTemp As New clsBadgerControls
            Return clsTemp.RegisterBitDesc(_SummitType, _lngRegister, _bytStartingBit, _bytNumOfBits)
        End Function


        ''' <summary>
        ''' Every mouse move over the shape sends RegisterBitDesc and the name of the form found by
        ''' FindForm to ControlMouseMove, matching the hover behaviour of the other Badger controls.
        ''' </summary>
        Protected Overrides Sub OnMouseMove(e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim clsTemp As New clsBadgerControls
            clsTemp.ControlMouseMove(RegisterBitDesc(), Me.FindForm.Name)

        End Sub


    End Class

End Namespace
