' Binds a Windows Forms combo box to a bit field of a device register. Picking an item writes that
' item's ItemData value through clsProjectGlobals.Controller.UIControlChangeNew. The designer
' properties under "Badger Specific Settings" hold the register address, starting bit, bit count
' and classification. That register location feeds both the write path and the mouse-hover
' description. Items are expected to be BadgerList objects: ItemData carries the value written and
' ToString supplies the shown text. Fields narrower than nine bits are written in place, while 9
' to 16 bit values are split across the register and the next address.
Namespace BadgerControls

    Public Class BadgerComboBox
        Inherits ComboBox
        Implements clsBadgerIF.IBadgerControlProperties, clsBadgerIF.IBadgerRegisterBit

#Region "Declarations"
        ''' <summary>
        ''' Register, StartingBit and NumOfBits together locate the bit field this control edits.
        ''' They are set through the designer properties below and read by every write and
        ''' description call.
        ''' </summary>
        Private _lngRegister As Long
        Private _bytStartingBit As Byte
        Private _bytNumOfBits As Byte
        Private _bytSettingIndex As Byte
        Private _Type As BadgerRegisterType.BadgerRegisterTypes
        Private _blnHiddenInGUI As Boolean
        Private _strPartFamilyList As String
        Private _NumOfRegs As Integer
        Private _strPartModule As String
        Private _SettingType As clsBadgerMain.SettingType
        Private _intOffset As Integer
        Private _SummitType As clsBadgerMain.SummitRegisterType
#End Region
        <ComponentModel.Category("Badger Specific Settings")>
        Public Property SummitRegisterType As clsBadgerMain.SummitRegisterType Implements clsBadgerIF.IBadgerControlProperties.SummitRegisterType
            Get
                Return _SummitType
            End Get
            Set(value As clsBadgerMain.SummitRegisterType)
                _SummitType = value
            End Set
        End Property
        Public ReadOnly Property NumOfBytes As Object
            Get
                Return _NumOfRegs
            End Get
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
        Public Property RegisterType As BadgerRegisterType.BadgerRegisterTypes Implements clsBadgerIF.IBadgerControlProperties.RegisterType
            Get
                Return _Type
            End Get
            Set(ByVal value As BadgerRegisterType.BadgerRegisterTypes)
                _Type = value
            End Set
        End Property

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
        ''' Both description methods build a throwaway clsBadgerControls and hand it the current
        ''' register location. RegisterBitDesc also passes the Summit register type, and it is the
        ''' one used for the hover text.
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
        ''' Linear search for the first item whose ItemData equals the given value, returning its
        ''' position or -1 when none matches. For example, items with ItemData 0, 4 and 8, searched
        ''' for 8, give 2. Each item is converted to BadgerList, so an item of any other type raises
        ''' a cast error.
        ''' </summary>
        Public Function GetItemDataIndex(ItemData As Integer) As Integer
            Dim i As Integer
            Dim temp As BadgerList

            For i = 0 To (Items.Count - 1)
                temp = Items(i)
                If temp.ItemData = ItemData Then
                    Return i
                End If
            Next
            Return -1
        End Function

        Protected Overrides Sub OnSelectedIndexChanged(e As System.EventArgs)
            ' The base call comes first so ordinary SelectedIndexChanged handlers still run when
            ' the early exit below skips the register write.
            MyBase.OnSelectedIndexChanged(e)
            Dim strFormName As String
            Dim lngNextRegAdd As Long


            ' SelectedIndex is -1 when the selection is cleared, and in that case nothing is sent
            ' to the controller.
            If (Me.SelectedIndex < 0) Then
                Exit Sub
            End If
            Dim temp2 As BadgerList = CType(Items.Item(SelectedIndex), BadgerList)

            strFormName = Me.FindForm.Name

            ' Fields of up to 8 bits are written in place at StartingBit. Wider fields of up to 16
            ' bits are split into two whole bytes, each sent as StartingBit 7 with 8 bits. For
            ' example, ItemData 500 (&H1F4) sends 244 (&HF4) to Register and 1 to Register + 1. A
            ' NumOfBits above 16 matches no case, so nothing is sent.
            Select Case _bytNumOfBits
                Case Is <= 8
                    clsProjectGlobals.Controller.UIControlChangeNew(strFormName, _lngRegister, _bytStartingBit, _bytNumOfBits, temp2.ItemData)
                Case 9 To 16
                    Dim lngLSB As Integer
                    Dim lngMSB As Integer
                    lngNextRegAdd = _lngRegister + 1
                    lngLSB = (temp2.ItemData And &HFF)
                    lngMSB = (temp2.ItemData And &HFF00) >> 8

                    clsProjectGlobals.Controller.UIControlChangeNew(strFormName, _lngRegister, 7, 8, lngLSB)
                    clsProjectGlobals.Controller.UIControlChangeNew(strFormName, lngNextRegAdd, 7, 8, lngMSB)

            End Select

        End Sub

        ''' <summary>
        ''' On every mouse move, the RegisterBitDesc text and the owning form's name go to
        ''' clsBadgerControls.ControlMouseMove, with a new helper object created each time.
        ''' </summary>
        Protected Overrides Sub OnMouseMove(e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim clsTemp As New clsBadgerControls
            clsTemp.ControlMouseMove(RegisterBitDesc(), Me.FindForm.Name)
        End Sub

    End Class

End Namespace
