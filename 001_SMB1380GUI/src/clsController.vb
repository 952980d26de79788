''' <summary>
''' Coordinates the part's configuration GUI. It owns one instance each of the Charger, RevID and
''' ADC forms. It routes grid, textbox and control events to each form's register-update object and
''' UI helper class. It also handles bus selection, slave-address discovery, file import and export,
''' and printing. Many methods dispatch on an upper-cased form name, so the literal names must match
''' the forms' Name properties. A register edit flows from the grid or a control into the
''' register-update object, then back out through UpdateControlsFromRegs (controls and checksum) and
''' ShowRegValues or ShowGridData (grid text). Module forms are built lazily by GetFormInstance and
''' cleared by CloseModuleForms, while the main form must be handed in through SetMainFormInstance
''' before methods that read _frmMain.
''' </summary>
Public Class clsController
    ''' <summary>
    ''' Holds the single controller returned by GetController; it is created on the first request
    ''' and never replaced.
    ''' </summary>
    Private Shared _controller As clsController

    ''' <summary>
    ''' Set only through SetMainFormInstance; QuitApplication, FindSlaveAddressFromGUI,
    ''' UpdateI2CDrawingBits and the slave-address searches read it, so it must be set before they
    ''' run.
    ''' </summary>
    Private _frmMain As frmMain
    ''' <summary>
    ''' Module form references stay Nothing until GetFormInstance builds them with
    ''' blnCreateNewInstance True, and CloseModuleForms sets them back to Nothing so the next
    ''' request builds fresh forms.
    ''' </summary>
    Private _frmCharger As frmCharger
    Private _frmRevID As frmREVID
    Private _frmADC As frmADC
    ''' <summary>
    ''' Used here only to push the dongle's found and connected flags to the main form's status
    ''' display.
    ''' </summary>
    Private objUIMain As New clsUIUpdatesMain()
    ''' <summary>
    ''' Each module's register-update object is fetched once from its GetRegUpdates when the
    ''' controller is built; every register edit, checksum, default load and grid refresh for that
    ''' form goes through the matching object.
    ''' </summary>
    Private objRegUpdatesCharger As clsRegisterUpdatesCharger = clsRegisterUpdatesCharger.GetRegUpdates
    Private objRegUpdatesRevId As clsRegisterUpdatesREVID = clsRegisterUpdatesREVID.GetRegUpdates
    Private objRegUpdatesADC As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates
    ReadOnly Property GUIVersion() As String
        Get
            ' Joins the assembly's simple name and its four-part assembly version with " - ".
            Return GetApplicationProductName() & " - " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
        End Get
    End Property
    Sub InitializeDongle()
        Dim iDongleInterface As clsDongleInterface = clsDongleInterface.GetDongleInterface
        ' Passes the USB dongle's found and connected flags to the status display, with True as
        ' the third argument.
        objUIMain.UpdateDongleStatus(iDongleInterface.USBDongle.DongleFound, iDongleInterface.DongleConnected, True)
        Return
    End Sub
    Sub UpdateDongleStatus()
        Dim iDongleInterface As clsDongleInterface
        ' For the TF3P0 and TF1P5 bus types the status is shown as found and connected without
        ' asking the dongle interface; any other type reports the USB dongle's own flags.
        Select Case gI2CType
            Case clsProjectGlobals.I2CType.TF3P0, clsProjectGlobals.I2CType.TF1P5
                objUIMain.UpdateDongleStatus(True, True, True)
            Case Else
                iDongleInterface = clsDongleInterface.GetDongleInterface
                objUIMain.UpdateDongleStatus(iDongleInterface.USBDongle.DongleFound, iDongleInterface.DongleConnected, True)
        End Select
    End Sub

    ''' <summary>
    ''' GetSetting reads per-user VB settings under the assembly name, with the given default when a
    ''' value is not stored. Each branch puts its bus object into oI2C.
    ''' </summary>
    Sub ChangeI2CMaster()
        'This subroutine should activate when the selection changes from FTDI to TF3P0
        Select Case clsProjectGlobals.gI2CType
            ' TF3P0 restores both the DIO and sequence selections (defaults 1 and 2), while TF1P5
            ' restores only the DIO selection; in each case the settings are loaded before the
            ' wrapper is fetched into oI2C.
            Case Is = clsProjectGlobals.I2CType.TF3P0
                gintTFDIOSelect = GetSetting(Controller.GetApplicationProductName, "UserSettings", "TF_DIO_Select", 1)
                gintTFSeqSelect = GetSetting(Controller.GetApplicationProductName, "UserSettings", "TF_Seq_Select", 2)
                oI2C = clsI2CWrapper_TF_3P0.GetI2CWrapper()
            Case Is = clsProjectGlobals.I2CType.TF1P5
                gintTFDIOSelect = GetSetting(Controller.GetApplicationProductName, "UserSettings", "TF_DIO_Select", 1)
                oI2C = clsSPMIWrapper_TF_1P5.GetSPMIWrapper()
            ' Any other type is treated as the USB dongle: the hardware flag (default False), the
            ' two speed settings (defaults 3 and 25) and the level (default I2CLevel._1P8) are
            ' restored before its wrapper becomes oI2C.
            Case Else
                gblnI2CHW = GetSetting(GetApplicationProductName, "UserSettings", "I2CHW", False)
                gintI2CSpeed = GetSetting(GetApplicationProductName, "UserSettings", "I2CSpeed", 3)
                gintI2CSpeedHW = GetSetting(GetApplicationProductName, "UserSettings", "I2CSpeedHW", 25)
                gintI2CLevel = GetSetting(GetApplicationProductName, "UserSettings", "I2CLevel", clsProjectGlobals.I2CLevel._1P8)
                oI2C = clsI2CWrapper.GetI2CWrapper()
        End Select
    End Sub
    Public Shared Function GetController() As clsController
        ' The first call builds the controller and later calls return the same object; with the
        ' private constructor this is the only way to get one.
        If _controller Is Nothing Then
            _controller = New clsController()
        End If
        Return _controller
    End Function

    ''' <summary>
    ''' Private so instances can only come from GetController.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Returns the cached form named by strName, compared case-insensitively. A module form is
    ''' built only when it is still Nothing and blnCreateNewInstance is True; otherwise the cached
    ''' reference comes back, which may be Nothing. "frmMain" returns whatever SetMainFormInstance
    ''' stored, and unknown names return Nothing.
    ''' </summary>
    Public Function GetFormInstance(ByVal strName As String, ByVal blnCreateNewInstance As Boolean) As Form
        Dim iDongleInterface As clsDongleInterface = clsDongleInterface.GetDongleInterface
        Dim iBadgerMain As clsBadgerMain
        Select Case strName.ToUpper()
            ' Compares against the Name of the default frmCharger instance rather than a literal
            ' string, unlike the other cases.
            Case frmCharger.Name.ToUpper()
                If _frmCharger Is Nothing Then
                    If blnCreateNewInstance Then
                        ' The form is created, registered with clsBadgerMain, then its startup
                        ' engine runs OnLoadEvent, and only after that is the dongle status
                        ' refreshed; the engine is dropped after its one use.
                        _frmCharger = New frmCharger
                        iBadgerMain = clsBadgerMain.GetBadgerMain(_frmCharger)
                        Dim startupEngine As New clsChargerStartup(_frmCharger)
                        startupEngine.OnLoadEvent()
                        startupEngine = Nothing
                        objUIMain.UpdateDongleStatus(iDongleInterface.USBDongle.DongleFound, iDongleInterface.DongleConnected, False)
                    End If
                End If
                Return _frmCharger
            Case "frmREVID".ToUpper()
                If _frmRevID Is Nothing Then
                    If blnCreateNewInstance Then
                        _frmRevID = New frmREVID
                        iBadgerMain = clsBadgerMain.GetBadgerMain(_frmRevID)
                        Dim startupEngine As New clsRevIDStartup(_frmRevID)
                        startupEngine.OnLoadEvent()
                        startupEngine = Nothing
                        ' RevID passes True as the last dongle-status argument, while Charger and
                        ' ADC pass False.
                        objUIMain.UpdateDongleStatus(iDongleInterface.USBDongle.DongleFound, iDongleInterface.DongleConnected, True)
                    End If
                End If
                Return _frmRevID
            Case "frmADC".ToUpper()
                If _frmADC Is Nothing Then
                    If blnCreateNewInstance Then
                        _frmADC = New frmADC
                        iBadgerMain = clsBadgerMain.GetBadgerMain(_frmADC)
                        Dim startupEngine As New clsADCStartup(_frmADC)
                        startupEngine.OnLoadEvent()
                        startupEngine = Nothing
                        objUIMain.UpdateDongleStatus(iDongleInterface.USBDongle.DongleFound, iDongleInterface.DongleConnected, False)
                    End If
                End If
                Return _frmADC
            Case "frmMain".ToUpper()
                Return _frmMain

            Case Else
                Return Nothing
        End Select
    End Function

    Public Sub SetMainFormInstance(ByVal f As frmMain)
        _frmMain = f
    End Sub

    ''' <summary>
    ''' Applies a change from one form control: the register, starting bit, bit count and index go
    ''' to the form's UpdateRegister, the form's checksum is recomputed, and the whole grid is
    ''' re-rendered in the format picked by its radio buttons (format 0).
    ''' </summary>
    Public Sub UIControlChangeNew(ByVal strFormName As String, ByVal lngRegister As Long _
                                  , ByVal bytStartingBit As Byte, ByVal bytNumOfBits As Byte, bytIndex As Byte)

        Select Case strFormName.ToUpper()
            Case "frmCharger".ToUpper()
                'Update register values
                With _frmCharger
                    objRegUpdatesCharger.UpdateRegister(lngRegister, bytStartingBit, bytNumOfBits, bytIndex)
                    .GUICheckSum = objRegUpdatesCharger.FindGUIChecksum()
                    ShowGridData(0, .optFormatBin, .optFormatDec, .optFormatHex, .grdRegisters)
                    ' While gblnRead is set, only the register, checksum and grid are refreshed;
                    ' scrolling to the register, re-enabling controls and, for Charger, redrawing
                    ' the chart happen only when it is False.
                    If Not gblnRead Then
                        ScrollConfigGridByRegister(.grdRegisters, lngRegister)
                        Dim iChargerUI As New clsChargerUI(_frmCharger)
                        iChargerUI.EnableDisabledControls()
                        iChargerUI.PlotChart()
                    End If
                End With

            Case "frmRevId".ToUpper()
                'Update register values
                With _frmRevID
                    objRegUpdatesRevId.UpdateRegister(lngRegister, bytStartingBit, bytNumOfBits, bytIndex)
                    ' RevID takes its checksum from FindChecksum over TRIM registers instead of
                    ' the FindGUIChecksum used by Charger and ADC.
                    .GUICheckSum = objRegUpdatesRevId.FindChecksum(BadgerRegisterType.BadgerRegisterTypes.TRIM)
                    ShowGridData(0, .optFormatBin, .optFormatDec, .optFormatHex, .grdRegisters)
                    If Not gblnRead Then
                        ScrollConfigGridByRegister(.grdRegisters, lngRegister)
                        Dim iRevIDUI As New clsREVIDUI(_frmRevID)
                        iRevIDUI.EnableDisabledControls()
                    End If
                End With

            Case "frmADC".ToUpper()
                'Update register values
                With _frmADC
                    objRegUpdatesADC.UpdateRegister(lngRegister, bytStartingBit, bytNumOfBits, bytIndex)
                    .GUICheckSum = objRegUpdatesADC.FindGUIChecksum()
                    ShowGridData(0, .optFormatBin, .optFormatDec, .optFormatHex, .grdRegisters)
                    If Not gblnRead Then
                        ScrollConfigGridByRegister(.grdRegisters, lngRegister)
                        Dim iADCUI As New clsADCUI(_frmADC)
                        iADCUI.EnableDisabledControls()
                    End If
                End With
            ' Names other than the three module forms change nothing.
            Case Else
                Exit Sub
        End Select
    End Sub
    Sub QuitApplication()
        ' Disconnects the USB dongle first, then closes the main form.
        clsDongleInterface.GetDongleInterface.USBDongle.Disconnect()
        _frmMain.Close()
    End Sub
    Sub LoadUI()
        ' Locates the part's slave address before clsStartup is created; the startup object is
        ' only constructed and then dropped at once.
        FindSlaveAddress()
        Dim iStart As New clsStartup
        iStart = Nothing
    End Sub

    ''' <summary>
    ''' Asks for confirmation: Yes lets the close go ahead and disposes and closes every open form
    ''' except the main one, No sets e.Cancel to keep the application open. Any exception while
    ''' closing the other forms is swallowed so the exit goes on.
    ''' </summary>
    Sub UnloadUI(e As FormClosingEventArgs)
        If MsgBox("Exit program?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            e.Cancel = False
            Try
                'Dispose the forms' instances first and then close them
                'Cannot close objects inside the For loop since an error will occur
                Dim iOpenForms As New List(Of Form)
                For Each objform In Application.OpenForms
                    ' Forms are matched by Name, so any form named "frmMain" stays out of the
                    ' list.
                    If CType(objform, Form).Name <> "frmMain" Then iOpenForms.Add(CType(objform, Form))
                Next
                For Each form As Form In iOpenForms
                    form.Dispose()
                    form.Close()
                Next

            Catch ex As Exception

            End Try
        Else
            e.Cancel = True
        End If
    End Sub
    Sub RegistersComboClick(ByVal cbo As ComboBox, ByVal grd As DataGridView)
        ' Each combo item is a BadgerList whose ItemData holds the register's full address, and
        ' the grid scrolls to the row carrying that address.
        Dim i As BadgerList = cbo.Items.Item(cbo.SelectedIndex)
        ScrollConfigGridByRegister(grd, i.ItemData)
    End Sub
    Sub grd_Cellenter(ByVal grd As DataGridView)

        ' Keeps a module form in step with the grid row just entered. It reads the hex address
        ' from column 0, selects the matching combo item, and shows the access and register type.
        ' It then pushes grid values into registers and controls and highlights the controls for
        ' that register. Nothing happens until the form's module-loaded flag is set.
        Dim strName As String = grd.FindForm.Name
        Select Case strName.ToUpper()
            Case "frmCharger".ToUpper()
                If clsChargerGlobals.gblnIsModuleFormLoaded Then
                    ' Column 0 holds the address as bare hex digits; the "&h" prefix makes VB's
                    ' string conversion read it as hexadecimal, so "1A3" stands for 419.
                    Dim iBR As BadgerRegister = objRegUpdatesCharger.GetBadgerRegisterFromAddress("&h" & grd.CurrentRow.Cells(0).Value)
                    If Not IsNothing(_frmCharger.ActiveControl) Then
                        ' The combo is left alone while it holds focus, so a selection the user is
                        ' making there is not overwritten; otherwise the first item whose ItemData
                        ' equals the register's full address is selected.
                        If _frmCharger.ActiveControl.Name.ToUpper() <> "cboRegisters".ToUpper Then
                            For Each i As BadgerList In _frmCharger.cboRegisters.Items
                                If i.ItemData = iBR.FullAddress Then
                                    _frmCharger.cboRegisters.SelectedItem = i
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    Dim regAccessType As New RegisterAccessType
                    _frmCharger.lblRegisterAttrib.Text = "Access Type: " & regAccessType.GetAccessTypeName(iBR.ReadWriteAttribute) _
                        & IIf(iBR.Sec_Lock_Access = 1, ".", "") 'If secured access is required, then add a '.' after access type
                    ' The type object is built with APP_CONFIG here but with TRIM for RevID and
                    ' ADC; the label text itself comes from GetRegisterTypeFromId on the
                    ' register's own Type.
                    Dim regTypeObj As New BadgerRegisterType(BadgerRegisterType.BadgerRegisterTypes.APP_CONFIG)
                    _frmCharger.lblRegisterType.Text = "Register Type: " & regTypeObj.GetRegisterTypeFromId(iBR.Type)
                    ' Runs before highlighting so the controls already reflect the grid's current
                    ' text.
                    UpdateValuesFromGrid(strName)
                    Dim iChargerUI As New clsChargerUI(_frmCharger)
                    iChargerUI.HighlightControlPerReg(iBR.FullAddress)
                End If
            Case "frmRevId".ToUpper()
                If clsREVIDGlobals.gblnIsModuleFormLoaded Then
                    Dim iBR As BadgerRegister = objRegUpdatesRevId.GetBadgerRegisterFromAddress("&h" & grd.CurrentRow.Cells(0).Value)
                    If Not IsNothing(_frmRevID.ActiveControl) Then
                        If _frmRevID.ActiveControl.Name.ToUpper() <> "cboRegisters".ToUpper Then
                            For Each i As BadgerList In _frmRevID.cboRegisters.Items
                                If i.ItemData = iBR.FullAddress Then
                                    _frmRevID.cboRegisters.SelectedItem = i
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    Dim regAccessType As New RegisterAccessType
                    _frmRevID.lblRegisterAttrib.Text = "Access Type: " & regAccessType.GetAccessTypeName(iBR.ReadWriteAttribute) _
                        & IIf(iBR.Sec_Lock_Access = 1, ".", "") 'If secured access is required, then add a '.' after access type
                    Dim regTypeObj As New BadgerRegisterType(BadgerRegisterType.BadgerRegisterTypes.TRIM)
                    _frmRevID.lblRegisterType.Text = "Register Type: " & regTypeObj.GetRegisterTypeFromId(iBR.Type)
                    UpdateValuesFromGrid(strName)

                    Dim iRevIDUI As New clsREVIDUI(_frmRevID)
                    iRevIDUI.HighlightControlPerReg(iBR.FullAddress)
                End If
            Case "frmADC".ToUpper()
                If clsADCGlobals.gblnIsModuleFormLoaded Then
                    Dim iBR As BadgerRegister = objRegUpdatesADC.GetBadgerRegisterFromAddress("&h" & grd.CurrentRow.Cells(0).Value)
                    If Not IsNothing(_frmADC.ActiveControl) Then
                        If _frmADC.ActiveControl.Name.ToUpper() <> "cboRegisters".ToUpper Then
                            For Each i As BadgerList In _frmADC.cboRegisters.Items
                                If i.ItemData = iBR.FullAddress Then
                                    _frmADC.cboRegisters.SelectedItem = i
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    Dim regAccessType As New RegisterAccessType
                    _frmADC.lblRegisterAttrib.Text = "Access Type: " & regAccessType.GetAccessTypeName(iBR.ReadWriteAttribute) _
                        & IIf(iBR.Sec_Lock_Access = 1, ".", "") 'If secured access is required, then add a '.' after access type
                    Dim regTypeObj As New BadgerRegisterType(BadgerRegisterType.BadgerRegisterTypes.TRIM)
                    _frmADC.lblRegisterType.Text = "Register Type: " & regTypeObj.GetRegisterTypeFromId(iBR.Type)
                    UpdateValuesFromGrid(strName)
                    Dim iADCUI As New clsADCUI(_frmADC)
                    iADCUI.HighlightControlPerReg(iBR.FullAddress)
                End If

        End Select
    End Sub

    Sub grd_EditingControlShowing(grd As DataGridView, e As DataGridViewEditingControlShowingEventArgs)
        ' e.Control is cast to TextBox, so every editable cell here is expected to use a text-box
        ' editor.
        Dim tb As TextBox = e.Control
        'this code is likely to be called multiple times and we must make sure
        'we only register the event handler once
        RemoveHandler tb.KeyPress, AddressOf TextBox_KeyPress
        AddHandler tb.KeyPress, AddressOf TextBox_KeyPress

        ' As with KeyPress, RemoveHandler does nothing when the handler is not attached, so this
        ' pair leaves exactly one LostFocus subscription whether or not the TextBox was hooked
        ' before.
        RemoveHandler tb.LostFocus, AddressOf Textbox_LostFocus
        AddHandler tb.LostFocus, AddressOf Textbox_LostFocus

        ' Column 1 holds the register value and is limited to two characters, one hex byte such as
        ' "FF"; MaxLength 0 removes the limit in other columns.
        Select Case grd.CurrentCell.ColumnIndex
            Case 1
                tb.MaxLength = 2
            Case Else
                tb.MaxLength = 0
        End Select
    End Sub
    Sub TextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        TextBoxKeyPress(sender, e)
    End Sub
    Sub Textbox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        TextBoxLostFocus(sender)
    End Sub

    ''' <summary> Helper function for Forms to add restrictions for a textbox such as only hex chars. </summary>
    ''' <param name="e">Keypressed event args.</param>
    ''' <param name="strFormName">Name of the form on which the keypress event occured.</param>
    ''' <remarks></remarks>
    Private Sub TextBoxKeyPressHelper(ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal strFormName As String)
        ' The key is upper-cased before testing, so "a" becomes "A" and passes as a hex digit.
        ' Codes up to 26, such as Backspace (8), always pass; above that only 0-9 and A-F pass, so
        ' "G" or a space is blocked by setting Handled.
        e.KeyChar = Char.ToUpper(e.KeyChar)
        If Asc(e.KeyChar) > 26 Then
            ' InStr returns the 1-based position or 0, and any non-zero position counts as True.
            If InStr("1234567890ABCDEF", e.KeyChar) Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else
            e.Handled = False
        End If
    End Sub
    Sub TextBoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' sender is late-bound and any error from the helper is ignored, so a key press never
            ' raises from here.
            TextBoxKeyPressHelper(e, sender.findform.name)
        Catch
        End Try
    End Sub

    ''' <summary> Helper function for Forms to update the grids when the textbox loses focus. </summary>
    ''' <param name="sender">Object that triggered the event.</param>
    ''' <param name="grd">DataGridView to update.</param>
    ''' <param name="lstRegs">List of BadgerRegister objects that'll be used to update grid.</param>
    ''' <remarks></remarks>
    Private Sub TextBoxLostFocusHelper(ByVal sender As Object, ByVal grd As DataGridView, ByVal lstRegs As List(Of BadgerRegister))
        ' Commits an edit of column 1. The text is trimmed and left-padded to two characters, so
        ' "5" becomes "05", then written back to the cell. It is pushed into the registers, then
        ' to the controls and checksum, and the grid is re-rendered in hex. Edits to other columns
        ' exit with nothing changed.
        Dim strName As String = grd.FindForm.Name
        Select Case strName.ToUpper()
            Case "frmCharger".ToUpper()
                Dim i As Integer = grd.CurrentCell.ColumnIndex
                Select Case i
                    Case 1
                        Dim strVal As String = CType(sender, TextBox).Text.Trim
                        strVal = strVal.PadLeft(2, "0")
                        grd.CurrentRow.Cells(1).Value = strVal
                        Dim iChargerUI As New clsChargerUI(_frmCharger)
                        iChargerUI.UpdateRegValuesFromGrid()
                        UpdateControlsFromRegs(strName)
                        iChargerUI.ShowRegValues(lstRegs, BadgerControls.BaseIndex.HEXADECIMAL)   'Byte 16 for Hex
                    Case Else
                        ' Do nothing
                        Exit Sub
                End Select

            Case "frmRevId".ToUpper()
                Dim i As Integer = grd.CurrentCell.ColumnIndex
                Select Case i
                    Case 1
                        Dim strVal As String = CType(sender, TextBox).Text.Trim
                        strVal = strVal.PadLeft(2, "0")
                        grd.CurrentRow.Cells(1).Value = strVal
                        Dim iRevIDUI As New clsREVIDUI(_frmRevID)
                        iRevIDUI.UpdateRegValuesFromGrid()
                        UpdateControlsFromRegs(strName)
                        iRevIDUI.ShowRegValues(lstRegs, BadgerControls.BaseIndex.HEXADECIMAL)     'Byte 16 for Hex
                    Case Else
                        ' Do nothing
                        Exit Sub
                End Select

            Case "frmADC".ToUpper()
                Dim i As Integer = grd.CurrentCell.ColumnIndex
                Select Case i
                    Case 1
                        Dim strVal As String = CType(sender, TextBox).Text.Trim
                        strVal = strVal.PadLeft(2, "0")
                        grd.CurrentRow.Cells(1).Value = strVal
                        Dim iADCUI As New clsADCUI(_frmADC)
                        iADCUI.UpdateRegValuesFromGrid()
                        UpdateControlsFromRegs(strName)
                        iADCUI.ShowRegValues(lstRegs, BadgerControls.BaseIndex.HEXADECIMAL)   'Byte 16 for Hex
                    Case Else
                        ' Do nothing
                        Exit Sub
                End Select

        End Select
    End Sub
    Sub TextBoxLostFocus(ByVal sender As Object)
        ' Mono takes the editing box out of the grid before its LostFocus, so the form is found
        ' through the grid it edits.
        Select Case sender.EditingControlDataGridView.findform.name.toupper
            Case "frmCharger".ToUpper()
                Dim lstBadgerRegisters As List(Of BadgerRegister) = objRegUpdatesCharger.Registers
                TextBoxLostFocusHelper(sender, _frmCharger.grdRegisters, lstBadgerRegisters)
            Case "frmRevId".ToUpper()
                Dim lstBadgerRegisters As List(Of BadgerRegister) = objRegUpdatesRevId.Registers
                TextBoxLostFocusHelper(sender, _frmRevID.grdRegisters, lstBadgerRegisters)
            Case "frmADC".ToUpper()
                Dim lstBadgerRegisters As List(Of BadgerRegister) = objRegUpdatesADC.Registers
                TextBoxLostFocusHelper(sender, _frmADC.grdRegisters, lstBadgerRegisters)
            Case Else
                Exit Sub
        End Select
    End Sub

    Sub UpdateValuesFromGrid(ByVal strFormName As String)
        ' Order matters: grid text goes into the register values, registers go out to the controls
        ' and checksum, then the grid is re-rendered in hex from the registers; Charger also
        ' redraws its chart.
        Select Case strFormName.ToUpper()
            Case "frmCharger".ToUpper()
                'Update register values from grid
                Dim lstBadgerRegisters As List(Of BadgerRegister) = objRegUpdatesCharger.Registers
                Dim iChargerUI As New clsChargerUI(_frmCharger)
                iChargerUI.UpdateRegValuesFromGrid()
                UpdateControlsFromRegs(strFormName)
                iChargerUI.ShowRegValues(lstBadgerRegisters, BadgerControls.BaseIndex.HEXADECIMAL)  'Byte 16 for Hex
                iChargerUI.PlotChart()

            Case "frmRevId".ToUpper()
                'Update register values from grid
                Dim lstBadgerRegisters As List(Of BadgerRegister) = objRegUpdatesRevId.Registers
                Dim iRevIDUI As New clsREVIDUI(_frmRevID)
                iRevIDUI.UpdateRegValuesFromGrid()
                UpdateControlsFromRegs(strFormName)
                iRevIDUI.ShowRegValues(lstBadgerRegisters, BadgerControls.BaseIndex.HEXADECIMAL)     'Byte 16 for Hex

            Case "frmADC".ToUpper()
                'Update register values from grid
                Dim lstBadgerRegisters As List(Of BadgerRegister) = objRegUpdatesADC.Registers
                Dim iADCUI As New clsADCUI(_frmADC)
                iADCUI.UpdateRegValuesFromGrid()
                UpdateControlsFromRegs(strFormName)
                iADCUI.ShowRegValues(lstBadgerRegisters, BadgerControls.BaseIndex.HEXADECIMAL)   'Byte 16 for Hex

        End Select
    End Sub
    Sub UpdateControlsFromRegs(ByVal strFormName As String)
        'Update controls from register update object

        Select Case strFormName.ToUpper()
            Case "frmCharger".ToUpper()
                'Update register values from grid
                objRegUpdatesCharger.DefaultUnusedBitsToZero()
                Dim iChargerUI As New clsChargerUI(_frmCharger)
                iChargerUI.ReadRegToCtrls()
                _frmCharger.GUICheckSum = objRegUpdatesCharger.FindGUIChecksum()

            Case "frmRevId".ToUpper()
                'Update register values from grid
                objRegUpdatesRevId.DefaultUnusedBitsToZero()
                Dim iRevIDUI As New clsREVIDUI(_frmRevID)
                iRevIDUI.ReadRegToCtrls()
                _frmRevID.GUICheckSum = objRegUpdatesRevId.FindChecksum(BadgerRegisterType.BadgerRegisterTypes.TRIM)


            Case "frmADC".ToUpper()
                'Update register values from grid
                objRegUpdatesADC.DefaultUnusedBitsToZero()
                Dim iADCUI As New clsADCUI(_frmADC)
                iADCUI.ReadRegToCtrls()
                _frmADC.GUICheckSum = objRegUpdatesADC.FindGUIChecksum()
        End Select
    End Sub

    ''' <summary>
    ''' Writes every row's value column from the form's register object. intFormat 0 means the radio
    ''' buttons choose the base, and any other value forces that base.
    ''' </summary>
    Sub ShowGridData(ByVal intFormat As Integer, ByVal optBin As RadioButton, ByVal optDec As RadioButton, ByVal optHex As RadioButton, ByVal grd As DataGridView)
        Dim blnGuiFormLoaded As Boolean = False
        Dim ObjBadgerRegisters
        If Not IsNothing(grd.FindForm) Then
            Select Case grd.FindForm.Name.ToUpper()
                Case "frmCharger".ToUpper()
                    blnGuiFormLoaded = clsChargerGlobals.gblnIsModuleFormLoaded
                    ObjBadgerRegisters = clsRegisterUpdatesCharger.GetRegUpdates
                Case "frmRevId".ToUpper()
                    blnGuiFormLoaded = clsREVIDGlobals.gblnIsModuleFormLoaded
                    ObjBadgerRegisters = clsRegisterUpdatesREVID.GetRegUpdates
                Case "frmADC".ToUpper()
                    blnGuiFormLoaded = clsADCGlobals.gblnIsModuleFormLoaded
                    ObjBadgerRegisters = clsRegisterUpdatesADC.GetRegUpdates
                ' Grids on any other form are left as they are.
                Case Else
                    Exit Sub
            End Select
            ' Until the module-loaded flag is set, no cell is written.
            If blnGuiFormLoaded Then
                Dim iCommonFunc As New clsCommonFunctions
                If intFormat = 0 Then   'Byte 0 here to signify the first four radio buttons - Hex, Bin, Dec, Default in grid
                    ' When more than one radio is checked the last test wins, Hex over Dec over
                    ' Bin; with none checked intFormat stays 0 and no case below matches, so the
                    ' cells keep their text.
                    If optBin.Checked Then intFormat = BadgerControls.BaseIndex.BINARY
                    If optDec.Checked Then intFormat = BadgerControls.BaseIndex.DECIMAL
                    If optHex.Checked Then intFormat = BadgerControls.BaseIndex.HEXADECIMAL
                End If
                With grd
                    Dim lngRegisterAddress As Long
                    Dim objBR As BadgerRegister
                    For i As Integer = 0 To .Rows.Count - 1
                        ' Column 0 text is read as hex, so "&h" + "A0" converts to 160.
                        lngRegisterAddress = "&h" + CStr(.Rows(i).Cells(0).Value)
                        objBR = ObjBadgerRegisters.GetBadgerRegisterFromAddress(lngRegisterAddress)
                        Select Case intFormat
                            Case BadgerControls.BaseIndex.HEXADECIMAL 'Show hex
                                ' Widths differ per base: a value of 5 shows as "05" in hex, "005"
                                ' in decimal and "00000101" in binary.
                                .Rows(i).Cells(1).Value = Hex(objBR.RegisterValue).PadLeft(2, "0")
                            Case BadgerControls.BaseIndex.DECIMAL 'Show Dec
                                .Rows(i).Cells(1).Value = objBR.RegisterValue.ToString.PadLeft(3, "0")
                            Case BadgerControls.BaseIndex.BINARY 'Show Binary
                                .Rows(i).Cells(1).Value = iCommonFunc.ConvertDecToBaseN(objBR.RegisterValue, 2).PadLeft(8, "0")
                        End Select
                    Next
                End With
            End If
        End If
    End Sub
    Sub LoadChart2()
        Dim iCharger As New clsChargerUI(_frmCharger)

        iCharger.LoadChart2()
    End Sub
    Sub PlotChart()
        ' Redraws the chart only when a Charger form exists.
        If Not IsNothing(_frmCharger) Then
            Dim iCharger As New clsChargerUI(_frmCharger)
            iCharger.PlotChart()
        End If
    End Sub

    Sub LoadDefaults(ByVal strForm As String)
        ' Restores register defaults for one form. Controls are enabled first and the defaults are
        ' loaded into the register object. Controls, checksum and grid are then refreshed from it,
        ' and the grid is scrolled to the row for address 0. Charger also redraws its chart.
        Select Case strForm.ToUpper
            Case "frmCharger".ToUpper()
                Dim iChargerSetup As New clsChargerUI(_frmCharger)
                iChargerSetup.EnableDisableControls(True)
                objRegUpdatesCharger.LoadDefaults()
                UpdateControlsFromRegs(strForm)
                iChargerSetup.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL)     'Byte value = 16 for Hex
                ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)
                iChargerSetup.PlotChart()

            Case "frmRevId".ToUpper
                Dim iRevIDSetup As New clsREVIDUI(_frmRevID)
                iRevIDSetup.EnableDisableControls(True)
                objRegUpdatesRevId.LoadDefaults()
                UpdateControlsFromRegs(strForm)
                iRevIDSetup.ShowRegValues(objRegUpdatesRevId.Registers, BadgerControls.BaseIndex.HEXADECIMAL)   'Byte value = 16 for Hex
                ScrollConfigGridByRegister(_frmRevID.grdRegisters, 0)

            Case "frmADC".ToUpper()
                Dim iADCSetup As New clsADCUI(_frmADC)
                iADCSetup.EnableDisableControls(True)
                objRegUpdatesADC.LoadDefaults()
                UpdateControlsFromRegs(strForm)
                iADCSetup.ShowRegValues(objRegUpdatesADC.Registers, BadgerControls.BaseIndex.HEXADECIMAL)   'Byte value = 16 for Hex
                ScrollConfigGridByRegister(_frmADC.grdRegisters, 0)

        End Select
    End Sub
    Sub SaveHexFileCharger()
        ' A cancelled dialog, or an error while showing it, leaves the name empty, and then
        ' nothing is written in the second block.
        Dim strFileName As String = ""
        Try
            With frmMain.SaveFileDialog1
                .FileName = strFileName
                .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    strFileName = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Try
            ' The file object receives the form's current checksum, and CreateXML and
            ' WriteConfigCSV both receive the chosen name.
            With New clsHexFileCharger(_frmCharger.GUICheckSum)
                If strFileName.Length <> 0 Then
                    .CreateXML(strFileName)
                    .WriteConfigCSV(strFileName)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub LoadHexFileCharger(Optional ByVal strPath As String = "")
        Try
            With New clsHexFileCharger(_frmCharger.GUICheckSum)
                ' The flag stays True for the whole load and is cleared in Finally, even when the
                ' load fails.
                gblnReadingFromHexFile = True
                Dim intResult As Integer
                Try
                    intResult = .ReadXML("Select hex file", strPath)
                Catch ex As Exception
                    ' A file that fails partway may have updated some registers, so the form is
                    ' still refreshed from them below.
                    MessageBox.Show(ex.Message)
                End Try
                ' Nothing compares as 0 for an Integer, so only a negative result skips the
                ' refresh; 0 or a positive result updates controls, grid and chart and scrolls
                ' back to the first register.
                If intResult < Nothing Then
                    'Error
                Else
                    UpdateControlsFromRegs(_frmCharger.Name)
                    Dim iChargerSetup As New clsChargerUI(_frmCharger)
                    iChargerSetup.ShowRegValues(objRegUpdatesCharger.Registers, BadgerControls.BaseIndex.HEXADECIMAL) 'Byte 16 for Hex
                    iChargerSetup.PlotChart()
                    ScrollConfigGridByRegister(_frmCharger.grdRegisters, 0)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            gblnReadingFromHexFile = False
        End Try
    End Sub
    Sub SaveHexFileADC()
        Dim strFileName As String = ""
        Try
            With frmMain.SaveFileDialog1
                .FileName = strFileName
                .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    strFileName = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Try
            ' Same flow as the Charger save, but six thermistor numbers from the form are handed
            ' to the file object before it writes.
            With New clsHexFileADC(_frmADC.GUICheckSum)
                If strFileName.Length <> 0 Then
                    ' Dim (5) gives six elements, indexes 0 to 5: battery R1, RT and Beta, then
                    ' skin R1, RT and Beta; LoadHexFileADC reads them back in this order.
                    Dim dblThermParams(5) As Double
                    dblThermParams(0) = _frmADC.txtBatteryThermR1.Value
                    dblThermParams(1) = _frmADC.txtBatteryThermRT.Value
                    dblThermParams(2) = _frmADC.txtBatteryThermBeta.Value
                    dblThermParams(3) = _frmADC.txtSkinThermR1.Value
                    dblThermParams(4) = _frmADC.txtSkinThermRT.Value
                    dblThermParams(5) = _frmADC.txtSkinThermBeta.Value
                    .ThermParams = dblThermParams
                    .CreateXML(strFileName)
                    .WriteConfigCSV(strFileName)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub LoadHexFileADC(Optional ByVal strPath As String = "")
        Try
            With New clsHexFileADC(_frmADC.GUICheckSum)
                gblnReadingFromHexFile = True
                ' As in LoadHexFileCharger, only a negative result skips the refresh.
                If .ReadXML("Select hex file", strPath) < Nothing Then

                Else
                    _frmADC.txtBatteryThermR1.Value = .ThermParams(0)
                    _frmADC.txtBatteryThermRT.Value = .ThermParams(1)
                    _frmADC.txtBatteryThermBeta.Value = .ThermParams(2)
                    _frmADC.txtSkinThermR1.Value = .ThermParams(3)
                    _frmADC.txtSkinThermRT.Value = .ThermParams(4)
                    _frmADC.txtSkinThermBeta.Value = .ThermParams(5)
                    ' The file's thermistor values go both to the form fields and to the ADC
                    ' encoding object, before UpdateControlsFromRegs runs.
                    Dim objEncoding As clsADCEncoding = clsADCEncoding.GetADCEncoding()
                    objEncoding.Battery_Temp_R1 = .ThermParams(0)
                    objEncoding.Battery_Temp_RT0 = .ThermParams(1)
                    objEncoding.Battery_Temp_Beta = .ThermParams(2)
                    objEncoding.Skin_Temp_R1 = .ThermParams(3)
                    objEncoding.Skin_Temp_RT0 = .ThermParams(4)
                    objEncoding.Skin_Temp_Beta = .ThermParams(5)
                    UpdateControlsFromRegs(_frmADC.Name)
                    Dim iADCSetup As New clsADCUI(_frmADC)
                    iADCSetup.ShowRegValues(objRegUpdatesADC.Registers, BadgerControls.BaseIndex.HEXADECIMAL) 'Byte 16 for Hex
                    ScrollConfigGridByRegister(_frmADC.grdRegisters, 0)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            gblnReadingFromHexFile = False
        End Try
    End Sub

    Sub PrintFile(blnTextHeader As Boolean, blnTrim As Boolean, blnOldRev As Boolean, intCSIRNum() As Integer)
        Dim strFileName, strCustomer, strCSIR As String
        ' Without a Charger form a message is shown and nothing is printed.
        If IsNothing(_frmCharger) Then
            MsgBox("Charger form is not loaded." & vbCrLf & _
                   "Please load the Charger form, select settings and try again.")
            Exit Sub
        Else
            strFileName = GetFileNameFromUser("")
            ' The customer and CSIR prompts appear even after the file dialog was cancelled; only
            ' a non-empty file name leads to printing.
            strCustomer = InputBox("Enter customer name: ")
            strCSIR = InputBox("Enter part name/CSIR: ")
            If strFileName.Length <> 0 Then
                With New clsPrint()
                    .PrintFile(strFileName, strCustomer, strCSIR, intCSIRNum, "SMB1380", True)
                    ' A second file is made with ".txt" replaced by "_Customer.txt" and the last
                    ' argument False, so "report.txt" also yields "report_Customer.txt".
                    .PrintFile(strFileName.Replace(".txt", "_Customer.txt"), strCustomer, strCSIR, intCSIRNum, "SMB1380", _
                               False)
                End With
            End If
        End If
    End Sub

    ''' <summary> Opens a saveFileDialog and returns the name of file selected by user. </summary>
    ''' <returns> Name of file as string. </returns>
    ''' <remarks></remarks>
    Function GetFileNameFromUser(ByVal strTitle As String, Optional ByVal strFileName As String = "") As String
        ' Returns the chosen path, or strFileName unchanged when the dialog is cancelled or fails;
        ' strTitle becomes the dialog caption.
        Try
            With frmMain.SaveFileDialog1
                .FileName = strFileName
                .Filter = "Text files (*.txt)|*.txt|All files|*.*"
                .Title = strTitle
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    strFileName = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try
        Return strFileName
    End Function

    Function PrintCSIR(ByVal strFileName As String, strCustomer As String, strCSIR As String, _
                       intCSIRNum() As Integer, blnCSIRNum As Boolean _
                       , strPartName As String) As Integer
        ' Return codes: -5 without a Charger form, -6 without an ADC form, -8 for an empty file
        ' name; otherwise clsCSIR.PrintCSIR's result is passed through.
        If IsNothing(_frmCharger) Then
            MsgBox("Charger form is not loaded." & vbCrLf & _
                   "Please load the Charger form, select settings and try again.")
            Return -5
        Else
            If IsNothing(_frmADC) Then
                MsgBox("ADC form is not loaded." & vbCrLf & _
                       "Please load the ADC form, select settings and try again.")
                Return -6
            Else
                If strFileName.Length <> 0 Then
                    Dim iPrint As New clsCSIR
                    Return iPrint.PrintCSIR(strFileName, strCustomer, strCSIR, intCSIRNum, blnCSIRNum, strPartName)
                Else
                    Return -8
                End If
            End If
        End If
    End Function

    Sub CopyRegisterAddressToTag(ByVal ctlInput As Control)
        ' Walks the control tree depth-first; a control with children is only recursed into, and a
        ' childless control whose type name starts with "Badger" gets its Register copied into
        ' Tag, so a BadgerPanel holding controls is not tagged itself while an empty one is.
        If ctlInput.HasChildren() Then
            For Each ctlChild As Control In ctlInput.Controls
                CopyRegisterAddressToTag(ctlChild)
            Next
        ElseIf ctlInput.GetType().Name.ToUpper().StartsWith("BADGER") Then
            Select Case ctlInput.GetType().Name.ToUpper
                Case "BadgerCheckBox".ToUpper
                    ctlInput.Tag = CType(ctlInput, BadgerControls.BadgerCheckBox).Register
                Case "BadgerPanel".ToUpper
                    ctlInput.Tag = CType(ctlInput, BadgerControls.BadgerPanel).Register
                Case "BadgerRadioButton".ToUpper
                    ctlInput.Tag = CType(ctlInput, BadgerControls.BadgerRadioButton).Register
                Case "BadgerComboBox".ToUpper
                    ctlInput.Tag = CType(ctlInput, BadgerControls.BadgerComboBox).Register
            End Select
        End If
    End Sub
    Sub ScrollConfigGridByRegister(ByVal grd As DataGridView, ByVal lngReg As Long)
        Try
            Dim iRow As DataGridViewRow
            Dim iFullRows As Integer
            For Each iRow In grd.Rows
                ' The loop goes on after a match, so if two rows carried the same address the last
                ' one would end up selected.
                If CLng("&h" & iRow.Cells(0).Value) = lngReg Then
                    grd.CurrentCell = iRow.Cells(0)
                    grd.Rows(iRow.Index).Selected = True
                    iFullRows = grd.DisplayedRowCount(False) - 1
                    ' Scrolls in whole pages of displayed rows minus one: with 10 rows displayed
                    ' the page is 9, so row 20 gives 20 \ 9 * 9 = 18 as the first row shown.
                    grd.FirstDisplayedScrollingRowIndex = iRow.Index \ iFullRows * iFullRows
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub
    Sub CloseModuleForms()
        ' After confirmation, collects the open Charger, RevID and ADC forms first, then disposes
        ' and closes each and clears its cached reference so GetFormInstance builds a new one;
        ' only Charger also resets its module-loaded flag.
        If MsgBox("All the open forms will be closed.  Continue?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Dim openForms As New List(Of Form)
            For Each objform In Application.OpenForms
                Select Case CType(objform, Form).Name.ToUpper
                    Case "frmCharger".ToUpper, _
                        "frmREVID".ToUpper, _
                        "frmADC".ToUpper
                        openForms.Add(objform)
                    Case Else
                End Select
            Next

            For Each form As Form In openForms
                form.Dispose()
                form.Close()
                Select Case form.Name.ToUpper
                    Case "frmCharger".ToUpper
                        _frmCharger = Nothing
                        clsChargerGlobals.gblnIsModuleFormLoaded = False
                    Case "frmREVID".ToUpper
                        _frmRevID = Nothing
                    Case "frmADC".ToUpper
                        _frmADC = Nothing
                End Select
            Next
        End If

    End Sub
    Sub SambaMode(ByVal f As frmMain)

        ' After the login dialog accepts the password, sets gblnSambaMode, makes the main form 340
        ' pixels high, reveals the engineering controls and asks to close the module forms.
        LoginForm1.ShowDialog()
        With f
            If LoginForm1.CheckPassword Then
                gblnSambaMode = True
                .Height = 340
                .cmdVerifyCSIR.Visible = True
                .cmdWriteCSIR.Visible = True
                .lblEngineeringMode.Visible = True
                .cmdLoadConfigFile.Visible = True
                .cmdVerifyCSIR.Visible = True
                .cmdGP.Visible = True
                .mnuOTPBurnInstructions.Visible = True
                .ReportBugRequestNewFeatureToolStripMenuItem.Visible = True
                .cmdJira.Visible = True
                .cmdRevID.Visible = True
                CloseModuleForms()
                ' Two groups of application titles switch the bus type to TF3P0 or TF1P5; any
                ' other title keeps the current bus.
                Select Case My.Application.Info.Title.ToString.ToUpper
                    Case "PmicViGUI".ToUpper, "FSI.exe".ToUpper
                        gI2CType = clsProjectGlobals.I2CType.TF3P0
                        ' ChangeI2CMaster must follow the gI2CType change because it chooses the
                        ' wrapper from that global; UpdateDongleStatus then shows the TF types as
                        ' connected.
                        Controller.ChangeI2CMaster()
                        UpdateDongleStatus()
                    Case "PMIC_VI_Lab_Bench_Scripter".ToUpper, "PmicViLib".ToUpper
                        gI2CType = clsProjectGlobals.I2CType.TF1P5
                        Controller.ChangeI2CMaster()
                        UpdateDongleStatus()
                End Select
            End If
        End With
    End Sub
    ''' <summary> Opens a dialog that enables the engineering mode for the specified form. </summary>
    ''' <param name="strName">Name of the form on which to enable engineering mode.</param>
    ''' <remarks></remarks>
    Sub SambaMode1(ByVal strName As String)
        ' Shows the login dialog modally; on success, engineering items appear on the named form
        ' when it exists, and Charger also gains its engineering and trim tab pages.
        With LoginForm1
            .ShowDialog()
            If .CheckPassword Then
                Select Case strName.ToUpper
                    Case "frmMain".ToUpper
                        With frmMain
                            .cmdFGOTP.Visible = True
                            .cmdVerifyCSIR.Visible = True
                            .cmdWriteCSIR.Visible = True
                            .lblEngineeringMode.Visible = True
                        End With
                    Case "frmCharger".ToUpper
                        If Not IsNothing(_frmCharger) Then
                            With _frmCharger
                                .llblIpCat.Visible = True
                                .tabMain.TabPages.Add(.tabEngConfig)
                                .tabMain.TabPages.Add(.tabTrim)
                            End With
                        End If
                    Case "frmREVID".ToUpper
                        If Not IsNothing(_frmRevID) Then
                            With _frmRevID
                                .llblIpCat.Visible = True
                            End With
                        End If
                    Case "frmADC".ToUpper
                        If Not IsNothing(_frmADC) Then
                            With _frmADC
                                .llblIpCat.Visible = True
                            End With
                        End If
                    Case Else
                End Select
                ' Set whenever the password passes, even for an unknown name or a form that is not
                ' loaded.
                gblnSambaMode = True
            End If
        End With

    End Sub

    Sub SelectPartRevision()
        'Show Silicon revision select form
        Dim fSiRev As New frmSelectSiRev()
        ' The dialog is shown modally, owned by the main form, unless it disposed itself while
        ' being built; the Charger controls are refreshed for the revision afterwards in either
        ' case.
        If fSiRev.IsDisposed Then
            'Do nothing
        Else
            fSiRev.ShowDialog(_frmMain)
        End If
        UpdatePartRevision()
    End Sub
    Sub UpdatePartRevision()
        If Not IsNothing(_frmCharger) Then
            Dim iChargerUI As New clsChargerUI(_frmCharger)
            iChargerUI.UpdateControlsPerSiliconRev()
        End If
    End Sub
    Sub GetSiliconRevFromRevId(ByVal bytMajorRev As Byte, ByVal bytMinorRev As Byte)
        ' Builds a four-character key from two hex bytes: major 1 and minor 1 give "01" & "01" =
        ' "0101", which maps to "1.1". Any combination not listed, such as "0300", falls back to
        ' "2.0".
        Dim strRev As String = (Hex(bytMajorRev)).PadLeft(2, "0") & (Hex(bytMinorRev)).PadLeft(2, "0")

        Select Case strRev
            Case "0100"
                gstrPartRevision = "1.0"
            Case "0101"
                gstrPartRevision = "1.1"
            Case "0200"
                gstrPartRevision = "2.0"
            Case Else
                gstrPartRevision = "2.0"
        End Select
    End Sub
    Function GetApplicationProductName() As String
        ' Returns the assembly's simple name, which also serves as the application key for
        ' GetSetting.
        Return System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
    End Function
    ''' <summary> Function that returns the CSIR name based on the content of passed registers. </summary>
    ''' <param name="intReg9F1">Value of the register located at 0x9F1 of the part.</param>
    ''' <param name="intReg9F2">Value of the register located at 0x9F2 of the part.</param>
    ''' <param name="strPartName">Name of the part.</param>
    ''' <returns>Name of the CSIR as string.</returns>
    ''' <remarks></remarks>
    Function GetCSIRNameFromReg(ByVal intReg9F1 As Integer, intReg9F2 As Integer _
                                , strPartName As String) As String
        ' Convert.ToString with base 16 yields lowercase digits, and the 0x9F2 byte comes first:
        ' 0x9F1 = 5 and 0x9F2 = 58 give "CSIR_3a05".
        Dim strReg9F1 As String = Convert.ToString(intReg9F1, 16).PadLeft(2, "0")
        Dim strReg9F2 As String = Convert.ToString(intReg9F2, 16).PadLeft(2, "0")
        Return "CSIR_" & strReg9F2 & strReg9F1
    End Function

    ''' <summary> Function that reads 2 CSIR bytes starting from 0x9F1 from the SMB1380 chip. </summary>
    ''' <remarks></remarks>
    Function ReadCSIRFromPart() As Byte()
        Dim bytCSIR(1) As Byte
        For i As Integer = 0 To 1
            ' 2545 is 0x9F1, so the loop reads 0x9F1 and then 0x9F2, one byte each, keeping
            ' element 0 of each returned array; the result order matches GetCSIRNameFromReg's
            ' parameters.
            bytCSIR(i) = oI2C.ReadI2C(2545 + i, 1)(0)
        Next
        Return bytCSIR
    End Function

    ''' <summary> Returns the silicon revision from the six OTP_REVID registers starting at 0x100. </summary>
    ''' <returns>Silicon revision as a byte array.</returns>
    ''' <remarks></remarks>
    Function ReadPartRevision() As Byte()
        Dim bytSiliconRev(5) As Byte
        For i As Integer = 0 To 5
            ' 256 is 0x100; six single-byte reads fill elements 0 to 5 in address order.
            bytSiliconRev(i) = oI2C.ReadI2C(256 + i, 1)(0)
        Next
        Return bytSiliconRev
    End Function
    ''' <summary> Function that returns the SettingType based on the given control. </summary>
    ''' <param name="mc">The control up to which the setting type is determined.</param>
    ''' <returns>SettingType of the control based on the child controls.</returns>
    ''' <remarks></remarks>
    Function GetSettingTypeFromMainControl(ByVal mc As Control) As clsBadgerMain.SettingType
        ' A BadgerPanel reports the type of its first child that is one of the listed Badger
        ' kinds; a panel with none of them, and any unlisted control type, gives Other.
        Select Case mc.GetType.Name.ToUpper
            Case "BadgerPanel".ToUpper
                ' Check all the child controls and return the setting type of the first Badger control
                For Each ctlChild As Control In mc.Controls
                    Select Case ctlChild.GetType.Name.ToUpper
                        Case "BadgerRadioButton".ToUpper
                            Return CType(ctlChild, BadgerControls.BadgerRadioButton).SettingType
                        Case "BadgerCheckBox".ToUpper
                            Return CType(ctlChild, BadgerControls.BadgerCheckBox).SettingType
                        Case "BadgerTrackBar".ToUpper
                            Return CType(ctlChild, BadgerControls.BadgerTrackBar).SettingType
                        Case "BadgerComboBox".ToUpper
                            Return CType(ctlChild, BadgerControls.BadgerComboBox).SettingType
                        Case "BadgerDomainUpDown".ToUpper
                            Return CType(ctlChild, BadgerControls.BadgerDomainUpDown).SettingType
                    End Select
                Next
            Case "BadgerCheckbox".ToUpper
                Return CType(mc, BadgerControls.BadgerCheckBox).SettingType
            Case "BadgerComboBox".ToUpper
                Return CType(mc, BadgerControls.BadgerComboBox).SettingType
            Case "BadgerDomainUpDown".ToUpper
                Return CType(mc, BadgerControls.BadgerDomainUpDown).SettingType
            Case "SHAPECONTAINER".ToUpper, "BadgerStatusLabel".ToUpper
                Return clsBadgerMain.SettingType.Other
        End Select
        Return clsBadgerMain.SettingType.Other
    End Function
    Sub UpdateI2CDrawingBits(Optional ByVal intSA As Integer = -1)
        'Update bits with current slave address
        With _frmMain
            ' The combo index is the 7-bit address, shown as its eight-digit base-2 string without
            ' character 0: index 26 is "00011010", so SA3 to SA0 read 0,0,1,1 and A2 to A0 read
            ' 0,1,0.
            Dim intSelectedIndex As Integer = .cboSlaveAddress.SelectedIndex
            Dim csBaseN As New clsCommonFunctions 'Create common functions class instance
            Dim strSlaveAddr As String = csBaseN.ConvertDecToBaseN(intSelectedIndex, 2).PadLeft(8, "0")
            csBaseN = Nothing 'Destroy common functions class instance
            .lblSA3.Text = strSlaveAddr.Substring(1, 1)
            .lblSA2.Text = strSlaveAddr.Substring(2, 1)
            .lblSA1.Text = strSlaveAddr.Substring(3, 1)
            .lblSA0.Text = strSlaveAddr.Substring(4, 1)
            .lblA2.Text = strSlaveAddr.Substring(5, 1)
            .lblA1.Text = strSlaveAddr.Substring(6, 1)
            .lblA0.Text = strSlaveAddr.Substring(7, 1)
            .lblSlaveAddressWrite.Visible = True
            .lblSlaveAddressRead.Visible = True
            ' With no intSA given, FindSlaveAddressFromGUI supplies the 8-bit address and also
            ' writes it to oI2C.SlaveAddress. Reads use the address plus one, so index 26 shows
            ' 34h for writes and 35h for reads.
            If intSA = -1 Then intSA = FindSlaveAddressFromGUI()
            If intSA <> -1 Then
                .lblSlaveAddressWrite.Text = "Slave address for writes = " & Hex(intSA).PadLeft(2, "0") & "h"
                .lblSlaveAddressRead.Text = "Slave address for reads = " & Hex(intSA + 1).PadLeft(2, "0") & "h"
            End If
        End With
    End Sub

    Public Function FindSlaveAddressFromGUI() As Integer
        'Convert the slave address found to 8 bit address as the index
        With _frmMain
            ' Returns -1 without touching the bus when nothing is selected; otherwise the index is
            ' doubled into the 8-bit write address, so index 26 gives 52 (34h), and that address
            ' is also stored in oI2C.SlaveAddress.
            If .cboSlaveAddress.SelectedIndex = -1 Then Return -1
            FindSlaveAddressFromGUI = .cboSlaveAddress.SelectedIndex * 2
            oI2C.SlaveAddress = FindSlaveAddressFromGUI
        End With
    End Function
    ''' <summary> Function that updates the slave address combo box with the address of the part doesn't update lblSlaveAddressWrite and lblSlaveAddressRead. </summary>
    ''' <remarks></remarks>
    Sub FindSlaveAddress()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Asks the bus wrapper for the part's address, clears bit 0 and selects index address
            ' / 2, so 35h becomes 34h and index 26. After masking, the only value over FCh is FEh,
            ' which leaves the combo as it was. Any failure is ignored, and the Finally always
            ' refreshes dongle status and restores the cursor.
            Dim intSlaveAddress As Integer = oI2C.FindSlaveAddress(True, False)
            intSlaveAddress = intSlaveAddress And &HFE  'Lower most bit is always zero in SA combo index
            If intSlaveAddress <= &HFC Then 'Add this check to avoid addresses greater than FC from returning
                'an index out of range exception
                _frmMain.cboSlaveAddress.SelectedIndex = intSlaveAddress / 2
            End If
        Catch ex As Exception
        Finally
            UpdateDongleStatus()
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary> Function that finds the next slave address at the ID bus and updates the slave address combo box with this address. </summary>
    ''' <remarks></remarks>
    Sub FindNextSlaveAddress()
        FindNextAddress()
    End Sub
    Private Sub FindNextAddress()
        ' Searches from the currently selected index; a result of FEh or -1 wraps to index 0, and
        ' any other address has bit 0 cleared and is halved into the combo index.
        Dim intSlaveAddress As Integer = oI2C.FindSlaveAddress(True, True, _frmMain.cboSlaveAddress.SelectedIndex)
        If intSlaveAddress = &HFE Then intSlaveAddress = -1
        If intSlaveAddress = -1 Then
            intSlaveAddress = 0
        Else
            intSlaveAddress = intSlaveAddress And &HFE  'Lower most bit is always zero in SA combo index
        End If
        _frmMain.cboSlaveAddress.SelectedIndex = intSlaveAddress / 2
    End Sub
    Sub PartSlaveAddressChanged()
        With _frmCharger
            Dim iChargerUI As New clsChargerUI(_frmCharger)
            ' Shows the address from the Charger configuration as two hex digits. When the form is
            ' loaded and no read is running, 0-15 (00h-0Fh) and 240-255 (F0h-FFh) show the
            ' reserved-address warning; during a read the warning keeps its previous state.
            Dim intSa As Integer = iChargerUI.FindSlaveAddressPart(0)
            .lblSlaveAddressPart8Bit.Text = "I2C Slave Address = " & Hex(intSa).ToString.PadLeft(2, "0")
            If clsChargerGlobals.gblnIsModuleFormLoaded And Not gblnRead Then
                Select Case intSa
                    Case 0 To 15, 240 To 255
                        .lblI2CReservedAddressWarning.Visible = True
                    Case Else
                        .lblI2CReservedAddressWarning.Visible = False
                End Select
            End If
        End With

    End Sub

    ''' <summary>Function that dumps all regsiters to a csv file.</summary>
    ''' <param name="strFileName">File name to which the data will be saved.</param>
    ''' <param name="lstRegisters">List of BadgerRegister objects that contain the register values.</param>
    ''' <param name="blnPrintAll">Boolean flag to decide whether to print out the values of the register that are not affected/undocumented.</param>
    ''' <param name="blnReadRegistersAgain">Boolean flag to decide whether the registers need to be read again  from the dongle before dumping the values.</param>
    ''' <remarks></remarks>
    Sub DumpRegsToCSV(ByVal strFileName As String _
                      , ByVal lstRegisters As List(Of BadgerRegister) _
                      , ByVal blnPrintAll As Boolean _
                      , ByVal blnReadRegistersAgain As Boolean)
        'Dump all the registers to a CSV delimited by a comma
        Dim iCSV As New Text.StringBuilder
        ' CSV and XML text are built side by side from the same register list, and the XML uses
        ' the pmicDump layout that ImportXML reads back.
        iCSV.AppendLine("Address, Data")
        Dim iXML As New Text.StringBuilder
        iXML.AppendLine("<pmicDump version='1'>")
        iXML.AppendLine("  <timestamp>" & Now & "</timestamp>")
        iXML.AppendLine("  <generator>" & Controller.GetApplicationProductName() & "</generator>")
        iXML.AppendLine("  <target>")
        iXML.AppendLine("    <pmic model='SMB1380'>")
        iXML.AppendLine("      <bus type='spmi' slaveid0='0x2' slaveid1='0x3' />")
        Try
            For Each foundRegister As BadgerRegister In lstRegisters
                ' When blnPrintAll is False, registers flagged IsNoDocRegister are skipped before
                ' any bus read; otherwise every register is written. With blnReadRegistersAgain
                ' each written register's value is first replaced by a fresh bus read, so the list
                ' keeps the new values afterwards.
                If Not blnPrintAll Then
                    'Only print if doc
                    If foundRegister.IsNoDocRegister Then Continue For
                    'Only update if doc
                    If blnReadRegistersAgain Then foundRegister.RegisterValue = oI2C.Readi2c(foundRegister)(0)

                    'Add to csv file
                    iCSV.AppendLine(Hex(foundRegister.FullAddress) & ", " & Hex(foundRegister.RegisterValue).PadLeft(2, "0"))
                    ' Addresses are unpadded hex; the CSV pads the value to two digits and the XML
                    ' does not, so address 1A3h with value 5 gives "1A3, 05" and value='0x5'.
                    iXML.AppendLine("      <register address='0x" & Hex(foundRegister.FullAddress) _
                                    & "' value='0x" & Hex(foundRegister.RegisterValue) & "' />")
                Else
                    If blnReadRegistersAgain Then foundRegister.RegisterValue = oI2C.Readi2c(foundRegister)(0)

                    'Add to csv file
                    iCSV.AppendLine(Hex(foundRegister.FullAddress) & ", " & Hex(foundRegister.RegisterValue).PadLeft(2, "0"))
                    iXML.AppendLine("      <register address='0x" & Hex(foundRegister.FullAddress) _
                                    & "' value='0x" & Hex(foundRegister.RegisterValue) & "' />")
                End If
            Next
            ' The CSV is written and closed before the closing XML tags are appended; both files
            ' are overwritten rather than appended to.
            Dim strWriter As New IO.StreamWriter(strFileName, False)
            strWriter.Write(iCSV.ToString)
            strWriter.Close()
            iXML.AppendLine("    </pmic>")
            iXML.AppendLine("  </target>")
            iXML.AppendLine("</pmicDump>")
            ' The XML name is the path with ".CSV" replaced in any case, e.g.
            ' "c:\dump\regs.csv" becomes "c:\dump\regs.XML".
            Dim strXMLFile As String = Replace(strFileName, ".CSV", ".XML", , , CompareMethod.Text)
            Dim strXMLWriter As New IO.StreamWriter(strXMLFile, False)
            strXMLWriter.Write(iXML.ToString)
            strXMLWriter.Close()

        Catch ex As Exception
            ' Errors are rethrown unchanged for the caller to report; DumpAll shows them in a
            ' message box.
            Throw
        End Try
    End Sub

    ''' <summary> Dump all the registers to a csv file. </summary>
    ''' <param name="blnPrintAll">Boolean flag to decide whether to print out the values of the register that are not affected/undocumented.</param>
    ''' <remarks></remarks>
    Sub DumpAll(ByVal blnPrintAll As Boolean)
        Dim strFileName As String = ""
        Try
            ' A dialog error or a cancelled dialog ends the dump without writing anything.
            With frmMain.SaveFileDialog1
                .FileName = strFileName
                .Filter = "CSV Files (*.csv)|*.csv|All files|*.*"
                .Title = "Select CSV File"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    strFileName = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
        End Try
        If strFileName.Length = 0 Then Exit Sub

        Try
            Cursor.Current = Cursors.WaitCursor
            ' Registers are gathered as RevID, then Charger, then ADC, and the dump follows that
            ' order with a fresh bus read of each register.
            Dim lstRegisters As List(Of BadgerRegister) = objRegUpdatesRevId.Registers
            lstRegisters.AddRange(objRegUpdatesCharger.Registers)
            lstRegisters.AddRange(objRegUpdatesADC.Registers)
            Controller.DumpRegsToCSV(strFileName, lstRegisters, blnPrintAll, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            Cursor.Current = Cursors.Default
        End Try
        MsgBox("Dump done")
        Return
    End Sub

    ''' <summary>Import XML function for the gui v2.0</summary>
    ''' <param name="lstRegisters">List of registers to be imported</param>
    ''' <returns>Number of registers imported (non-zero) if successful, negative numbers if unsuccessful</returns>
    ''' <remarks></remarks>
    Function ImportXML(ByVal lstRegisters As List(Of BadgerRegister)) As Integer
        ' Returns 0 when no file is chosen, -1 when /pmicDump/target/pmic is missing, -2 when the
        ' model differs, and otherwise the number of registers matched and updated.
        Dim strFileName As String = ""
        Try
            With frmMain.OpenFileDialog1
                .FileName = strFileName
                .Filter = "XML files (*.xml)|*.xml|All files|*.*"
                .Title = "Select XML File"
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    strFileName = .FileName
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
        End Try

        If Len(Trim(strFileName)) = 0 Then
            ' Nothing as an Integer return is 0, so "no file" reads as zero registers imported.
            Return Nothing 'No file selected
        End If

        Dim iXMLDoc As New Xml.XmlDocument
        ' With no resolver, external DTDs and entities named in the file are not fetched.
        iXMLDoc.XmlResolver = Nothing
        iXMLDoc.Load(strFileName)
        Dim pmicNode As Xml.XmlNode = iXMLDoc.SelectSingleNode("/pmicDump/target/pmic")
        If Not IsNothing(pmicNode) Then
            ' The model attribute is compared case-insensitively.
            If pmicNode.Attributes("model").Value.ToUpper = "SMB1380".ToUpper Then
                Dim intCounter As Integer = 0
                For Each registerNode In pmicNode.ChildNodes
                    ' Only child elements named "register" are used, in any case, so the bus
                    ' element written by DumpRegsToCSV is passed over.
                    If registerNode.name.tostring.toupper = "register".ToUpper Then
                        Dim strTemp As String = registerNode.attributes("address").value.tostring.Replace("0x", "")
                        ' Address and value are parsed as 16-bit hex after dropping "0x", so
                        ' '0x1A3' gives 419; parse errors are not caught here and reach the
                        ' caller.
                        Dim intAddress As Integer = Convert.ToInt16(strTemp, 16)
                        strTemp = registerNode.attributes("value").value.tostring.Replace("0x", "")
                        Dim intValue As Integer = Convert.ToInt16(strTemp, 16)

                        ' An address not found in lstRegisters is skipped and not counted; a match
                        ' has its value overwritten in place.
                        Dim iBadgerReg As BadgerRegister = lstRegisters.Find(Function(breg) breg.FullAddress = intAddress)

                        If Not IsNothing(iBadgerReg) Then
                            iBadgerReg.RegisterValue = intValue
                            intCounter = intCounter + 1
                        End If
                    End If
                Next
                Return intCounter
            Else
                Return -2 'Invalid pmic model
            End If
        Else
            Return -1 'Invalid badge file
        End If

    End Function
End Class
