Partial Class frmCharger
    Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart18()
        Me.TabPage3.Controls.Add(Me.chkTLIM_DIS_TBIT)
        Me.TabPage3.Controls.Add(Me.chkBatteryMissingAlgorithmEnabled)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(772, 481)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Engg Cfg 1"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'lblChargeCurrentSense
        '
        Me.lblChargeCurrentSense.AutoSize = True
        Me.lblChargeCurrentSense.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargeCurrentSense.ForeColor = System.Drawing.Color.Blue
        Me.lblChargeCurrentSense.Location = New System.Drawing.Point(14, 428)
        Me.lblChargeCurrentSense.Name = "lblChargeCurrentSense"
        Me.lblChargeCurrentSense.Size = New System.Drawing.Size(148, 13)
        Me.lblChargeCurrentSense.TabIndex = 252
        Me.lblChargeCurrentSense.Text = "cboChargeCurrentSense"
        '
        'pnlChgCurrentRampDown
        '
        Me.pnlChgCurrentRampDown.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlChgCurrentRampDown.Controls.Add(Me.optChgCurrentRampDown0)
        Me.pnlChgCurrentRampDown.Controls.Add(Me.Label242)
        Me.pnlChgCurrentRampDown.Controls.Add(Me.optChgCurrentRampDown1)
        Me.pnlChgCurrentRampDown.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlChgCurrentRampDown.HiddenInGUI = False
        Me.pnlChgCurrentRampDown.Location = New System.Drawing.Point(15, 5)
        Me.pnlChgCurrentRampDown.Name = "pnlChgCurrentRampDown"
        Me.pnlChgCurrentRampDown.NumOfBits = 0
        Me.pnlChgCurrentRampDown.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlChgCurrentRampDown.PartFamilyList = Nothing
        Me.pnlChgCurrentRampDown.PartModule = Nothing
        Me.pnlChgCurrentRampDown.Register = CType(0, Long)
        Me.pnlChgCurrentRampDown.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlChgCurrentRampDown.SettingIndex = 0
        Me.pnlChgCurrentRampDown.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlChgCurrentRampDown.Size = New System.Drawing.Size(325, 55)
        Me.pnlChgCurrentRampDown.StartingBit = 0
        Me.pnlChgCurrentRampDown.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlChgCurrentRampDown.TabIndex = 220
        '
        'optChgCurrentRampDown0
        '
        Me.optChgCurrentRampDown0.AutoSize = True
        Me.optChgCurrentRampDown0.ForeColor = System.Drawing.Color.Blue
        Me.optChgCurrentRampDown0.HiddenInGUI = False
        Me.optChgCurrentRampDown0.SettingIndex = 0
        Me.optChgCurrentRampDown0.Location = New System.Drawing.Point(8, 30)
        Me.optChgCurrentRampDown0.Name = "optChgCurrentRampDown0"
        Me.optChgCurrentRampDown0.NumOfBits = 0
        Me.optChgCurrentRampDown0.PartFamilyList = Nothing
        Me.optChgCurrentRampDown0.PartModule = Nothing
        Me.optChgCurrentRampDown0.Register = CType(0, Long)
        Me.optChgCurrentRampDown0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChgCurrentRampDown0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChgCurrentRampDown0.Size = New System.Drawing.Size(32, 17)
        Me.optChgCurrentRampDown0.StartingBit = 0
        Me.optChgCurrentRampDown0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChgCurrentRampDown0.TabIndex = 11
        Me.optChgCurrentRampDown0.TabStop = True
        Me.optChgCurrentRampDown0.Tag = "100"
        Me.optChgCurrentRampDown0.Text = "0"
        Me.optChgCurrentRampDown0.UseVisualStyleBackColor = True
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.LightCyan
        Me.Label242.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label242.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Blue
        Me.Label242.Location = New System.Drawing.Point(3, 3)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(317, 24)
        Me.Label242.TabIndex = 8
        Me.Label242.Text = "Charge Current Ramp Down"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optChgCurrentRampDown1
        '
        Me.optChgCurrentRampDown1.AutoSize = True
        Me.optChgCurrentRampDown1.ForeColor = System.Drawing.Color.Blue
        Me.optChgCurrentRampDown1.HiddenInGUI = False
        Me.optChgCurrentRampDown1.SettingIndex = 0
        Me.optChgCurrentRampDown1.Location = New System.Drawing.Point(203, 30)
        Me.optChgCurrentRampDown1.Name = "optChgCurrentRampDown1"
        Me.optChgCurrentRampDown1.NumOfBits = 0
        Me.optChgCurrentRampDown1.PartFamilyList = Nothing
        Me.optChgCurrentRampDown1.PartModule = Nothing
        Me.optChgCurrentRampDown1.Register = CType(0, Long)
        Me.optChgCurrentRampDown1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChgCurrentRampDown1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChgCurrentRampDown1.Size = New System.Drawing.Size(32, 17)
        Me.optChgCurrentRampDown1.StartingBit = 0
        Me.optChgCurrentRampDown1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChgCurrentRampDown1.TabIndex = 0
        Me.optChgCurrentRampDown1.TabStop = True
        Me.optChgCurrentRampDown1.Tag = "200"
        Me.optChgCurrentRampDown1.Text = "1"
        Me.optChgCurrentRampDown1.UseVisualStyleBackColor = True
        '
        'cboChargeCurrentSense
        '
        Me.cboChargeCurrentSense.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeCurrentSense.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboChargeCurrentSense.ForeColor = System.Drawing.Color.Blue
        Me.cboChargeCurrentSense.FormattingEnabled = True
        Me.cboChargeCurrentSense.HiddenInGUI = False
        Me.cboChargeCurrentSense.SettingIndex = 0
        Me.cboChargeCurrentSense.Location = New System.Drawing.Point(227, 425)
        Me.cboChargeCurrentSense.Name = "cboChargeCurrentSense"
        Me.cboChargeCurrentSense.NumOfBits = 0
        Me.cboChargeCurrentSense.PartFamilyList = Nothing
        Me.cboChargeCurrentSense.PartModule = Nothing
        Me.cboChargeCurrentSense.Register = CType(0, Long)
        Me.cboChargeCurrentSense.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboChargeCurrentSense.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboChargeCurrentSense.Size = New System.Drawing.Size(90, 21)
        Me.cboChargeCurrentSense.StartingBit = 0
        Me.cboChargeCurrentSense.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboChargeCurrentSense.TabIndex = 251
        '
        'chkDCIN_AICL_HDC_Enable
        '
        Me.chkDCIN_AICL_HDC_Enable.AutoSize = True
        Me.chkDCIN_AICL_HDC_Enable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDCIN_AICL_HDC_Enable.ForeColor = System.Drawing.Color.Blue
        Me.chkDCIN_AICL_HDC_Enable.HiddenInGUI = False
        Me.chkDCIN_AICL_HDC_Enable.SettingIndex = 0
        Me.chkDCIN_AICL_HDC_Enable.InversePolarity = False
        Me.chkDCIN_AICL_HDC_Enable.Location = New System.Drawing.Point(25, 458)
        Me.chkDCIN_AICL_HDC_Enable.Name = "chkDCIN_AICL_HDC_Enable"
        Me.chkDCIN_AICL_HDC_Enable.NumOfBits = 0
        Me.chkDCIN_AICL_HDC_Enable.PartFamilyList = Nothing
        Me.chkDCIN_AICL_HDC_Enable.PartModule = Nothing
        Me.chkDCIN_AICL_HDC_Enable.Register = CType(0, Long)
        Me.chkDCIN_AICL_HDC_Enable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDCIN_AICL_HDC_Enable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDCIN_AICL_HDC_Enable.Size = New System.Drawing.Size(190, 17)
        Me.chkDCIN_AICL_HDC_Enable.StartingBit = 0
        Me.chkDCIN_AICL_HDC_Enable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDCIN_AICL_HDC_Enable.TabIndex = 218
        Me.chkDCIN_AICL_HDC_Enable.Text = "chkDCIN_AICL_HDC_Enable"
        Me.chkDCIN_AICL_HDC_Enable.UseVisualStyleBackColor = True
        '
        'chkUSBINInputCollapseHV
        '
        Me.chkUSBINInputCollapseHV.AutoSize = True
        Me.chkUSBINInputCollapseHV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBINInputCollapseHV.ForeColor = System.Drawing.Color.Blue
        Me.chkUSBINInputCollapseHV.HiddenInGUI = False
        Me.chkUSBINInputCollapseHV.SettingIndex = 0
        Me.chkUSBINInputCollapseHV.InversePolarity = False
        Me.chkUSBINInputCollapseHV.Location = New System.Drawing.Point(378, 112)
        Me.chkUSBINInputCollapseHV.Name = "chkUSBINInputCollapseHV"
        Me.chkUSBINInputCollapseHV.NumOfBits = 0
        Me.chkUSBINInputCollapseHV.PartFamilyList = Nothing
        Me.chkUSBINInputCollapseHV.PartModule = Nothing
        Me.chkUSBINInputCollapseHV.Register = CType(0, Long)
        Me.chkUSBINInputCollapseHV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUSBINInputCollapseHV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUSBINInputCollapseHV.Size = New System.Drawing.Size(183, 17)
        Me.chkUSBINInputCollapseHV.StartingBit = 0
        Me.chkUSBINInputCollapseHV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUSBINInputCollapseHV.TabIndex = 187
        Me.chkUSBINInputCollapseHV.Text = "HV AICL Turns Off Switcher"
        Me.chkUSBINInputCollapseHV.UseVisualStyleBackColor = True
        '
        'pnlBattMissingCompGF
        '
        Me.pnlBattMissingCompGF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBattMissingCompGF.Controls.Add(Me.optBattMissingCompGF0)
        Me.pnlBattMissingCompGF.Controls.Add(Me.optBattMissingCompGF3)
        Me.pnlBattMissingCompGF.Controls.Add(Me.Label55)
        Me.pnlBattMissingCompGF.Controls.Add(Me.optBattMissingCompGF2)
        Me.pnlBattMissingCompGF.Controls.Add(Me.optBattMissingCompGF1)
        Me.pnlBattMissingCompGF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBattMissingCompGF.HiddenInGUI = False
        Me.pnlBattMissingCompGF.Location = New System.Drawing.Point(16, 351)
        Me.pnlBattMissingCompGF.Name = "pnlBattMissingCompGF"
        Me.pnlBattMissingCompGF.NumOfBits = 0
        Me.pnlBattMissingCompGF.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBattMissingCompGF.PartFamilyList = Nothing
        Me.pnlBattMissingCompGF.PartModule = Nothing
        Me.pnlBattMissingCompGF.Register = CType(0, Long)
        Me.pnlBattMissingCompGF.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBattMissingCompGF.SettingIndex = 0
        Me.pnlBattMissingCompGF.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBattMissingCompGF.Size = New System.Drawing.Size(301, 62)
        Me.pnlBattMissingCompGF.StartingBit = 0
        Me.pnlBattMissingCompGF.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBattMissingCompGF.TabIndex = 201
        '
        'optBattMissingCompGF0
        '
        Me.optBattMissingCompGF0.AutoSize = True
        Me.optBattMissingCompGF0.ForeColor = System.Drawing.Color.Blue
        Me.optBattMissingCompGF0.HiddenInGUI = False
        Me.optBattMissingCompGF0.SettingIndex = 0
        Me.optBattMissingCompGF0.Location = New System.Drawing.Point(8, 32)
        Me.optBattMissingCompGF0.Name = "optBattMissingCompGF0"
        Me.optBattMissingCompGF0.NumOfBits = 0
        Me.optBattMissingCompGF0.PartFamilyList = Nothing
        Me.optBattMissingCompGF0.PartModule = Nothing
        Me.optBattMissingCompGF0.Register = CType(0, Long)
        Me.optBattMissingCompGF0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBattMissingCompGF0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBattMissingCompGF0.Size = New System.Drawing.Size(32, 17)
        Me.optBattMissingCompGF0.StartingBit = 0
        Me.optBattMissingCompGF0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBattMissingCompGF0.TabIndex = 11
        Me.optBattMissingCompGF0.TabStop = True
        Me.optBattMissingCompGF0.Tag = "100"
        Me.optBattMissingCompGF0.Text = "0"
        Me.optBattMissingCompGF0.UseVisualStyleBackColor = True
        '
        'optBattMissingCompGF3
        '
        Me.optBattMissingCompGF3.AutoSize = True
        Me.optBattMissingCompGF3.ForeColor = System.Drawing.Color.Blue
        Me.optBattMissingCompGF3.HiddenInGUI = False
        Me.optBattMissingCompGF3.SettingIndex = 0
        Me.optBattMissingCompGF3.Location = New System.Drawing.Point(218, 32)
        Me.optBattMissingCompGF3.Name = "optBattMissingCompGF3"
        Me.optBattMissingCompGF3.NumOfBits = 0
        Me.optBattMissingCompGF3.PartFamilyList = Nothing
        Me.optBattMissingCompGF3.PartModule = Nothing
        Me.optBattMissingCompGF3.Register = CType(0, Long)
        Me.optBattMissingCompGF3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBattMissingCompGF3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBattMissingCompGF3.Size = New System.Drawing.Size(32, 17)
        Me.optBattMissingCompGF3.StartingBit = 0
        Me.optBattMissingCompGF3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBattMissingCompGF3.TabIndex = 2
        Me.optBattMissingCompGF3.TabStop = True
        Me.optBattMissingCompGF3.Tag = "400"
        Me.optBattMissingCompGF3.Text = "3"
        Me.optBattMissingCompGF3.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.LightCyan
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label55.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(3, 3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(293, 24)
        Me.Label55.TabIndex = 8
        Me.Label55.Text = "Battery Missing Comparator Glitch Filter"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBattMissingCompGF2
        '
        Me.optBattMissingCompGF2.AutoSize = True
        Me.optBattMissingCompGF2.ForeColor = System.Drawing.Color.Blue
        Me.optBattMissingCompGF2.HiddenInGUI = False
        Me.optBattMissingCompGF2.SettingIndex = 0
        Me.optBattMissingCompGF2.Location = New System.Drawing.Point(148, 32)
        Me.optBattMissingCompGF2.Name = "optBattMissingCompGF2"
        Me.optBattMissingCompGF2.NumOfBits = 0
        Me.optBattMissingCompGF2.PartFamilyList = Nothing
        Me.optBattMissingCompGF2.PartModule = Nothing
        Me.optBattMissingCompGF2.Register = CType(0, Long)
        Me.optBattMissingCompGF2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBattMissingCompGF2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBattMissingCompGF2.Size = New System.Drawing.Size(32, 17)
        Me.optBattMissingCompGF2.StartingBit = 0
        Me.optBattMissingCompGF2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBattMissingCompGF2.TabIndex = 1
        Me.optBattMissingCompGF2.TabStop = True
        Me.optBattMissingCompGF2.Tag = "300"
        Me.optBattMissingCompGF2.Text = "2"
        Me.optBattMissingCompGF2.UseVisualStyleBackColor = True
        '
        'optBattMissingCompGF1
        '
        Me.optBattMissingCompGF1.AutoSize = True
        Me.optBattMissingCompGF1.ForeColor = System.Drawing.Color.Blue
        Me.optBattMissingCompGF1.HiddenInGUI = False
        Me.optBattMissingCompGF1.SettingIndex = 0
        Me.optBattMissingCompGF1.Location = New System.Drawing.Point(78, 32)
        Me.optBattMissingCompGF1.Name = "optBattMissingCompGF1"
        Me.optBattMissingCompGF1.NumOfBits = 0
        Me.optBattMissingCompGF1.PartFamilyList = Nothing
        Me.optBattMissingCompGF1.PartModule = Nothing
        Me.optBattMissingCompGF1.Register = CType(0, Long)
        Me.optBattMissingCompGF1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBattMissingCompGF1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBattMissingCompGF1.Size = New System.Drawing.Size(32, 17)
        Me.optBattMissingCompGF1.StartingBit = 0
        Me.optBattMissingCompGF1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBattMissingCompGF1.TabIndex = 0
        Me.optBattMissingCompGF1.TabStop = True
        Me.optBattMissingCompGF1.Tag = "200"
        Me.optBattMissingCompGF1.Text = "1"
        Me.optBattMissingCompGF1.UseVisualStyleBackColor = True
        '
        'pnlAICLRerunDelay
        '
        Me.pnlAICLRerunDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAICLRerunDelay.Controls.Add(Me.optAICLRerunDelay1)
        Me.pnlAICLRerunDelay.Controls.Add(Me.optAICLRerunDelay3)
        Me.pnlAICLRerunDelay.Controls.Add(Me.optAICLRerunDelay0)
        Me.pnlAICLRerunDelay.Controls.Add(Me.Label3)
        Me.pnlAICLRerunDelay.Controls.Add(Me.optAICLRerunDelay2)
        Me.pnlAICLRerunDelay.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAICLRerunDelay.ForeColor = System.Drawing.Color.Blue
        Me.pnlAICLRerunDelay.HiddenInGUI = False
        Me.pnlAICLRerunDelay.Location = New System.Drawing.Point(378, 262)
        Me.pnlAICLRerunDelay.Name = "pnlAICLRerunDelay"
        Me.pnlAICLRerunDelay.NumOfBits = 0
        Me.pnlAICLRerunDelay.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlAICLRerunDelay.PartFamilyList = Nothing
        Me.pnlAICLRerunDelay.PartModule = Nothing
        Me.pnlAICLRerunDelay.Register = CType(0, Long)
        Me.pnlAICLRerunDelay.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlAICLRerunDelay.SettingIndex = 0
        Me.pnlAICLRerunDelay.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlAICLRerunDelay.Size = New System.Drawing.Size(298, 61)
        Me.pnlAICLRerunDelay.StartingBit = 0
        Me.pnlAICLRerunDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlAICLRerunDelay.TabIndex = 234
        '
        'optAICLRerunDelay1
        '
        Me.optAICLRerunDelay1.AutoSize = True
        Me.optAICLRerunDelay1.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunDelay1.HiddenInGUI = False
        Me.optAICLRerunDelay1.SettingIndex = 0
        Me.optAICLRerunDelay1.Location = New System.Drawing.Point(71, 30)
        Me.optAICLRerunDelay1.Name = "optAICLRerunDelay1"
        Me.optAICLRerunDelay1.NumOfBits = 0
        Me.optAICLRerunDelay1.PartFamilyList = Nothing
        Me.optAICLRerunDelay1.PartModule = Nothing
        Me.optAICLRerunDelay1.Register = CType(0, Long)
        Me.optAICLRerunDelay1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunDelay1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunDelay1.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunDelay1.StartingBit = 0
        Me.optAICLRerunDelay1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunDelay1.TabIndex = 13
        Me.optAICLRerunDelay1.TabStop = True
        Me.optAICLRerunDelay1.Tag = "100"
        Me.optAICLRerunDelay1.Text = "1"
        Me.optAICLRerunDelay1.UseVisualStyleBackColor = True
        '
        'optAICLRerunDelay3
        '
        Me.optAICLRerunDelay3.AutoSize = True
        Me.optAICLRerunDelay3.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunDelay3.HiddenInGUI = False
        Me.optAICLRerunDelay3.SettingIndex = 0
        Me.optAICLRerunDelay3.Location = New System.Drawing.Point(201, 30)
        Me.optAICLRerunDelay3.Name = "optAICLRerunDelay3"
        Me.optAICLRerunDelay3.NumOfBits = 0
        Me.optAICLRerunDelay3.PartFamilyList = Nothing
        Me.optAICLRerunDelay3.PartModule = Nothing
        Me.optAICLRerunDelay3.Register = CType(0, Long)
        Me.optAICLRerunDelay3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunDelay3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunDelay3.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunDelay3.StartingBit = 0
        Me.optAICLRerunDelay3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunDelay3.TabIndex = 12
        Me.optAICLRerunDelay3.TabStop = True
        Me.optAICLRerunDelay3.Tag = "200"
        Me.optAICLRerunDelay3.Text = "3"
        Me.optAICLRerunDelay3.UseVisualStyleBackColor = True
        '
        'optAICLRerunDelay0
        '
        Me.optAICLRerunDelay0.AutoSize = True
        Me.optAICLRerunDelay0.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunDelay0.HiddenInGUI = False
        Me.optAICLRerunDelay0.SettingIndex = 0
        Me.optAICLRerunDelay0.Location = New System.Drawing.Point(8, 30)
        Me.optAICLRerunDelay0.Name = "optAICLRerunDelay0"
        Me.optAICLRerunDelay0.NumOfBits = 0
        Me.optAICLRerunDelay0.PartFamilyList = Nothing
        Me.optAICLRerunDelay0.PartModule = Nothing
        Me.optAICLRerunDelay0.Register = CType(0, Long)
        Me.optAICLRerunDelay0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunDelay0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunDelay0.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunDelay0.StartingBit = 0
        Me.optAICLRerunDelay0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunDelay0.TabIndex = 11
        Me.optAICLRerunDelay0.TabStop = True
        Me.optAICLRerunDelay0.Tag = "100"
        Me.optAICLRerunDelay0.Text = "0"
        Me.optAICLRerunDelay0.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightCyan
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(290, 24)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "pnlAICLRerunDelay"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optAICLRerunDelay2
        '
        Me.optAICLRerunDelay2.AutoSize = True
        Me.optAICLRerunDelay2.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunDelay2.HiddenInGUI = False
        Me.optAICLRerunDelay2.SettingIndex = 0
        Me.optAICLRerunDelay2.Location = New System.Drawing.Point(136, 30)
        Me.optAICLRerunDelay2.Name = "optAICLRerunDelay2"
        Me.optAICLRerunDelay2.NumOfBits = 0
        Me.optAICLRerunDelay2.PartFamilyList = Nothing
        Me.optAICLRerunDelay2.PartModule = Nothing
        Me.optAICLRerunDelay2.Register = CType(0, Long)
        Me.optAICLRerunDelay2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunDelay2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunDelay2.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunDelay2.StartingBit = 0
        Me.optAICLRerunDelay2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunDelay2.TabIndex = 0
        Me.optAICLRerunDelay2.TabStop = True
        Me.optAICLRerunDelay2.Tag = "200"
        Me.optAICLRerunDelay2.Text = "2"
        Me.optAICLRerunDelay2.UseVisualStyleBackColor = True
        '
        'chkHVHighDCProtectionEnable
        '
        Me.chkHVHighDCProtectionEnable.AutoSize = True
        Me.chkHVHighDCProtectionEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHVHighDCProtectionEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkHVHighDCProtectionEnable.HiddenInGUI = False
        Me.chkHVHighDCProtectionEnable.SettingIndex = 0
        Me.chkHVHighDCProtectionEnable.InversePolarity = False
        Me.chkHVHighDCProtectionEnable.Location = New System.Drawing.Point(378, 238)
        Me.chkHVHighDCProtectionEnable.Name = "chkHVHighDCProtectionEnable"
        Me.chkHVHighDCProtectionEnable.NumOfBits = 0
        Me.chkHVHighDCProtectionEnable.PartFamilyList = Nothing
        Me.chkHVHighDCProtectionEnable.PartModule = Nothing
        Me.chkHVHighDCProtectionEnable.Register = CType(0, Long)
        Me.chkHVHighDCProtectionEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHVHighDCProtectionEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHVHighDCProtectionEnable.Size = New System.Drawing.Size(200, 17)
        Me.chkHVHighDCProtectionEnable.StartingBit = 0
        Me.chkHVHighDCProtectionEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHVHighDCProtectionEnable.TabIndex = 231
        Me.chkHVHighDCProtectionEnable.Text = "chkHVHighDCProtectionEnable"
        Me.chkHVHighDCProtectionEnable.UseVisualStyleBackColor = True
        '
        'pnlChargeEnablePolarity
        '
        Me.pnlChargeEnablePolarity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlChargeEnablePolarity.Controls.Add(Me.optChargeEnablePolarity0)
        Me.pnlChargeEnablePolarity.Controls.Add(Me.Label79)
        Me.pnlChargeEnablePolarity.Controls.Add(Me.optChargeEnablePolarity1)
        Me.pnlChargeEnablePolarity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlChargeEnablePolarity.HiddenInGUI = False
        Me.pnlChargeEnablePolarity.Location = New System.Drawing.Point(17, 260)
        Me.pnlChargeEnablePolarity.Name = "pnlChargeEnablePolarity"
        Me.pnlChargeEnablePolarity.NumOfBits = 0
        Me.pnlChargeEnablePolarity.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlChargeEnablePolarity.PartFamilyList = Nothing
        Me.pnlChargeEnablePolarity.PartModule = Nothing
        Me.pnlChargeEnablePolarity.Register = CType(0, Long)
        Me.pnlChargeEnablePolarity.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlChargeEnablePolarity.SettingIndex = 0
        Me.pnlChargeEnablePolarity.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlChargeEnablePolarity.Size = New System.Drawing.Size(250, 79)
        Me.pnlChargeEnablePolarity.StartingBit = 0
        Me.pnlChargeEnablePolarity.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlChargeEnablePolarity.TabIndex = 209
        '
        'optChargeEnablePolarity0
        '
        Me.optChargeEnablePolarity0.AutoSize = True
        Me.optChargeEnablePolarity0.ForeColor = System.Drawing.Color.Blue
        Me.optChargeEnablePolarity0.HiddenInGUI = False
        Me.optChargeEnablePolarity0.SettingIndex = 0
        Me.optChargeEnablePolarity0.Location = New System.Drawing.Point(8, 32)
        Me.optChargeEnablePolarity0.Name = "optChargeEnablePolarity0"
        Me.optChargeEnablePolarity0.NumOfBits = 0
        Me.optChargeEnablePolarity0.PartFamilyList = Nothing
        Me.optChargeEnablePolarity0.PartModule = Nothing
        Me.optChargeEnablePolarity0.Register = CType(0, Long)
        Me.optChargeEnablePolarity0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeEnablePolarity0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChargeEnablePolarity0.Size = New System.Drawing.Size(32, 17)
        Me.optChargeEnablePolarity0.StartingBit = 0
        Me.optChargeEnablePolarity0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeEnablePolarity0.TabIndex = 11
        Me.optChargeEnablePolarity0.TabStop = True
        Me.optChargeEnablePolarity0.Tag = "100"
        Me.optChargeEnablePolarity0.Text = "0"
        Me.optChargeEnablePolarity0.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.LightCyan
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label79.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(3, 3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(242, 24)
        Me.Label79.TabIndex = 8
        Me.Label79.Text = "Charge Enable Polarity"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optChargeEnablePolarity1
        '
        Me.optChargeEnablePolarity1.AutoSize = True
        Me.optChargeEnablePolarity1.ForeColor = System.Drawing.Color.Blue
        Me.optChargeEnablePolarity1.HiddenInGUI = False
        Me.optChargeEnablePolarity1.SettingIndex = 0
        Me.optChargeEnablePolarity1.Location = New System.Drawing.Point(8, 54)
        Me.optChargeEnablePolarity1.Name = "optChargeEnablePolarity1"
        Me.optChargeEnablePolarity1.NumOfBits = 0
        Me.optChargeEnablePolarity1.PartFamilyList = Nothing
        Me.optChargeEnablePolarity1.PartModule = Nothing
        Me.optChargeEnablePolarity1.Register = CType(0, Long)
        Me.optChargeEnablePolarity1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeEnablePolarity1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChargeEnablePolarity1.Size = New System.Drawing.Size(32, 17)
        Me.optChargeEnablePolarity1.StartingBit = 0
        Me.optChargeEnablePolarity1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeEnablePolarity1.TabIndex = 0
        Me.optChargeEnablePolarity1.TabStop = True
        Me.optChargeEnablePolarity1.Tag = "200"
        Me.optChargeEnablePolarity1.Text = "1"
        Me.optChargeEnablePolarity1.UseVisualStyleBackColor = True
        '
        'pnlFactoryModeICL
        '
        Me.pnlFactoryModeICL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFactoryModeICL.Controls.Add(Me.optFactoryModeICL0)
        Me.pnlFactoryModeICL.Controls.Add(Me.Label314)
        Me.pnlFactoryModeICL.Controls.Add(Me.optFactoryModeICL1)
        Me.pnlFactoryModeICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFactoryModeICL.HiddenInGUI = False
        Me.pnlFactoryModeICL.Location = New System.Drawing.Point(620, 3)
        Me.pnlFactoryModeICL.Name = "pnlFactoryModeICL"
        Me.pnlFactoryModeICL.NumOfBits = 0
        Me.pnlFactoryModeICL.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFactoryModeICL.PartFamilyList = Nothing
        Me.pnlFactoryModeICL.PartModule = Nothing
        Me.pnlFactoryModeICL.Register = CType(0, Long)
        Me.pnlFactoryModeICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFactoryModeICL.SettingIndex = 0
        Me.pnlFactoryModeICL.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlFactoryModeICL.Size = New System.Drawing.Size(143, 80)
        Me.pnlFactoryModeICL.StartingBit = 0
        Me.pnlFactoryModeICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFactoryModeICL.TabIndex = 220
        '
        'optFactoryModeICL0
        '
        Me.optFactoryModeICL0.AutoSize = True
        Me.optFactoryModeICL0.ForeColor = System.Drawing.Color.Blue
        Me.optFactoryModeICL0.HiddenInGUI = False
        Me.optFactoryModeICL0.SettingIndex = 0
        Me.optFactoryModeICL0.Location = New System.Drawing.Point(9, 33)
        Me.optFactoryModeICL0.Name = "optFactoryModeICL0"
        Me.optFactoryModeICL0.NumOfBits = 0
        Me.optFactoryModeICL0.PartFamilyList = Nothing
        Me.optFactoryModeICL0.PartModule = Nothing
        Me.optFactoryModeICL0.Register = CType(0, Long)
        Me.optFactoryModeICL0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFactoryModeICL0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFactoryModeICL0.Size = New System.Drawing.Size(32, 17)
        Me.optFactoryModeICL0.StartingBit = 0
        Me.optFactoryModeICL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFactoryModeICL0.TabIndex = 11
        Me.optFactoryModeICL0.TabStop = True
        Me.optFactoryModeICL0.Tag = "100"
        Me.optFactoryModeICL0.Text = "0"
        Me.optFactoryModeICL0.UseVisualStyleBackColor = True
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.LightCyan
        Me.Label314.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label314.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Blue
        Me.Label314.Location = New System.Drawing.Point(3, 3)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(135, 24)
        Me.Label314.TabIndex = 8
        Me.Label314.Text = "pnlFactoryModeICL"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFactoryModeICL1
        '
        Me.optFactoryModeICL1.AutoSize = True
        Me.optFactoryModeICL1.ForeColor = System.Drawing.Color.Blue
        Me.optFactoryModeICL1.HiddenInGUI = False
        Me.optFactoryModeICL1.SettingIndex = 0
        Me.optFactoryModeICL1.Location = New System.Drawing.Point(9, 55)
        Me.optFactoryModeICL1.Name = "optFactoryModeICL1"
        Me.optFactoryModeICL1.NumOfBits = 0
        Me.optFactoryModeICL1.PartFamilyList = Nothing
        Me.optFactoryModeICL1.PartModule = Nothing
        Me.optFactoryModeICL1.Register = CType(0, Long)
        Me.optFactoryModeICL1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFactoryModeICL1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFactoryModeICL1.Size = New System.Drawing.Size(32, 17)
        Me.optFactoryModeICL1.StartingBit = 0
        Me.optFactoryModeICL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFactoryModeICL1.TabIndex = 0
        Me.optFactoryModeICL1.TabStop = True
        Me.optFactoryModeICL1.Tag = "200"
        Me.optFactoryModeICL1.Text = "1"
        Me.optFactoryModeICL1.UseVisualStyleBackColor = True
        '
        'pnlAICLRerunTempTime
        '
        Me.pnlAICLRerunTempTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAICLRerunTempTime.Controls.Add(Me.optAICLRerunTempTime1)
        Me.pnlAICLRerunTempTime.Controls.Add(Me.optAICLRerunTempTime3)
        Me.pnlAICLRerunTempTime.Controls.Add(Me.optAICLRerunTempTime0)
        Me.pnlAICLRerunTempTime.Controls.Add(Me.Label53)
        Me.pnlAICLRerunTempTime.Controls.Add(Me.optAICLRerunTempTime2)
        Me.pnlAICLRerunTempTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAICLRerunTempTime.ForeColor = System.Drawing.Color.Blue
        Me.pnlAICLRerunTempTime.HiddenInGUI = False
        Me.pnlAICLRerunTempTime.Location = New System.Drawing.Point(378, 408)
        Me.pnlAICLRerunTempTime.Name = "pnlAICLRerunTempTime"
        Me.pnlAICLRerunTempTime.NumOfBits = 0
        Me.pnlAICLRerunTempTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlAICLRerunTempTime.PartFamilyList = Nothing
        Me.pnlAICLRerunTempTime.PartModule = Nothing
        Me.pnlAICLRerunTempTime.Register = CType(0, Long)
        Me.pnlAICLRerunTempTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlAICLRerunTempTime.SettingIndex = 0
        Me.pnlAICLRerunTempTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlAICLRerunTempTime.Size = New System.Drawing.Size(283, 61)
        Me.pnlAICLRerunTempTime.StartingBit = 0
        Me.pnlAICLRerunTempTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlAICLRerunTempTime.TabIndex = 235
        '
        'optAICLRerunTempTime1
        '
        Me.optAICLRerunTempTime1.AutoSize = True
        Me.optAICLRerunTempTime1.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunTempTime1.HiddenInGUI = False
        Me.optAICLRerunTempTime1.SettingIndex = 0
        Me.optAICLRerunTempTime1.Location = New System.Drawing.Point(60, 30)
        Me.optAICLRerunTempTime1.Name = "optAICLRerunTempTime1"
        Me.optAICLRerunTempTime1.NumOfBits = 0
        Me.optAICLRerunTempTime1.PartFamilyList = Nothing
        Me.optAICLRerunTempTime1.PartModule = Nothing
        Me.optAICLRerunTempTime1.Register = CType(0, Long)
        Me.optAICLRerunTempTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunTempTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunTempTime1.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunTempTime1.StartingBit = 0
        Me.optAICLRerunTempTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunTempTime1.TabIndex = 13
        Me.optAICLRerunTempTime1.TabStop = True
        Me.optAICLRerunTempTime1.Tag = "100"
        Me.optAICLRerunTempTime1.Text = "1"
        Me.optAICLRerunTempTime1.UseVisualStyleBackColor = True
        '
        'optAICLRerunTempTime3
        '
        Me.optAICLRerunTempTime3.AutoSize = True
        Me.optAICLRerunTempTime3.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunTempTime3.HiddenInGUI = False
        Me.optAICLRerunTempTime3.SettingIndex = 0
        Me.optAICLRerunTempTime3.Location = New System.Drawing.Point(179, 31)
        Me.optAICLRerunTempTime3.Name = "optAICLRerunTempTime3"
        Me.optAICLRerunTempTime3.NumOfBits = 0
        Me.optAICLRerunTempTime3.PartFamilyList = Nothing
        Me.optAICLRerunTempTime3.PartModule = Nothing
        Me.optAICLRerunTempTime3.Register = CType(0, Long)
        Me.optAICLRerunTempTime3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunTempTime3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunTempTime3.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunTempTime3.StartingBit = 0
        Me.optAICLRerunTempTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunTempTime3.TabIndex = 12
        Me.optAICLRerunTempTime3.TabStop = True
        Me.optAICLRerunTempTime3.Tag = "200"
        Me.optAICLRerunTempTime3.Text = "3"
        Me.optAICLRerunTempTime3.UseVisualStyleBackColor = True
        '
        'optAICLRerunTempTime0
        '
        Me.optAICLRerunTempTime0.AutoSize = True
        Me.optAICLRerunTempTime0.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunTempTime0.HiddenInGUI = False
        Me.optAICLRerunTempTime0.SettingIndex = 0
        Me.optAICLRerunTempTime0.Location = New System.Drawing.Point(8, 30)
        Me.optAICLRerunTempTime0.Name = "optAICLRerunTempTime0"
        Me.optAICLRerunTempTime0.NumOfBits = 0
        Me.optAICLRerunTempTime0.PartFamilyList = Nothing
        Me.optAICLRerunTempTime0.PartModule = Nothing
        Me.optAICLRerunTempTime0.Register = CType(0, Long)
        Me.optAICLRerunTempTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunTempTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunTempTime0.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunTempTime0.StartingBit = 0
        Me.optAICLRerunTempTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunTempTime0.TabIndex = 11
        Me.optAICLRerunTempTime0.TabStop = True
        Me.optAICLRerunTempTime0.Tag = "100"
        Me.optAICLRerunTempTime0.Text = "0"
        Me.optAICLRerunTempTime0.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.LightCyan
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label53.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(3, 3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(275, 24)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "pnlAICLRerunTempTime"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optAICLRerunTempTime2
        '
        Me.optAICLRerunTempTime2.AutoSize = True
        Me.optAICLRerunTempTime2.ForeColor = System.Drawing.Color.Blue
        Me.optAICLRerunTempTime2.HiddenInGUI = False
        Me.optAICLRerunTempTime2.SettingIndex = 0
        Me.optAICLRerunTempTime2.Location = New System.Drawing.Point(119, 31)
        Me.optAICLRerunTempTime2.Name = "optAICLRerunTempTime2"
        Me.optAICLRerunTempTime2.NumOfBits = 0
        Me.optAICLRerunTempTime2.PartFamilyList = Nothing
        Me.optAICLRerunTempTime2.PartModule = Nothing
        Me.optAICLRerunTempTime2.Register = CType(0, Long)
        Me.optAICLRerunTempTime2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAICLRerunTempTime2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAICLRerunTempTime2.Size = New System.Drawing.Size(32, 17)
        Me.optAICLRerunTempTime2.StartingBit = 0
        Me.optAICLRerunTempTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAICLRerunTempTime2.TabIndex = 0
        Me.optAICLRerunTempTime2.TabStop = True
        Me.optAICLRerunTempTime2.Tag = "200"
        Me.optAICLRerunTempTime2.Text = "2"
        Me.optAICLRerunTempTime2.UseVisualStyleBackColor = True
        '
        'chkUSBINInputCollapseLV
        '
        Me.chkUSBINInputCollapseLV.AutoSize = True
        Me.chkUSBINInputCollapseLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBINInputCollapseLV.ForeColor = System.Drawing.Color.Blue
        Me.chkUSBINInputCollapseLV.HiddenInGUI = False
        Me.chkUSBINInputCollapseLV.SettingIndex = 0
        Me.chkUSBINInputCollapseLV.InversePolarity = False
        Me.chkUSBINInputCollapseLV.Location = New System.Drawing.Point(378, 131)
        Me.chkUSBINInputCollapseLV.Name = "chkUSBINInputCollapseLV"
        Me.chkUSBINInputCollapseLV.NumOfBits = 0
        Me.chkUSBINInputCollapseLV.PartFamilyList = Nothing
        Me.chkUSBINInputCollapseLV.PartModule = Nothing
        Me.chkUSBINInputCollapseLV.Register = CType(0, Long)
        Me.chkUSBINInputCollapseLV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUSBINInputCollapseLV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUSBINInputCollapseLV.Size = New System.Drawing.Size(180, 17)
        Me.chkUSBINInputCollapseLV.StartingBit = 0
        Me.chkUSBINInputCollapseLV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUSBINInputCollapseLV.TabIndex = 186
        Me.chkUSBINInputCollapseLV.Text = "LV AICL Turns Off Switcher"
        Me.chkUSBINInputCollapseLV.UseVisualStyleBackColor = True
        '
        'chkVADPTaperTimerEnable
        '
        Me.chkVADPTaperTimerEnable.AutoSize = True
        Me.chkVADPTaperTimerEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVADPTaperTimerEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkVADPTaperTimerEnable.HiddenInGUI = False
        Me.chkVADPTaperTimerEnable.SettingIndex = 0
        Me.chkVADPTaperTimerEnable.InversePolarity = False
        Me.chkVADPTaperTimerEnable.Location = New System.Drawing.Point(378, 89)
        Me.chkVADPTaperTimerEnable.Name = "chkVADPTaperTimerEnable"
        Me.chkVADPTaperTimerEnable.NumOfBits = 0
        Me.chkVADPTaperTimerEnable.PartFamilyList = Nothing
        Me.chkVADPTaperTimerEnable.PartModule = Nothing
        Me.chkVADPTaperTimerEnable.Register = CType(0, Long)
        Me.chkVADPTaperTimerEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkVADPTaperTimerEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkVADPTaperTimerEnable.Size = New System.Drawing.Size(181, 17)
        Me.chkVADPTaperTimerEnable.StartingBit = 0
        Me.chkVADPTaperTimerEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkVADPTaperTimerEnable.TabIndex = 238
        Me.chkVADPTaperTimerEnable.Text = "chkVADPTaperTimerEnable"
        Me.chkVADPTaperTimerEnable.UseVisualStyleBackColor = True
        '
        'pnlBatteryFETConfig
        '
        Me.pnlBatteryFETConfig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBatteryFETConfig.Controls.Add(Me.Label24)
        Me.pnlBatteryFETConfig.Controls.Add(Me.optBatteryFETConfig0)
        Me.pnlBatteryFETConfig.Controls.Add(Me.Label209)
        Me.pnlBatteryFETConfig.Controls.Add(Me.optBatteryFETConfig1)
        Me.pnlBatteryFETConfig.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBatteryFETConfig.ForeColor = System.Drawing.Color.Blue
        Me.pnlBatteryFETConfig.HiddenInGUI = False
        Me.pnlBatteryFETConfig.Location = New System.Drawing.Point(17, 120)
        Me.pnlBatteryFETConfig.Name = "pnlBatteryFETConfig"
        Me.pnlBatteryFETConfig.NumOfBits = 0
        Me.pnlBatteryFETConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBatteryFETConfig.PartFamilyList = Nothing
        Me.pnlBatteryFETConfig.PartModule = Nothing
        Me.pnlBatteryFETConfig.Register = CType(0, Long)
        Me.pnlBatteryFETConfig.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBatteryFETConfig.SettingIndex = 0
        Me.pnlBatteryFETConfig.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBatteryFETConfig.Size = New System.Drawing.Size(323, 57)
        Me.pnlBatteryFETConfig.StartingBit = 0
        Me.pnlBatteryFETConfig.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBatteryFETConfig.TabIndex = 187
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(-186, 438)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(129, 13)
        Me.Label24.TabIndex = 215
        Me.Label24.Text = "Charger DTest Select"
        '
        'optBatteryFETConfig0
        '
        Me.optBatteryFETConfig0.AutoSize = True
        Me.optBatteryFETConfig0.ForeColor = System.Drawing.Color.Blue
        Me.optBatteryFETConfig0.HiddenInGUI = False
        Me.optBatteryFETConfig0.SettingIndex = 0
        Me.optBatteryFETConfig0.Location = New System.Drawing.Point(8, 32)
        Me.optBatteryFETConfig0.Name = "optBatteryFETConfig0"
        Me.optBatteryFETConfig0.NumOfBits = 0
        Me.optBatteryFETConfig0.PartFamilyList = Nothing
        Me.optBatteryFETConfig0.PartModule = Nothing
        Me.optBatteryFETConfig0.Register = CType(0, Long)
        Me.optBatteryFETConfig0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBatteryFETConfig0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBatteryFETConfig0.Size = New System.Drawing.Size(32, 17)
	End Sub
End Class
