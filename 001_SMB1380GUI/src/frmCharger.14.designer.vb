Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Label141
        '
        Me.Label141.Size = New System.Drawing.Size(279, 24)
        Me.Label141.TabIndex = 8
        Me.Label141.Text = "pnlSnarlWDTimer"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSnarlWDTimer1
        '
        Me.optSnarlWDTimer1.AutoSize = True
        Me.optSnarlWDTimer1.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer1.HiddenInGUI = False
        Me.optSnarlWDTimer1.SettingIndex = 0
        Me.optSnarlWDTimer1.Location = New System.Drawing.Point(80, 36)
        Me.optSnarlWDTimer1.Name = "optSnarlWDTimer1"
        Me.optSnarlWDTimer1.NumOfBits = 0
        Me.optSnarlWDTimer1.PartFamilyList = Nothing
        Me.optSnarlWDTimer1.PartModule = Nothing
        Me.optSnarlWDTimer1.Register = CType(0, Long)
        Me.optSnarlWDTimer1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer1.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer1.StartingBit = 0
        Me.optSnarlWDTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer1.TabIndex = 0
        Me.optSnarlWDTimer1.TabStop = True
        Me.optSnarlWDTimer1.Tag = "200"
        Me.optSnarlWDTimer1.Text = "1"
        Me.optSnarlWDTimer1.UseVisualStyleBackColor = True
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.LightCyan
        Me.Label142.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label142.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Blue
        Me.Label142.Location = New System.Drawing.Point(3, 3)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(290, 24)
        Me.Label142.TabIndex = 8
        Me.Label142.Text = "Watchdog Settings"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAFPWatchdogTimerEnabled
        '
        Me.chkAFPWatchdogTimerEnabled.AutoSize = True
        Me.chkAFPWatchdogTimerEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAFPWatchdogTimerEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkAFPWatchdogTimerEnabled.HiddenInGUI = False
        Me.chkAFPWatchdogTimerEnabled.SettingIndex = 0
        Me.chkAFPWatchdogTimerEnabled.InversePolarity = False
        Me.chkAFPWatchdogTimerEnabled.Location = New System.Drawing.Point(6, 120)
        Me.chkAFPWatchdogTimerEnabled.Name = "chkAFPWatchdogTimerEnabled"
        Me.chkAFPWatchdogTimerEnabled.NumOfBits = 0
        Me.chkAFPWatchdogTimerEnabled.PartFamilyList = Nothing
        Me.chkAFPWatchdogTimerEnabled.PartModule = Nothing
        Me.chkAFPWatchdogTimerEnabled.Register = CType(0, Long)
        Me.chkAFPWatchdogTimerEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAFPWatchdogTimerEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkAFPWatchdogTimerEnabled.Size = New System.Drawing.Size(200, 17)
        Me.chkAFPWatchdogTimerEnabled.StartingBit = 0
        Me.chkAFPWatchdogTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAFPWatchdogTimerEnabled.TabIndex = 17
        Me.chkAFPWatchdogTimerEnabled.Text = "chkAFPWatchdogTimerEnabled"
        Me.chkAFPWatchdogTimerEnabled.UseVisualStyleBackColor = True
        '
        'tabTherm
        '
        Me.tabTherm.Controls.Add(Me.chkThermRegDieCompEnable)
        Me.tabTherm.Controls.Add(Me.chkThermRegDieTempEnable)
        Me.tabTherm.Controls.Add(Me.chkThermRegSkinTempEnable)
        Me.tabTherm.Controls.Add(Me.Panel291)
        Me.tabTherm.Controls.Add(Me.GroupBox2)
        Me.tabTherm.Controls.Add(Me.chkLoadBatteryDuringFloatVoltageCompEnabled)
        Me.tabTherm.Location = New System.Drawing.Point(4, 44)
        Me.tabTherm.Name = "tabTherm"
        Me.tabTherm.Size = New System.Drawing.Size(788, 518)
        Me.tabTherm.TabIndex = 19
        Me.tabTherm.Text = "Therm"
        Me.tabTherm.UseVisualStyleBackColor = True
        '
        'chkThermRegDieCompEnable
        '
        Me.chkThermRegDieCompEnable.AutoSize = True
        Me.chkThermRegDieCompEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkThermRegDieCompEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkThermRegDieCompEnable.HiddenInGUI = False
        Me.chkThermRegDieCompEnable.SettingIndex = 0
        Me.chkThermRegDieCompEnable.InversePolarity = False
        Me.chkThermRegDieCompEnable.Location = New System.Drawing.Point(13, 60)
        Me.chkThermRegDieCompEnable.Name = "chkThermRegDieCompEnable"
        Me.chkThermRegDieCompEnable.NumOfBits = 0
        Me.chkThermRegDieCompEnable.PartFamilyList = Nothing
        Me.chkThermRegDieCompEnable.PartModule = Nothing
        Me.chkThermRegDieCompEnable.Register = CType(0, Long)
        Me.chkThermRegDieCompEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkThermRegDieCompEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkThermRegDieCompEnable.Size = New System.Drawing.Size(196, 17)
        Me.chkThermRegDieCompEnable.StartingBit = 0
        Me.chkThermRegDieCompEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkThermRegDieCompEnable.TabIndex = 234
        Me.chkThermRegDieCompEnable.Text = "chkThermRegDieCompEnable"
        Me.chkThermRegDieCompEnable.UseVisualStyleBackColor = True
        '
        'chkThermRegDieTempEnable
        '
        Me.chkThermRegDieTempEnable.AutoSize = True
        Me.chkThermRegDieTempEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkThermRegDieTempEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkThermRegDieTempEnable.HiddenInGUI = False
        Me.chkThermRegDieTempEnable.SettingIndex = 0
        Me.chkThermRegDieTempEnable.InversePolarity = False
        Me.chkThermRegDieTempEnable.Location = New System.Drawing.Point(13, 35)
        Me.chkThermRegDieTempEnable.Name = "chkThermRegDieTempEnable"
        Me.chkThermRegDieTempEnable.NumOfBits = 0
        Me.chkThermRegDieTempEnable.PartFamilyList = Nothing
        Me.chkThermRegDieTempEnable.PartModule = Nothing
        Me.chkThermRegDieTempEnable.Register = CType(0, Long)
        Me.chkThermRegDieTempEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkThermRegDieTempEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkThermRegDieTempEnable.Size = New System.Drawing.Size(192, 17)
        Me.chkThermRegDieTempEnable.StartingBit = 0
        Me.chkThermRegDieTempEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkThermRegDieTempEnable.TabIndex = 233
        Me.chkThermRegDieTempEnable.Text = "chkThermRegDieTempEnable"
        Me.chkThermRegDieTempEnable.UseVisualStyleBackColor = True
        '
        'chkThermRegSkinTempEnable
        '
        Me.chkThermRegSkinTempEnable.AutoSize = True
        Me.chkThermRegSkinTempEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkThermRegSkinTempEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkThermRegSkinTempEnable.HiddenInGUI = False
        Me.chkThermRegSkinTempEnable.SettingIndex = 0
        Me.chkThermRegSkinTempEnable.InversePolarity = False
        Me.chkThermRegSkinTempEnable.Location = New System.Drawing.Point(13, 10)
        Me.chkThermRegSkinTempEnable.Name = "chkThermRegSkinTempEnable"
        Me.chkThermRegSkinTempEnable.NumOfBits = 0
        Me.chkThermRegSkinTempEnable.PartFamilyList = Nothing
        Me.chkThermRegSkinTempEnable.PartModule = Nothing
        Me.chkThermRegSkinTempEnable.Register = CType(0, Long)
        Me.chkThermRegSkinTempEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkThermRegSkinTempEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkThermRegSkinTempEnable.Size = New System.Drawing.Size(199, 17)
        Me.chkThermRegSkinTempEnable.StartingBit = 0
        Me.chkThermRegSkinTempEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkThermRegSkinTempEnable.TabIndex = 232
        Me.chkThermRegSkinTempEnable.Text = "chkThermRegSkinTempEnable"
        Me.chkThermRegSkinTempEnable.UseVisualStyleBackColor = True
        '
        'Panel291
        '
        Me.Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel291.Controls.Add(Me.lblDieTemp)
        Me.Panel291.Controls.Add(Me.cmdReadDieTemperature)
        Me.Panel291.Location = New System.Drawing.Point(573, 161)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(152, 115)
        Me.Panel291.TabIndex = 231
        '
        'lblDieTemp
        '
        Me.lblDieTemp.AutoSize = True
        Me.lblDieTemp.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDieTemp.ForeColor = System.Drawing.Color.Blue
        Me.lblDieTemp.Location = New System.Drawing.Point(66, 87)
        Me.lblDieTemp.Name = "lblDieTemp"
        Me.lblDieTemp.Size = New System.Drawing.Size(19, 18)
        Me.lblDieTemp.TabIndex = 225
        Me.lblDieTemp.Text = "K"
        '
        'cmdReadDieTemperature
        '
        Me.cmdReadDieTemperature.ForeColor = System.Drawing.Color.Maroon
        Me.cmdReadDieTemperature.Location = New System.Drawing.Point(11, 11)
        Me.cmdReadDieTemperature.Name = "cmdReadDieTemperature"
        Me.cmdReadDieTemperature.Size = New System.Drawing.Size(120, 49)
        Me.cmdReadDieTemperature.TabIndex = 224
        Me.cmdReadDieTemperature.Text = "Read Die Temperature"
        Me.cmdReadDieTemperature.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblChargeCurrentCompensation)
        Me.GroupBox2.Controls.Add(Me.cboChargeCurrentCompensation)
        Me.GroupBox2.Controls.Add(Me.lblFloatVoltageCompensation)
        Me.GroupBox2.Controls.Add(Me.cboFloatVoltageCompensation)
        Me.GroupBox2.Controls.Add(Me.chkColdSLChargeCurrentCompEnabled)
        Me.GroupBox2.Controls.Add(Me.chkHotSLChargeCurrentCompEnabled)
        Me.GroupBox2.Controls.Add(Me.chkColdSLFloatVoltageCompEnabled)
        Me.GroupBox2.Controls.Add(Me.chkHotSLFloatVoltageCompEnabled)
        Me.GroupBox2.Controls.Add(Me.chkJeitaTempHardLimitEnabled)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(13, 118)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(389, 220)
        Me.GroupBox2.TabIndex = 229
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Jeita"
        '
        'lblChargeCurrentCompensation
        '
        Me.lblChargeCurrentCompensation.AutoSize = True
        Me.lblChargeCurrentCompensation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeCurrentCompensation.ForeColor = System.Drawing.Color.Blue
        Me.lblChargeCurrentCompensation.Location = New System.Drawing.Point(6, 186)
        Me.lblChargeCurrentCompensation.Name = "lblChargeCurrentCompensation"
        Me.lblChargeCurrentCompensation.Size = New System.Drawing.Size(218, 13)
        Me.lblChargeCurrentCompensation.TabIndex = 225
        Me.lblChargeCurrentCompensation.Text = "JEITA Charge Current Compensation"
        '
        'cboChargeCurrentCompensation
        '
        Me.cboChargeCurrentCompensation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeCurrentCompensation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboChargeCurrentCompensation.ForeColor = System.Drawing.Color.Blue
        Me.cboChargeCurrentCompensation.FormattingEnabled = True
        Me.cboChargeCurrentCompensation.HiddenInGUI = False
        Me.cboChargeCurrentCompensation.SettingIndex = 0
        Me.cboChargeCurrentCompensation.Location = New System.Drawing.Point(262, 183)
        Me.cboChargeCurrentCompensation.Name = "cboChargeCurrentCompensation"
        Me.cboChargeCurrentCompensation.NumOfBits = 0
        Me.cboChargeCurrentCompensation.PartFamilyList = Nothing
        Me.cboChargeCurrentCompensation.PartModule = Nothing
        Me.cboChargeCurrentCompensation.Register = CType(0, Long)
        Me.cboChargeCurrentCompensation.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboChargeCurrentCompensation.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboChargeCurrentCompensation.Size = New System.Drawing.Size(75, 21)
        Me.cboChargeCurrentCompensation.StartingBit = 0
        Me.cboChargeCurrentCompensation.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboChargeCurrentCompensation.TabIndex = 224
        '
        'lblFloatVoltageCompensation
        '
        Me.lblFloatVoltageCompensation.AutoSize = True
        Me.lblFloatVoltageCompensation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFloatVoltageCompensation.ForeColor = System.Drawing.Color.Blue
        Me.lblFloatVoltageCompensation.Location = New System.Drawing.Point(6, 159)
        Me.lblFloatVoltageCompensation.Name = "lblFloatVoltageCompensation"
        Me.lblFloatVoltageCompensation.Size = New System.Drawing.Size(201, 13)
        Me.lblFloatVoltageCompensation.TabIndex = 223
        Me.lblFloatVoltageCompensation.Text = "JEITA Float Voltage Compensation"
        '
        'cboFloatVoltageCompensation
        '
        Me.cboFloatVoltageCompensation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFloatVoltageCompensation.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFloatVoltageCompensation.ForeColor = System.Drawing.Color.Blue
        Me.cboFloatVoltageCompensation.FormattingEnabled = True
        Me.cboFloatVoltageCompensation.HiddenInGUI = False
        Me.cboFloatVoltageCompensation.SettingIndex = 0
        Me.cboFloatVoltageCompensation.Location = New System.Drawing.Point(262, 156)
        Me.cboFloatVoltageCompensation.Name = "cboFloatVoltageCompensation"
        Me.cboFloatVoltageCompensation.NumOfBits = 0
        Me.cboFloatVoltageCompensation.PartFamilyList = Nothing
        Me.cboFloatVoltageCompensation.PartModule = Nothing
        Me.cboFloatVoltageCompensation.Register = CType(0, Long)
        Me.cboFloatVoltageCompensation.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboFloatVoltageCompensation.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboFloatVoltageCompensation.Size = New System.Drawing.Size(75, 21)
        Me.cboFloatVoltageCompensation.StartingBit = 0
        Me.cboFloatVoltageCompensation.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboFloatVoltageCompensation.TabIndex = 222
        '
        'chkColdSLChargeCurrentCompEnabled
        '
        Me.chkColdSLChargeCurrentCompEnabled.AutoSize = True
        Me.chkColdSLChargeCurrentCompEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkColdSLChargeCurrentCompEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkColdSLChargeCurrentCompEnabled.HiddenInGUI = False
        Me.chkColdSLChargeCurrentCompEnabled.SettingIndex = 0
        Me.chkColdSLChargeCurrentCompEnabled.InversePolarity = False
        Me.chkColdSLChargeCurrentCompEnabled.Location = New System.Drawing.Point(9, 93)
        Me.chkColdSLChargeCurrentCompEnabled.Name = "chkColdSLChargeCurrentCompEnabled"
        Me.chkColdSLChargeCurrentCompEnabled.NumOfBits = 0
        Me.chkColdSLChargeCurrentCompEnabled.PartFamilyList = Nothing
        Me.chkColdSLChargeCurrentCompEnabled.PartModule = Nothing
        Me.chkColdSLChargeCurrentCompEnabled.Register = CType(0, Long)
        Me.chkColdSLChargeCurrentCompEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkColdSLChargeCurrentCompEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkColdSLChargeCurrentCompEnabled.Size = New System.Drawing.Size(299, 17)
        Me.chkColdSLChargeCurrentCompEnabled.StartingBit = 0
        Me.chkColdSLChargeCurrentCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkColdSLChargeCurrentCompEnabled.TabIndex = 220
        Me.chkColdSLChargeCurrentCompEnabled.Text = "Cold SL Charge Current Compensation Enabled"
        Me.chkColdSLChargeCurrentCompEnabled.UseVisualStyleBackColor = True
        '
        'chkHotSLChargeCurrentCompEnabled
        '
        Me.chkHotSLChargeCurrentCompEnabled.AutoSize = True
        Me.chkHotSLChargeCurrentCompEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHotSLChargeCurrentCompEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkHotSLChargeCurrentCompEnabled.HiddenInGUI = False
        Me.chkHotSLChargeCurrentCompEnabled.SettingIndex = 0
        Me.chkHotSLChargeCurrentCompEnabled.InversePolarity = False
        Me.chkHotSLChargeCurrentCompEnabled.Location = New System.Drawing.Point(9, 68)
        Me.chkHotSLChargeCurrentCompEnabled.Name = "chkHotSLChargeCurrentCompEnabled"
        Me.chkHotSLChargeCurrentCompEnabled.NumOfBits = 0
        Me.chkHotSLChargeCurrentCompEnabled.PartFamilyList = Nothing
        Me.chkHotSLChargeCurrentCompEnabled.PartModule = Nothing
        Me.chkHotSLChargeCurrentCompEnabled.Register = CType(0, Long)
        Me.chkHotSLChargeCurrentCompEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHotSLChargeCurrentCompEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHotSLChargeCurrentCompEnabled.Size = New System.Drawing.Size(295, 17)
        Me.chkHotSLChargeCurrentCompEnabled.StartingBit = 0
        Me.chkHotSLChargeCurrentCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHotSLChargeCurrentCompEnabled.TabIndex = 219
        Me.chkHotSLChargeCurrentCompEnabled.Text = "Hot SL Charge Current Compensatioin Enabled"
        Me.chkHotSLChargeCurrentCompEnabled.UseVisualStyleBackColor = True
        '
        'chkColdSLFloatVoltageCompEnabled
        '
        Me.chkColdSLFloatVoltageCompEnabled.AutoSize = True
        Me.chkColdSLFloatVoltageCompEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkColdSLFloatVoltageCompEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkColdSLFloatVoltageCompEnabled.HiddenInGUI = False
        Me.chkColdSLFloatVoltageCompEnabled.SettingIndex = 0
        Me.chkColdSLFloatVoltageCompEnabled.InversePolarity = False
        Me.chkColdSLFloatVoltageCompEnabled.Location = New System.Drawing.Point(9, 43)
        Me.chkColdSLFloatVoltageCompEnabled.Name = "chkColdSLFloatVoltageCompEnabled"
        Me.chkColdSLFloatVoltageCompEnabled.NumOfBits = 0
        Me.chkColdSLFloatVoltageCompEnabled.PartFamilyList = Nothing
        Me.chkColdSLFloatVoltageCompEnabled.PartModule = Nothing
        Me.chkColdSLFloatVoltageCompEnabled.Register = CType(0, Long)
        Me.chkColdSLFloatVoltageCompEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkColdSLFloatVoltageCompEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkColdSLFloatVoltageCompEnabled.Size = New System.Drawing.Size(282, 17)
        Me.chkColdSLFloatVoltageCompEnabled.StartingBit = 0
        Me.chkColdSLFloatVoltageCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkColdSLFloatVoltageCompEnabled.TabIndex = 218
        Me.chkColdSLFloatVoltageCompEnabled.Text = "Cold SL Float Voltage Compensation Enabled"
        Me.chkColdSLFloatVoltageCompEnabled.UseVisualStyleBackColor = True
        '
        'chkHotSLFloatVoltageCompEnabled
        '
        Me.chkHotSLFloatVoltageCompEnabled.AutoSize = True
        Me.chkHotSLFloatVoltageCompEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHotSLFloatVoltageCompEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkHotSLFloatVoltageCompEnabled.HiddenInGUI = False
        Me.chkHotSLFloatVoltageCompEnabled.SettingIndex = 0
        Me.chkHotSLFloatVoltageCompEnabled.InversePolarity = False
        Me.chkHotSLFloatVoltageCompEnabled.Location = New System.Drawing.Point(9, 18)
        Me.chkHotSLFloatVoltageCompEnabled.Name = "chkHotSLFloatVoltageCompEnabled"
        Me.chkHotSLFloatVoltageCompEnabled.NumOfBits = 0
        Me.chkHotSLFloatVoltageCompEnabled.PartFamilyList = Nothing
        Me.chkHotSLFloatVoltageCompEnabled.PartModule = Nothing
        Me.chkHotSLFloatVoltageCompEnabled.Register = CType(0, Long)
        Me.chkHotSLFloatVoltageCompEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHotSLFloatVoltageCompEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHotSLFloatVoltageCompEnabled.Size = New System.Drawing.Size(275, 17)
        Me.chkHotSLFloatVoltageCompEnabled.StartingBit = 0
        Me.chkHotSLFloatVoltageCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHotSLFloatVoltageCompEnabled.TabIndex = 217
        Me.chkHotSLFloatVoltageCompEnabled.Text = "Hot SL Float Voltage Compensation Enabled"
        Me.chkHotSLFloatVoltageCompEnabled.UseVisualStyleBackColor = True
        '
        'chkJeitaTempHardLimitEnabled
        '
        Me.chkJeitaTempHardLimitEnabled.AutoSize = True
        Me.chkJeitaTempHardLimitEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJeitaTempHardLimitEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkJeitaTempHardLimitEnabled.HiddenInGUI = False
        Me.chkJeitaTempHardLimitEnabled.SettingIndex = 0
        Me.chkJeitaTempHardLimitEnabled.InversePolarity = False
        Me.chkJeitaTempHardLimitEnabled.Location = New System.Drawing.Point(9, 133)
        Me.chkJeitaTempHardLimitEnabled.Name = "chkJeitaTempHardLimitEnabled"
        Me.chkJeitaTempHardLimitEnabled.NumOfBits = 0
        Me.chkJeitaTempHardLimitEnabled.PartFamilyList = Nothing
        Me.chkJeitaTempHardLimitEnabled.PartModule = Nothing
        Me.chkJeitaTempHardLimitEnabled.Register = CType(0, Long)
        Me.chkJeitaTempHardLimitEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkJeitaTempHardLimitEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkJeitaTempHardLimitEnabled.Size = New System.Drawing.Size(240, 17)
        Me.chkJeitaTempHardLimitEnabled.StartingBit = 0
        Me.chkJeitaTempHardLimitEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkJeitaTempHardLimitEnabled.TabIndex = 215
        Me.chkJeitaTempHardLimitEnabled.Text = "Jeita Temperature Hard Limit Enabled"
        Me.chkJeitaTempHardLimitEnabled.UseVisualStyleBackColor = True
        '
        'chkLoadBatteryDuringFloatVoltageCompEnabled
        '
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.AutoSize = True
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.HiddenInGUI = False
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.SettingIndex = 0
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.InversePolarity = False
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.Location = New System.Drawing.Point(13, 83)
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.Name = "chkLoadBatteryDuringFloatVoltageCompEnabled"
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.NumOfBits = 0
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.PartFamilyList = Nothing
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.PartModule = Nothing
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.Register = CType(0, Long)
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.Size = New System.Drawing.Size(353, 17)
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.StartingBit = 0
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.TabIndex = 216
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.Text = "Load Battery During Float Voltage Compensation Enabled"
        Me.chkLoadBatteryDuringFloatVoltageCompEnabled.UseVisualStyleBackColor = True
        '
        'tabEngConfig
        '
        Me.tabEngConfig.BackColor = System.Drawing.Color.White
        Me.tabEngConfig.Controls.Add(Me.tcEnggConfig)
        Me.tabEngConfig.Location = New System.Drawing.Point(4, 44)
        Me.tabEngConfig.Name = "tabEngConfig"
        Me.tabEngConfig.Size = New System.Drawing.Size(788, 518)
        Me.tabEngConfig.TabIndex = 6
        Me.tabEngConfig.Text = "Engg Config"
        Me.tabEngConfig.UseVisualStyleBackColor = True
        '
        'tcEnggConfig
        '
        Me.tcEnggConfig.Controls.Add(Me.TabPage13)
        Me.tcEnggConfig.Controls.Add(Me.TabPage3)
        Me.tcEnggConfig.Controls.Add(Me.TabPage7)
        Me.tcEnggConfig.Controls.Add(Me.TabPage6)
        Me.tcEnggConfig.Controls.Add(Me.TabPage4)
        Me.tcEnggConfig.Controls.Add(Me.TabPage11)
        Me.tcEnggConfig.Controls.Add(Me.tpEngConfigV2)
        Me.tcEnggConfig.Controls.Add(Me.TabPage5)
        Me.tcEnggConfig.Controls.Add(Me.TabPage12)
        Me.tcEnggConfig.Controls.Add(Me.TabPage16)
        Me.tcEnggConfig.Controls.Add(Me.TabPage14)
        Me.tcEnggConfig.Controls.Add(Me.TabPage15)
        Me.tcEnggConfig.ItemSize = New System.Drawing.Size(128, 18)
        Me.tcEnggConfig.Location = New System.Drawing.Point(4, 6)
        Me.tcEnggConfig.Name = "tcEnggConfig"
        Me.tcEnggConfig.SelectedIndex = 0
        Me.tcEnggConfig.Size = New System.Drawing.Size(780, 507)
        Me.tcEnggConfig.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcEnggConfig.TabIndex = 2
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.lblDigitalChgInhibitTh)
        Me.TabPage13.Controls.Add(Me.chkUseAnalogChargingLevels)
        Me.TabPage13.Controls.Add(Me.cboTCCC)
        Me.TabPage13.Controls.Add(Me.chkTerm_Alg_Enable)
        Me.TabPage13.Controls.Add(Me.lblTCCC)
        Me.TabPage13.Controls.Add(Me.lblFVC_FULL_ON_THRESHOLD)
        Me.TabPage13.Controls.Add(Me.chkCC_Softstart_Alg_Enable)
        Me.TabPage13.Controls.Add(Me.chkFVC_Alg_Enable)
        Me.TabPage13.Controls.Add(Me.cboFVC_FULL_ON_THRESHOLD)
        Me.TabPage13.Controls.Add(Me.cboFVC_CHARGE_INHIBIT_THRESHOLD)
        Me.TabPage13.Controls.Add(Me.lblFVC_CHARGE_INHIBIT_THRESHOLD)
        Me.TabPage13.Controls.Add(Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD)
        Me.TabPage13.Controls.Add(Me.cboFVC_RECHARGE_THRESHOLD)
        Me.TabPage13.Controls.Add(Me.pnlIntTemp)
        Me.TabPage13.Controls.Add(Me.lblFVC_RECHARGE_THRESHOLD)
        Me.TabPage13.Controls.Add(Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(772, 481)
        Me.TabPage13.TabIndex = 10
        Me.TabPage13.Text = "A/D Comp"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'lblDigitalChgInhibitTh
        '
        Me.lblDigitalChgInhibitTh.AutoSize = True
        Me.lblDigitalChgInhibitTh.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDigitalChgInhibitTh.ForeColor = System.Drawing.Color.Blue
        Me.lblDigitalChgInhibitTh.Location = New System.Drawing.Point(399, 165)
        Me.lblDigitalChgInhibitTh.Name = "lblDigitalChgInhibitTh"
        Me.lblDigitalChgInhibitTh.Size = New System.Drawing.Size(70, 13)
        Me.lblDigitalChgInhibitTh.TabIndex = 262
        Me.lblDigitalChgInhibitTh.Text = "Chg Inhibit"
        '
        'chkUseAnalogChargingLevels
        '
        Me.chkUseAnalogChargingLevels.AutoSize = True
        Me.chkUseAnalogChargingLevels.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseAnalogChargingLevels.ForeColor = System.Drawing.Color.Blue
        Me.chkUseAnalogChargingLevels.HiddenInGUI = False
        Me.chkUseAnalogChargingLevels.SettingIndex = 0
        Me.chkUseAnalogChargingLevels.InversePolarity = False
        Me.chkUseAnalogChargingLevels.Location = New System.Drawing.Point(19, 18)
        Me.chkUseAnalogChargingLevels.Name = "chkUseAnalogChargingLevels"
        Me.chkUseAnalogChargingLevels.NumOfBits = 0
        Me.chkUseAnalogChargingLevels.PartFamilyList = Nothing
        Me.chkUseAnalogChargingLevels.PartModule = Nothing
        Me.chkUseAnalogChargingLevels.Register = CType(0, Long)
        Me.chkUseAnalogChargingLevels.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAnalogChargingLevels.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAnalogChargingLevels.Size = New System.Drawing.Size(194, 17)
        Me.chkUseAnalogChargingLevels.StartingBit = 0
        Me.chkUseAnalogChargingLevels.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAnalogChargingLevels.TabIndex = 258
        Me.chkUseAnalogChargingLevels.Text = "chkUseAnalogChargingLevels"
        Me.chkUseAnalogChargingLevels.UseVisualStyleBackColor = True
        '
        'cboTCCC
        '
        Me.cboTCCC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTCCC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTCCC.ForeColor = System.Drawing.Color.Blue
        Me.cboTCCC.FormattingEnabled = True
        Me.cboTCCC.HiddenInGUI = False
        Me.cboTCCC.SettingIndex = 0
        Me.cboTCCC.Location = New System.Drawing.Point(213, 342)
        Me.cboTCCC.Name = "cboTCCC"
        Me.cboTCCC.NumOfBits = 0
        Me.cboTCCC.PartFamilyList = Nothing
        Me.cboTCCC.PartModule = Nothing
        Me.cboTCCC.Register = CType(0, Long)
        Me.cboTCCC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboTCCC.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboTCCC.Size = New System.Drawing.Size(86, 21)
        Me.cboTCCC.StartingBit = 0
        Me.cboTCCC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboTCCC.TabIndex = 214
        '
        'chkTerm_Alg_Enable
        '
        Me.chkTerm_Alg_Enable.AutoSize = True
        Me.chkTerm_Alg_Enable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTerm_Alg_Enable.ForeColor = System.Drawing.Color.Blue
        Me.chkTerm_Alg_Enable.HiddenInGUI = False
        Me.chkTerm_Alg_Enable.SettingIndex = 0
        Me.chkTerm_Alg_Enable.InversePolarity = False
        Me.chkTerm_Alg_Enable.Location = New System.Drawing.Point(22, 313)
        Me.chkTerm_Alg_Enable.Name = "chkTerm_Alg_Enable"
        Me.chkTerm_Alg_Enable.NumOfBits = 0
        Me.chkTerm_Alg_Enable.PartFamilyList = Nothing
        Me.chkTerm_Alg_Enable.PartModule = Nothing
        Me.chkTerm_Alg_Enable.Register = CType(0, Long)
        Me.chkTerm_Alg_Enable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTerm_Alg_Enable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTerm_Alg_Enable.Size = New System.Drawing.Size(145, 17)
        Me.chkTerm_Alg_Enable.StartingBit = 0
        Me.chkTerm_Alg_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTerm_Alg_Enable.TabIndex = 261
        Me.chkTerm_Alg_Enable.Text = "chkTerm_Alg_Enable"
        Me.chkTerm_Alg_Enable.UseVisualStyleBackColor = True
        '
        'lblTCCC
        '
        Me.lblTCCC.AutoSize = True
        Me.lblTCCC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTCCC.ForeColor = System.Drawing.Color.Blue
        Me.lblTCCC.Location = New System.Drawing.Point(23, 345)
        Me.lblTCCC.Name = "lblTCCC"
        Me.lblTCCC.Size = New System.Drawing.Size(168, 13)
        Me.lblTCCC.TabIndex = 215
        Me.lblTCCC.Text = "Charge Current Termination"
        '
        'lblFVC_FULL_ON_THRESHOLD
        '
        Me.lblFVC_FULL_ON_THRESHOLD.AutoSize = True
        Me.lblFVC_FULL_ON_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFVC_FULL_ON_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.lblFVC_FULL_ON_THRESHOLD.Location = New System.Drawing.Point(19, 246)
        Me.lblFVC_FULL_ON_THRESHOLD.Name = "lblFVC_FULL_ON_THRESHOLD"
        Me.lblFVC_FULL_ON_THRESHOLD.Size = New System.Drawing.Size(184, 13)
        Me.lblFVC_FULL_ON_THRESHOLD.TabIndex = 223
        Me.lblFVC_FULL_ON_THRESHOLD.Text = "cboFVC_FULL_ON_THRESHOLD"
        '
        'chkCC_Softstart_Alg_Enable
        '
        Me.chkCC_Softstart_Alg_Enable.AutoSize = True
        Me.chkCC_Softstart_Alg_Enable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_Softstart_Alg_Enable.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_Softstart_Alg_Enable.HiddenInGUI = False
        Me.chkCC_Softstart_Alg_Enable.SettingIndex = 0
        Me.chkCC_Softstart_Alg_Enable.InversePolarity = False
        Me.chkCC_Softstart_Alg_Enable.Location = New System.Drawing.Point(19, 82)
        Me.chkCC_Softstart_Alg_Enable.Name = "chkCC_Softstart_Alg_Enable"
        Me.chkCC_Softstart_Alg_Enable.NumOfBits = 0
        Me.chkCC_Softstart_Alg_Enable.PartFamilyList = Nothing
        Me.chkCC_Softstart_Alg_Enable.PartModule = Nothing
        Me.chkCC_Softstart_Alg_Enable.Register = CType(0, Long)
        Me.chkCC_Softstart_Alg_Enable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_Softstart_Alg_Enable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_Softstart_Alg_Enable.Size = New System.Drawing.Size(190, 17)
        Me.chkCC_Softstart_Alg_Enable.StartingBit = 0
        Me.chkCC_Softstart_Alg_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_Softstart_Alg_Enable.TabIndex = 260
        Me.chkCC_Softstart_Alg_Enable.Text = "chkCC_Softstart_Alg_Enable"
        Me.chkCC_Softstart_Alg_Enable.UseVisualStyleBackColor = True
        '
        'chkFVC_Alg_Enable
        '
        Me.chkFVC_Alg_Enable.AutoSize = True
        Me.chkFVC_Alg_Enable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFVC_Alg_Enable.ForeColor = System.Drawing.Color.Blue
        Me.chkFVC_Alg_Enable.HiddenInGUI = False
        Me.chkFVC_Alg_Enable.SettingIndex = 0
        Me.chkFVC_Alg_Enable.InversePolarity = False
        Me.chkFVC_Alg_Enable.Location = New System.Drawing.Point(19, 50)
        Me.chkFVC_Alg_Enable.Name = "chkFVC_Alg_Enable"
        Me.chkFVC_Alg_Enable.NumOfBits = 0
        Me.chkFVC_Alg_Enable.PartFamilyList = Nothing
        Me.chkFVC_Alg_Enable.PartModule = Nothing
        Me.chkFVC_Alg_Enable.Register = CType(0, Long)
        Me.chkFVC_Alg_Enable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFVC_Alg_Enable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkFVC_Alg_Enable.Size = New System.Drawing.Size(139, 17)
        Me.chkFVC_Alg_Enable.StartingBit = 0
        Me.chkFVC_Alg_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkFVC_Alg_Enable.TabIndex = 259
        Me.chkFVC_Alg_Enable.Text = "chkFVC_Alg_Enable"
        Me.chkFVC_Alg_Enable.UseVisualStyleBackColor = True
        '
        'cboFVC_FULL_ON_THRESHOLD
        '
        Me.cboFVC_FULL_ON_THRESHOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFVC_FULL_ON_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFVC_FULL_ON_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.cboFVC_FULL_ON_THRESHOLD.FormattingEnabled = True
        Me.cboFVC_FULL_ON_THRESHOLD.HiddenInGUI = False
        Me.cboFVC_FULL_ON_THRESHOLD.SettingIndex = 0
        Me.cboFVC_FULL_ON_THRESHOLD.Location = New System.Drawing.Point(318, 242)
        Me.cboFVC_FULL_ON_THRESHOLD.Name = "cboFVC_FULL_ON_THRESHOLD"
        Me.cboFVC_FULL_ON_THRESHOLD.NumOfBits = 0
        Me.cboFVC_FULL_ON_THRESHOLD.PartFamilyList = Nothing
        Me.cboFVC_FULL_ON_THRESHOLD.PartModule = Nothing
        Me.cboFVC_FULL_ON_THRESHOLD.Register = CType(0, Long)
        Me.cboFVC_FULL_ON_THRESHOLD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboFVC_FULL_ON_THRESHOLD.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboFVC_FULL_ON_THRESHOLD.Size = New System.Drawing.Size(71, 21)
        Me.cboFVC_FULL_ON_THRESHOLD.StartingBit = 0
        Me.cboFVC_FULL_ON_THRESHOLD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboFVC_FULL_ON_THRESHOLD.TabIndex = 222
        '
        'cboFVC_CHARGE_INHIBIT_THRESHOLD
        '
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.FormattingEnabled = True
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.HiddenInGUI = False
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.SettingIndex = 0
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.Location = New System.Drawing.Point(318, 162)
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.Name = "cboFVC_CHARGE_INHIBIT_THRESHOLD"
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.NumOfBits = 0
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.PartFamilyList = Nothing
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.PartModule = Nothing
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.Register = CType(0, Long)
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.Size = New System.Drawing.Size(71, 21)
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.StartingBit = 0
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboFVC_CHARGE_INHIBIT_THRESHOLD.TabIndex = 216
        '
        'lblFVC_CHARGE_INHIBIT_THRESHOLD
        '
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.AutoSize = True
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.Location = New System.Drawing.Point(19, 165)
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.Name = "lblFVC_CHARGE_INHIBIT_THRESHOLD"
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.Size = New System.Drawing.Size(236, 13)
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.TabIndex = 217
        Me.lblFVC_CHARGE_INHIBIT_THRESHOLD.Text = "cboFVC_CHARGE_INHIBIT_THRESHOLD"
        '
        'lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD
        '
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.AutoSize = True
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Location = New System.Drawing.Point(19, 219)
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Name = "lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD"
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Size = New System.Drawing.Size(270, 13)
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.TabIndex = 221
        Me.lblFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Text = "cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD"
        '
        'cboFVC_RECHARGE_THRESHOLD
        '
        Me.cboFVC_RECHARGE_THRESHOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFVC_RECHARGE_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFVC_RECHARGE_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.cboFVC_RECHARGE_THRESHOLD.FormattingEnabled = True
        Me.cboFVC_RECHARGE_THRESHOLD.HiddenInGUI = False
        Me.cboFVC_RECHARGE_THRESHOLD.SettingIndex = 0
        Me.cboFVC_RECHARGE_THRESHOLD.Location = New System.Drawing.Point(318, 188)
        Me.cboFVC_RECHARGE_THRESHOLD.Name = "cboFVC_RECHARGE_THRESHOLD"
        Me.cboFVC_RECHARGE_THRESHOLD.NumOfBits = 0
        Me.cboFVC_RECHARGE_THRESHOLD.PartFamilyList = Nothing
        Me.cboFVC_RECHARGE_THRESHOLD.PartModule = Nothing
        Me.cboFVC_RECHARGE_THRESHOLD.Register = CType(0, Long)
        Me.cboFVC_RECHARGE_THRESHOLD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboFVC_RECHARGE_THRESHOLD.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboFVC_RECHARGE_THRESHOLD.Size = New System.Drawing.Size(71, 21)
        Me.cboFVC_RECHARGE_THRESHOLD.StartingBit = 0
        Me.cboFVC_RECHARGE_THRESHOLD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboFVC_RECHARGE_THRESHOLD.TabIndex = 218
        '
        'pnlIntTemp
        '
        Me.pnlIntTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlIntTemp.Controls.Add(Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME)
        Me.pnlIntTemp.Controls.Add(Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME)
        Me.pnlIntTemp.Controls.Add(Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME)
        Me.pnlIntTemp.Controls.Add(Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME)
        Me.pnlIntTemp.Controls.Add(Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME)
        Me.pnlIntTemp.Controls.Add(Me.Label67)
        Me.pnlIntTemp.Controls.Add(Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME)
        Me.pnlIntTemp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlIntTemp.Location = New System.Drawing.Point(499, 9)
        Me.pnlIntTemp.Name = "pnlIntTemp"
        Me.pnlIntTemp.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlIntTemp.Size = New System.Drawing.Size(266, 386)
        Me.pnlIntTemp.TabIndex = 207
        '
        'pnlTREG_SKIN_ADC_DEC_CYCLE_TIME
        '
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Controls.Add(Me.Label83)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.HiddenInGUI = False
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Location = New System.Drawing.Point(3, 325)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Name = "pnlTREG_SKIN_ADC_DEC_CYCLE_TIME"
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.NumOfBits = 0
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.PartFamilyList = Nothing
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.PartModule = Nothing
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Register = CType(0, Long)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.SettingIndex = 0
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.Size = New System.Drawing.Size(258, 54)
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.StartingBit = 0
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTREG_SKIN_ADC_DEC_CYCLE_TIME.TabIndex = 237
        '
        'optTREG_SKIN_ADC_DEC_CYCLE_TIME0
        '
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.AutoSize = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.SettingIndex = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.Location = New System.Drawing.Point(8, 32)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.Name = "optTREG_SKIN_ADC_DEC_CYCLE_TIME0"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.NumOfBits = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.PartModule = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.StartingBit = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.TabIndex = 11
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.TabStop = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.Tag = "100"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.Text = "350"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME0.UseVisualStyleBackColor = True
        '
        'optTREG_SKIN_ADC_DEC_CYCLE_TIME3
        '
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.AutoSize = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.SettingIndex = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.Location = New System.Drawing.Point(204, 33)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.Name = "optTREG_SKIN_ADC_DEC_CYCLE_TIME3"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.NumOfBits = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.PartModule = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.StartingBit = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.TabIndex = 2
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.TabStop = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.Tag = "400"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.Text = "2800"
    End Sub

End Class
