' Keeps the controls and register grid of a frmREVID form in step with the register values held by
' the shared clsRegisterUpdatesREVID instance. ReadRegToCtrls walks every register and each of its
' bit fields listed by clsBadgerMain, finds the control bound to that field, and passes the
' extracted field value to ReadRegToCtrlsHelper, which sets the control according to its type.
' UpdateRegValuesFromGrid and ShowRegValues move values between the grid's hex text and the
' register store in both directions. ReadRegToCtrls does nothing until clsRevIDStartup.OnLoadEvent
' has set clsREVIDGlobals.gblnIsModuleFormLoaded, and it holds clsProjectGlobals.gblnRead True
' while it writes to the controls.
Imports System.Drawing
Imports Microsoft.VisualBasic.PowerPacks

Imports SMB1380GUI.BadgerControls

Public Class clsREVIDUI

#Region "Declarations"

    ''' <summary>
    ''' The form every method reads and writes; it is set once by the constructor and never
    ''' replaced.
    ''' </summary>
    Private _frmREVID As frmREVID

#End Region

#Region "Construction"
    ''' <summary>
    ''' CType throws InvalidCastException when the argument is not a frmREVID; passing Nothing
    ''' leaves the field Nothing, so later calls fail on first use.
    ''' </summary>
    Public Sub New(ByVal frm As Object)
        'Transfer of form to class variable
        _frmREVID = CType(frm, frmREVID)
    End Sub
#End Region

#Region "Ui Display"

    ''' <summary>
    ''' Set UI displays based on client mode
    ''' </summary>
    ''' <param name="blnShow"></param>
    ''' <remarks></remarks>
    Public Sub DisplayMode(ByVal blnShow As Boolean)

        With _frmREVID
            'Determine mode and re-arrange UI controls
            .llblIpCat.Visible = blnShow
            ' The width is only widened when the flag is True; a False call leaves the current
            ' width as it is rather than shrinking it.
            If blnShow = True Then
                .Width = 1060
            End If
            ' The search combo is initialised from the tab control in both modes.
            .SearchDescriptions1.InitSearchCombo(.tabMain)
        End With
    End Sub

#End Region

#Region "Read Ctrl From Register"
    ''' <summary>
    ''' Load control readings from each register
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ReadRegToCtrls()

        ' Calls made before OnLoadEvent has finished loading the form return here without touching
        ' any control.
        If clsREVIDGlobals.gblnIsModuleFormLoaded = False Then Exit Sub

        Dim _bm As clsBitManipulation = New clsBitManipulation
        ' Stays True while controls are being set from register values and is cleared only after
        ' every register has been processed.
        clsProjectGlobals.gblnRead = True

        Dim blnIsLittleEndian As Boolean = True


        Dim SecControl As New clsSecondaryController() '// this contains function to invoke update event
        Dim clsStartup As New clsREVIDStartup(_frmREVID)
        ' One clsBadgerMain exists per form name; indexing it by a full register address yields
        ' the bit field settings defined for that register.
        Dim _clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmREVID.Name)

        'get intindex value
        Dim intRegister As Int64

        Dim _clsRegs As clsRegisterUpdatesREVID = clsRegisterUpdatesREVID.GetRegUpdates()
        Dim lstReg As List(Of BadgerRegister) = _clsRegs.Registers

        ' Outer loop over every register, inner loop over each bit field of that register, so a
        ' register with three fields causes three control lookups.
        For Each _register As BadgerRegister In lstReg

            intRegister = _register.FullAddress
            Dim lstBadgerSettings As List(Of clsBadgerMain.BadgerSettings) = _clsBadgerMain(intRegister)
            For Each _badgerSettings As clsBadgerMain.BadgerSettings In lstBadgerSettings

                Dim intNumOfBits As UInt32 = _badgerSettings.NumOfBits
                Dim bytNum As Byte

                Dim lngBaseIndex As Int64 = -1

                ' Only fields of up to 8 bits are decoded; a wider field shows a message and keeps
                ' lngBaseIndex at -1, so its control is found and whitened but not updated.
                If (intNumOfBits <= 8) Then

                    ' CByte throws OverflowException when RegisterValue exceeds 255.
                    bytNum = CByte(_register.RegisterValue)
                    ' The field value returned here is what the helper compares against radio
                    ' SettingIndex, checkbox state, combo item data, bulb state and status text.
                    lngBaseIndex = _bm.GetIndex(bytNum And &HFF, _badgerSettings.StartingBit, _badgerSettings.NumOfBits)

                Else
                    MsgBox("Invalid bit count")
                End If

                'Read register and update ui
                Dim regCtrl As Control = _clsBadgerMain.GetControlFromRegBit( _
                    _frmREVID.tabMain, _
                    intRegister, _
                    _badgerSettings.StartingBit, _
                    _badgerSettings.NumOfBits, _
                    _badgerSettings.RegType)

                ' An unmatched field is reported only in Samba mode; otherwise it is skipped
                ' silently.
                If regCtrl Is Nothing Then
                    If clsProjectGlobals.gblnSambaMode Then
                        MsgBox("Could not find matching control for: " & vbNewLine _
                               & "Register: " & Hex(intRegister) & vbNewLine _
                               & "Bit: " & _badgerSettings.StartingBit & vbNewLine _
                               & "Num of bits: " & _badgerSettings.NumOfBits)
                    End If
                    Continue For
                Else
                    ' Resetting to white clears any LightYellow highlight left by
                    ' HighlightControlPerReg.
                    regCtrl.BackColor = Color.White
                    ' The address is narrowed to Integer because the helper matches it against
                    ' each control's Register property.
                    If lngBaseIndex <> -1 Then ReadRegToCtrlsHelper(regCtrl, CInt(intRegister), lngBaseIndex, _badgerSettings, blnIsLittleEndian)
                End If
            Next

        Next

        ' Runs only after all fields have been written, so any enable or disable rules see the
        ' final control states.
        EnableDisabledControls()

        clsProjectGlobals.gblnRead = False

    End Sub

    ''' <summary>
    ''' Set control readings based on register and bit settings
    ''' </summary>
    ''' <param name="mainCtrl"></param>
    ''' <param name="intReg"></param>
    ''' <param name="lngValue"></param>
    ''' <param name="s"></param>
    ''' <remarks></remarks>
    Private Sub ReadRegToCtrlsHelper(ByVal mainCtrl As Control _
                                     , ByVal intReg As Integer _
                                     , ByVal lngValue As Long _
                                     , ByVal s As clsBadgerMain.BadgerSettings _
                                     , ByVal blnUpdateFactorySettings As Boolean _
                                     )

        ' Dispatch is on the run-time type name, upper-cased on both sides, so "BadgerCheckbox"
        ' still matches a BadgerCheckBox; a type with any other name falls through unchanged.
        Dim strControlType As String = mainCtrl.GetType().Name.ToUpper()

        ' A panel can hold controls for several fields, so each child is updated only when its
        ' Register, StartingBit and NumOfBits equal the current field.
        If strControlType = "BadgerPanel".ToUpper Then '// if control type is a panel control
            For Each ctrl As Control In mainCtrl.Controls
                Dim strControl As String = ctrl.GetType().Name.ToUpper() '// get the control type inside the panel

                If strControl = "BadgerRadioButton".ToUpper Then '// if control type is radio control
                    Dim radCtrl As BadgerRadioButton = CType(ctrl, BadgerRadioButton)
                    Dim _intRegisterCtrl As Long = radCtrl.Register
                    Dim _startingBitCtrl As Byte = radCtrl.StartingBit
                    Dim _numOfBitsCtrls As Byte = radCtrl.NumOfBits

                    ' Only STATUS, CONTROL, TRIM and INTERRUPT controls are updated; controls of
                    ' any other register type keep their state.
                    If radCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                       radCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                        radCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                        radCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                        If radCtrl.Register = intReg And _
                                radCtrl.StartingBit = s.StartingBit And _
                                radCtrl.NumOfBits = s.NumOfBits Then

                            ' Within one field, only the radio whose SettingIndex equals the value
                            ' is checked; for a value of 2 the SettingIndex 2 button is checked
                            ' and its siblings cleared, and a value with no matching radio leaves
                            ' all of them cleared.
                            If radCtrl.SettingIndex = lngValue Then
                                radCtrl.Checked = True
                            Else
                                radCtrl.Checked = False
                            End If
                        End If
                    End If

                    radCtrl = Nothing
                ElseIf strControl = "BadgerCheckBox".ToUpper Then '// if control type is checkbox control
                    Dim chkCtrl As BadgerCheckBox = CType(ctrl, BadgerCheckBox)

                    If chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                        chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                        chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                        chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then

                        If chkCtrl.Register = intReg And _
                            chkCtrl.StartingBit = s.StartingBit And _
                            chkCtrl.NumOfBits = s.NumOfBits Then


                            ' Normal polarity checks the box only for a value of 1, so a value of
                            ' 2 from a wider field leaves it unchecked; inverse polarity checks it
                            ' only for 0.
                            If chkCtrl.InversePolarity = False Then
                                If lngValue = 1 Then
                                    chkCtrl.Checked = True
                                Else
                                    chkCtrl.Checked = False
                                End If
                            Else
                                If lngValue = 0 Then
                                    chkCtrl.Checked = True
                                Else
                                    chkCtrl.Checked = False
                                End If
                            End If
                        End If
                    End If

                    chkCtrl = Nothing
                ElseIf strControl = "BadgerTrackBar".ToUpper Then
                    Dim trackCtrl As BadgerTrackBar = CType(ctrl, BadgerTrackBar)

                    If trackCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                        trackCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                         trackCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                         trackCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then

                    End If

                    trackCtrl = Nothing
                ElseIf strControl = "BadgerComboBox".ToUpper Then
                    Dim cbo As BadgerComboBox = CType(ctrl, BadgerComboBox)

                    If cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                        cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                         cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                         cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then

                        If cbo.Register = intReg And _
                             cbo.StartingBit = s.StartingBit And _
                            cbo.NumOfBits = s.NumOfBits Then
                            ' The selected position comes from looking the field value up in the
                            ' combo's item data rather than using the value as an index.
                            cbo.SelectedIndex = cbo.GetItemDataIndex(lngValue)
                        End If
                    End If

                    cbo = Nothing
                End If
            Next
        ElseIf strControlType = "BadgerCheckbox".ToUpper Then '// if main control is a checkbox (no panel)
            ' A checkbox placed directly on the tab follows the same type, address and polarity
            ' rules as one inside a panel.
            Dim chkCtrl As BadgerCheckBox = CType(mainCtrl, BadgerCheckBox)

            If chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                 chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                  chkCtrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then

                If chkCtrl.Register = intReg And _
                    chkCtrl.StartingBit = s.StartingBit And _
                     chkCtrl.NumOfBits = s.NumOfBits Then

                    If chkCtrl.InversePolarity = False Then
                        If lngValue = 1 Then
                            chkCtrl.Checked = True
                        Else
                            chkCtrl.Checked = False
                        End If
                    Else
                        If lngValue = 0 Then
                            chkCtrl.Checked = True
                        Else
                            chkCtrl.Checked = False
                        End If
                    End If
                End If
            End If

            chkCtrl = Nothing
        ElseIf strControlType = "BadgerComboBox".ToUpper Then  '// if main control is a combobox (no panel)
            Dim cbo As BadgerComboBox = CType(mainCtrl, BadgerComboBox)

            If cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                cbo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                If cbo.Register = intReg And _
                     cbo.StartingBit = s.StartingBit And _
                    cbo.NumOfBits = s.NumOfBits Then
                    cbo.SelectedIndex = cbo.GetItemDataIndex(lngValue)
                End If
            End If

            cbo = Nothing
        ElseIf strControlType = "SHAPECONTAINER".ToUpper Then

            Dim src As ShapeContainer = CType(mainCtrl, ShapeContainer)
            Dim _ShpOvA As BadgerOvalShape

            ' The first shape in the container is taken as the bulb; any other shape type throws
            ' at this cast.
            _ShpOvA = CType(CType(mainCtrl, Microsoft.VisualBasic.PowerPacks.ShapeContainer).Shapes(0), BadgerOvalShape)

            ' Zero shows the false colour and any nonzero value the true colour; this branch
            ' performs no register type or address check, unlike the others.
            If lngValue = 0 Then
                '// set bulb to false (red)
                _ShpOvA.FillColor = _ShpOvA.FalseColor
            Else
                '// set bulb to true (green)
                _ShpOvA.FillColor = _ShpOvA.TrueColor
            End If


        ElseIf strControlType = "BadgerStatusLabel".ToUpper Then

            Dim lstItems As clsBadgerIF.StatusTextItems = CType(mainCtrl, BadgerStatusLabel).StatusTextItems
            ' The label text is taken from the status item found with the field value, so the item
            ' list must cover every value the field can hold.
            mainCtrl.Text = lstItems(lngValue).Text '// Get item text based on its getItem value

        End If
    End Sub
#End Region

#Region "Tab Events"
    ''' <summary>
    ''' Set tab backcolor
    ''' </summary>
    ''' <param name="tb"></param>
    ''' <remarks></remarks>
    Public Sub SetTabControlBackColor(ByVal tb As TabControl)
        ' Sets every tab page of the given control to white.
        For Each tp As TabPage In tb.TabPages
            tp.BackColor = Color.White
        Next

    End Sub

#End Region

#Region "Enable / Disable Controls"
    ''' <summary>
    ''' Set controls that need disabling based on register bit settings
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub EnableDisabledControls()
        With _frmREVID
            If clsProjectGlobals.gblnDisableOverRiding Then Exit Sub

        End With
        'THIS FORM DOESNT HAVE ANY REGISTER CONTROL SO NO NEED FOR THE FOLLOWING CODES

    End Sub

#End Region

#Region "Send Controls To Registers"
    ''' <summary>
    ''' Set register values based on control settings
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateRegValuesFromGrid()
        Dim grdRegisters As DataGridView = _frmREVID.grdRegisters

        ' The parsing below treats every cell as hex, so the format option is switched to hex
        ' before any row is read.
        _frmREVID.optFormatHex.Checked = True

        'Exit if grid blank
        If grdRegisters Is Nothing Then Exit Sub
        'ini register address
        Dim intDecVal As Integer = 0
        Dim lngReg As Int64 = 0
        For intRow As Integer = 0 To grdRegisters.Rows.Count - 1

            ' Blank or whitespace-only cells are written back as "00" so the parse below yields 0
            ' instead of failing.
            If Len(Trim(grdRegisters.Rows(intRow).Cells(1).Value)) = 0 Then grdRegisters.Rows(intRow).Cells(1).Value = "00"
            ' Prefixing "&h" makes CLng read the text as hex, for example "1F" becomes 31; text
            ' that is not valid hex throws InvalidCastException.
            intDecVal = CInt(CLng("&h" & grdRegisters.Rows.Item(intRow).Cells(1).Value))


            ' Column 0 holds the address in hex, for example "D0" gives 208, which selects the
            ' register to update.
            lngReg = CLng("&h" & grdRegisters.Rows.Item(intRow).Cells(0).Value.ToString)
            Dim regClass As clsRegisterUpdatesREVID = clsRegisterUpdatesREVID.GetRegUpdates()
            regClass.UpdateBadgerRegister(lngReg, intDecVal)

        Next


    End Sub

    ''' <summary>
    ''' Display register values in UI grid
    ''' </summary>
    ''' <param name="lstRegisters"></param>
    ''' <param name="intBasex"></param>
    ''' <remarks></remarks>
    Public Sub ShowRegValues(ByVal lstRegisters As List(Of BadgerRegister), ByVal intBasex As Integer)

        Dim grdRegisters As DataGridView = _frmREVID.grdRegisters

        ' The rows already in the grid decide which registers are shown; the helper takes each
        ' row's address and fetches the current value from the shared register store.
        ShowRegValuesHelper(grdRegisters, intBasex)
    End Sub

    ''' <summary>
    ''' 
    ''' </summary>
    ''' <param name="grd"></param>
    ''' <param name="intBase"></param>
    ''' <remarks></remarks>
    Private Sub ShowRegValuesHelper(ByVal grd As DataGridView, ByVal intBase As Integer)

        Dim strSearchText As String
        Dim _clsCommon As New clsCommonFunctions
        Dim _clsRegUpdates As clsRegisterUpdatesREVID = clsRegisterUpdatesREVID.GetRegUpdates()

        For intRow As Integer = 0 To grd.Rows.Count - 1

            ' The address is parsed from column 0 as hex, the same format UpdateRegValuesFromGrid
            ' expects.
            Dim _lngRegister As Long = CLng("&h" & grd.Rows.Item(intRow).Cells(0).Value.ToString)
            Dim badgerReg As BadgerRegister = _clsRegUpdates.GetBadgerRegisterFromAddress(_lngRegister)

            ' The value is rendered in the base chosen by the caller before the padding below is
            ' applied.
            strSearchText = _clsCommon.ConvertDecToBaseN(badgerReg.RegisterValue, CByte(intBase))

            ' Padding gives fixed widths for a byte: 8 digits in binary, 2 in hex, 3 in decimal,
            ' so a converted "101" becomes "00000101" and "5" becomes "05" or "005".
            Select Case intBase
                Case BadgerControls.BaseIndex.BINARY
                    strSearchText = strSearchText.PadLeft(8, "0")
                Case BadgerControls.BaseIndex.HEXADECIMAL
                    strSearchText = strSearchText.PadLeft(2, "0")
                Case BadgerControls.BaseIndex.DECIMAL
                    strSearchText = strSearchText.PadLeft(3, "0")
            End Select
            ' Column 1 is the same cell UpdateRegValuesFromGrid parses as hex, which is why that
            ' method switches the format to hex first.
            grd.Rows.Item(intRow).Cells(1).Value = strSearchText

        Next

        _clsCommon = Nothing
    End Sub
#End Region

#Region "Enable / Disable SelectioN"
    ''' <summary>
    ''' Toggles UI editing selection
    ''' </summary>
    ''' <param name="blnEnableDisable">Click to disable, then gets set to enable and vice versa</param>
    ''' <remarks></remarks>
    Public Sub EnableDisableControls(ByVal blnEnableDisable As Boolean)

        ' Toggles together the save, print, compare, tab and grid controls, so none of them can be
        ' used while editing is off.
        With _frmREVID
            .tbtnSaveFile.Enabled = blnEnableDisable
            .ToolStripMenuItem2.Enabled = blnEnableDisable
            .PrintToFileSummitUseOnlyToolStripMenuItem.Enabled = blnEnableDisable
            .tabMain.Enabled = blnEnableDisable
            .grdRegisters.Enabled = blnEnableDisable
            .tbtnCompareFiles.Enabled = blnEnableDisable
            .grdRegisters.Enabled = blnEnableDisable

        End With
    End Sub
#End Region

#Region "Highlight Selection"
    ''' <summary>
    ''' For selected register, highlight it's control
    ''' </summary>
    ''' <param name="lngReg">Selected register</param>
    ''' <remarks></remarks>
    Public Sub HighlightControlPerReg(ByVal lngReg As Long)
        ' Uses the same per-field control lookup as ReadRegToCtrls but for one register; fields
        ' without a control are skipped silently.
        Dim _clsBadgerMain As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmREVID.Name)

        Dim lstBadgerSettings As List(Of clsBadgerMain.BadgerSettings) = _clsBadgerMain(lngReg)
        For Each _badgerSettings As clsBadgerMain.BadgerSettings In lstBadgerSettings

            'Read register and update ui
            Dim regCtrl As Control = _clsBadgerMain.GetControlFromRegBit( _
                                            _frmREVID.tabMain, _
                                            lngReg, _
                                            _badgerSettings.StartingBit, _
                                            _badgerSettings.NumOfBits, _
                                            _badgerSettings.RegType)

            If Not IsNothing(regCtrl) Then
                ' The yellow stays until ReadRegToCtrls next sets the control back to white.
                regCtrl.BackColor = Color.LightYellow
            End If
        Next

    End Sub

#End Region
    ''' <summary>
    ''' Load combo box with control list for the purposes of searching them out
    ''' </summary>
    ''' <param name="cbo">Combobox to load</param>
    ''' <remarks></remarks>
    Public Sub LoadControlTextForSearchDropdown(ByVal cbo As ComboBox)
        'Load combobox for selecting specific controls
        Dim strType As String
        Dim intReg As Long
        Dim clsSec As clsSecondaryController


        ' Walks the same register and field lists as ReadRegToCtrls so the search list holds one
        ' entry per bound control.
        Dim _clsBadgerMain As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmREVID.Name)

        Dim _clsRegs As clsRegisterUpdatesREVID = clsRegisterUpdatesREVID.GetRegUpdates()
        Dim lstReg As List(Of BadgerRegister) = _clsRegs.Registers

        'clear combobox
        cbo.Items.Clear()

        For Each _register As BadgerRegister In lstReg
            intReg = _register.FullAddress
            Dim lstBadgerSettings As List(Of clsBadgerMain.BadgerSettings) = _clsBadgerMain(intReg)
            For Each _badgerSettings As clsBadgerMain.BadgerSettings In lstBadgerSettings

                'Read register and update ui
                Dim regCtrl As Control = _clsBadgerMain.GetControlFromRegBit( _
                    _frmREVID.tabMain, _
                    intReg, _
                    _badgerSettings.StartingBit, _
                    _badgerSettings.NumOfBits, _
                    _badgerSettings.RegType)

                ' Unlike ReadRegToCtrls, a missing control is reported here in every mode.
                If regCtrl Is Nothing Then
                    MsgBox("Could not find matching control for: " & vbNewLine _
                           & "Register: " & Hex(intReg) & vbNewLine _
                           & "Bit: " & _badgerSettings.StartingBit & vbNewLine _
                           & "Num of bits: " & _badgerSettings.NumOfBits)
                    Continue For
                End If

                clsSec = New clsSecondaryController()
                strType = regCtrl.GetType().Name.ToUpper()
                ' The caption depends on the control type: a panel uses GetCaption, a combo uses
                ' the text of its label in the same parent, a bulb uses its shape name, and any
                ' other control uses its own Text.
                If strType = "BadgerPanel".ToUpper Then
                    Dim strMain As String = clsSec.GetCaption(CType(regCtrl, Panel))
                    cbo.Items.Add(New BadgerList(strMain, _
                                                 CInt(intReg), _
                                                 regCtrl.Name))
                ElseIf strType = "BadgerComboBox".ToUpper Then
                    Dim strMain As String = clsSec.GetLabelControl(regCtrl, regCtrl.Parent).Text
                    cbo.Items.Add(New BadgerList(strMain, _
                                                 CInt(intReg), _
                                                 regCtrl.Name))
                ElseIf strType = "ShapeContainer".ToUpper Then
                    Dim shpOval As BadgerOvalShape = CType(CType(regCtrl, ShapeContainer).Shapes(0), BadgerOvalShape)
                    ' The first three characters of the shape name are dropped, so "shpPower"
                    ' lists as "Power"; a name shorter than three characters throws
                    ' ArgumentOutOfRangeException.
                    cbo.Items.Add(New BadgerList(shpOval.Name.Substring(3), _
                                                 CInt(intReg), _
                                                 regCtrl.Name))
                Else
                    ' An empty caption shows the control name in a message, but the entry is still
                    ' added with empty text.
                    If regCtrl.Text = "" Then
                        MsgBox(regCtrl.Name)
                    End If
                    cbo.Items.Add(New BadgerList(regCtrl.Text, _
                                                 CInt(intReg), _
                                                 regCtrl.Name))
                End If


            Next

        Next

        ' Sorting is switched on after every item has been added, so the dropdown lists all
        ' entries in order of their display text.
        cbo.Sorted = True

    End Sub


End Class
