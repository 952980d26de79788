''' <summary>
''' Moves register values between clsRegisterUpdatesADC and the ADC form's controls and register
''' grid. ReadRegToCtrls returns until the form's loaded flag is set; otherwise, with gblnRead
''' raised, it walks each register's bit-field settings, takes fields of up to 8 bits from the low
''' byte, and builds 11- and 16-bit fields using the next address's register as high byte (only its
''' low 3 bits for 11), so low 34h and next 05h give 534h. ReadRegToCtrlsHelper then updates the
''' found control, or its matching child controls, by control type. The grid is written back as hex
''' and redisplayed with zero padding per base.
''' </summary>
Public Class clsADCUI
    Private _frmADC As frmADC
    Public Sub New(ByVal frm As Object)
        _frmADC = CType(frm, frmADC)
        'Loads the settings
        '==================

    End Sub

    Public Sub DisplayMode(ByVal blnShow As Boolean)
        With _frmADC
            .llblIpCat.Visible = blnShow
            If Not blnShow Then
                'Moves Channel 8 out of view.
                .grpChannel8.Top = 1000
            Else
                .grpChannel8.Top = 470
                .Width = 1060
            End If
            'Loads the search dropdown
            '=========================
            .SearchDescriptions1.InitSearchCombo(.tabMain)

        End With
    End Sub

#Region "Read Reg to Ctrl"

    Public Sub ReadRegToCtrls()
        If Not clsADCGlobals.gblnIsModuleFormLoaded Then Return

        Dim objBitManipulation As New clsBitManipulation
        'Sets read flags first
        '=====================
        gblnRead = True
        Dim updateFactorySettings As Boolean = True
        Dim objController As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmADC.Name)

        Dim intReg As Long
        Dim objCtrlRegs As List(Of clsBadgerMain.BadgerSettings)

        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()
        Dim lstRegisters As List(Of BadgerRegister) = objRegUpdates.Registers
        For Each Reg In lstRegisters
            'Gets the full address
            intReg = Reg.FullAddress
            'Gets the control settings for the register
            objCtrlRegs = objController(intReg)


            For Each s As clsBadgerMain.BadgerSettings In objCtrlRegs

                Dim val As Long = -1
                Dim acBits = s.NumOfBits
                If acBits <= 8 Then
                    Dim regVal As Byte = CByte(Reg.RegisterValue)
                    Dim regValLong As Long = CLng(regVal)
                    val = objBitManipulation.GetIndex(CInt(regValLong), s.StartingBit, s.NumOfBits)
                ElseIf acBits = 11 Then
                    Dim regValLow = Reg.RegisterValue
                    Dim regObj = objRegUpdates.GetBadgerRegisterFromAddress(Reg.FullAddress + 1)
                    Dim regValHigh = regObj.RegisterValue
                    regValHigh = regValHigh And &H7
                    Dim regValLong As Long = (regValHigh << 8) Or (regValLow And &HFF)
                    val = regValLong
                ElseIf acBits = 16 Then
                    Dim regValLow = Reg.RegisterValue
                    Dim regObj = objRegUpdates.GetBadgerRegisterFromAddress(Reg.FullAddress + 1)
                    Dim regValHigh = regObj.RegisterValue
                    Dim regValLong As Long = (regValHigh << 8) Or (regValLow And &HFF)
                    val = regValLong
                Else
                    MsgBox("Invalid bit count")
                End If

                'Gets the control associated with register/bit(s)
                Dim controlFromRegBit As Control = objController.GetControlFromRegBit(_frmADC.tabMain, intReg, s.StartingBit, s.NumOfBits, CType(s.RegType, BadgerRegisterType.BadgerRegisterTypes))
                If controlFromRegBit Is Nothing Then
                    If gblnSambaMode Then
                        MsgBox("Could not find matching control for: " & vbCrLf & "Register: " & Hex(intReg) & vbCrLf & "Bit: " & s.StartingBit & vbCrLf & "Num of bits: " & s.NumOfBits)
                    End If
                Else
                    controlFromRegBit.BackColor = Color.White
                    If val <> -1 Then
                        ReadRegToCtrlsHelper(controlFromRegBit, intReg, val, s, updateFactorySettings)
                    End If
                End If

            Next
        Next

        EnableDisabledControls()

        'Resets flag
        '===========
        gblnRead = False

    End Sub


#Region "Sub ReadRegToCtrlsHelper"
    ''' <summary>
    ''' Assigns a value on a control on the main interface based on passed in bit setting/ register
    ''' </summary>
    ''' <param name="mainCtrl">Used to determine which control to put it in</param>
    ''' <param name="intReg">The Register on the Badger</param>
    ''' <param name="lngValue">The value</param>
    ''' <param name="s">The control value at the current register/bit</param>
    ''' <remarks></remarks>
    Private Sub ReadRegToCtrlsHelper(ByVal mainCtrl As Control, ByVal intReg As Integer, ByVal lngValue As Long, ByVal s As clsBadgerMain.BadgerSettings, ByVal blnUpdateFactorySettings As Boolean)
        Dim strType As String = mainCtrl.GetType().Name.ToUpper
        Select Case strType
            Case "BadgerPanel".ToUpper
                Dim ctrl As Control
                For Each ctrl In mainCtrl.Controls
                    Dim ctrlType As String = ctrl.GetType().Name.ToUpper

                    Select Case ctrlType

                        Case "BadgerRadioButton".ToUpper
                            Dim radio As BadgerControls.BadgerRadioButton = CType(ctrl, BadgerControls.BadgerRadioButton)
                            If radio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                                radio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                                radio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                                radio.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                                If radio.Register = intReg And _
                                    radio.StartingBit = s.StartingBit And _
                                    radio.NumOfBits = s.NumOfBits Then
                                    If radio.SettingIndex = lngValue Then
                                        radio.Checked = True
                                    Else
                                        radio.Checked = False
                                    End If
                                End If
                            End If
                            radio = Nothing

                        Case "BadgerCheckBox".ToUpper
                            Dim chkBox As BadgerControls.BadgerCheckBox = CType(ctrl, BadgerControls.BadgerCheckBox)
                            If chkBox.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                                chkBox.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                                chkBox.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                                chkBox.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                                If chkBox.Register = intReg And _
                                    chkBox.StartingBit = s.StartingBit And _
                                    chkBox.NumOfBits = s.NumOfBits Then
                                    If Not chkBox.InversePolarity Then
                                        If lngValue = 1 Then
                                            chkBox.Checked = True
                                        Else
                                            chkBox.Checked = False
                                        End If
                                    Else
                                        If lngValue = 0 Then
                                            chkBox.Checked = True
                                        Else
                                            chkBox.Checked = False
                                        End If
                                    End If
                                End If
                            End If
                            chkBox = Nothing

                        Case "BadgerTrackBar".ToUpper
                            Dim track As BadgerControls.BadgerTrackBar

                            track = CType(ctrl, BadgerControls.BadgerTrackBar)
                            If track.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                                track.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                                track.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                                track.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then

                            End If
                            track = Nothing

                        Case "BadgerComboBox".ToUpper
                            Dim combo As BadgerControls.BadgerComboBox = CType(ctrl, BadgerControls.BadgerComboBox)

                            If combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                                combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                                combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                                combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                                If combo.Register = intReg And _
                                    combo.StartingBit = s.StartingBit And _
                                    combo.NumOfBits = s.NumOfBits Then
                                    combo.SelectedIndex = combo.GetItemDataIndex(lngValue)
                                End If
                            End If
                            combo = Nothing

                        Case "BadgerDomainUpDown".ToUpper
                            Dim domain As BadgerControls.BadgerDomainUpDown

                            domain = CType(ctrl, BadgerControls.BadgerDomainUpDown)

                            If domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                                domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                                domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                                domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                                If domain.Register = intReg And _
                                    domain.StartingBit = s.StartingBit And _
                                    domain.NumOfBits = s.NumOfBits Then
                                    domain.SelectedIndex = lngValue
                                End If
                            End If
                            domain = Nothing

                        Case Else

                    End Select

                Next

            Case "BadgerCheckbox".ToUpper
                Dim chk As BadgerControls.BadgerCheckBox = CType(mainCtrl, BadgerControls.BadgerCheckBox)
                If chk.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                    chk.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                    chk.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                    chk.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                    If chk.Register = intReg And _
                        chk.StartingBit = s.StartingBit And _
                        chk.NumOfBits = s.NumOfBits Then
                        If Not chk.InversePolarity Then
                            If lngValue = 1 Then
                                chk.Checked = True
                            Else
                                chk.Checked = False
                            End If
                        Else
                            If lngValue = 0 Then
                                chk.Checked = True
                            Else
                                chk.Checked = False
                            End If
                        End If
                    End If
                End If
                chk = Nothing

            Case "BadgerComboBox".ToUpper
                Dim combo As BadgerControls.BadgerComboBox = CType(mainCtrl, BadgerControls.BadgerComboBox)
                If combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                    combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                    combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                    combo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                    If combo.Register = intReg And _
                        combo.StartingBit = s.StartingBit And _
                        combo.NumOfBits = s.NumOfBits Then
                        combo.SelectedIndex = combo.GetItemDataIndex(lngValue)
                    End If
                End If
                combo = Nothing

            Case "BadgerDomainUpDown".ToUpper
                Dim domain As BadgerControls.BadgerDomainUpDown
                Dim strVal() As String
                domain = CType(mainCtrl, BadgerControls.BadgerDomainUpDown)

                If domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS Or _
                    domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL Or _
                    domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.TRIM Or _
                    domain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.INTERRUPT Then
                    If domain.Register = intReg And _
                        domain.StartingBit = s.StartingBit And _
                        domain.NumOfBits = s.NumOfBits Then
                        Dim objADCEncoding As clsADCEncoding = clsADCEncoding.GetADCEncoding()
                        strVal = objADCEncoding.GetValueGeneric(domain.DataType, lngValue)
                        domain.Text = strVal(0)
                    End If
                End If
                domain = Nothing

            Case "SHAPECONTAINER".ToUpper
                Dim objCont = CType(mainCtrl, PowerPacks.ShapeContainer)
                Dim objOval As BadgerControls.BadgerOvalShape = CType(objCont.Shapes(0), BadgerControls.BadgerOvalShape)
                If lngValue = 0 Then
                    objOval.FillColor = objOval.FalseColor
                Else
                    objOval.FillColor = objOval.TrueColor
                End If

            Case "BadgerStatusLabel".ToUpper
                Dim objLab As BadgerControls.BadgerStatusLabel = CType(mainCtrl, BadgerControls.BadgerStatusLabel)
                Dim objItems As clsBadgerIF.StatusTextItems = objLab.StatusTextItems
                mainCtrl.Text = objItems(lngValue).Text
            Case Else

        End Select

    End Sub

#End Region

    Public Sub SetTabControlBackColor(ByVal tb As TabControl)

        For Each tbPage As TabPage In tb.TabPages
            tbPage.BackColor = Color.White
        Next


    End Sub

#End Region

    Public Sub EnableDisabledControls()
        'This will disable or enable ctrls based on enable bit
        '=====================================================
        With _frmADC
            If Not gblnDisableOverRiding Then
            End If
        End With
    End Sub

#Region "Grid Helpers"
#Region "Grid To Reg"
    Public Sub UpdateRegValuesFromGrid()
        'Updates the registers based on settins from grid
        '================================================
        Dim grd As DataGridView = _frmADC.grdRegisters
        _frmADC.optFormatHex.Checked = True

        If grd Is Nothing Then Exit Sub

        Dim intValue As Integer = 0
        With grd
            For intRow As Integer = 0 To .Rows.Count - 1
                If Len(Trim(.Rows(intRow).Cells(1).Value)) = 0 Then .Rows(intRow).Cells(1).Value = "00"
                intValue = CLng("&h" & .Rows(intRow).Cells(1).Value)
                Dim intReg As Long = CLng("&h" & .Rows(intRow).Cells(0).Value.ToString)

                'Write to register
                '=================
                Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()
                'You still want to set the register value if there is not a matching one in the segment
                objRegUpdates.UpdateBadgerRegister(intReg, intValue)

            Next
        End With
    End Sub
#End Region

#Region "Reg To Grid"
    Public Sub ShowRegValues(ByVal lstRegisters As List(Of BadgerRegister), ByVal intBasex As Integer)
        Dim grd As DataGridView = _frmADC.grdRegisters

        ShowRegValuesHelper(grd, intBasex)

    End Sub
    Private Sub ShowRegValuesHelper(ByVal grd As DataGridView, ByVal intBase As Integer)
        Dim objCommon As New clsCommonFunctions
        'Reads the registers and displays them in the grid
        '=================================================
        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()
        Dim strValue As String
        For intRow As Integer = 0 To grd.Rows.Count - 1
            Dim iReg As Long = CLng("&h" & grd.Rows(intRow).Cells(0).Value.ToString)
            Dim objReg As BadgerRegister = objRegUpdates.GetBadgerRegisterFromAddress(iReg)
            strValue = objCommon.ConvertDecToBaseN(objReg.RegisterValue, CByte(intBase))

            'Pads zeros as needed
            '====================
            Select Case intBase
                Case Is = BadgerControls.BaseIndex.BINARY
                    strValue = strValue.PadLeft(8, "0"c)
                Case Is = BadgerControls.BaseIndex.HEXADECIMAL
                    strValue = strValue.PadLeft(2, "0"c)
                Case Is = 8
                    strValue = strValue.PadLeft(3, "0"c)
            End Select

            grd.Rows(intRow).Cells(1).Value = strValue

        Next
        objCommon = Nothing
    End Sub
#End Region
#End Region

#Region "Misc ctrl helpers"

    Public Sub EnableDisableControls(ByVal blnEnableDisable As Boolean)
        With _frmADC
            .tbtnSaveFile.Enabled = blnEnableDisable
            .ToolStripMenuItem2.Enabled = blnEnableDisable
            .PrintToFileSummitUseOnlyToolStripMenuItem.Enabled = blnEnableDisable
            .tabMain.Enabled = blnEnableDisable
            .grdRegisters.Enabled = blnEnableDisable
            .tbtnCompareFiles.Enabled = blnEnableDisable
            .grdRegisters.Enabled = blnEnableDisable
        End With
    End Sub
    Public Sub HighlightControlPerReg(ByVal lngReg As Long)

        Dim objController As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmADC.Name)
        Dim objCtrlRegs As List(Of clsBadgerMain.BadgerSettings) = objController(lngReg)
        For Each s As clsBadgerMain.BadgerSettings In objCtrlRegs
            Dim controlFromRegBit As Control = objController.GetControlFromRegBit(_frmADC.tabMain, lngReg, s.StartingBit, s.NumOfBits, CType(s.RegType, BadgerRegisterType.BadgerRegisterTypes))
            If Not IsNothing(controlFromRegBit) Then
                controlFromRegBit.BackColor = Color.LightYellow
            End If
        Next
    End Sub

    Public Sub LoadControlTextForSearchDropdown(ByVal cbo As ComboBox)

        Dim objController As clsBadgerMain = clsBadgerMain.GetBadgerMain(_frmADC.Name)
        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()

        Dim intReg As Long
        Dim lstRegisters As List(Of BadgerRegister) = objRegUpdates.Registers
        Dim objCtrlRegs As List(Of clsBadgerMain.BadgerSettings)
        cbo.Items.Clear()
        For Each Reg In lstRegisters
            intReg = Reg.FullAddress
            objCtrlRegs = objController(intReg)
            For Each s As clsBadgerMain.BadgerSettings In objCtrlRegs
                Dim controlFromRegBit As Control = objController.GetControlFromRegBit(_frmADC.tabMain, intReg, s.StartingBit, s.NumOfBits, CType(s.RegType, BadgerRegisterType.BadgerRegisterTypes))
                If controlFromRegBit Is Nothing Then
                    MsgBox("Could not find matching control for: " & vbCrLf & "Register: " & Hex(intReg) & vbCrLf & "Bit: " & s.StartingBit & vbCrLf & "Num of bits: " & s.NumOfBits)
                Else
                    Dim objSecondary As New clsSecondaryController
                    Select Case controlFromRegBit.GetType().Name.ToUpper
                        Case "BadgerPanel".ToUpper
                            cbo.Items.Add(New BadgerList(objSecondary.GetCaption(CType(controlFromRegBit, System.Windows.Forms.Panel)), intReg, controlFromRegBit.Name))
                        Case "BadgerComboBox".ToUpper
                            cbo.Items.Add(New BadgerList(objSecondary.GetLabelControl(controlFromRegBit, controlFromRegBit.Parent).Text, intReg, controlFromRegBit.Name))
                        Case "ShapeContainer".ToUpper
                            Dim objCont As PowerPacks.ShapeContainer = CType(controlFromRegBit, PowerPacks.ShapeContainer)
                            Dim objOval As BadgerControls.BadgerOvalShape = CType(objCont.Shapes(0), BadgerControls.BadgerOvalShape)
                            cbo.Items.Add(New BadgerList(objOval.Name.Substring(3), intReg, controlFromRegBit.Name))
                        Case "BadgerDomainUpDown".ToUpper

                            cbo.Items.Add(New BadgerList(objSecondary.GetLabelControl(controlFromRegBit, controlFromRegBit.Parent).Text, intReg, controlFromRegBit.Name))
                        Case Else
                            If controlFromRegBit.Text = "" Then
                                MsgBox(controlFromRegBit.Name)
                            End If
                            cbo.Items.Add(New BadgerList(controlFromRegBit.Text, intReg, controlFromRegBit.Name))
                    End Select

                End If

            Next
        Next


        cbo.Sorted = True

    End Sub

#End Region

End Class
