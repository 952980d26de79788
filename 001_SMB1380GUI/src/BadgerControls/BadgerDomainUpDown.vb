' Lets a user type, step or pick an ADC-encoded value in a DomainUpDown, then writes its raw index
' into one or two device registers through clsProjectGlobals.Controller.UIControlChangeNew.
' DataType picks an encoding from the clsADCEncoding object held by the control. That encoding
' both parses typed text into an index (InverseCalculations, on Enter) and formats a stepped index
' back into text (UpDownClick). Every path ends in UpdateRegValuesPerIndex, which either splits
' the index into LSB and MSB bytes or writes it into the configured bit field. Status register
' types disable the inner buttons and text box, and a STATUS RegisterType swallows typed keys.
Namespace BadgerControls

    Public Class BadgerDomainUpDown
        Inherits DomainUpDown
        Implements clsBadgerIF.IBadgerControlProperties, clsBadgerIF.IBadgerRegisterBit

        Private _lngRegister As Long
        Private _bytStartingBit As Byte
        Private _bytNumOfBits As Byte
        Private _bytSettingIndex As Byte
        ''' <summary>
        ''' _Type starts as CONTROL, so a new control accepts typing and keeps its buttons enabled
        ''' until RegisterType is set to STATUS.
        ''' </summary>
        Private _Type As BadgerRegisterType.BadgerRegisterTypes = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Private _blnHiddenInGUI As Boolean
        Private _strPartFamilyList As String
        Private _DataType As clsADCEncoding.DataType
        Private _NumOfRegs As Integer
        Private _strPartModule As String
        Private _SettingType As clsBadgerMain.SettingType
        ''' <summary>
        ''' Fetched once per control from clsADCEncoding.GetADCEncoding. It sizes the value in
        ''' DataType, parses text in InverseCalculations and formats stepped values in UpDownClick.
        ''' </summary>
        Private _ADCEncoding As clsADCEncoding = clsADCEncoding.GetADCEncoding()
        Private _intRegisterOffset As Integer
        Private _SummitType As clsBadgerMain.SummitRegisterType
        Private _blnUpdatingText As Boolean = False

        <ComponentModel.Category("Badger Specific Settings")>
        Public Property SummitRegisterType As clsBadgerMain.SummitRegisterType Implements clsBadgerIF.IBadgerControlProperties.SummitRegisterType
            Get
                Return _SummitType
            End Get
            Set(ByVal value As clsBadgerMain.SummitRegisterType)
                _SummitType = value
                ' Setting Status disables the inner button strip and text box, found by their
                ' runtime type names. Any other value leaves their Enabled state as it was, so
                ' this setter never turns them back on.
                If value = clsBadgerMain.SummitRegisterType.Status Then
                    For Each ctl As Control In Me.Controls
                        Select Case ctl.GetType().Name
                            Case "UpDownButtons"
                                ctl.Enabled = False
                            Case "UpDownEdit"
                                ctl.Enabled = False
                        End Select
                    Next
                End If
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
        Public Property DataType As clsADCEncoding.DataType
            Get
                Return _DataType
            End Get
            Set(value As clsADCEncoding.DataType)
                ' NONE is ignored, so the previous type and register count stay. Any other type is
                ' stored only while clsADCGlobals.gblnAutoGenStarted is True; otherwise the setter
                ' returns without changing anything.
                If value <> clsADCEncoding.DataType.NONE Then
                    If clsADCGlobals.gblnAutoGenStarted = False Then
                        Exit Property
                    End If
                    _DataType = value
                    ' _NumOfRegs comes from the encoding object's default indexer and is returned
                    ' by NumOfBytes, which UpDownClick uses to choose between one-byte and
                    ' two-byte stepping.
                    _NumOfRegs = Me._ADCEncoding(value)
                End If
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
                ' Until Register, NumOfBits and StartingBit hold something other than zero, only
                ' the type is stored and the child controls keep their state. Assigning
                ' RegisterType before those three properties therefore leaves the children
                ' untouched.
                If Me._lngRegister = 0 And Me._bytNumOfBits = 0 And Me._bytStartingBit = 0 Then Exit Property
                Dim blnEnabled As Boolean
                ' STATUS disables the button strip and text box and any other type enables them,
                ' so unlike SummitRegisterType this setter can turn them back on.
                If _Type = BadgerRegisterType.BadgerRegisterTypes.STATUS Then
                    blnEnabled = False
                Else
                    blnEnabled = True
                End If
                For Each ctl As Control In Me.Controls
                    Select Case ctl.GetType().Name
                        Case "UpDownButtons"
                            ctl.Enabled = blnEnabled
                        Case "UpDownEdit"
                            ctl.Enabled = blnEnabled
                    End Select
                Next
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

        Public Function RegisterBitDescNoType() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDescNoType
            Dim clsTemp As New clsBadgerControls
            Return clsTemp.RegisterBitDescNoType(_lngRegister, _bytStartingBit, _bytNumOfBits)
        End Function
        Public Function RegisterBitDesc() As String Implements clsBadgerIF.IBadgerRegisterBit.RegisterBitDesc
            Dim clsTemp As New clsBadgerControls
            Return clsTemp.RegisterBitDesc(_SummitType, _lngRegister, _bytStartingBit, _bytNumOfBits)
        End Function
        Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            Dim strAllowed As String
            e.KeyChar = Char.ToUpper(e.KeyChar)
            ' Signed measurement types also accept a minus sign; every other type accepts only
            ' digits and the decimal point.
            Select Case _DataType
                Case clsADCEncoding.DataType.VOLT, clsADCEncoding.DataType.VOLT_IGNORE_OVERFLOW,
                    clsADCEncoding.DataType.TEMP, _
                    clsADCEncoding.DataType.CURRENT, clsADCEncoding.DataType.COULOMB,
                    clsADCEncoding.DataType.TEMP_IGNORE_OVERFLOW
                    strAllowed = "1234567890.-"

                Case Else
                    strAllowed = "1234567890."
            End Select

            ' Characters with codes 26 and below, which include Backspace (8) and Enter (13),
            ' bypass the filter so editing keys and the commit key still reach the control.
            If Asc(e.KeyChar) > 26 Then
                If InStr(strAllowed, e.KeyChar) Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = False
            End If

            ' A STATUS control swallows every key after the filter, including Backspace, so its
            ' text cannot be edited by typing.
            Select Case _Type
                Case BadgerRegisterType.BadgerRegisterTypes.STATUS
                    e.Handled = True
            End Select

            ' Enter (Keys.Return is 13) converts the typed text into register values, either when
            ' the control has focus or while a hex file is being read. The caret is then placed
            ' after the last character.
            If Asc(e.KeyChar) = Keys.Return Then
                If Me.Focused Or clsProjectGlobals.gblnReadingFromHexFile Then
                    InverseCalculations()
                    Me.Select(Me.Text.Length, 0)
                End If
            End If

        End Sub

        Protected Overrides Sub OnTextBoxTextChanged(ByVal source As Object, ByVal e As System.EventArgs)
            MyBase.OnTextBoxTextChanged(source, e)
        End Sub
        ''' <summary>
        ''' Parses the displayed text back into a raw index. The encoding's unit text is removed,
        ''' Val reads the leading number, and GetIndexValue maps it to the index that
        ''' UpdateRegValuesPerIndex writes. For example, "1.25" followed by the unit gives 1.25, and
        ''' text with no leading number gives 0. Nothing is written when DataType has no encoding
        ''' object.
        ''' </summary>
        Public Sub InverseCalculations()
            Dim strItem As String
            Dim ADCItem As clsBadgerIF.IEncodingDataType
            Dim dblValue As Double
            Dim ind As Long

            strItem = Me.Text
            ADCItem = _ADCEncoding.ReturnDataTypeObject(Me._DataType, Nothing)
            If ADCItem Is Nothing Then Exit Sub
            strItem = Replace(Me.Text, ADCItem.Unit, "")
            dblValue = Val(strItem)

            ind = ADCItem.GetIndexValue(dblValue)
            UpdateRegValuesPerIndex(ind)
        End Sub
        Protected Overrides Sub OnChanged(ByVal source As Object, ByVal e As System.EventArgs)
            MyBase.OnChanged(source, e)
            ' The selected item's position is written as the raw value, so item i writes value i;
            ' a cleared selection (-1) writes nothing.
            If Me.SelectedIndex < 0 Then Exit Sub
            UpdateRegValuesPerIndex(Me.SelectedIndex)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim clsTemp As New clsBadgerControls
            clsTemp.ControlMouseMove(RegisterBitDesc(), Me.FindForm.Name)
        End Sub

        ''' <summary>
        ''' The base class moves the item selection first; then UpDownClick steps the register-held
        ''' value by one and overwrites the text.
        ''' </summary>
        Public Overrides Sub UpButton()
            MyBase.UpButton()
            UpDownClick(+1)
        End Sub
        Public Overrides Sub DownButton()
            MyBase.DownButton()
            UpDownClick(-1)
        End Sub

        ''' <summary>
        ''' Steps the value held by clsRegisterUpdatesADC for Register, not the displayed text, so
        ''' uncommitted typing is ignored by the buttons.
        ''' </summary>
        Private Sub UpDownClick(ByVal intUpDown As Integer)
            Dim ADCItem As clsBadgerIF.IEncodingDataType
            Dim intBytes As Integer
            Dim IndexValue As Long
            Dim IndexValueMax As Long

            ADCItem = _ADCEncoding.ReturnDataTypeObject(Me._DataType, Nothing)
            intBytes = ADCItem.ByteCount
            Dim strItems() As String

            ' Only the tadc and tadc_cmp modules, matched case-insensitively, read a current
            ' value. For any other module IndexValue and IndexValueMax stay 0, so both buttons
            ' leave the value at 0.
            Select Case _strPartModule.ToUpper
                Case "tadc_cmp".ToUpper, "tadc".ToUpper
                    Dim Reg As clsRegisterUpdatesADC
                    Dim CurrentRegister As BadgerRegister
                    Dim NextRegisterValue As Long

                    Reg = clsRegisterUpdatesADC.GetRegUpdates()
                    CurrentRegister = Reg.GetBadgerRegisterFromAddress(Me._lngRegister)
                    IndexValue = CurrentRegister.RegisterValue
                    ' NumOfBytes picks the range. A value of 1 gives 0 to 255 from one register,
                    ' and 2 joins the next register as the high byte for 0 to 65535. Any other
                    ' count leaves the maximum at 0.
                    Select Case NumOfBytes
                        Case 1
                            IndexValueMax = 255
                        Case 2
                            NextRegisterValue = Reg.GetBadgerRegisterValueFromAddress(Me._lngRegister + 1)
                            ' For example, &H34 at Register and &H12 at Register + 1 give &H1234 =
                            ' 4660.
                            IndexValue = ((NextRegisterValue << 8) Or (IndexValue And &HFF))
                            IndexValueMax = 65535
                    End Select
                Case Else

            End Select


            ' The step is clamped to the range, so Down at 0 stays 0 and Up at 65535 stays 65535
            ' for a two-byte value.
            IndexValue = IndexValue + intUpDown
            If IndexValue < 0 Then IndexValue = 0
            If IndexValue > IndexValueMax Then IndexValue = IndexValueMax

            ' GetValueGeneric turns the raw index into display strings; the first one is shown
            ' before the same index is written to the registers.
            strItems = _ADCEncoding.GetValueGeneric(Me._DataType, IndexValue)

            Me.Text = strItems(0).ToString
            UpdateRegValuesPerIndex(IndexValue)


        End Sub
        ''' <summary>
        ''' The listed 16-bit types and the 11-bit temperature thresholds always write two whole
        ''' bytes, the LSB at Register and the MSB at Register + 1. COULOMB is not in that list, so
        ''' it takes the bit-field path.
        ''' </summary>
        Private Sub UpdateRegValuesPerIndex(ByVal IndexValue As Long)
            Dim strFormName As String

            strFormName = Me.FindForm.Name
            Select Case Me._DataType
                Case clsADCEncoding.DataType.VOLT, clsADCEncoding.DataType.VOLT_IGNORE_OVERFLOW,
                    clsADCEncoding.DataType.TEMP, clsADCEncoding.DataType.CURRENT,
                    clsADCEncoding.DataType.TEMP_IGNORE_OVERFLOW, clsADCEncoding.DataType.UV_OV_UPPER,
                    clsADCEncoding.DataType.UV_OV_LOWER, clsADCEncoding.DataType.BATTERY_TEMP,
                    clsADCEncoding.DataType.SKIN_TEMP, clsADCEncoding.DataType.DIE_TEMP

                    Dim lngLSB As Integer
                    Dim lngMSB As Integer
                    Dim lngNextRegAdd As Long

                    ' For example, index 4660 (&H1234) sends 52 (&H34) to Register and 18 (&H12)
                    ' to Register + 1, each as a whole byte given as StartingBit 7 with 8 bits.
                    lngNextRegAdd = Me._lngRegister + 1
                    lngLSB = (IndexValue And &HFF)
                    lngMSB = (IndexValue And &HFF00) >> 8

                    clsProjectGlobals.Controller.UIControlChangeNew(strFormName, Me._lngRegister, 7, 8, lngLSB)
                    clsProjectGlobals.Controller.UIControlChangeNew(strFormName, lngNextRegAdd, 7, 8, lngMSB)
                Case Else
                    ' Values that do not fit the bit field are dropped without a write. With
                    ' NumOfBits 3 the limit is 7, so 9 is ignored while 5 is written at
                    ' StartingBit.
                    If IndexValue > (2 ^ Me._bytNumOfBits - 1) Then
                        Exit Sub
                    Else
                        clsProjectGlobals.Controller.UIControlChangeNew(strFormName, Me._lngRegister, Me._bytStartingBit, Me._bytNumOfBits, IndexValue)
                    End If
            End Select
        End Sub

    End Class

End Namespace
