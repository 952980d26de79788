' A slider bound to a register bit field, where the slider position is the field value. Like the
' other controls, it stores the register address, starting bit, width, setting index and designer
' data, and it builds its location text through clsBadgerControls. Each time Value changes, it
' sends the form name and field position to Controller.UIControlChangeNew. In the last argument it
' sends the slider Value, where the radio button sends its SettingIndex.
Imports System.Windows.Forms
Imports SMB1380GUI.clsBadgerIF
Imports SMB1380GUI.clsBadgerControls
Imports SMB1380GUI.clsBadgerMain
Imports SMB1380GUI.clsProjectGlobals

Namespace BadgerControls
Public Class BadgerTrackBar
    Inherits System.Windows.Forms.TrackBar
    Implements IBadgerControlProperties
    Implements IBadgerRegisterBit

#Region "Badger Properties"
    Private _lngRegister As Long
    Private _bytStartingBit As Byte
    Private _bytNumOfBits As Byte
    ''' <summary>
    ''' Kept for the designer, like in the other controls. OnValueChanged sends Value instead, so
    ''' this index never reaches the controller from here.
    ''' </summary>
    Private _bytSettingIndex As Byte
    Private _Type As BadgerRegisterType.BadgerRegisterTypes
    Private _blnHiddenInGUI As Boolean
    Private _strPartFamilyList As String
    Private _strPartModule As String
    Private _SettingType As SettingType
    Private _BadgerMain As clsBadgerMain = If(Me.FindForm() Is Nothing, Nothing, clsBadgerMain.GetBadgerMain(Me.FindForm().Name))
    Private _intOffset As Int32
    Private _SummitType As SummitRegisterType

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SummitRegisterType() As SummitRegisterType Implements IBadgerControlProperties.SummitRegisterType
        Get
            Return _SummitType
        End Get
        Set(ByVal value As SummitRegisterType)
            _SummitType = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property PartModule() As String Implements IBadgerControlProperties.PartModule
        Get
            Return _strPartModule
        End Get
        Set(ByVal value As String)
            _strPartModule = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property PartFamilyList() As String Implements IBadgerControlProperties.PartFamilyList
        Get
            Return _strPartFamilyList
        End Get
        Set(ByVal value As String)
            _strPartFamilyList = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
     Public Property RegisterType() As BadgerRegisterType.BadgerRegisterTypes Implements IBadgerControlProperties.RegisterType
        Get
            Return _Type
        End Get
        Set(ByVal value As BadgerRegisterType.BadgerRegisterTypes)
            _Type = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property Register() As Long Implements IBadgerRegisterBit.Register
        Get
            Return _lngRegister
        End Get
        Set(ByVal value As Long)
            _lngRegister = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property StartingBit() As Byte Implements IBadgerRegisterBit.StartingBit
        Get
            Return _bytStartingBit
        End Get
        Set(ByVal value As Byte)
            _bytStartingBit = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property NumOfBits() As Byte Implements IBadgerRegisterBit.NumOfBits
        Get
            Return _bytNumOfBits
        End Get
        Set(ByVal value As Byte)
            _bytNumOfBits = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SettingIndex() As Byte
        Get
            Return _bytSettingIndex
        End Get
        Set(ByVal value As Byte)
            _bytSettingIndex = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented and never read in this class. It belongs to neither interface.
    ''' </summary>
    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property FactoryDefault() As Long

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property HiddenInGUI() As Boolean Implements IBadgerControlProperties.HiddenInGUI
        Get
            Return _blnHiddenInGUI
        End Get
        Set(ByVal value As Boolean)
            _blnHiddenInGUI = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SettingType() As SettingType Implements IBadgerControlProperties.SettingType
        Get
            Return _SettingType
        End Get
        Set(ByVal value As SettingType)
            _SettingType = value
        End Set
    End Property


    Public Function RegisterBitDescNoType() As String Implements IBadgerRegisterBit.RegisterBitDescNoType
        Dim ctrlInfo As New clsBadgerControls
        Return ctrlInfo.RegisterBitDescNoType(_lngRegister, _bytStartingBit, _bytNumOfBits)
    End Function

    ''' <summary>
    ''' Adds the SummitRegisterType prefix. The Badger type raises a message box when this runs.
    ''' </summary>
    Public Function RegisterBitDesc() As String Implements IBadgerRegisterBit.RegisterBitDesc
        Dim ctrlInfo As New clsBadgerControls
        Return ctrlInfo.RegisterBitDesc(_SummitType, _lngRegister, _bytStartingBit, _bytNumOfBits)
    End Function

    ''' <summary>
    ''' Raised whenever Value changes, including changes made from code. A drag therefore reports
    ''' each position passed through, not only the final one.
    ''' </summary>
    Protected Overrides Sub OnValueChanged(e As EventArgs)
        MyBase.OnValueChanged(e)
        ' The slider must sit on a form. Otherwise FindForm returns Nothing and reading Name
        ' throws.
        Dim FormName As String = Me.FindForm().Name
        ' Conversion to Byte accepts 0 to 255. A Value outside that range raises OverflowException
        ' unless overflow checks are turned off. For example, with Minimum 0 and Maximum 7,
        ' position 5 is sent as the byte 5.
        Controller.UIControlChangeNew(FormName, _lngRegister, _bytStartingBit, _bytNumOfBits, CType(Me.Value, Byte))
    End Sub
#End Region

End Class
End Namespace
