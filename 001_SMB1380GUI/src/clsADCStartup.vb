''' <summary>
''' Prepares the ADC form when it loads: it sets the display mode through clsADCUI, fills the
''' register grid and combo box, sets tooltips from the stored ShowCaptions user setting (default
''' True), and copies the battery and skin thermistor R1, RT0 and Beta values from the form into the
''' clsADCEncoding object. The module-loaded flag is set last, and clsADCUI.ReadRegToCtrls returns
''' until it is set. Outside Samba mode LoadGrid lists only registers of the listed types not marked
''' no-doc whose low address byte is not 00–05, D0, D8–DF or F0; in Samba mode it lists every
''' register.
''' </summary>
Public Class clsADCStartup

    Private _frmADC As frmADC

    Public Sub New(ByVal frm As Object)

        _frmADC = DirectCast(frm, frmADC)

    End Sub

    Public Sub OnLoadEvent()

        With _frmADC

            Dim objUI As New clsADCUI(_frmADC)
            objUI.DisplayMode(gblnSambaMode)

            LoadGrid(.grdRegisters, .cboRegisters)
            _frmADC.ToolTip1.Active = GetSetting(Controller.GetApplicationProductName(), "UserSettings", "ShowCaptions", True)

            ' Configure ADC values
            Dim objEncoding As clsADCEncoding = clsADCEncoding.GetADCEncoding()
            objEncoding.Battery_Temp_R1 = _frmADC.txtBatteryThermR1.Value
            objEncoding.Battery_Temp_RT0 = _frmADC.txtBatteryThermRT.Value
            objEncoding.Battery_Temp_Beta = _frmADC.txtBatteryThermBeta.Value
            objEncoding.Skin_Temp_R1 = _frmADC.txtSkinThermR1.Value
            objEncoding.Skin_Temp_RT0 = _frmADC.txtSkinThermRT.Value
            objEncoding.Skin_Temp_Beta = _frmADC.txtSkinThermBeta.Value

            clsADCGlobals.gblnIsModuleFormLoaded = True
        End With

    End Sub
    Private Sub LoadGrid(ByVal grdReg As DataGridView, ByVal cboReg As ComboBox)

        Dim intCount As Integer
        Dim objHelper As New clsUIHelper
        objHelper.InitGrid(grdReg)

        cboReg.Items.Clear()

        Dim objRegUpdates As clsRegisterUpdatesADC = clsRegisterUpdatesADC.GetRegUpdates()
        Dim lstRegisters As List(Of BadgerRegister) = objRegUpdates.Registers
        If Not gblnSambaMode Then
            For Each Reg In lstRegisters
                Select Case Reg.Type
                    Case BadgerRegisterType.BadgerRegisterTypes.CONTROL, BadgerRegisterType.BadgerRegisterTypes.STATUS, _
                         BadgerRegisterType.BadgerRegisterTypes.TRIM, BadgerRegisterType.BadgerRegisterTypes.INTERRUPT, _
                         BadgerRegisterType.BadgerRegisterTypes.PROTECTION, BadgerRegisterType.BadgerRegisterTypes.FAULT, _
                         BadgerRegisterType.BadgerRegisterTypes.ADC

                        If Not Reg.IsNoDocRegister Then

                            Select Case (Reg.FullAddress And &HFFS)
                                Case &H0 To &H5, _
                                     &HD0, _
                                     &HD8 To &HDF, _
                                     &HF0
                                Case Else
                                    objHelper.LoadGridHelper(grdReg, cboReg, intCount, Reg)
                                    intCount += 1
                            End Select
                        End If
                    Case Else

                End Select

            Next
        Else

            For Each Reg In lstRegisters
                objHelper.LoadGridHelper(grdReg, cboReg, intCount, Reg)
                intCount += 1
            Next
        End If


    End Sub

End Class
