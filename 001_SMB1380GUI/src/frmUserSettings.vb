' Lets the user view and change persisted I2C, caption, file-location and TF selection settings.
' On load, each value is read with GetSetting (product name, section "UserSettings", built-in
' default) into the shared g-prefixed globals and the controls. Save copies the controls back into
' those globals, writes them with SaveSetting, updates tooltips on already open forms and closes.
' Radio-button handlers keep the speed box and voltage hint in step with the chosen mode and
' level.
Imports Microsoft.VisualBasic.PowerPacks.Vs

Imports GUI_CS_API

Public Class frmUserSettings

    Private Sub frmUserSettings_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If gblnSambaMode Then Me.Height = 575

        ' Hardware and software speeds are stored under separate keys, so switching mode never
        ' loses the other mode's value.
        gblnI2CHW = CType(GetSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CHW", CStr(False)), Boolean)
        optI2CHW.Checked = gblnI2CHW
        gintI2CSpeed = CType(GetSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CSpeed", CStr(3)), Integer)
        gintI2CSpeedHW = CType(GetSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CSpeedHW", CStr(25)), Integer)

        If gblnI2CHW Then
            txtI2CSpeed.Value = gintI2CSpeedHW
        Else
            txtI2CSpeed.Value = gintI2CSpeed
        End If

        gintI2CLevel = CType(GetSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CLevel", CStr(2)), Integer)
        ' Any stored level that matches neither the 5.0 nor the 3.3 member, including unreadable
        ' values, falls through to the 1.8 option.
        Select Case gintI2CLevel
            Case clsProjectGlobals.I2CLevel._5P0
                opt5p0.Checked = True
            Case clsProjectGlobals.I2CLevel._3P3
                opt3p3.Checked = True
            Case Else
                opt1p8.Checked = True
        End Select

        chkCaptions.Checked = CType(GetSetting(Controller.GetApplicationProductName(), "UserSettings", "ShowCaptions", CStr(True)), Boolean)

        txtTrimTemplateLocation.Text = GetSetting(Controller.GetApplicationProductName(), "UserSettings", "TrimFileLocation", "M:\Marketing\Public Documents\Windows GUIs\Trim Files")
        txtAppsFilesLocation.Text = GetSetting(Controller.GetApplicationProductName(), "UserSettings", "AppsFileLocation", "M:\Public Documents\Windows GUIs\8950AppsFiles")

        gintTFDIOSelect = CType(GetSetting(Controller.GetApplicationProductName(), "UserSettings", "TF_DIO_Select", CStr(1)), Integer)
        ' The combo's items are the enum values themselves. The stored setting is mapped to a
        ' zero-based index by subtracting one, so a stored 1 selects the first item.
        Dim arrDIO As Array = System.Enum.GetValues(GetType(clsI2CWrapper_TF_3P0.eI2CExtBus))
        For Each item As Object In arrDIO
            cboTF_I2C_DIO_Select.Items.Add(item)
        Next
        cboTF_I2C_DIO_Select.SelectedIndex = gintTFDIOSelect - 1

        ' This setting is stored as a plain list index. The default 2 selects "Aux2Main".
        gintTFSeqSelect = CType(GetSetting(Controller.GetApplicationProductName(), "UserSettings", "TF_Seq_Select", CStr(2)), Integer)
        With cboTF_Seq_Select
            .Items.Add("PrimaryMain")
            .Items.Add("Aux1Main")
            .Items.Add("Aux2Main")
            .SelectedIndex = gintTFSeqSelect
        End With
        pnlTFDIO.Visible = True

    End Sub

    ''' <summary>
    ''' Closes without writing anything. The globals keep the values Load read from storage.
    ''' </summary>
    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click

        Me.Close()

    End Sub

    Private Sub cmdSave_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave.Click

        ' Only the speed key for the chosen mode is written. The other mode's stored speed is left
        ' as it was.
        gblnI2CHW = optI2CHW.Checked : SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CHW", CStr(gblnI2CHW))
        If gblnI2CHW Then
            gintI2CSpeedHW = Convert.ToInt32(txtI2CSpeed.Value) : SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CSpeedHW", CStr(gintI2CSpeedHW))
        Else
            gintI2CSpeed = Convert.ToInt32(txtI2CSpeed.Value) : SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CSpeed", CStr(gintI2CSpeed))
        End If
        If opt5p0.Checked Then
            gintI2CLevel = clsProjectGlobals.I2CLevel._5P0
        ElseIf opt3p3.Checked Then
            gintI2CLevel = clsProjectGlobals.I2CLevel._3P3
        Else
            gintI2CLevel = clsProjectGlobals.I2CLevel._1P8
        End If
        ' The level is saved as the integer value of its enum member, which is the form Load
        ' compares against.
        SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "I2CLevel", CStr(CInt(gintI2CLevel)))

        SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "ShowCaptions", CStr(chkCaptions.Checked))
        ' Tooltips on these forms are switched right away. A lookup that returns Nothing is
        ' skipped, so closed forms just read the setting later.
        Dim frm1 As frmCharger = DirectCast(Controller.GetFormInstance("frmCharger", False), frmCharger)
        If Not IsNothing(frm1) Then frm1.ToolTip1.Active = chkCaptions.Checked
        Dim frm2 As frmREVID = DirectCast(Controller.GetFormInstance("frmRevId", False), frmREVID)
        If Not IsNothing(frm2) Then frm2.ToolTip1.Active = chkCaptions.Checked
        Dim frm3 As frmADC = DirectCast(Controller.GetFormInstance("frmADC", False), frmADC)
        If Not IsNothing(frm3) Then frm3.ToolTip1.Active = chkCaptions.Checked

        SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "TrimFileLocation", txtTrimTemplateLocation.Text)
        SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "AppsFileLocation", txtAppsFilesLocation.Text)

        ' This saves the selected item's enum value, not its index.
        gintTFDIOSelect = CType(cboTF_I2C_DIO_Select.SelectedItem, Integer)
        SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "TF_DIO_Select", CStr(gintTFDIOSelect))

        gintTFSeqSelect = cboTF_Seq_Select.SelectedIndex
        SaveSetting(Controller.GetApplicationProductName(), "UserSettings", "TF_Seq_Select", CStr(gintTFSeqSelect))

        Me.Close()

    End Sub


    Private Sub cmdVerifyPathTrimTempl_Click1(sender As System.Object, e As System.EventArgs) Handles cmdVerifyPathTrimTempl.Click

        ' Leading and trailing spaces are ignored for the check only. Save still writes the
        ' untrimmed text.
        Dim strPath As String = txtTrimTemplateLocation.Text.Trim
        If IO.Directory.Exists(strPath) Then
            MsgBox("ok")
        Else
            MsgBox("folder does not exist")
        End If

    End Sub

    Private Sub cmdVerifyPathFGAppsFiles_Click(sender As System.Object, e As System.EventArgs) Handles cmdVerifyPathFGAppsFiles.Click

        Dim strPath As String = txtAppsFilesLocation.Text.Trim
        If IO.Directory.Exists(strPath) Then
            MsgBox("ok")
        Else
            MsgBox("folder does not exist")
        End If

    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler. On each toggle the box reloads the last saved speed
    ''' for the new mode, so any unsaved edit in the box is discarded.
    ''' </summary>
    Private Sub I2C_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optI2CSW.CheckedChanged, optI2CHW.CheckedChanged

        If optI2CHW.Checked Then
            txtI2CSpeed.Value = gintI2CSpeedHW
        Else
            txtI2CSpeed.Value = gintI2CSpeed
        End If
    End Sub


    ''' <summary>
    ''' Shows the dongle switch positions that match the chosen level. Any state other than 5.0 or
    ''' 3.3, including none checked, shows the 1.8 text.
    ''' </summary>
    Private Sub I2C_Level_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles opt1p8.CheckedChanged,
        opt3p3.CheckedChanged, opt5p0.CheckedChanged

        If opt5p0.Checked Then
            lblVoltageLevel.Text = "Dongle switches S2 = Pin 1(5V); S3 = don't care"
        ElseIf opt3p3.Checked Then
            lblVoltageLevel.Text = "Dongle switches S2 = Pin 2 (LDO); S3 = Pin 2 (3.3V)"
        Else
            lblVoltageLevel.Text = "Dongle switches S2 = Pin 2 (LDO); S3 = Pin 1 (1.8V)"
        End If

    End Sub
End Class
