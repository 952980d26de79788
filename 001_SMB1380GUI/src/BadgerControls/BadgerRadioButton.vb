' A radio button that stands for one value of a register bit field. Designer-set properties record
' the register address, the field's top bit and width, and the value this button stands for
' (SettingIndex). RegisterBitDesc and RegisterBitDescNoType pass these to clsBadgerControls to
' build a text label. When the button becomes checked, it sends the form name, the field position
' and its SettingIndex to Controller.UIControlChangeNew. Several buttons can therefore share one
' register field, with each button reporting its own index.
Imports SMB1380GUI.clsBadgerIF
Imports SMB1380GUI.clsBadgerControls
Imports SMB1380GUI.clsBadgerMain
Imports SMB1380GUI.clsProjectGlobals
Imports System.Windows.Forms

Namespace BadgerControls
Public Class BadgerRadioButton
    Inherits System.Windows.Forms.RadioButton
    Implements IBadgerControlProperties
    Implements IBadgerRegisterBit

#Region "Badger Properties"
    ''' <summary>
    ''' Register address. clsBadgerControls prints it as hex with at least four digits.
    ''' </summary>
    Private _lngRegister As Long
    ''' <summary>
    ''' Highest bit of the field. The field runs downward from this bit for NumOfBits bits.
    ''' </summary>
    Private _bytStartingBit As Byte
    Private _bytNumOfBits As Byte
    ''' <summary>
    ''' Value sent for the field when this button is checked. Buttons that share one field need
    ''' distinct indexes, or their choices cannot be told apart.
    ''' </summary>
    Private _bytSettingIndex As Byte
    Private _Type As BadgerRegisterType.BadgerRegisterTypes
    Private _blnHiddenInGUI As Boolean
    Private _strPartFamilyList As String
    Private _strPartModule As String
    Private _SettingType As SettingType
    Private _intOffset As Int32
    ''' <summary>
    ''' Chooses the text prefix that RegisterBitDesc puts before the address.
    ''' </summary>
    Private _SummitType As SummitRegisterType
    Private Test As Integer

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

    ''' <summary>
    ''' This property belongs to neither interface. Code that sees the control only through
    ''' IBadgerRegisterBit cannot read it.
    ''' </summary>
    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SettingIndex() As Byte
        Get
            Return _bytSettingIndex
        End Get
        Set(ByVal value As Byte)
            _bytSettingIndex = value
        End Set
    End Property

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

    ''' <summary>
    ''' A new clsBadgerControls is built on each call. That class has no fields, so the result
    ''' depends only on the three register fields passed in.
    ''' </summary>
    Public Function RegisterBitDescNoType() As String Implements IBadgerRegisterBit.RegisterBitDescNoType
        Dim ctrlInfo As New clsBadgerControls
        Return ctrlInfo.RegisterBitDescNoType(_lngRegister, _bytStartingBit, _bytNumOfBits)
    End Function

    ''' <summary>
    ''' Unlike the NoType form, this passes SummitRegisterType, which adds a prefix such as "Status
    ''' Register ". The Badger type raises a message box when this runs.
    ''' </summary>
    Public Function RegisterBitDesc() As String Implements IBadgerRegisterBit.RegisterBitDesc
        Dim ctrlInfo As New clsBadgerControls
        Return ctrlInfo.RegisterBitDesc(_SummitType, _lngRegister, _bytStartingBit, _bytNumOfBits)
    End Function

    ''' <summary>
    ''' The base call comes first, so CheckedChanged subscribers run before the change is forwarded.
    ''' </summary>
    Protected Overrides Sub OnCheckedChanged(e As EventArgs)
        MyBase.OnCheckedChanged(e)
        ' Only the newly checked button reports. When the selection moves, the button losing its
        ' check also raises this event but is skipped here, so one change is sent per selection.
        If Me.Checked Then
            ' The button must sit on a form. Otherwise FindForm returns Nothing and reading Name
            ' throws.
            Dim FormName As String = Me.FindForm().Name
            Controller.UIControlChangeNew(FormName, _lngRegister, _bytStartingBit, _bytNumOfBits, _bytSettingIndex)
        End If
    End Sub

#End Region

   
End Class
End Namespace
