Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'optRechargeThreshold1
        '
        Me.optRechargeThreshold1.UseVisualStyleBackColor = True
        '
        'txtVinChart
        '
        Me.txtVinChart.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.txtVinChart.DecimalPlaces = 2
        Me.txtVinChart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVinChart.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtVinChart.Location = New System.Drawing.Point(648, 229)
        Me.txtVinChart.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.txtVinChart.Minimum = New Decimal(New Integer() {450, 0, 0, 131072})
        Me.txtVinChart.Name = "txtVinChart"
        Me.txtVinChart.Size = New System.Drawing.Size(54, 21)
        Me.txtVinChart.TabIndex = 217
        Me.txtVinChart.Value = New Decimal(New Integer() {50, 0, 0, 65536})
        '
        'lblFloatVoltage
        '
        Me.lblFloatVoltage.AutoSize = True
        Me.lblFloatVoltage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFloatVoltage.ForeColor = System.Drawing.Color.Blue
        Me.lblFloatVoltage.Location = New System.Drawing.Point(45, 62)
        Me.lblFloatVoltage.Name = "lblFloatVoltage"
        Me.lblFloatVoltage.Size = New System.Drawing.Size(80, 13)
        Me.lblFloatVoltage.TabIndex = 215
        Me.lblFloatVoltage.Text = "Float Voltage"
        '
        'cboFloatVoltage
        '
        Me.cboFloatVoltage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFloatVoltage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFloatVoltage.ForeColor = System.Drawing.Color.Blue
        Me.cboFloatVoltage.FormattingEnabled = True
        Me.cboFloatVoltage.HiddenInGUI = False
        Me.cboFloatVoltage.SettingIndex = 0
        Me.cboFloatVoltage.Location = New System.Drawing.Point(130, 59)
        Me.cboFloatVoltage.Name = "cboFloatVoltage"
        Me.cboFloatVoltage.NumOfBits = 0
        Me.cboFloatVoltage.PartFamilyList = Nothing
        Me.cboFloatVoltage.PartModule = Nothing
        Me.cboFloatVoltage.Register = CType(0, Long)
        Me.cboFloatVoltage.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboFloatVoltage.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboFloatVoltage.Size = New System.Drawing.Size(77, 21)
        Me.cboFloatVoltage.StartingBit = 0
        Me.cboFloatVoltage.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboFloatVoltage.TabIndex = 214
        '
        'lblFastChargeCurrent
        '
        Me.lblFastChargeCurrent.AutoSize = True
        Me.lblFastChargeCurrent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFastChargeCurrent.ForeColor = System.Drawing.Color.Blue
        Me.lblFastChargeCurrent.Location = New System.Drawing.Point(5, 36)
        Me.lblFastChargeCurrent.Name = "lblFastChargeCurrent"
        Me.lblFastChargeCurrent.Size = New System.Drawing.Size(123, 13)
        Me.lblFastChargeCurrent.TabIndex = 213
        Me.lblFastChargeCurrent.Text = "Fast Charge Current"
        '
        'cboFastChargeCurrent
        '
        Me.cboFastChargeCurrent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFastChargeCurrent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFastChargeCurrent.ForeColor = System.Drawing.Color.Blue
        Me.cboFastChargeCurrent.FormattingEnabled = True
        Me.cboFastChargeCurrent.HiddenInGUI = False
        Me.cboFastChargeCurrent.SettingIndex = 0
        Me.cboFastChargeCurrent.Location = New System.Drawing.Point(130, 34)
        Me.cboFastChargeCurrent.Name = "cboFastChargeCurrent"
        Me.cboFastChargeCurrent.NumOfBits = 0
        Me.cboFastChargeCurrent.PartFamilyList = Nothing
        Me.cboFastChargeCurrent.PartModule = Nothing
        Me.cboFastChargeCurrent.Register = CType(0, Long)
        Me.cboFastChargeCurrent.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboFastChargeCurrent.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboFastChargeCurrent.Size = New System.Drawing.Size(77, 21)
        Me.cboFastChargeCurrent.StartingBit = 0
        Me.cboFastChargeCurrent.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboFastChargeCurrent.TabIndex = 212
        '
        'pnlPre2FastChargeTransition
        '
        Me.pnlPre2FastChargeTransition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPre2FastChargeTransition.Controls.Add(Me.optPre2FastChargeTransition0)
        Me.pnlPre2FastChargeTransition.Controls.Add(Me.Label59)
        Me.pnlPre2FastChargeTransition.Controls.Add(Me.optPre2FastChargeTransition1)
        Me.pnlPre2FastChargeTransition.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlPre2FastChargeTransition.HiddenInGUI = False
        Me.pnlPre2FastChargeTransition.Location = New System.Drawing.Point(215, 9)
        Me.pnlPre2FastChargeTransition.Name = "pnlPre2FastChargeTransition"
        Me.pnlPre2FastChargeTransition.NumOfBits = 0
        Me.pnlPre2FastChargeTransition.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlPre2FastChargeTransition.PartFamilyList = Nothing
        Me.pnlPre2FastChargeTransition.PartModule = Nothing
        Me.pnlPre2FastChargeTransition.Register = CType(0, Long)
        Me.pnlPre2FastChargeTransition.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlPre2FastChargeTransition.SettingIndex = 0
        Me.pnlPre2FastChargeTransition.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlPre2FastChargeTransition.Size = New System.Drawing.Size(197, 72)
        Me.pnlPre2FastChargeTransition.StartingBit = 0
        Me.pnlPre2FastChargeTransition.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlPre2FastChargeTransition.TabIndex = 207
        '
        'optPre2FastChargeTransition0
        '
        Me.optPre2FastChargeTransition0.AutoSize = True
        Me.optPre2FastChargeTransition0.ForeColor = System.Drawing.Color.Blue
        Me.optPre2FastChargeTransition0.HiddenInGUI = False
        Me.optPre2FastChargeTransition0.SettingIndex = 0
        Me.optPre2FastChargeTransition0.Location = New System.Drawing.Point(8, 30)
        Me.optPre2FastChargeTransition0.Name = "optPre2FastChargeTransition0"
        Me.optPre2FastChargeTransition0.NumOfBits = 0
        Me.optPre2FastChargeTransition0.PartFamilyList = Nothing
        Me.optPre2FastChargeTransition0.PartModule = Nothing
        Me.optPre2FastChargeTransition0.Register = CType(0, Long)
        Me.optPre2FastChargeTransition0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPre2FastChargeTransition0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPre2FastChargeTransition0.Size = New System.Drawing.Size(32, 17)
        Me.optPre2FastChargeTransition0.StartingBit = 0
        Me.optPre2FastChargeTransition0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPre2FastChargeTransition0.TabIndex = 11
        Me.optPre2FastChargeTransition0.TabStop = True
        Me.optPre2FastChargeTransition0.Tag = "100"
        Me.optPre2FastChargeTransition0.Text = "0"
        Me.optPre2FastChargeTransition0.UseVisualStyleBackColor = True
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.LightCyan
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label59.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(3, 3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(189, 24)
        Me.Label59.TabIndex = 8
        Me.Label59.Text = "Pre-to-FastCharge Transition"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optPre2FastChargeTransition1
        '
        Me.optPre2FastChargeTransition1.AutoSize = True
        Me.optPre2FastChargeTransition1.ForeColor = System.Drawing.Color.Blue
        Me.optPre2FastChargeTransition1.HiddenInGUI = False
        Me.optPre2FastChargeTransition1.SettingIndex = 0
        Me.optPre2FastChargeTransition1.Location = New System.Drawing.Point(8, 50)
        Me.optPre2FastChargeTransition1.Name = "optPre2FastChargeTransition1"
        Me.optPre2FastChargeTransition1.NumOfBits = 0
        Me.optPre2FastChargeTransition1.PartFamilyList = Nothing
        Me.optPre2FastChargeTransition1.PartModule = Nothing
        Me.optPre2FastChargeTransition1.Register = CType(0, Long)
        Me.optPre2FastChargeTransition1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPre2FastChargeTransition1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPre2FastChargeTransition1.Size = New System.Drawing.Size(32, 17)
        Me.optPre2FastChargeTransition1.StartingBit = 0
        Me.optPre2FastChargeTransition1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPre2FastChargeTransition1.TabIndex = 0
        Me.optPre2FastChargeTransition1.TabStop = True
        Me.optPre2FastChargeTransition1.Tag = "200"
        Me.optPre2FastChargeTransition1.Text = "1"
        Me.optPre2FastChargeTransition1.UseVisualStyleBackColor = True
        '
        'pnlPre2FastThreshold
        '
        Me.pnlPre2FastThreshold.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPre2FastThreshold.Controls.Add(Me.optPre2FastThreshold0)
        Me.pnlPre2FastThreshold.Controls.Add(Me.optPre2FastThreshold3)
        Me.pnlPre2FastThreshold.Controls.Add(Me.Label60)
        Me.pnlPre2FastThreshold.Controls.Add(Me.optPre2FastThreshold2)
        Me.pnlPre2FastThreshold.Controls.Add(Me.optPre2FastThreshold1)
        Me.pnlPre2FastThreshold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlPre2FastThreshold.HiddenInGUI = False
        Me.pnlPre2FastThreshold.Location = New System.Drawing.Point(8, 88)
        Me.pnlPre2FastThreshold.Name = "pnlPre2FastThreshold"
        Me.pnlPre2FastThreshold.NumOfBits = 0
        Me.pnlPre2FastThreshold.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlPre2FastThreshold.PartFamilyList = Nothing
        Me.pnlPre2FastThreshold.PartModule = Nothing
        Me.pnlPre2FastThreshold.Register = CType(0, Long)
        Me.pnlPre2FastThreshold.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlPre2FastThreshold.SettingIndex = 0
        Me.pnlPre2FastThreshold.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlPre2FastThreshold.Size = New System.Drawing.Size(404, 57)
        Me.pnlPre2FastThreshold.StartingBit = 0
        Me.pnlPre2FastThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlPre2FastThreshold.TabIndex = 205
        '
        'optPre2FastThreshold0
        '
        Me.optPre2FastThreshold0.AutoSize = True
        Me.optPre2FastThreshold0.ForeColor = System.Drawing.Color.Blue
        Me.optPre2FastThreshold0.HiddenInGUI = False
        Me.optPre2FastThreshold0.SettingIndex = 0
        Me.optPre2FastThreshold0.Location = New System.Drawing.Point(8, 30)
        Me.optPre2FastThreshold0.Name = "optPre2FastThreshold0"
        Me.optPre2FastThreshold0.NumOfBits = 0
        Me.optPre2FastThreshold0.PartFamilyList = Nothing
        Me.optPre2FastThreshold0.PartModule = Nothing
        Me.optPre2FastThreshold0.Register = CType(0, Long)
        Me.optPre2FastThreshold0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPre2FastThreshold0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPre2FastThreshold0.Size = New System.Drawing.Size(32, 17)
        Me.optPre2FastThreshold0.StartingBit = 0
        Me.optPre2FastThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPre2FastThreshold0.TabIndex = 11
        Me.optPre2FastThreshold0.TabStop = True
        Me.optPre2FastThreshold0.Tag = "100"
        Me.optPre2FastThreshold0.Text = "0"
        Me.optPre2FastThreshold0.UseVisualStyleBackColor = True
        '
        'optPre2FastThreshold3
        '
        Me.optPre2FastThreshold3.AutoSize = True
        Me.optPre2FastThreshold3.ForeColor = System.Drawing.Color.Blue
        Me.optPre2FastThreshold3.HiddenInGUI = False
        Me.optPre2FastThreshold3.SettingIndex = 0
        Me.optPre2FastThreshold3.Location = New System.Drawing.Point(287, 30)
        Me.optPre2FastThreshold3.Name = "optPre2FastThreshold3"
        Me.optPre2FastThreshold3.NumOfBits = 0
        Me.optPre2FastThreshold3.PartFamilyList = Nothing
        Me.optPre2FastThreshold3.PartModule = Nothing
        Me.optPre2FastThreshold3.Register = CType(0, Long)
        Me.optPre2FastThreshold3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPre2FastThreshold3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPre2FastThreshold3.Size = New System.Drawing.Size(32, 17)
        Me.optPre2FastThreshold3.StartingBit = 0
        Me.optPre2FastThreshold3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPre2FastThreshold3.TabIndex = 2
        Me.optPre2FastThreshold3.TabStop = True
        Me.optPre2FastThreshold3.Tag = "400"
        Me.optPre2FastThreshold3.Text = "3"
        Me.optPre2FastThreshold3.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.LightCyan
        Me.Label60.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label60.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(3, 3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(396, 24)
        Me.Label60.TabIndex = 8
        Me.Label60.Text = "Pre-charge to Fast-charge Threshold"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optPre2FastThreshold2
        '
        Me.optPre2FastThreshold2.AutoSize = True
        Me.optPre2FastThreshold2.ForeColor = System.Drawing.Color.Blue
        Me.optPre2FastThreshold2.HiddenInGUI = False
        Me.optPre2FastThreshold2.SettingIndex = 0
        Me.optPre2FastThreshold2.Location = New System.Drawing.Point(195, 30)
        Me.optPre2FastThreshold2.Name = "optPre2FastThreshold2"
        Me.optPre2FastThreshold2.NumOfBits = 0
        Me.optPre2FastThreshold2.PartFamilyList = Nothing
        Me.optPre2FastThreshold2.PartModule = Nothing
        Me.optPre2FastThreshold2.Register = CType(0, Long)
        Me.optPre2FastThreshold2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPre2FastThreshold2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPre2FastThreshold2.Size = New System.Drawing.Size(32, 17)
        Me.optPre2FastThreshold2.StartingBit = 0
        Me.optPre2FastThreshold2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPre2FastThreshold2.TabIndex = 1
        Me.optPre2FastThreshold2.TabStop = True
        Me.optPre2FastThreshold2.Tag = "300"
        Me.optPre2FastThreshold2.Text = "2"
        Me.optPre2FastThreshold2.UseVisualStyleBackColor = True
        '
        'optPre2FastThreshold1
        '
        Me.optPre2FastThreshold1.AutoSize = True
        Me.optPre2FastThreshold1.ForeColor = System.Drawing.Color.Blue
        Me.optPre2FastThreshold1.HiddenInGUI = False
        Me.optPre2FastThreshold1.SettingIndex = 0
        Me.optPre2FastThreshold1.Location = New System.Drawing.Point(103, 30)
        Me.optPre2FastThreshold1.Name = "optPre2FastThreshold1"
        Me.optPre2FastThreshold1.NumOfBits = 0
        Me.optPre2FastThreshold1.PartFamilyList = Nothing
        Me.optPre2FastThreshold1.PartModule = Nothing
        Me.optPre2FastThreshold1.Register = CType(0, Long)
        Me.optPre2FastThreshold1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPre2FastThreshold1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPre2FastThreshold1.Size = New System.Drawing.Size(32, 17)
        Me.optPre2FastThreshold1.StartingBit = 0
        Me.optPre2FastThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPre2FastThreshold1.TabIndex = 0
        Me.optPre2FastThreshold1.TabStop = True
        Me.optPre2FastThreshold1.Tag = "200"
        Me.optPre2FastThreshold1.Text = "1"
        Me.optPre2FastThreshold1.UseVisualStyleBackColor = True
        '
        'tabChargingSettings
        '
        Me.tabChargingSettings.Controls.Add(Me.chkVCHGDischargeEnabled)
        Me.tabChargingSettings.Controls.Add(Me.chkCHGEN_Suspend)
        Me.tabChargingSettings.Controls.Add(Me.Panel13)
        Me.tabChargingSettings.Controls.Add(Me.Panel5)
        Me.tabChargingSettings.Controls.Add(Me.Panel3)
        Me.tabChargingSettings.Controls.Add(Me.chkVCHGEnabled)
        Me.tabChargingSettings.Controls.Add(Me.pnlCHG_ENB_TIMEOUT_SETTING)
        Me.tabChargingSettings.Controls.Add(Me.chkEN_ANALOG_DROP_IN_VBATT)
        Me.tabChargingSettings.Controls.Add(Me.chkLowBattDetectEn)
        Me.tabChargingSettings.Controls.Add(Me.pnlChargeEnableSource)
        Me.tabChargingSettings.Controls.Add(Me.chkBatteryOVEndsChargeCycleEnabled)
        Me.tabChargingSettings.Location = New System.Drawing.Point(4, 44)
        Me.tabChargingSettings.Name = "tabChargingSettings"
        Me.tabChargingSettings.Size = New System.Drawing.Size(788, 518)
        Me.tabChargingSettings.TabIndex = 20
        Me.tabChargingSettings.Text = "Charging Settings"
        Me.tabChargingSettings.UseVisualStyleBackColor = True
        '
        'chkVCHGDischargeEnabled
        '
        Me.chkVCHGDischargeEnabled.AutoSize = True
        Me.chkVCHGDischargeEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVCHGDischargeEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkVCHGDischargeEnabled.HiddenInGUI = False
        Me.chkVCHGDischargeEnabled.SettingIndex = 0
        Me.chkVCHGDischargeEnabled.InversePolarity = False
        Me.chkVCHGDischargeEnabled.Location = New System.Drawing.Point(12, 456)
        Me.chkVCHGDischargeEnabled.Name = "chkVCHGDischargeEnabled"
        Me.chkVCHGDischargeEnabled.NumOfBits = 0
        Me.chkVCHGDischargeEnabled.PartFamilyList = Nothing
        Me.chkVCHGDischargeEnabled.PartModule = Nothing
        Me.chkVCHGDischargeEnabled.Register = CType(0, Long)
        Me.chkVCHGDischargeEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkVCHGDischargeEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkVCHGDischargeEnabled.Size = New System.Drawing.Size(182, 17)
        Me.chkVCHGDischargeEnabled.StartingBit = 0
        Me.chkVCHGDischargeEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkVCHGDischargeEnabled.TabIndex = 241
        Me.chkVCHGDischargeEnabled.Text = "chkVCHGDischargeEnabled"
        Me.chkVCHGDischargeEnabled.UseVisualStyleBackColor = True
        '
        'chkCHGEN_Suspend
        '
        Me.chkCHGEN_Suspend.AutoSize = True
        Me.chkCHGEN_Suspend.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCHGEN_Suspend.ForeColor = System.Drawing.Color.Blue
        Me.chkCHGEN_Suspend.HiddenInGUI = False
        Me.chkCHGEN_Suspend.SettingIndex = 0
        Me.chkCHGEN_Suspend.InversePolarity = False
        Me.chkCHGEN_Suspend.Location = New System.Drawing.Point(12, 348)
        Me.chkCHGEN_Suspend.Name = "chkCHGEN_Suspend"
        Me.chkCHGEN_Suspend.NumOfBits = 0
        Me.chkCHGEN_Suspend.PartFamilyList = Nothing
        Me.chkCHGEN_Suspend.PartModule = Nothing
        Me.chkCHGEN_Suspend.Register = CType(0, Long)
        Me.chkCHGEN_Suspend.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCHGEN_Suspend.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCHGEN_Suspend.Size = New System.Drawing.Size(143, 17)
        Me.chkCHGEN_Suspend.StartingBit = 0
        Me.chkCHGEN_Suspend.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCHGEN_Suspend.TabIndex = 251
        Me.chkCHGEN_Suspend.Text = "chkCHGEN_Suspend"
        Me.chkCHGEN_Suspend.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.pnlBATOCP_DELAY_TIMEOUT)
        Me.Panel13.Controls.Add(Me.pnlBATOCP_TH)
        Me.Panel13.Controls.Add(Me.chkBATOCPEnable)
        Me.Panel13.Controls.Add(Me.Label5)
        Me.Panel13.Controls.Add(Me.chkBATOCPResetTimerEnable)
        Me.Panel13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel13.Location = New System.Drawing.Point(481, 16)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel13.Size = New System.Drawing.Size(302, 422)
        Me.Panel13.TabIndex = 250
        '
        'pnlBATOCP_DELAY_TIMEOUT
        '
        Me.pnlBATOCP_DELAY_TIMEOUT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT2)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT7)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT6)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT3)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT0)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT5)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.Label265)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT4)
        Me.pnlBATOCP_DELAY_TIMEOUT.Controls.Add(Me.optBATOCP_DELAY_TIMEOUT1)
        Me.pnlBATOCP_DELAY_TIMEOUT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBATOCP_DELAY_TIMEOUT.HiddenInGUI = False
        Me.pnlBATOCP_DELAY_TIMEOUT.Location = New System.Drawing.Point(12, 177)
        Me.pnlBATOCP_DELAY_TIMEOUT.Name = "pnlBATOCP_DELAY_TIMEOUT"
        Me.pnlBATOCP_DELAY_TIMEOUT.NumOfBits = 0
        Me.pnlBATOCP_DELAY_TIMEOUT.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBATOCP_DELAY_TIMEOUT.PartFamilyList = Nothing
        Me.pnlBATOCP_DELAY_TIMEOUT.PartModule = Nothing
        Me.pnlBATOCP_DELAY_TIMEOUT.Register = CType(0, Long)
        Me.pnlBATOCP_DELAY_TIMEOUT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBATOCP_DELAY_TIMEOUT.SettingIndex = 0
        Me.pnlBATOCP_DELAY_TIMEOUT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBATOCP_DELAY_TIMEOUT.Size = New System.Drawing.Size(277, 77)
        Me.pnlBATOCP_DELAY_TIMEOUT.StartingBit = 0
        Me.pnlBATOCP_DELAY_TIMEOUT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBATOCP_DELAY_TIMEOUT.TabIndex = 251
        '
        'optBATOCP_DELAY_TIMEOUT2
        '
        Me.optBATOCP_DELAY_TIMEOUT2.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT2.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT2.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT2.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT2.Location = New System.Drawing.Point(151, 30)
        Me.optBATOCP_DELAY_TIMEOUT2.Name = "optBATOCP_DELAY_TIMEOUT2"
        Me.optBATOCP_DELAY_TIMEOUT2.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT2.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT2.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT2.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT2.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT2.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT2.TabIndex = 15
        Me.optBATOCP_DELAY_TIMEOUT2.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT2.Tag = "100"
        Me.optBATOCP_DELAY_TIMEOUT2.Text = "2"
        Me.optBATOCP_DELAY_TIMEOUT2.UseVisualStyleBackColor = True
        '
        'optBATOCP_DELAY_TIMEOUT7
        '
        Me.optBATOCP_DELAY_TIMEOUT7.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT7.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT7.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT7.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT7.Location = New System.Drawing.Point(222, 52)
        Me.optBATOCP_DELAY_TIMEOUT7.Name = "optBATOCP_DELAY_TIMEOUT7"
        Me.optBATOCP_DELAY_TIMEOUT7.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT7.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT7.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT7.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT7.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT7.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT7.TabIndex = 14
        Me.optBATOCP_DELAY_TIMEOUT7.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT7.Tag = "400"
        Me.optBATOCP_DELAY_TIMEOUT7.Text = "7"
        Me.optBATOCP_DELAY_TIMEOUT7.UseVisualStyleBackColor = True
        '
        'optBATOCP_DELAY_TIMEOUT6
        '
        Me.optBATOCP_DELAY_TIMEOUT6.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT6.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT6.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT6.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT6.Location = New System.Drawing.Point(151, 52)
        Me.optBATOCP_DELAY_TIMEOUT6.Name = "optBATOCP_DELAY_TIMEOUT6"
        Me.optBATOCP_DELAY_TIMEOUT6.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT6.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT6.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT6.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT6.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT6.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT6.TabIndex = 13
        Me.optBATOCP_DELAY_TIMEOUT6.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT6.Tag = "300"
        Me.optBATOCP_DELAY_TIMEOUT6.Text = "6"
        Me.optBATOCP_DELAY_TIMEOUT6.UseVisualStyleBackColor = True
        '
        'optBATOCP_DELAY_TIMEOUT3
        '
        Me.optBATOCP_DELAY_TIMEOUT3.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT3.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT3.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT3.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT3.Location = New System.Drawing.Point(222, 30)
        Me.optBATOCP_DELAY_TIMEOUT3.Name = "optBATOCP_DELAY_TIMEOUT3"
        Me.optBATOCP_DELAY_TIMEOUT3.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT3.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT3.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT3.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT3.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT3.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT3.TabIndex = 12
        Me.optBATOCP_DELAY_TIMEOUT3.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT3.Tag = "200"
        Me.optBATOCP_DELAY_TIMEOUT3.Text = "3"
        Me.optBATOCP_DELAY_TIMEOUT3.UseVisualStyleBackColor = True
        '
        'optBATOCP_DELAY_TIMEOUT0
        '
        Me.optBATOCP_DELAY_TIMEOUT0.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT0.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT0.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT0.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT0.Location = New System.Drawing.Point(8, 30)
        Me.optBATOCP_DELAY_TIMEOUT0.Name = "optBATOCP_DELAY_TIMEOUT0"
        Me.optBATOCP_DELAY_TIMEOUT0.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT0.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT0.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT0.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT0.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT0.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT0.TabIndex = 11
        Me.optBATOCP_DELAY_TIMEOUT0.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT0.Tag = "100"
        Me.optBATOCP_DELAY_TIMEOUT0.Text = "0"
        Me.optBATOCP_DELAY_TIMEOUT0.UseVisualStyleBackColor = True
        '
        'optBATOCP_DELAY_TIMEOUT5
        '
        Me.optBATOCP_DELAY_TIMEOUT5.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT5.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT5.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT5.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT5.Location = New System.Drawing.Point(75, 52)
        Me.optBATOCP_DELAY_TIMEOUT5.Name = "optBATOCP_DELAY_TIMEOUT5"
        Me.optBATOCP_DELAY_TIMEOUT5.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT5.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT5.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT5.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT5.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT5.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT5.TabIndex = 2
        Me.optBATOCP_DELAY_TIMEOUT5.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT5.Tag = "400"
        Me.optBATOCP_DELAY_TIMEOUT5.Text = "5"
        Me.optBATOCP_DELAY_TIMEOUT5.UseVisualStyleBackColor = True
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.LightCyan
        Me.Label265.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label265.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Blue
        Me.Label265.Location = New System.Drawing.Point(3, 3)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(269, 24)
        Me.Label265.TabIndex = 8
        Me.Label265.Text = "pnlBATOCP_DELAY_TIMEOUT"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBATOCP_DELAY_TIMEOUT4
        '
        Me.optBATOCP_DELAY_TIMEOUT4.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT4.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT4.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT4.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT4.Location = New System.Drawing.Point(9, 52)
        Me.optBATOCP_DELAY_TIMEOUT4.Name = "optBATOCP_DELAY_TIMEOUT4"
        Me.optBATOCP_DELAY_TIMEOUT4.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT4.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT4.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT4.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT4.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT4.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT4.TabIndex = 1
        Me.optBATOCP_DELAY_TIMEOUT4.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT4.Tag = "300"
        Me.optBATOCP_DELAY_TIMEOUT4.Text = "4"
        Me.optBATOCP_DELAY_TIMEOUT4.UseVisualStyleBackColor = True
        '
        'optBATOCP_DELAY_TIMEOUT1
        '
        Me.optBATOCP_DELAY_TIMEOUT1.AutoSize = True
        Me.optBATOCP_DELAY_TIMEOUT1.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_DELAY_TIMEOUT1.HiddenInGUI = False
        Me.optBATOCP_DELAY_TIMEOUT1.SettingIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT1.Location = New System.Drawing.Point(75, 30)
        Me.optBATOCP_DELAY_TIMEOUT1.Name = "optBATOCP_DELAY_TIMEOUT1"
        Me.optBATOCP_DELAY_TIMEOUT1.NumOfBits = 0
        Me.optBATOCP_DELAY_TIMEOUT1.PartFamilyList = Nothing
        Me.optBATOCP_DELAY_TIMEOUT1.PartModule = Nothing
        Me.optBATOCP_DELAY_TIMEOUT1.Register = CType(0, Long)
        Me.optBATOCP_DELAY_TIMEOUT1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_DELAY_TIMEOUT1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT1.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_DELAY_TIMEOUT1.StartingBit = 0
        Me.optBATOCP_DELAY_TIMEOUT1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_DELAY_TIMEOUT1.TabIndex = 0
        Me.optBATOCP_DELAY_TIMEOUT1.TabStop = True
        Me.optBATOCP_DELAY_TIMEOUT1.Tag = "200"
        Me.optBATOCP_DELAY_TIMEOUT1.Text = "1"
        Me.optBATOCP_DELAY_TIMEOUT1.UseVisualStyleBackColor = True
        '
        'pnlBATOCP_TH
        '
        Me.pnlBATOCP_TH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH2)
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH7)
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH6)
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH3)
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH0)
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH5)
        Me.pnlBATOCP_TH.Controls.Add(Me.Label263)
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH4)
        Me.pnlBATOCP_TH.Controls.Add(Me.optBATOCP_TH1)
        Me.pnlBATOCP_TH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBATOCP_TH.HiddenInGUI = False
        Me.pnlBATOCP_TH.Location = New System.Drawing.Point(12, 92)
        Me.pnlBATOCP_TH.Name = "pnlBATOCP_TH"
        Me.pnlBATOCP_TH.NumOfBits = 0
        Me.pnlBATOCP_TH.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBATOCP_TH.PartFamilyList = Nothing
        Me.pnlBATOCP_TH.PartModule = Nothing
        Me.pnlBATOCP_TH.Register = CType(0, Long)
        Me.pnlBATOCP_TH.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBATOCP_TH.SettingIndex = 0
        Me.pnlBATOCP_TH.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBATOCP_TH.Size = New System.Drawing.Size(277, 77)
        Me.pnlBATOCP_TH.StartingBit = 0
        Me.pnlBATOCP_TH.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBATOCP_TH.TabIndex = 250
        '
        'optBATOCP_TH2
        '
        Me.optBATOCP_TH2.AutoSize = True
        Me.optBATOCP_TH2.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH2.HiddenInGUI = False
        Me.optBATOCP_TH2.SettingIndex = 0
        Me.optBATOCP_TH2.Location = New System.Drawing.Point(75, 32)
        Me.optBATOCP_TH2.Name = "optBATOCP_TH2"
        Me.optBATOCP_TH2.NumOfBits = 0
        Me.optBATOCP_TH2.PartFamilyList = Nothing
        Me.optBATOCP_TH2.PartModule = Nothing
        Me.optBATOCP_TH2.Register = CType(0, Long)
        Me.optBATOCP_TH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH2.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH2.StartingBit = 0
        Me.optBATOCP_TH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH2.TabIndex = 15
        Me.optBATOCP_TH2.TabStop = True
        Me.optBATOCP_TH2.Tag = "100"
        Me.optBATOCP_TH2.Text = "2"
        Me.optBATOCP_TH2.UseVisualStyleBackColor = True
        '
        'optBATOCP_TH7
        '
        Me.optBATOCP_TH7.AutoSize = True
        Me.optBATOCP_TH7.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH7.HiddenInGUI = False
        Me.optBATOCP_TH7.SettingIndex = 0
        Me.optBATOCP_TH7.Location = New System.Drawing.Point(222, 51)
        Me.optBATOCP_TH7.Name = "optBATOCP_TH7"
        Me.optBATOCP_TH7.NumOfBits = 0
        Me.optBATOCP_TH7.PartFamilyList = Nothing
        Me.optBATOCP_TH7.PartModule = Nothing
        Me.optBATOCP_TH7.Register = CType(0, Long)
        Me.optBATOCP_TH7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH7.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH7.StartingBit = 0
        Me.optBATOCP_TH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH7.TabIndex = 14
        Me.optBATOCP_TH7.TabStop = True
        Me.optBATOCP_TH7.Tag = "400"
        Me.optBATOCP_TH7.Text = "7"
        Me.optBATOCP_TH7.UseVisualStyleBackColor = True
        '
        'optBATOCP_TH6
        '
        Me.optBATOCP_TH6.AutoSize = True
        Me.optBATOCP_TH6.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH6.HiddenInGUI = False
        Me.optBATOCP_TH6.SettingIndex = 0
        Me.optBATOCP_TH6.Location = New System.Drawing.Point(222, 30)
        Me.optBATOCP_TH6.Name = "optBATOCP_TH6"
        Me.optBATOCP_TH6.NumOfBits = 0
        Me.optBATOCP_TH6.PartFamilyList = Nothing
        Me.optBATOCP_TH6.PartModule = Nothing
        Me.optBATOCP_TH6.Register = CType(0, Long)
        Me.optBATOCP_TH6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH6.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH6.StartingBit = 0
        Me.optBATOCP_TH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH6.TabIndex = 13
        Me.optBATOCP_TH6.TabStop = True
        Me.optBATOCP_TH6.Tag = "300"
        Me.optBATOCP_TH6.Text = "6"
        Me.optBATOCP_TH6.UseVisualStyleBackColor = True
        '
        'optBATOCP_TH3
        '
        Me.optBATOCP_TH3.AutoSize = True
        Me.optBATOCP_TH3.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH3.HiddenInGUI = False
        Me.optBATOCP_TH3.SettingIndex = 0
        Me.optBATOCP_TH3.Location = New System.Drawing.Point(75, 53)
        Me.optBATOCP_TH3.Name = "optBATOCP_TH3"
        Me.optBATOCP_TH3.NumOfBits = 0
        Me.optBATOCP_TH3.PartFamilyList = Nothing
        Me.optBATOCP_TH3.PartModule = Nothing
        Me.optBATOCP_TH3.Register = CType(0, Long)
        Me.optBATOCP_TH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH3.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH3.StartingBit = 0
        Me.optBATOCP_TH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH3.TabIndex = 12
        Me.optBATOCP_TH3.TabStop = True
        Me.optBATOCP_TH3.Tag = "200"
        Me.optBATOCP_TH3.Text = "3"
        Me.optBATOCP_TH3.UseVisualStyleBackColor = True
        '
        'optBATOCP_TH0
        '
        Me.optBATOCP_TH0.AutoSize = True
        Me.optBATOCP_TH0.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH0.HiddenInGUI = False
        Me.optBATOCP_TH0.SettingIndex = 0
        Me.optBATOCP_TH0.Location = New System.Drawing.Point(8, 30)
        Me.optBATOCP_TH0.Name = "optBATOCP_TH0"
        Me.optBATOCP_TH0.NumOfBits = 0
        Me.optBATOCP_TH0.PartFamilyList = Nothing
        Me.optBATOCP_TH0.PartModule = Nothing
        Me.optBATOCP_TH0.Register = CType(0, Long)
        Me.optBATOCP_TH0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH0.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH0.StartingBit = 0
        Me.optBATOCP_TH0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH0.TabIndex = 11
        Me.optBATOCP_TH0.TabStop = True
        Me.optBATOCP_TH0.Tag = "100"
        Me.optBATOCP_TH0.Text = "0"
        Me.optBATOCP_TH0.UseVisualStyleBackColor = True
        '
        'optBATOCP_TH5
        '
        Me.optBATOCP_TH5.AutoSize = True
        Me.optBATOCP_TH5.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH5.HiddenInGUI = False
        Me.optBATOCP_TH5.SettingIndex = 0
        Me.optBATOCP_TH5.Location = New System.Drawing.Point(151, 51)
        Me.optBATOCP_TH5.Name = "optBATOCP_TH5"
        Me.optBATOCP_TH5.NumOfBits = 0
        Me.optBATOCP_TH5.PartFamilyList = Nothing
        Me.optBATOCP_TH5.PartModule = Nothing
        Me.optBATOCP_TH5.Register = CType(0, Long)
        Me.optBATOCP_TH5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH5.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH5.StartingBit = 0
        Me.optBATOCP_TH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH5.TabIndex = 2
        Me.optBATOCP_TH5.TabStop = True
        Me.optBATOCP_TH5.Tag = "400"
        Me.optBATOCP_TH5.Text = "5"
        Me.optBATOCP_TH5.UseVisualStyleBackColor = True
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.LightCyan
        Me.Label263.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label263.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Blue
        Me.Label263.Location = New System.Drawing.Point(3, 3)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(269, 24)
        Me.Label263.TabIndex = 8
        Me.Label263.Text = "pnlBATOCP_TH"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBATOCP_TH4
        '
        Me.optBATOCP_TH4.AutoSize = True
        Me.optBATOCP_TH4.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH4.HiddenInGUI = False
        Me.optBATOCP_TH4.SettingIndex = 0
        Me.optBATOCP_TH4.Location = New System.Drawing.Point(151, 30)
        Me.optBATOCP_TH4.Name = "optBATOCP_TH4"
        Me.optBATOCP_TH4.NumOfBits = 0
        Me.optBATOCP_TH4.PartFamilyList = Nothing
        Me.optBATOCP_TH4.PartModule = Nothing
        Me.optBATOCP_TH4.Register = CType(0, Long)
        Me.optBATOCP_TH4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH4.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH4.StartingBit = 0
        Me.optBATOCP_TH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH4.TabIndex = 1
        Me.optBATOCP_TH4.TabStop = True
        Me.optBATOCP_TH4.Tag = "300"
        Me.optBATOCP_TH4.Text = "4"
        Me.optBATOCP_TH4.UseVisualStyleBackColor = True
        '
        'optBATOCP_TH1
        '
        Me.optBATOCP_TH1.AutoSize = True
        Me.optBATOCP_TH1.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_TH1.HiddenInGUI = False
        Me.optBATOCP_TH1.SettingIndex = 0
        Me.optBATOCP_TH1.Location = New System.Drawing.Point(8, 51)
        Me.optBATOCP_TH1.Name = "optBATOCP_TH1"
        Me.optBATOCP_TH1.NumOfBits = 0
        Me.optBATOCP_TH1.PartFamilyList = Nothing
        Me.optBATOCP_TH1.PartModule = Nothing
        Me.optBATOCP_TH1.Register = CType(0, Long)
        Me.optBATOCP_TH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_TH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_TH1.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_TH1.StartingBit = 0
        Me.optBATOCP_TH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_TH1.TabIndex = 0
        Me.optBATOCP_TH1.TabStop = True
        Me.optBATOCP_TH1.Tag = "200"
        Me.optBATOCP_TH1.Text = "1"
        Me.optBATOCP_TH1.UseVisualStyleBackColor = True
        '
        'chkBATOCPEnable
        '
        Me.chkBATOCPEnable.AutoSize = True
        Me.chkBATOCPEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBATOCPEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkBATOCPEnable.HiddenInGUI = False
        Me.chkBATOCPEnable.SettingIndex = 0
        Me.chkBATOCPEnable.InversePolarity = False
        Me.chkBATOCPEnable.Location = New System.Drawing.Point(12, 35)
        Me.chkBATOCPEnable.Name = "chkBATOCPEnable"
        Me.chkBATOCPEnable.NumOfBits = 0
        Me.chkBATOCPEnable.PartFamilyList = Nothing
        Me.chkBATOCPEnable.PartModule = Nothing
        Me.chkBATOCPEnable.Register = CType(0, Long)
        Me.chkBATOCPEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBATOCPEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBATOCPEnable.Size = New System.Drawing.Size(131, 17)
        Me.chkBATOCPEnable.StartingBit = 0
        Me.chkBATOCPEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBATOCPEnable.TabIndex = 249
        Me.chkBATOCPEnable.Text = "chkBATOCPEnable"
        Me.chkBATOCPEnable.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightCyan
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(3, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(269, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
