''' <summary>
''' Sets up the charger form when it loads: the chart, controls and tabs that depend on
''' gblnSambaMode, the register grid and combo, tooltips and the TF3P0 sequence buttons. The
''' constructor stores the form, and OnLoadEvent must be called after it. OnLoadEvent calls LoadGrid
''' and, in Samba mode, LoadTestModes. It finishes by setting the shared gblnIsModuleFormLoaded
''' flag.
''' </summary>
Public Class clsChargerStartup
    Private _frmCharger As frmCharger
    Public Sub New(ByVal frm As Object)
        ' The argument is stored in a frmCharger field, so it must be a frmCharger; any other
        ' object fails the conversion on assignment.
        _frmCharger = frm
    End Sub

    Public Sub OnLoadEvent()
        With _frmCharger
            Dim chartUI As clsChartUI = clsChartUI.GetChartUI
            chartUI.LoadChart(.Chart1)

            'Hide IpCat if not SMSCmd
            If Not gblnSambaMode Then
                .llblIpCat.Visible = False
                .tabMain.TabPages.Remove(.tabEngConfig)
                .tabMain.TabPages.Remove(.tabTrim)

                'Need to Check for SMSCmd and populate the values for the comboox
                With .cboSwitcherFreq
                    Dim chgEnc As New clsChargerEncoding
                    .Items.Clear()

                    ' Eight entries, indices 0 to 7, each built from the encoded clock frequency
                    ' for index i together with i.
                    For i As Integer = 0 To 7
                        .Items.Add(New BadgerList(chgEnc.GetValue(clsChargerEncoding.ChargerEncodingType.ClockFrequency, i, 0), i, ""))
                    Next
                End With
            Else
                .pnlBatteryFETConfig.HiddenInGUI = False
                .chkCommandTurnOffBattFET.HiddenInGUI = False
            End If

            .SearchDescriptions1.InitSearchCombo(.tabMain)

            LoadGrid(.grdRegisters, .cboRegisters)

            ' Defaults to "True" when no ShowCaptions setting is saved; CBool throws if the stored
            ' text is not a boolean.
            .ToolTip1.Active = CBool(GetSetting(Controller.GetApplicationProductName, "UserSettings", "ShowCaptions", CStr(True)))

            Select Case gI2CType
                Case I2CType.TF3P0
                    .cmdReadRegistersSeq.Visible = True
                    .cmdWriteRegistersSeq.Visible = True
                    .cmdReadStatusSeq.Visible = True
            End Select

            If gblnSambaMode Then
                LoadTestModes()
            End If

            ' Set last, so the flag is true only after every control above is populated.
            clsChargerGlobals.gblnIsModuleFormLoaded = True
        End With
    End Sub

    ''' <summary>
    ''' listCount counts the rows added so far and is passed to LoadGridHelper for each register, so
    ''' it rises only when a register is actually listed.
    ''' </summary>
    Private Sub LoadGrid(ByVal grdReg As DataGridView, ByVal cboReg As ComboBox)
        Dim listCount As Integer
        Dim reg As BadgerRegister

        Dim grdHelper As New clsUIHelper
        grdHelper.InitGrid(grdReg)

        cboReg.Items.Clear()

        With clsRegisterUpdatesCharger.GetRegUpdates
            Dim Reglist As List(Of BadgerRegister) = .Registers
            If Not gblnSambaMode Then
                For Each reg In Reglist
                    Select Case reg.Type
                        Case 3, 0, 5, 1, 6, 7
                            If Not reg.IsNoDocRegister Then
                                ' Only the low byte of FullAddress is compared. For example, &H1A3
                                ' gives &HA3 and is listed, while &H1D9 gives &HD9 and is skipped.
                                Select Case reg.FullAddress And &HFFUI
                                    Case 0 To &H5, &HD0, &HD8 To &HDF, &HF0
                                        '---See docs for information on these address mappings in clsBadger_Register---

                                    Case Else
                                        If Not reg.IsSummitTrimRegister Then
                                            grdHelper.LoadGridHelper(grdReg, cboReg, listCount, reg)
                                            listCount += 1
                                        End If
                                End Select
                            End If
                        Case Else
                    End Select
                Next
            Else
                '---Samba Project Page---
                For Each reg In Reglist
                    grdHelper.LoadGridHelper(grdReg, cboReg, listCount, reg)
                    listCount += 1
                Next
            End If
        End With
    End Sub

    Private Sub LoadTestModes()
        ' Each dictionary entry shows its Value in the combo and returns its Key as the selected
        ' value.
        Dim tmDict = New clsTestsModes().GetTMDict

        With _frmCharger
            With .cboTMSignalAnalogInput
                .DataSource = New BindingSource(tmDict, Nothing)
                .DisplayMember = "Value"
                .ValueMember = "Key"
            End With
        End With
    End Sub

End Class
