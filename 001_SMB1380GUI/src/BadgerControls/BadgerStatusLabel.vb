' A label that shows a status register field and shows that field's register description while the
' mouse is over it. It keeps the same register fields as the other controls (address, starting
' bit, width, setting index) and starts with its register type set to STATUS. StatusTextItems
' holds index/text pairs, which the designer saves item by item. On each mouse move, the label
' builds its description through clsBadgerControls and pushes it into the hover label of its form.
Imports SMB1380GUI.clsBadgerIF
Imports SMB1380GUI.clsBadgerControls
Imports SMB1380GUI.clsBadgerMain

Namespace BadgerControls
''' <summary>
''' Marked for the runtime serializer. Designer saving of StatusTextItems is set separately, by the
''' attributes on that property.
''' </summary>
<Serializable()> _
Public Class BadgerStatusLabel
    Inherits System.Windows.Forms.Label
    Implements IBadgerControlProperties
    Implements IBadgerRegisterBit

#Region "Badger Properties"
    Private _lngRegister As Long
    Private _bytStartingBit As Byte
    Private _bytNumOfBits As Byte
    Private _bytSettingIndex As Byte
    ''' <summary>
    ''' Starts as STATUS, so a newly placed label counts as a status register without setting the
    ''' property.
    ''' </summary>
    Private _Type As BadgerRegisterType.BadgerRegisterTypes = BadgerRegisterType.BadgerRegisterTypes.STATUS
    Private _blnHiddenInGUI As Boolean
    Private _blnInversePolarity As Boolean
    Private _strPartFamilyList As String
    ''' <summary>
    ''' Created together with the control, so StatusTextItems is never Nothing unless the setter is
    ''' given Nothing. The designer adds items to this instance.
    ''' </summary>
    Private _lstStatusText As StatusTextItems = New StatusTextItems
    Private _intNumOfElements As Int32
    Private _strPartModule As String
    Private _SettingType As SettingType
    Private _index As Int32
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

    ''' <summary>
    ''' Content visibility makes the designer write code that adds each StatusText to the existing
    ''' collection, instead of assigning a new collection. Each item shows up in the property grid
    ''' through the descriptors built by StatusTextItems.GetProperties.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute( _
        System.ComponentModel.DesignerSerializationVisibility.Content), _
    System.ComponentModel.CategoryAttribute("Badger Specific Settings"), _
     System.ComponentModel.Description("List of string values with description")> _
    Public Property StatusTextItems() As StatusTextItems
        Get
            Return _lstStatusText
        End Get
        Set(ByVal value As StatusTextItems)
            _lstStatusText = value
        End Set
    End Property

    ''' <summary>
    ''' The text is stored exactly as entered. Nothing in this class splits it at the commas.
    ''' </summary>
    <System.ComponentModel.Category("Badger Specific Settings"), _
        System.ComponentModel.Description("List of part names in the family this control belongs to.  Part names must be comma seperated")> _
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
    ''' Only stored. This class neither compares it with StatusTextItems.Count nor reads it.
    ''' </summary>
    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property NumOfElements() As Int32
        Get
            Return _intNumOfElements
        End Get
        Set(ByVal value As Int32)
            _intNumOfElements = value
        End Set
    End Property

    Public Function RegisterBitDescNoType() As String Implements IBadgerRegisterBit.RegisterBitDescNoType
        Dim ctrlInfo As New clsBadgerControls
        Return ctrlInfo.RegisterBitDescNoType(_lngRegister, _bytStartingBit, _bytNumOfBits)
    End Function

    ''' <summary>
    ''' Supplies the hover text in OnMouseMove, so the chosen SummitRegisterType decides the prefix
    ''' shown there.
    ''' </summary>
    Public Function RegisterBitDesc() As String Implements IBadgerRegisterBit.RegisterBitDesc
        Dim ctrlInfo As New clsBadgerControls
        Return ctrlInfo.RegisterBitDesc(_SummitType, _lngRegister, _bytStartingBit, _bytNumOfBits)
    End Function


    ''' <summary>
    ''' Runs on every mouse move over the label and rebuilds the description each time.
    ''' ControlMouseMove changes only the three forms it knows, so on any other form a move has no
    ''' visible effect. With SummitRegisterType set to Badger, RegisterBitDesc raises a message box
    ''' on each move.
    ''' </summary>
    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
         MyBase.OnMouseMove(e)
        Dim ctrlInfo As New clsBadgerControls
        ' RegisterBitDesc is called here without parentheses. The label must sit on a form,
        ' because FindForm returns Nothing otherwise and reading Name then throws.
        ctrlInfo.ControlMouseMove(RegisterBitDesc, Me.FindForm().Name)
    End Sub
#End Region


End Class
End Namespace
