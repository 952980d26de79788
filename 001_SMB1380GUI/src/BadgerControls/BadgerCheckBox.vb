' Check box bound to one bit field of a device register. The designer sets the register address,
' starting bit, width, register types, and part family and module strings. Toggling the box turns
' its checked state into setting index 0 or 1, inverted when InversePolarity is set. That index
' goes to the shared clsProjectGlobals.Controller along with the form's name and the bit-field
' location. Moving the mouse over the box sends a description of the bit field, built by
' clsBadgerControls, for the containing form.
Namespace BadgerControls
Public Class BadgerCheckBox
    Inherits Windows.Forms.CheckBox
    Implements clsBadgerIF.IBadgerControlProperties
    Implements clsBadgerIF.IBadgerRegisterBit

    'Required Properties
    Private _lngRegister As Long
    Private _bytStartingBit As Byte
    Private _bytNumOfBits As Byte
    ''' <summary>
    ''' Each checked-state change overwrites this with 0 or 1, replacing any value set earlier
    ''' through SettingIndex.
    ''' </summary>
    Private _bytSettingIndex As Byte
    Private _Type As BadgerRegisterType.BadgerRegisterTypes
    Private _blnHiddenInGUI As Boolean
    ''' <summary>
    ''' When True, the mapping is flipped so that a checked box means index 0 instead of 1.
    ''' </summary>
    Private _blnInversePolarity As Boolean
    Private _strPartFamilyList As String
    Private _strPartModule As String
    Private _SettingType As clsBadgerMain.SettingType
    Private _intOffset As Integer
    Private _SummitType As clsBadgerMain.SummitRegisterType

    ''' <summary>
    ''' Category only groups these properties under one heading in the designer's property grid and
    ''' has no run-time effect.
    ''' </summary>
    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SummitRegisterType As clsBadgerMain.SummitRegisterType Implements clsBadgerIF.IBadgerControlProperties.SummitRegisterType
        Get
            Return _SummitType
        End Get
        Set(value As clsBadgerMain.SummitRegisterType)
            _SummitType = value
        End Set
    End Property
    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property PartModule As String Implements clsBadgerIF.IBadgerControlProperties.PartModule
        Get
            Return _strPartModule
        End Get
        Set(value As String)
            _strPartModule = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property PartFamilyList As String Implements clsBadgerIF.IBadgerControlProperties.PartFamilyList
        Get
            Return _strPartFamilyList
        End Get
        Set(ByVal value As String)
            _strPartFamilyList = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property InversePolarity As Boolean
        Get
            Return _blnInversePolarity
        End Get
        Set(ByVal value As Boolean)
            _blnInversePolarity = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property RegisterType() As BadgerRegisterType.BadgerRegisterTypes Implements clsBadgerIF.IBadgerControlProperties.RegisterType
        Get
            Return _Type
        End Get
        Set(ByVal value As BadgerRegisterType.BadgerRegisterTypes)
            _Type = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property Register As Long Implements clsBadgerIF.IBadgerRegisterBit.Register
        Get
            Return _lngRegister
        End Get
        Set(ByVal value As Long)
            _lngRegister = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property StartingBit As Byte Implements clsBadgerIF.IBadgerRegisterBit.StartingBit
        Get
            Return _bytStartingBit
        End Get
        Set(ByVal value As Byte)
            _bytStartingBit = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property NumOfBits As Byte Implements clsBadgerIF.IBadgerRegisterBit.NumOfBits
        Get
            Return _bytNumOfBits
        End Get
        Set(ByVal value As Byte)
            _bytNumOfBits = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SettingIndex As Byte
        Get
            Return _bytSettingIndex
        End Get
        Set(ByVal value As Byte)
            _bytSettingIndex = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SetValueOnPopulate As Boolean

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property HiddenInGUI As Boolean Implements clsBadgerIF.IBadgerControlProperties.HiddenInGUI
        Get
            Return _blnHiddenInGUI
        End Get
        Set(ByVal value As Boolean)
            _blnHiddenInGUI = value
        End Set
    End Property

    <System.ComponentModel.Category("Badger Specific Settings")> _
    Public Property SettingType As clsBadgerMain.SettingType Implements clsBadgerIF.IBadgerControlProperties.SettingType
        Get
            Return _SettingType
        End Get
        Set(ByVal value As clsBadgerMain.SettingType)
            _SettingType = value
        End Set
    End Property
    ''' <summary>
    ''' Creates a fresh clsBadgerControls on every call and formats the current Register,
    ''' StartingBit and NumOfBits, leaving out the register type.
    ''' </summary>
    Public Function RegisterBitDescNoType() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDescNoType
        Dim objControls As New clsBadgerControls
        Return objControls.RegisterBitDescNoType(Register, StartingBit, NumOfBits)
    End Function
    ''' <summary>
    ''' Same as RegisterBitDescNoType but also passes SummitRegisterType. OnMouseMove uses this
    ''' form.
    ''' </summary>
    Public Function RegisterBitDesc() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDesc
        Dim objControls As New clsBadgerControls
        Return objControls.RegisterBitDesc(SummitRegisterType, Register, StartingBit, NumOfBits)
    End Function

    ''' <summary>
    ''' The base call raises CheckedChanged first, so subscribers still see the previous setting
    ''' index. Programmatic changes to Checked reach here as well as clicks, so they also notify the
    ''' controller.
    ''' </summary>
    Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
        MyBase.OnCheckedChanged(e)

        ' Example: with InversePolarity False, checked gives 1 and unchecked gives 0. With it
        ' True, checked gives 0 and unchecked gives 1.
        If Not _blnInversePolarity Then
            If Me.Checked Then
                _bytSettingIndex = 1
            Else
                _bytSettingIndex = 0
            End If

        Else
            If Me.Checked Then
                _bytSettingIndex = 0
            Else
                _bytSettingIndex = 1
            End If
        End If

        ' The containing form's name is read through FindForm with no check, so the box must sit
        ' on a form whenever Checked changes.
        clsProjectGlobals.Controller.UIControlChangeNew(Me.FindForm.Name, _lngRegister, _bytStartingBit, _bytNumOfBits, _bytSettingIndex)
    End Sub
    ''' <summary>
    ''' Runs on every mouse movement over the box, rebuilding the description and handing it to a
    ''' new clsBadgerControls each time.
    ''' </summary>
    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)

        Dim objControl As New clsBadgerControls

        objControl.ControlMouseMove(RegisterBitDesc, Me.FindForm.Name)

    End Sub

End Class
End Namespace
