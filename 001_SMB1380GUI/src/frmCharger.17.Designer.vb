Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'optChargeCurrentSoftStart2
        '
        Me.optChargeCurrentSoftStart2.Size = New System.Drawing.Size(32, 17)
        Me.optChargeCurrentSoftStart2.StartingBit = 0
        Me.optChargeCurrentSoftStart2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeCurrentSoftStart2.TabIndex = 1
        Me.optChargeCurrentSoftStart2.TabStop = True
        Me.optChargeCurrentSoftStart2.Tag = "300"
        Me.optChargeCurrentSoftStart2.Text = "2"
        Me.optChargeCurrentSoftStart2.UseVisualStyleBackColor = True
        '
        'optChargeCurrentSoftStart1
        '
        Me.optChargeCurrentSoftStart1.AutoSize = True
        Me.optChargeCurrentSoftStart1.ForeColor = System.Drawing.Color.Blue
        Me.optChargeCurrentSoftStart1.HiddenInGUI = False
        Me.optChargeCurrentSoftStart1.SettingIndex = 0
        Me.optChargeCurrentSoftStart1.Location = New System.Drawing.Point(72, 30)
        Me.optChargeCurrentSoftStart1.Name = "optChargeCurrentSoftStart1"
        Me.optChargeCurrentSoftStart1.NumOfBits = 0
        Me.optChargeCurrentSoftStart1.PartFamilyList = Nothing
        Me.optChargeCurrentSoftStart1.PartModule = Nothing
        Me.optChargeCurrentSoftStart1.Register = CType(0, Long)
        Me.optChargeCurrentSoftStart1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeCurrentSoftStart1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optChargeCurrentSoftStart1.Size = New System.Drawing.Size(32, 17)
        Me.optChargeCurrentSoftStart1.StartingBit = 0
        Me.optChargeCurrentSoftStart1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeCurrentSoftStart1.TabIndex = 0
        Me.optChargeCurrentSoftStart1.TabStop = True
        Me.optChargeCurrentSoftStart1.Tag = "200"
        Me.optChargeCurrentSoftStart1.Text = "1"
        Me.optChargeCurrentSoftStart1.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.chkOTGOC2X)
        Me.TabPage6.Controls.Add(Me.chk8XSenseGain)
        Me.TabPage6.Controls.Add(Me.chk1By8FPFET)
        Me.TabPage6.Controls.Add(Me.chkUSBINAICLHDCEnable)
        Me.TabPage6.Controls.Add(Me.chkAllowFloatingCharger)
        Me.TabPage6.Controls.Add(Me.chkSlowPluginTimerEnable)
        Me.TabPage6.Controls.Add(Me.chkFasterCP)
        Me.TabPage6.Controls.Add(Me.chkDisableOTGOC)
        Me.TabPage6.Controls.Add(Me.chkDisableFBClamp)
        Me.TabPage6.Controls.Add(Me.chkBootGateCPGate)
        Me.TabPage6.Controls.Add(Me.pnlICLSoftstartRate)
        Me.TabPage6.Controls.Add(Me.pnlICLSoftstopRate)
        Me.TabPage6.Controls.Add(Me.pnlVCONNSoftStartRate)
        Me.TabPage6.Controls.Add(Me.chkBuckOCProtectionEnable)
        Me.TabPage6.Controls.Add(Me.pnlCurvCorrTempAdj)
        Me.TabPage6.Controls.Add(Me.pnlDIV2DGSEL)
        Me.TabPage6.Controls.Add(Me.chkSoftstartICLEnable)
        Me.TabPage6.Controls.Add(Me.pnlVout)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(772, 481)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.Text = "Golden 2"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'chkOTGOC2X
        '
        Me.chkOTGOC2X.AutoSize = True
        Me.chkOTGOC2X.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOTGOC2X.ForeColor = System.Drawing.Color.Blue
        Me.chkOTGOC2X.HiddenInGUI = False
        Me.chkOTGOC2X.SettingIndex = 0
        Me.chkOTGOC2X.InversePolarity = False
        Me.chkOTGOC2X.Location = New System.Drawing.Point(7, 360)
        Me.chkOTGOC2X.Name = "chkOTGOC2X"
        Me.chkOTGOC2X.NumOfBits = 0
        Me.chkOTGOC2X.PartFamilyList = Nothing
        Me.chkOTGOC2X.PartModule = Nothing
        Me.chkOTGOC2X.Register = CType(0, Long)
        Me.chkOTGOC2X.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkOTGOC2X.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkOTGOC2X.Size = New System.Drawing.Size(104, 17)
        Me.chkOTGOC2X.StartingBit = 0
        Me.chkOTGOC2X.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkOTGOC2X.TabIndex = 265
        Me.chkOTGOC2X.Text = "chkOTGOC2X"
        Me.chkOTGOC2X.UseVisualStyleBackColor = True
        '
        'chk8XSenseGain
        '
        Me.chk8XSenseGain.AutoSize = True
        Me.chk8XSenseGain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk8XSenseGain.ForeColor = System.Drawing.Color.Blue
        Me.chk8XSenseGain.HiddenInGUI = False
        Me.chk8XSenseGain.SettingIndex = 0
        Me.chk8XSenseGain.InversePolarity = False
        Me.chk8XSenseGain.Location = New System.Drawing.Point(7, 332)
        Me.chk8XSenseGain.Name = "chk8XSenseGain"
        Me.chk8XSenseGain.NumOfBits = 0
        Me.chk8XSenseGain.PartFamilyList = Nothing
        Me.chk8XSenseGain.PartModule = Nothing
        Me.chk8XSenseGain.Register = CType(0, Long)
        Me.chk8XSenseGain.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chk8XSenseGain.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chk8XSenseGain.Size = New System.Drawing.Size(122, 17)
        Me.chk8XSenseGain.StartingBit = 0
        Me.chk8XSenseGain.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chk8XSenseGain.TabIndex = 262
        Me.chk8XSenseGain.Text = "chk8XSenseGain"
        Me.chk8XSenseGain.UseVisualStyleBackColor = True
        '
        'chk1By8FPFET
        '
        Me.chk1By8FPFET.AutoSize = True
        Me.chk1By8FPFET.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1By8FPFET.ForeColor = System.Drawing.Color.Blue
        Me.chk1By8FPFET.HiddenInGUI = False
        Me.chk1By8FPFET.SettingIndex = 0
        Me.chk1By8FPFET.InversePolarity = False
        Me.chk1By8FPFET.Location = New System.Drawing.Point(7, 304)
        Me.chk1By8FPFET.Name = "chk1By8FPFET"
        Me.chk1By8FPFET.NumOfBits = 0
        Me.chk1By8FPFET.PartFamilyList = Nothing
        Me.chk1By8FPFET.PartModule = Nothing
        Me.chk1By8FPFET.Register = CType(0, Long)
        Me.chk1By8FPFET.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chk1By8FPFET.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chk1By8FPFET.Size = New System.Drawing.Size(108, 17)
        Me.chk1By8FPFET.StartingBit = 0
        Me.chk1By8FPFET.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chk1By8FPFET.TabIndex = 263
        Me.chk1By8FPFET.Text = "chk1By8FPFET"
        Me.chk1By8FPFET.UseVisualStyleBackColor = True
        '
        'chkUSBINAICLHDCEnable
        '
        Me.chkUSBINAICLHDCEnable.AutoSize = True
        Me.chkUSBINAICLHDCEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBINAICLHDCEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkUSBINAICLHDCEnable.HiddenInGUI = False
        Me.chkUSBINAICLHDCEnable.SettingIndex = 0
        Me.chkUSBINAICLHDCEnable.InversePolarity = False
        Me.chkUSBINAICLHDCEnable.Location = New System.Drawing.Point(7, 384)
        Me.chkUSBINAICLHDCEnable.Name = "chkUSBINAICLHDCEnable"
        Me.chkUSBINAICLHDCEnable.NumOfBits = 0
        Me.chkUSBINAICLHDCEnable.PartFamilyList = Nothing
        Me.chkUSBINAICLHDCEnable.PartModule = Nothing
        Me.chkUSBINAICLHDCEnable.Register = CType(0, Long)
        Me.chkUSBINAICLHDCEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUSBINAICLHDCEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkUSBINAICLHDCEnable.Size = New System.Drawing.Size(175, 17)
        Me.chkUSBINAICLHDCEnable.StartingBit = 0
        Me.chkUSBINAICLHDCEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUSBINAICLHDCEnable.TabIndex = 230
        Me.chkUSBINAICLHDCEnable.Text = "chkUSBINAICLHDCEnable"
        Me.chkUSBINAICLHDCEnable.UseVisualStyleBackColor = True
        '
        'chkAllowFloatingCharger
        '
        Me.chkAllowFloatingCharger.AutoSize = True
        Me.chkAllowFloatingCharger.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllowFloatingCharger.ForeColor = System.Drawing.Color.Blue
        Me.chkAllowFloatingCharger.HiddenInGUI = False
        Me.chkAllowFloatingCharger.SettingIndex = 0
        Me.chkAllowFloatingCharger.InversePolarity = False
        Me.chkAllowFloatingCharger.Location = New System.Drawing.Point(7, 248)
        Me.chkAllowFloatingCharger.Name = "chkAllowFloatingCharger"
        Me.chkAllowFloatingCharger.NumOfBits = 0
        Me.chkAllowFloatingCharger.PartFamilyList = Nothing
        Me.chkAllowFloatingCharger.PartModule = Nothing
        Me.chkAllowFloatingCharger.Register = CType(0, Long)
        Me.chkAllowFloatingCharger.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAllowFloatingCharger.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkAllowFloatingCharger.Size = New System.Drawing.Size(167, 17)
        Me.chkAllowFloatingCharger.StartingBit = 0
        Me.chkAllowFloatingCharger.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAllowFloatingCharger.TabIndex = 222
        Me.chkAllowFloatingCharger.Text = "chkAllowFloatingCharger"
        Me.chkAllowFloatingCharger.UseVisualStyleBackColor = True
        '
        'chkSlowPluginTimerEnable
        '
        Me.chkSlowPluginTimerEnable.AutoSize = True
        Me.chkSlowPluginTimerEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSlowPluginTimerEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkSlowPluginTimerEnable.HiddenInGUI = False
        Me.chkSlowPluginTimerEnable.SettingIndex = 0
        Me.chkSlowPluginTimerEnable.InversePolarity = False
        Me.chkSlowPluginTimerEnable.Location = New System.Drawing.Point(7, 277)
        Me.chkSlowPluginTimerEnable.Name = "chkSlowPluginTimerEnable"
        Me.chkSlowPluginTimerEnable.NumOfBits = 0
        Me.chkSlowPluginTimerEnable.PartFamilyList = Nothing
        Me.chkSlowPluginTimerEnable.PartModule = Nothing
        Me.chkSlowPluginTimerEnable.Register = CType(0, Long)
        Me.chkSlowPluginTimerEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkSlowPluginTimerEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkSlowPluginTimerEnable.Size = New System.Drawing.Size(178, 17)
        Me.chkSlowPluginTimerEnable.StartingBit = 0
        Me.chkSlowPluginTimerEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkSlowPluginTimerEnable.TabIndex = 221
        Me.chkSlowPluginTimerEnable.Text = "chkSlowPluginTimerEnable"
        Me.chkSlowPluginTimerEnable.UseVisualStyleBackColor = True
        '
        'chkFasterCP
        '
        Me.chkFasterCP.AutoSize = True
        Me.chkFasterCP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFasterCP.ForeColor = System.Drawing.Color.Blue
        Me.chkFasterCP.HiddenInGUI = False
        Me.chkFasterCP.SettingIndex = 0
        Me.chkFasterCP.InversePolarity = False
        Me.chkFasterCP.Location = New System.Drawing.Point(7, 219)
        Me.chkFasterCP.Name = "chkFasterCP"
        Me.chkFasterCP.NumOfBits = 0
        Me.chkFasterCP.PartFamilyList = Nothing
        Me.chkFasterCP.PartModule = Nothing
        Me.chkFasterCP.Register = CType(0, Long)
        Me.chkFasterCP.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFasterCP.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkFasterCP.Size = New System.Drawing.Size(96, 17)
        Me.chkFasterCP.StartingBit = 0
        Me.chkFasterCP.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkFasterCP.TabIndex = 260
        Me.chkFasterCP.Text = "chkFasterCP"
        Me.chkFasterCP.UseVisualStyleBackColor = True
        '
        'chkDisableOTGOC
        '
        Me.chkDisableOTGOC.AutoSize = True
        Me.chkDisableOTGOC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableOTGOC.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableOTGOC.HiddenInGUI = False
        Me.chkDisableOTGOC.SettingIndex = 0
        Me.chkDisableOTGOC.InversePolarity = False
        Me.chkDisableOTGOC.Location = New System.Drawing.Point(7, 190)
        Me.chkDisableOTGOC.Name = "chkDisableOTGOC"
        Me.chkDisableOTGOC.NumOfBits = 0
        Me.chkDisableOTGOC.PartFamilyList = Nothing
        Me.chkDisableOTGOC.PartModule = Nothing
        Me.chkDisableOTGOC.Register = CType(0, Long)
        Me.chkDisableOTGOC.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableOTGOC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableOTGOC.Size = New System.Drawing.Size(131, 17)
        Me.chkDisableOTGOC.StartingBit = 0
        Me.chkDisableOTGOC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableOTGOC.TabIndex = 261
        Me.chkDisableOTGOC.Text = "chkDisableOTGOC"
        Me.chkDisableOTGOC.UseVisualStyleBackColor = True
        '
        'chkDisableFBClamp
        '
        Me.chkDisableFBClamp.AutoSize = True
        Me.chkDisableFBClamp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableFBClamp.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableFBClamp.HiddenInGUI = False
        Me.chkDisableFBClamp.SettingIndex = 0
        Me.chkDisableFBClamp.InversePolarity = False
        Me.chkDisableFBClamp.Location = New System.Drawing.Point(7, 161)
        Me.chkDisableFBClamp.Name = "chkDisableFBClamp"
        Me.chkDisableFBClamp.NumOfBits = 0
        Me.chkDisableFBClamp.PartFamilyList = Nothing
        Me.chkDisableFBClamp.PartModule = Nothing
        Me.chkDisableFBClamp.Register = CType(0, Long)
        Me.chkDisableFBClamp.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableFBClamp.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableFBClamp.Size = New System.Drawing.Size(139, 17)
        Me.chkDisableFBClamp.StartingBit = 0
        Me.chkDisableFBClamp.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableFBClamp.TabIndex = 258
        Me.chkDisableFBClamp.Text = "chkDisableFBClamp"
        Me.chkDisableFBClamp.UseVisualStyleBackColor = True
        '
        'chkBootGateCPGate
        '
        Me.chkBootGateCPGate.AutoSize = True
        Me.chkBootGateCPGate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBootGateCPGate.ForeColor = System.Drawing.Color.Blue
        Me.chkBootGateCPGate.HiddenInGUI = False
        Me.chkBootGateCPGate.SettingIndex = 0
        Me.chkBootGateCPGate.InversePolarity = False
        Me.chkBootGateCPGate.Location = New System.Drawing.Point(7, 103)
        Me.chkBootGateCPGate.Name = "chkBootGateCPGate"
        Me.chkBootGateCPGate.NumOfBits = 0
        Me.chkBootGateCPGate.PartFamilyList = Nothing
        Me.chkBootGateCPGate.PartModule = Nothing
        Me.chkBootGateCPGate.Register = CType(0, Long)
        Me.chkBootGateCPGate.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBootGateCPGate.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkBootGateCPGate.Size = New System.Drawing.Size(142, 17)
        Me.chkBootGateCPGate.StartingBit = 0
        Me.chkBootGateCPGate.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBootGateCPGate.TabIndex = 259
        Me.chkBootGateCPGate.Text = "chkBootGateCPGate"
        Me.chkBootGateCPGate.UseVisualStyleBackColor = True
        '
        'pnlICLSoftstartRate
        '
        Me.pnlICLSoftstartRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlICLSoftstartRate.Controls.Add(Me.optICLSoftstartRate1)
        Me.pnlICLSoftstartRate.Controls.Add(Me.optICLSoftstartRate3)
        Me.pnlICLSoftstartRate.Controls.Add(Me.optICLSoftstartRate0)
        Me.pnlICLSoftstartRate.Controls.Add(Me.Label187)
        Me.pnlICLSoftstartRate.Controls.Add(Me.optICLSoftstartRate2)
        Me.pnlICLSoftstartRate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlICLSoftstartRate.ForeColor = System.Drawing.Color.Blue
        Me.pnlICLSoftstartRate.HiddenInGUI = False
        Me.pnlICLSoftstartRate.Location = New System.Drawing.Point(496, 344)
        Me.pnlICLSoftstartRate.Name = "pnlICLSoftstartRate"
        Me.pnlICLSoftstartRate.NumOfBits = 0
        Me.pnlICLSoftstartRate.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlICLSoftstartRate.PartFamilyList = Nothing
        Me.pnlICLSoftstartRate.PartModule = Nothing
        Me.pnlICLSoftstartRate.Register = CType(0, Long)
        Me.pnlICLSoftstartRate.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlICLSoftstartRate.SettingIndex = 0
        Me.pnlICLSoftstartRate.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlICLSoftstartRate.Size = New System.Drawing.Size(266, 54)
        Me.pnlICLSoftstartRate.StartingBit = 0
        Me.pnlICLSoftstartRate.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlICLSoftstartRate.TabIndex = 236
        '
        'optICLSoftstartRate1
        '
        Me.optICLSoftstartRate1.AutoSize = True
        Me.optICLSoftstartRate1.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstartRate1.HiddenInGUI = False
        Me.optICLSoftstartRate1.SettingIndex = 0
        Me.optICLSoftstartRate1.Location = New System.Drawing.Point(72, 31)
        Me.optICLSoftstartRate1.Name = "optICLSoftstartRate1"
        Me.optICLSoftstartRate1.NumOfBits = 0
        Me.optICLSoftstartRate1.PartFamilyList = Nothing
        Me.optICLSoftstartRate1.PartModule = Nothing
        Me.optICLSoftstartRate1.Register = CType(0, Long)
        Me.optICLSoftstartRate1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstartRate1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstartRate1.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstartRate1.StartingBit = 0
        Me.optICLSoftstartRate1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstartRate1.TabIndex = 13
        Me.optICLSoftstartRate1.TabStop = True
        Me.optICLSoftstartRate1.Tag = "100"
        Me.optICLSoftstartRate1.Text = "1"
        Me.optICLSoftstartRate1.UseVisualStyleBackColor = True
        '
        'optICLSoftstartRate3
        '
        Me.optICLSoftstartRate3.AutoSize = True
        Me.optICLSoftstartRate3.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstartRate3.HiddenInGUI = False
        Me.optICLSoftstartRate3.SettingIndex = 0
        Me.optICLSoftstartRate3.Location = New System.Drawing.Point(202, 30)
        Me.optICLSoftstartRate3.Name = "optICLSoftstartRate3"
        Me.optICLSoftstartRate3.NumOfBits = 0
        Me.optICLSoftstartRate3.PartFamilyList = Nothing
        Me.optICLSoftstartRate3.PartModule = Nothing
        Me.optICLSoftstartRate3.Register = CType(0, Long)
        Me.optICLSoftstartRate3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstartRate3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstartRate3.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstartRate3.StartingBit = 0
        Me.optICLSoftstartRate3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstartRate3.TabIndex = 12
        Me.optICLSoftstartRate3.TabStop = True
        Me.optICLSoftstartRate3.Tag = "200"
        Me.optICLSoftstartRate3.Text = "3"
        Me.optICLSoftstartRate3.UseVisualStyleBackColor = True
        '
        'optICLSoftstartRate0
        '
        Me.optICLSoftstartRate0.AutoSize = True
        Me.optICLSoftstartRate0.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstartRate0.HiddenInGUI = False
        Me.optICLSoftstartRate0.SettingIndex = 0
        Me.optICLSoftstartRate0.Location = New System.Drawing.Point(8, 30)
        Me.optICLSoftstartRate0.Name = "optICLSoftstartRate0"
        Me.optICLSoftstartRate0.NumOfBits = 0
        Me.optICLSoftstartRate0.PartFamilyList = Nothing
        Me.optICLSoftstartRate0.PartModule = Nothing
        Me.optICLSoftstartRate0.Register = CType(0, Long)
        Me.optICLSoftstartRate0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstartRate0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstartRate0.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstartRate0.StartingBit = 0
        Me.optICLSoftstartRate0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstartRate0.TabIndex = 11
        Me.optICLSoftstartRate0.TabStop = True
        Me.optICLSoftstartRate0.Tag = "100"
        Me.optICLSoftstartRate0.Text = "0"
        Me.optICLSoftstartRate0.UseVisualStyleBackColor = True
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.LightCyan
        Me.Label187.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label187.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.Location = New System.Drawing.Point(3, 3)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(258, 24)
        Me.Label187.TabIndex = 8
        Me.Label187.Text = "pnlICLSoftstartRate"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optICLSoftstartRate2
        '
        Me.optICLSoftstartRate2.AutoSize = True
        Me.optICLSoftstartRate2.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstartRate2.HiddenInGUI = False
        Me.optICLSoftstartRate2.SettingIndex = 0
        Me.optICLSoftstartRate2.Location = New System.Drawing.Point(137, 30)
        Me.optICLSoftstartRate2.Name = "optICLSoftstartRate2"
        Me.optICLSoftstartRate2.NumOfBits = 0
        Me.optICLSoftstartRate2.PartFamilyList = Nothing
        Me.optICLSoftstartRate2.PartModule = Nothing
        Me.optICLSoftstartRate2.Register = CType(0, Long)
        Me.optICLSoftstartRate2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstartRate2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstartRate2.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstartRate2.StartingBit = 0
        Me.optICLSoftstartRate2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstartRate2.TabIndex = 0
        Me.optICLSoftstartRate2.TabStop = True
        Me.optICLSoftstartRate2.Tag = "200"
        Me.optICLSoftstartRate2.Text = "2"
        Me.optICLSoftstartRate2.UseVisualStyleBackColor = True
        '
        'pnlICLSoftstopRate
        '
        Me.pnlICLSoftstopRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlICLSoftstopRate.Controls.Add(Me.optICLSoftstopRate1)
        Me.pnlICLSoftstopRate.Controls.Add(Me.optICLSoftstopRate3)
        Me.pnlICLSoftstopRate.Controls.Add(Me.optICLSoftstopRate0)
        Me.pnlICLSoftstopRate.Controls.Add(Me.Label188)
        Me.pnlICLSoftstopRate.Controls.Add(Me.optICLSoftstopRate2)
        Me.pnlICLSoftstopRate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlICLSoftstopRate.ForeColor = System.Drawing.Color.Blue
        Me.pnlICLSoftstopRate.HiddenInGUI = False
        Me.pnlICLSoftstopRate.Location = New System.Drawing.Point(496, 277)
        Me.pnlICLSoftstopRate.Name = "pnlICLSoftstopRate"
        Me.pnlICLSoftstopRate.NumOfBits = 0
        Me.pnlICLSoftstopRate.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlICLSoftstopRate.PartFamilyList = Nothing
        Me.pnlICLSoftstopRate.PartModule = Nothing
        Me.pnlICLSoftstopRate.Register = CType(0, Long)
        Me.pnlICLSoftstopRate.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlICLSoftstopRate.SettingIndex = 0
        Me.pnlICLSoftstopRate.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlICLSoftstopRate.Size = New System.Drawing.Size(266, 58)
        Me.pnlICLSoftstopRate.StartingBit = 0
        Me.pnlICLSoftstopRate.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlICLSoftstopRate.TabIndex = 237
        '
        'optICLSoftstopRate1
        '
        Me.optICLSoftstopRate1.AutoSize = True
        Me.optICLSoftstopRate1.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstopRate1.HiddenInGUI = False
        Me.optICLSoftstopRate1.SettingIndex = 0
        Me.optICLSoftstopRate1.Location = New System.Drawing.Point(72, 30)
        Me.optICLSoftstopRate1.Name = "optICLSoftstopRate1"
        Me.optICLSoftstopRate1.NumOfBits = 0
        Me.optICLSoftstopRate1.PartFamilyList = Nothing
        Me.optICLSoftstopRate1.PartModule = Nothing
        Me.optICLSoftstopRate1.Register = CType(0, Long)
        Me.optICLSoftstopRate1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstopRate1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstopRate1.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstopRate1.StartingBit = 0
        Me.optICLSoftstopRate1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstopRate1.TabIndex = 13
        Me.optICLSoftstopRate1.TabStop = True
        Me.optICLSoftstopRate1.Tag = "100"
        Me.optICLSoftstopRate1.Text = "1"
        Me.optICLSoftstopRate1.UseVisualStyleBackColor = True
        '
        'optICLSoftstopRate3
        '
        Me.optICLSoftstopRate3.AutoSize = True
        Me.optICLSoftstopRate3.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstopRate3.HiddenInGUI = False
        Me.optICLSoftstopRate3.SettingIndex = 0
        Me.optICLSoftstopRate3.Location = New System.Drawing.Point(202, 30)
        Me.optICLSoftstopRate3.Name = "optICLSoftstopRate3"
        Me.optICLSoftstopRate3.NumOfBits = 0
        Me.optICLSoftstopRate3.PartFamilyList = Nothing
        Me.optICLSoftstopRate3.PartModule = Nothing
        Me.optICLSoftstopRate3.Register = CType(0, Long)
        Me.optICLSoftstopRate3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstopRate3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstopRate3.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstopRate3.StartingBit = 0
        Me.optICLSoftstopRate3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstopRate3.TabIndex = 12
        Me.optICLSoftstopRate3.TabStop = True
        Me.optICLSoftstopRate3.Tag = "200"
        Me.optICLSoftstopRate3.Text = "3"
        Me.optICLSoftstopRate3.UseVisualStyleBackColor = True
        '
        'optICLSoftstopRate0
        '
        Me.optICLSoftstopRate0.AutoSize = True
        Me.optICLSoftstopRate0.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstopRate0.HiddenInGUI = False
        Me.optICLSoftstopRate0.SettingIndex = 0
        Me.optICLSoftstopRate0.Location = New System.Drawing.Point(8, 30)
        Me.optICLSoftstopRate0.Name = "optICLSoftstopRate0"
        Me.optICLSoftstopRate0.NumOfBits = 0
        Me.optICLSoftstopRate0.PartFamilyList = Nothing
        Me.optICLSoftstopRate0.PartModule = Nothing
        Me.optICLSoftstopRate0.Register = CType(0, Long)
        Me.optICLSoftstopRate0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstopRate0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstopRate0.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstopRate0.StartingBit = 0
        Me.optICLSoftstopRate0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstopRate0.TabIndex = 11
        Me.optICLSoftstopRate0.TabStop = True
        Me.optICLSoftstopRate0.Tag = "100"
        Me.optICLSoftstopRate0.Text = "0"
        Me.optICLSoftstopRate0.UseVisualStyleBackColor = True
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.LightCyan
        Me.Label188.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label188.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(3, 3)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(258, 24)
        Me.Label188.TabIndex = 8
        Me.Label188.Text = "pnlICLSoftstopRate"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optICLSoftstopRate2
        '
        Me.optICLSoftstopRate2.AutoSize = True
        Me.optICLSoftstopRate2.ForeColor = System.Drawing.Color.Blue
        Me.optICLSoftstopRate2.HiddenInGUI = False
        Me.optICLSoftstopRate2.SettingIndex = 0
        Me.optICLSoftstopRate2.Location = New System.Drawing.Point(137, 30)
        Me.optICLSoftstopRate2.Name = "optICLSoftstopRate2"
        Me.optICLSoftstopRate2.NumOfBits = 0
        Me.optICLSoftstopRate2.PartFamilyList = Nothing
        Me.optICLSoftstopRate2.PartModule = Nothing
        Me.optICLSoftstopRate2.Register = CType(0, Long)
        Me.optICLSoftstopRate2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLSoftstopRate2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLSoftstopRate2.Size = New System.Drawing.Size(32, 17)
        Me.optICLSoftstopRate2.StartingBit = 0
        Me.optICLSoftstopRate2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLSoftstopRate2.TabIndex = 0
        Me.optICLSoftstopRate2.TabStop = True
        Me.optICLSoftstopRate2.Tag = "200"
        Me.optICLSoftstopRate2.Text = "2"
        Me.optICLSoftstopRate2.UseVisualStyleBackColor = True
        '
        'pnlVCONNSoftStartRate
        '
        Me.pnlVCONNSoftStartRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVCONNSoftStartRate.Controls.Add(Me.optVCONNSoftStartRate2)
        Me.pnlVCONNSoftStartRate.Controls.Add(Me.optVCONNSoftStartRate3)
        Me.pnlVCONNSoftStartRate.Controls.Add(Me.optVCONNSoftStartRate0)
        Me.pnlVCONNSoftStartRate.Controls.Add(Me.Label346)
        Me.pnlVCONNSoftStartRate.Controls.Add(Me.optVCONNSoftStartRate1)
        Me.pnlVCONNSoftStartRate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlVCONNSoftStartRate.HiddenInGUI = False
        Me.pnlVCONNSoftStartRate.Location = New System.Drawing.Point(496, 407)
        Me.pnlVCONNSoftStartRate.Name = "pnlVCONNSoftStartRate"
        Me.pnlVCONNSoftStartRate.NumOfBits = 0
        Me.pnlVCONNSoftStartRate.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlVCONNSoftStartRate.PartFamilyList = Nothing
        Me.pnlVCONNSoftStartRate.PartModule = Nothing
        Me.pnlVCONNSoftStartRate.Register = CType(0, Long)
        Me.pnlVCONNSoftStartRate.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlVCONNSoftStartRate.SettingIndex = 0
        Me.pnlVCONNSoftStartRate.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlVCONNSoftStartRate.Size = New System.Drawing.Size(266, 59)
        Me.pnlVCONNSoftStartRate.StartingBit = 0
        Me.pnlVCONNSoftStartRate.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlVCONNSoftStartRate.TabIndex = 228
        '
        'optVCONNSoftStartRate2
        '
        Me.optVCONNSoftStartRate2.AutoSize = True
        Me.optVCONNSoftStartRate2.ForeColor = System.Drawing.Color.Blue
        Me.optVCONNSoftStartRate2.HiddenInGUI = False
        Me.optVCONNSoftStartRate2.SettingIndex = 0
        Me.optVCONNSoftStartRate2.Location = New System.Drawing.Point(136, 29)
        Me.optVCONNSoftStartRate2.Name = "optVCONNSoftStartRate2"
        Me.optVCONNSoftStartRate2.NumOfBits = 0
        Me.optVCONNSoftStartRate2.PartFamilyList = Nothing
        Me.optVCONNSoftStartRate2.PartModule = Nothing
        Me.optVCONNSoftStartRate2.Register = CType(0, Long)
        Me.optVCONNSoftStartRate2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVCONNSoftStartRate2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optVCONNSoftStartRate2.Size = New System.Drawing.Size(32, 17)
        Me.optVCONNSoftStartRate2.StartingBit = 0
        Me.optVCONNSoftStartRate2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optVCONNSoftStartRate2.TabIndex = 13
        Me.optVCONNSoftStartRate2.TabStop = True
        Me.optVCONNSoftStartRate2.Tag = "100"
        Me.optVCONNSoftStartRate2.Text = "2"
        Me.optVCONNSoftStartRate2.UseVisualStyleBackColor = True
        '
        'optVCONNSoftStartRate3
        '
        Me.optVCONNSoftStartRate3.AutoSize = True
        Me.optVCONNSoftStartRate3.ForeColor = System.Drawing.Color.Blue
        Me.optVCONNSoftStartRate3.HiddenInGUI = False
        Me.optVCONNSoftStartRate3.SettingIndex = 0
        Me.optVCONNSoftStartRate3.Location = New System.Drawing.Point(202, 29)
        Me.optVCONNSoftStartRate3.Name = "optVCONNSoftStartRate3"
        Me.optVCONNSoftStartRate3.NumOfBits = 0
        Me.optVCONNSoftStartRate3.PartFamilyList = Nothing
        Me.optVCONNSoftStartRate3.PartModule = Nothing
        Me.optVCONNSoftStartRate3.Register = CType(0, Long)
        Me.optVCONNSoftStartRate3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVCONNSoftStartRate3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optVCONNSoftStartRate3.Size = New System.Drawing.Size(32, 17)
        Me.optVCONNSoftStartRate3.StartingBit = 0
        Me.optVCONNSoftStartRate3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optVCONNSoftStartRate3.TabIndex = 12
        Me.optVCONNSoftStartRate3.TabStop = True
        Me.optVCONNSoftStartRate3.Tag = "200"
        Me.optVCONNSoftStartRate3.Text = "3"
        Me.optVCONNSoftStartRate3.UseVisualStyleBackColor = True
        '
        'optVCONNSoftStartRate0
        '
        Me.optVCONNSoftStartRate0.AutoSize = True
        Me.optVCONNSoftStartRate0.ForeColor = System.Drawing.Color.Blue
        Me.optVCONNSoftStartRate0.HiddenInGUI = False
        Me.optVCONNSoftStartRate0.SettingIndex = 0
        Me.optVCONNSoftStartRate0.Location = New System.Drawing.Point(9, 29)
        Me.optVCONNSoftStartRate0.Name = "optVCONNSoftStartRate0"
        Me.optVCONNSoftStartRate0.NumOfBits = 0
        Me.optVCONNSoftStartRate0.PartFamilyList = Nothing
        Me.optVCONNSoftStartRate0.PartModule = Nothing
        Me.optVCONNSoftStartRate0.Register = CType(0, Long)
        Me.optVCONNSoftStartRate0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVCONNSoftStartRate0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optVCONNSoftStartRate0.Size = New System.Drawing.Size(32, 17)
        Me.optVCONNSoftStartRate0.StartingBit = 0
        Me.optVCONNSoftStartRate0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optVCONNSoftStartRate0.TabIndex = 11
        Me.optVCONNSoftStartRate0.TabStop = True
        Me.optVCONNSoftStartRate0.Tag = "100"
        Me.optVCONNSoftStartRate0.Text = "0"
        Me.optVCONNSoftStartRate0.UseVisualStyleBackColor = True
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.LightCyan
        Me.Label346.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label346.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label346.ForeColor = System.Drawing.Color.Blue
        Me.Label346.Location = New System.Drawing.Point(3, 3)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(258, 24)
        Me.Label346.TabIndex = 8
        Me.Label346.Text = "pnlVCONNSoftStartRate"
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optVCONNSoftStartRate1
        '
        Me.optVCONNSoftStartRate1.AutoSize = True
        Me.optVCONNSoftStartRate1.ForeColor = System.Drawing.Color.Blue
        Me.optVCONNSoftStartRate1.HiddenInGUI = False
        Me.optVCONNSoftStartRate1.SettingIndex = 0
        Me.optVCONNSoftStartRate1.Location = New System.Drawing.Point(72, 29)
        Me.optVCONNSoftStartRate1.Name = "optVCONNSoftStartRate1"
        Me.optVCONNSoftStartRate1.NumOfBits = 0
        Me.optVCONNSoftStartRate1.PartFamilyList = Nothing
        Me.optVCONNSoftStartRate1.PartModule = Nothing
        Me.optVCONNSoftStartRate1.Register = CType(0, Long)
        Me.optVCONNSoftStartRate1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVCONNSoftStartRate1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optVCONNSoftStartRate1.Size = New System.Drawing.Size(32, 17)
        Me.optVCONNSoftStartRate1.StartingBit = 0
        Me.optVCONNSoftStartRate1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optVCONNSoftStartRate1.TabIndex = 0
        Me.optVCONNSoftStartRate1.TabStop = True
        Me.optVCONNSoftStartRate1.Tag = "200"
        Me.optVCONNSoftStartRate1.Text = "1"
        Me.optVCONNSoftStartRate1.UseVisualStyleBackColor = True
        '
        'chkBuckOCProtectionEnable
        '
        Me.chkBuckOCProtectionEnable.AutoSize = True
        Me.chkBuckOCProtectionEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBuckOCProtectionEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkBuckOCProtectionEnable.HiddenInGUI = False
        Me.chkBuckOCProtectionEnable.SettingIndex = 0
        Me.chkBuckOCProtectionEnable.InversePolarity = False
        Me.chkBuckOCProtectionEnable.Location = New System.Drawing.Point(7, 433)
        Me.chkBuckOCProtectionEnable.Name = "chkBuckOCProtectionEnable"
        Me.chkBuckOCProtectionEnable.NumOfBits = 0
        Me.chkBuckOCProtectionEnable.PartFamilyList = Nothing
        Me.chkBuckOCProtectionEnable.PartModule = Nothing
        Me.chkBuckOCProtectionEnable.Register = CType(0, Long)
        Me.chkBuckOCProtectionEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBuckOCProtectionEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkBuckOCProtectionEnable.Size = New System.Drawing.Size(187, 17)
        Me.chkBuckOCProtectionEnable.StartingBit = 0
        Me.chkBuckOCProtectionEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBuckOCProtectionEnable.TabIndex = 232
        Me.chkBuckOCProtectionEnable.Text = "chkBuckOCProtectionEnable"
        Me.chkBuckOCProtectionEnable.UseVisualStyleBackColor = True
        '
        'pnlCurvCorrTempAdj
        '
        Me.pnlCurvCorrTempAdj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCurvCorrTempAdj.Controls.Add(Me.optCurvCorrTempAdj1)
        Me.pnlCurvCorrTempAdj.Controls.Add(Me.optCurvCorrTempAdj3)
        Me.pnlCurvCorrTempAdj.Controls.Add(Me.optCurvCorrTempAdj0)
        Me.pnlCurvCorrTempAdj.Controls.Add(Me.Label27)
        Me.pnlCurvCorrTempAdj.Controls.Add(Me.optCurvCorrTempAdj2)
        Me.pnlCurvCorrTempAdj.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCurvCorrTempAdj.ForeColor = System.Drawing.Color.Blue
        Me.pnlCurvCorrTempAdj.HiddenInGUI = False
        Me.pnlCurvCorrTempAdj.Location = New System.Drawing.Point(496, 163)
        Me.pnlCurvCorrTempAdj.Name = "pnlCurvCorrTempAdj"
        Me.pnlCurvCorrTempAdj.NumOfBits = 0
        Me.pnlCurvCorrTempAdj.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlCurvCorrTempAdj.PartFamilyList = Nothing
        Me.pnlCurvCorrTempAdj.PartModule = Nothing
        Me.pnlCurvCorrTempAdj.Register = CType(0, Long)
        Me.pnlCurvCorrTempAdj.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlCurvCorrTempAdj.SettingIndex = 0
        Me.pnlCurvCorrTempAdj.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlCurvCorrTempAdj.Size = New System.Drawing.Size(263, 53)
        Me.pnlCurvCorrTempAdj.StartingBit = 0
        Me.pnlCurvCorrTempAdj.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlCurvCorrTempAdj.TabIndex = 257
        '
        'optCurvCorrTempAdj1
        '
        Me.optCurvCorrTempAdj1.AutoSize = True
        Me.optCurvCorrTempAdj1.ForeColor = System.Drawing.Color.Blue
        Me.optCurvCorrTempAdj1.HiddenInGUI = False
        Me.optCurvCorrTempAdj1.SettingIndex = 0
        Me.optCurvCorrTempAdj1.Location = New System.Drawing.Point(73, 30)
        Me.optCurvCorrTempAdj1.Name = "optCurvCorrTempAdj1"
        Me.optCurvCorrTempAdj1.NumOfBits = 0
        Me.optCurvCorrTempAdj1.PartFamilyList = Nothing
        Me.optCurvCorrTempAdj1.PartModule = Nothing
        Me.optCurvCorrTempAdj1.Register = CType(0, Long)
        Me.optCurvCorrTempAdj1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurvCorrTempAdj1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optCurvCorrTempAdj1.Size = New System.Drawing.Size(32, 17)
        Me.optCurvCorrTempAdj1.StartingBit = 0
        Me.optCurvCorrTempAdj1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurvCorrTempAdj1.TabIndex = 13
        Me.optCurvCorrTempAdj1.TabStop = True
        Me.optCurvCorrTempAdj1.Tag = "100"
        Me.optCurvCorrTempAdj1.Text = "1"
        Me.optCurvCorrTempAdj1.UseVisualStyleBackColor = True
        '
        'optCurvCorrTempAdj3
        '
        Me.optCurvCorrTempAdj3.AutoSize = True
        Me.optCurvCorrTempAdj3.ForeColor = System.Drawing.Color.Blue
        Me.optCurvCorrTempAdj3.HiddenInGUI = False
        Me.optCurvCorrTempAdj3.SettingIndex = 0
        Me.optCurvCorrTempAdj3.Location = New System.Drawing.Point(201, 30)
        Me.optCurvCorrTempAdj3.Name = "optCurvCorrTempAdj3"
        Me.optCurvCorrTempAdj3.NumOfBits = 0
        Me.optCurvCorrTempAdj3.PartFamilyList = Nothing
        Me.optCurvCorrTempAdj3.PartModule = Nothing
        Me.optCurvCorrTempAdj3.Register = CType(0, Long)
        Me.optCurvCorrTempAdj3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurvCorrTempAdj3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optCurvCorrTempAdj3.Size = New System.Drawing.Size(32, 17)
        Me.optCurvCorrTempAdj3.StartingBit = 0
        Me.optCurvCorrTempAdj3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurvCorrTempAdj3.TabIndex = 12
        Me.optCurvCorrTempAdj3.TabStop = True
        Me.optCurvCorrTempAdj3.Tag = "200"
        Me.optCurvCorrTempAdj3.Text = "3"
        Me.optCurvCorrTempAdj3.UseVisualStyleBackColor = True
        '
        'optCurvCorrTempAdj0
        '
        Me.optCurvCorrTempAdj0.AutoSize = True
        Me.optCurvCorrTempAdj0.ForeColor = System.Drawing.Color.Blue
        Me.optCurvCorrTempAdj0.HiddenInGUI = False
        Me.optCurvCorrTempAdj0.SettingIndex = 0
        Me.optCurvCorrTempAdj0.Location = New System.Drawing.Point(8, 30)
        Me.optCurvCorrTempAdj0.Name = "optCurvCorrTempAdj0"
        Me.optCurvCorrTempAdj0.NumOfBits = 0
        Me.optCurvCorrTempAdj0.PartFamilyList = Nothing
        Me.optCurvCorrTempAdj0.PartModule = Nothing
        Me.optCurvCorrTempAdj0.Register = CType(0, Long)
        Me.optCurvCorrTempAdj0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurvCorrTempAdj0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optCurvCorrTempAdj0.Size = New System.Drawing.Size(32, 17)
        Me.optCurvCorrTempAdj0.StartingBit = 0
        Me.optCurvCorrTempAdj0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurvCorrTempAdj0.TabIndex = 11
        Me.optCurvCorrTempAdj0.TabStop = True
        Me.optCurvCorrTempAdj0.Tag = "100"
        Me.optCurvCorrTempAdj0.Text = "0"
        Me.optCurvCorrTempAdj0.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.LightCyan
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(3, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(255, 24)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "pnlCurvCorrTempAdj"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optCurvCorrTempAdj2
        '
        Me.optCurvCorrTempAdj2.AutoSize = True
        Me.optCurvCorrTempAdj2.ForeColor = System.Drawing.Color.Blue
        Me.optCurvCorrTempAdj2.HiddenInGUI = False
        Me.optCurvCorrTempAdj2.SettingIndex = 0
        Me.optCurvCorrTempAdj2.Location = New System.Drawing.Point(137, 30)
        Me.optCurvCorrTempAdj2.Name = "optCurvCorrTempAdj2"
        Me.optCurvCorrTempAdj2.NumOfBits = 0
        Me.optCurvCorrTempAdj2.PartFamilyList = Nothing
        Me.optCurvCorrTempAdj2.PartModule = Nothing
        Me.optCurvCorrTempAdj2.Register = CType(0, Long)
        Me.optCurvCorrTempAdj2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurvCorrTempAdj2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optCurvCorrTempAdj2.Size = New System.Drawing.Size(32, 17)
        Me.optCurvCorrTempAdj2.StartingBit = 0
        Me.optCurvCorrTempAdj2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurvCorrTempAdj2.TabIndex = 0
        Me.optCurvCorrTempAdj2.TabStop = True
        Me.optCurvCorrTempAdj2.Tag = "200"
        Me.optCurvCorrTempAdj2.Text = "2"
        Me.optCurvCorrTempAdj2.UseVisualStyleBackColor = True
        '
        'pnlDIV2DGSEL
        '
        Me.pnlDIV2DGSEL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDIV2DGSEL.Controls.Add(Me.optDIV2DGSEL3)
        Me.pnlDIV2DGSEL.Controls.Add(Me.optDIV2DGSEL2)
        Me.pnlDIV2DGSEL.Controls.Add(Me.optDIV2DGSEL0)
        Me.pnlDIV2DGSEL.Controls.Add(Me.Label165)
        Me.pnlDIV2DGSEL.Controls.Add(Me.optDIV2DGSEL1)
        Me.pnlDIV2DGSEL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDIV2DGSEL.HiddenInGUI = False
        Me.pnlDIV2DGSEL.Location = New System.Drawing.Point(496, 13)
        Me.pnlDIV2DGSEL.Name = "pnlDIV2DGSEL"
        Me.pnlDIV2DGSEL.NumOfBits = 0
        Me.pnlDIV2DGSEL.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDIV2DGSEL.PartFamilyList = Nothing
        Me.pnlDIV2DGSEL.PartModule = Nothing
        Me.pnlDIV2DGSEL.Register = CType(0, Long)
        Me.pnlDIV2DGSEL.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDIV2DGSEL.SettingIndex = 0
        Me.pnlDIV2DGSEL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlDIV2DGSEL.Size = New System.Drawing.Size(262, 53)
        Me.pnlDIV2DGSEL.StartingBit = 0
    End Sub
End Class
