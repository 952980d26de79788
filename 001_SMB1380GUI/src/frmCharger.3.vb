Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'optDCIN5VAICLThreshold0
        '
        Me.optDCIN5VAICLThreshold0.PartModule = Nothing
        Me.optDCIN5VAICLThreshold0.Register = CType(0, Long)
        Me.optDCIN5VAICLThreshold0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCIN5VAICLThreshold0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCIN5VAICLThreshold0.Size = New System.Drawing.Size(32, 17)
        Me.optDCIN5VAICLThreshold0.StartingBit = 0
        Me.optDCIN5VAICLThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCIN5VAICLThreshold0.TabIndex = 11
        Me.optDCIN5VAICLThreshold0.TabStop = True
        Me.optDCIN5VAICLThreshold0.Tag = "100"
        Me.optDCIN5VAICLThreshold0.Text = "0"
        Me.optDCIN5VAICLThreshold0.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.LightCyan
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(3, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(234, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "5V AICL Threshold"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCIN5VAICLThreshold1
        '
        Me.optDCIN5VAICLThreshold1.AutoSize = True
        Me.optDCIN5VAICLThreshold1.ForeColor = System.Drawing.Color.Blue
        Me.optDCIN5VAICLThreshold1.HiddenInGUI = False
        Me.optDCIN5VAICLThreshold1.SettingIndex = 0
        Me.optDCIN5VAICLThreshold1.Location = New System.Drawing.Point(104, 30)
        Me.optDCIN5VAICLThreshold1.Name = "optDCIN5VAICLThreshold1"
        Me.optDCIN5VAICLThreshold1.NumOfBits = 0
        Me.optDCIN5VAICLThreshold1.PartFamilyList = Nothing
        Me.optDCIN5VAICLThreshold1.PartModule = Nothing
        Me.optDCIN5VAICLThreshold1.Register = CType(0, Long)
        Me.optDCIN5VAICLThreshold1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCIN5VAICLThreshold1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCIN5VAICLThreshold1.Size = New System.Drawing.Size(32, 17)
        Me.optDCIN5VAICLThreshold1.StartingBit = 0
        Me.optDCIN5VAICLThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCIN5VAICLThreshold1.TabIndex = 0
        Me.optDCIN5VAICLThreshold1.TabStop = True
        Me.optDCIN5VAICLThreshold1.Tag = "200"
        Me.optDCIN5VAICLThreshold1.Text = "1"
        Me.optDCIN5VAICLThreshold1.UseVisualStyleBackColor = True
        '
        'pnlDCIN59AICLThreshold
        '
        Me.pnlDCIN59AICLThreshold.Controls.Add(Me.optDCIN59AICLThreshold2)
        Me.pnlDCIN59AICLThreshold.Controls.Add(Me.optDCIN59AICLThreshold3)
        Me.pnlDCIN59AICLThreshold.Controls.Add(Me.optDCIN59AICLThreshold0)
        Me.pnlDCIN59AICLThreshold.Controls.Add(Me.Label23)
        Me.pnlDCIN59AICLThreshold.Controls.Add(Me.optDCIN59AICLThreshold1)
        Me.pnlDCIN59AICLThreshold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDCIN59AICLThreshold.HiddenInGUI = False
        Me.pnlDCIN59AICLThreshold.Location = New System.Drawing.Point(233, 116)
        Me.pnlDCIN59AICLThreshold.Name = "pnlDCIN59AICLThreshold"
        Me.pnlDCIN59AICLThreshold.NumOfBits = 0
        Me.pnlDCIN59AICLThreshold.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDCIN59AICLThreshold.PartFamilyList = Nothing
        Me.pnlDCIN59AICLThreshold.PartModule = Nothing
        Me.pnlDCIN59AICLThreshold.Register = CType(0, Long)
        Me.pnlDCIN59AICLThreshold.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDCIN59AICLThreshold.SettingIndex = 0
        Me.pnlDCIN59AICLThreshold.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDCIN59AICLThreshold.Size = New System.Drawing.Size(240, 80)
        Me.pnlDCIN59AICLThreshold.StartingBit = 0
        Me.pnlDCIN59AICLThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDCIN59AICLThreshold.TabIndex = 189
        '
        'optDCIN59AICLThreshold2
        '
        Me.optDCIN59AICLThreshold2.AutoSize = True
        Me.optDCIN59AICLThreshold2.ForeColor = System.Drawing.Color.Blue
        Me.optDCIN59AICLThreshold2.HiddenInGUI = False
        Me.optDCIN59AICLThreshold2.SettingIndex = 0
        Me.optDCIN59AICLThreshold2.Location = New System.Drawing.Point(104, 30)
        Me.optDCIN59AICLThreshold2.Name = "optDCIN59AICLThreshold2"
        Me.optDCIN59AICLThreshold2.NumOfBits = 0
        Me.optDCIN59AICLThreshold2.PartFamilyList = Nothing
        Me.optDCIN59AICLThreshold2.PartModule = Nothing
        Me.optDCIN59AICLThreshold2.Register = CType(0, Long)
        Me.optDCIN59AICLThreshold2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCIN59AICLThreshold2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCIN59AICLThreshold2.Size = New System.Drawing.Size(32, 17)
        Me.optDCIN59AICLThreshold2.StartingBit = 0
        Me.optDCIN59AICLThreshold2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCIN59AICLThreshold2.TabIndex = 13
        Me.optDCIN59AICLThreshold2.TabStop = True
        Me.optDCIN59AICLThreshold2.Tag = "100"
        Me.optDCIN59AICLThreshold2.Text = "2"
        Me.optDCIN59AICLThreshold2.UseVisualStyleBackColor = True
        '
        'optDCIN59AICLThreshold3
        '
        Me.optDCIN59AICLThreshold3.AutoSize = True
        Me.optDCIN59AICLThreshold3.ForeColor = System.Drawing.Color.Blue
        Me.optDCIN59AICLThreshold3.HiddenInGUI = False
        Me.optDCIN59AICLThreshold3.SettingIndex = 0
        Me.optDCIN59AICLThreshold3.Location = New System.Drawing.Point(104, 49)
        Me.optDCIN59AICLThreshold3.Name = "optDCIN59AICLThreshold3"
        Me.optDCIN59AICLThreshold3.NumOfBits = 0
        Me.optDCIN59AICLThreshold3.PartFamilyList = Nothing
        Me.optDCIN59AICLThreshold3.PartModule = Nothing
        Me.optDCIN59AICLThreshold3.Register = CType(0, Long)
        Me.optDCIN59AICLThreshold3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCIN59AICLThreshold3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCIN59AICLThreshold3.Size = New System.Drawing.Size(32, 17)
        Me.optDCIN59AICLThreshold3.StartingBit = 0
        Me.optDCIN59AICLThreshold3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCIN59AICLThreshold3.TabIndex = 12
        Me.optDCIN59AICLThreshold3.TabStop = True
        Me.optDCIN59AICLThreshold3.Tag = "200"
        Me.optDCIN59AICLThreshold3.Text = "3"
        Me.optDCIN59AICLThreshold3.UseVisualStyleBackColor = True
        '
        'optDCIN59AICLThreshold0
        '
        Me.optDCIN59AICLThreshold0.AutoSize = True
        Me.optDCIN59AICLThreshold0.ForeColor = System.Drawing.Color.Blue
        Me.optDCIN59AICLThreshold0.HiddenInGUI = False
        Me.optDCIN59AICLThreshold0.SettingIndex = 0
        Me.optDCIN59AICLThreshold0.Location = New System.Drawing.Point(8, 30)
        Me.optDCIN59AICLThreshold0.Name = "optDCIN59AICLThreshold0"
        Me.optDCIN59AICLThreshold0.NumOfBits = 0
        Me.optDCIN59AICLThreshold0.PartFamilyList = Nothing
        Me.optDCIN59AICLThreshold0.PartModule = Nothing
        Me.optDCIN59AICLThreshold0.Register = CType(0, Long)
        Me.optDCIN59AICLThreshold0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCIN59AICLThreshold0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCIN59AICLThreshold0.Size = New System.Drawing.Size(32, 17)
        Me.optDCIN59AICLThreshold0.StartingBit = 0
        Me.optDCIN59AICLThreshold0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCIN59AICLThreshold0.TabIndex = 11
        Me.optDCIN59AICLThreshold0.TabStop = True
        Me.optDCIN59AICLThreshold0.Tag = "100"
        Me.optDCIN59AICLThreshold0.Text = "0"
        Me.optDCIN59AICLThreshold0.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.LightCyan
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(3, 3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(234, 24)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "5V-9V AICL Threshold"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCIN59AICLThreshold1
        '
        Me.optDCIN59AICLThreshold1.AutoSize = True
        Me.optDCIN59AICLThreshold1.ForeColor = System.Drawing.Color.Blue
        Me.optDCIN59AICLThreshold1.HiddenInGUI = False
        Me.optDCIN59AICLThreshold1.SettingIndex = 0
        Me.optDCIN59AICLThreshold1.Location = New System.Drawing.Point(8, 49)
        Me.optDCIN59AICLThreshold1.Name = "optDCIN59AICLThreshold1"
        Me.optDCIN59AICLThreshold1.NumOfBits = 0
        Me.optDCIN59AICLThreshold1.PartFamilyList = Nothing
        Me.optDCIN59AICLThreshold1.PartModule = Nothing
        Me.optDCIN59AICLThreshold1.Register = CType(0, Long)
        Me.optDCIN59AICLThreshold1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCIN59AICLThreshold1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCIN59AICLThreshold1.Size = New System.Drawing.Size(32, 17)
        Me.optDCIN59AICLThreshold1.StartingBit = 0
        Me.optDCIN59AICLThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCIN59AICLThreshold1.TabIndex = 0
        Me.optDCIN59AICLThreshold1.TabStop = True
        Me.optDCIN59AICLThreshold1.Tag = "200"
        Me.optDCIN59AICLThreshold1.Text = "1"
        Me.optDCIN59AICLThreshold1.UseVisualStyleBackColor = True
        '
        'pnlWiPwrICL
        '
        Me.pnlWiPwrICL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWiPwrICL.Controls.Add(Me.Label25)
        Me.pnlWiPwrICL.Controls.Add(Me.cboZINICLPT)
        Me.pnlWiPwrICL.Controls.Add(Me.lblZINICLHV)
        Me.pnlWiPwrICL.Controls.Add(Me.cboZINICLLV)
        Me.pnlWiPwrICL.Controls.Add(Me.lblZINICLLV)
        Me.pnlWiPwrICL.Controls.Add(Me.cboZINICLHV)
        Me.pnlWiPwrICL.Controls.Add(Me.lblZINICLPT)
        Me.pnlWiPwrICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlWiPwrICL.Location = New System.Drawing.Point(495, 77)
        Me.pnlWiPwrICL.Name = "pnlWiPwrICL"
        Me.pnlWiPwrICL.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlWiPwrICL.Size = New System.Drawing.Size(264, 135)
        Me.pnlWiPwrICL.TabIndex = 216
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightCyan
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(256, 24)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "WiPower Input Current Limit When"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cboZINICLPT
        '
        Me.cboZINICLPT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZINICLPT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZINICLPT.ForeColor = System.Drawing.Color.Blue
        Me.cboZINICLPT.FormattingEnabled = True
        Me.cboZINICLPT.HiddenInGUI = False
        Me.cboZINICLPT.SettingIndex = 0
        Me.cboZINICLPT.Location = New System.Drawing.Point(186, 32)
        Me.cboZINICLPT.Name = "cboZINICLPT"
        Me.cboZINICLPT.NumOfBits = 0
        Me.cboZINICLPT.PartFamilyList = Nothing
        Me.cboZINICLPT.PartModule = Nothing
        Me.cboZINICLPT.Register = CType(0, Long)
        Me.cboZINICLPT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboZINICLPT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboZINICLPT.Size = New System.Drawing.Size(71, 21)
        Me.cboZINICLPT.StartingBit = 0
        Me.cboZINICLPT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboZINICLPT.TabIndex = 206
        '
        'lblZINICLHV
        '
        Me.lblZINICLHV.AutoSize = True
        Me.lblZINICLHV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZINICLHV.ForeColor = System.Drawing.Color.Blue
        Me.lblZINICLHV.Location = New System.Drawing.Point(0, 86)
        Me.lblZINICLHV.Name = "lblZINICLHV"
        Me.lblZINICLHV.Size = New System.Drawing.Size(185, 13)
        Me.lblZINICLHV.TabIndex = 211
        Me.lblZINICLHV.Text = "DIV2_EN = 1 and DCIN > 6.5V"
        '
        'cboZINICLLV
        '
        Me.cboZINICLLV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZINICLLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZINICLLV.ForeColor = System.Drawing.Color.Blue
        Me.cboZINICLLV.FormattingEnabled = True
        Me.cboZINICLLV.HiddenInGUI = False
        Me.cboZINICLLV.SettingIndex = 0
        Me.cboZINICLLV.Location = New System.Drawing.Point(186, 57)
        Me.cboZINICLLV.Name = "cboZINICLLV"
        Me.cboZINICLLV.NumOfBits = 0
        Me.cboZINICLLV.PartFamilyList = Nothing
        Me.cboZINICLLV.PartModule = Nothing
        Me.cboZINICLLV.Register = CType(0, Long)
        Me.cboZINICLLV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboZINICLLV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboZINICLLV.Size = New System.Drawing.Size(71, 21)
        Me.cboZINICLLV.StartingBit = 0
        Me.cboZINICLLV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboZINICLLV.TabIndex = 208
        '
        'lblZINICLLV
        '
        Me.lblZINICLLV.AutoSize = True
        Me.lblZINICLLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZINICLLV.ForeColor = System.Drawing.Color.Blue
        Me.lblZINICLLV.Location = New System.Drawing.Point(0, 61)
        Me.lblZINICLLV.Name = "lblZINICLLV"
        Me.lblZINICLLV.Size = New System.Drawing.Size(185, 13)
        Me.lblZINICLLV.TabIndex = 209
        Me.lblZINICLLV.Text = "DIV2_EN = 1 and DCIN < 6.5V"
        '
        'cboZINICLHV
        '
        Me.cboZINICLHV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZINICLHV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboZINICLHV.ForeColor = System.Drawing.Color.Blue
        Me.cboZINICLHV.FormattingEnabled = True
        Me.cboZINICLHV.HiddenInGUI = False
        Me.cboZINICLHV.SettingIndex = 0
        Me.cboZINICLHV.Location = New System.Drawing.Point(186, 82)
        Me.cboZINICLHV.Name = "cboZINICLHV"
        Me.cboZINICLHV.NumOfBits = 0
        Me.cboZINICLHV.PartFamilyList = Nothing
        Me.cboZINICLHV.PartModule = Nothing
        Me.cboZINICLHV.Register = CType(0, Long)
        Me.cboZINICLHV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboZINICLHV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboZINICLHV.Size = New System.Drawing.Size(71, 21)
        Me.cboZINICLHV.StartingBit = 0
        Me.cboZINICLHV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboZINICLHV.TabIndex = 210
        '
        'lblZINICLPT
        '
        Me.lblZINICLPT.AutoSize = True
        Me.lblZINICLPT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZINICLPT.ForeColor = System.Drawing.Color.Blue
        Me.lblZINICLPT.Location = New System.Drawing.Point(103, 36)
        Me.lblZINICLPT.Name = "lblZINICLPT"
        Me.lblZINICLPT.Size = New System.Drawing.Size(82, 13)
        Me.lblZINICLPT.TabIndex = 207
        Me.lblZINICLPT.Text = "DIV2_EN = 0"
        '
        'pnlDCINAICLStart
        '
        Me.pnlDCINAICLStart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDCINAICLStart.Controls.Add(Me.optDCINAICLStart0)
        Me.pnlDCINAICLStart.Controls.Add(Me.Label37)
        Me.pnlDCINAICLStart.Controls.Add(Me.optDCINAICLStart1)
        Me.pnlDCINAICLStart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDCINAICLStart.HiddenInGUI = False
        Me.pnlDCINAICLStart.Location = New System.Drawing.Point(495, 6)
        Me.pnlDCINAICLStart.Name = "pnlDCINAICLStart"
        Me.pnlDCINAICLStart.NumOfBits = 0
        Me.pnlDCINAICLStart.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDCINAICLStart.PartFamilyList = Nothing
        Me.pnlDCINAICLStart.PartModule = Nothing
        Me.pnlDCINAICLStart.Register = CType(0, Long)
        Me.pnlDCINAICLStart.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDCINAICLStart.SettingIndex = 0
        Me.pnlDCINAICLStart.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDCINAICLStart.Size = New System.Drawing.Size(209, 56)
        Me.pnlDCINAICLStart.StartingBit = 0
        Me.pnlDCINAICLStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDCINAICLStart.TabIndex = 184
        '
        'optDCINAICLStart0
        '
        Me.optDCINAICLStart0.AutoSize = True
        Me.optDCINAICLStart0.ForeColor = System.Drawing.Color.Blue
        Me.optDCINAICLStart0.HiddenInGUI = False
        Me.optDCINAICLStart0.SettingIndex = 0
        Me.optDCINAICLStart0.Location = New System.Drawing.Point(8, 30)
        Me.optDCINAICLStart0.Name = "optDCINAICLStart0"
        Me.optDCINAICLStart0.NumOfBits = 0
        Me.optDCINAICLStart0.PartFamilyList = Nothing
        Me.optDCINAICLStart0.PartModule = Nothing
        Me.optDCINAICLStart0.Register = CType(0, Long)
        Me.optDCINAICLStart0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINAICLStart0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCINAICLStart0.Size = New System.Drawing.Size(58, 17)
        Me.optDCINAICLStart0.StartingBit = 0
        Me.optDCINAICLStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINAICLStart0.TabIndex = 11
        Me.optDCINAICLStart0.TabStop = True
        Me.optDCINAICLStart0.Tag = "100"
        Me.optDCINAICLStart0.Text = "25mA"
        Me.optDCINAICLStart0.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.LightCyan
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(3, 3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(201, 24)
        Me.Label37.TabIndex = 8
        Me.Label37.Text = "pnlDCINAICLStart"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCINAICLStart1
        '
        Me.optDCINAICLStart1.AutoSize = True
        Me.optDCINAICLStart1.ForeColor = System.Drawing.Color.Blue
        Me.optDCINAICLStart1.HiddenInGUI = False
        Me.optDCINAICLStart1.SettingIndex = 0
        Me.optDCINAICLStart1.Location = New System.Drawing.Point(112, 30)
        Me.optDCINAICLStart1.Name = "optDCINAICLStart1"
        Me.optDCINAICLStart1.NumOfBits = 0
        Me.optDCINAICLStart1.PartFamilyList = Nothing
        Me.optDCINAICLStart1.PartModule = Nothing
        Me.optDCINAICLStart1.Register = CType(0, Long)
        Me.optDCINAICLStart1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINAICLStart1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCINAICLStart1.Size = New System.Drawing.Size(65, 17)
        Me.optDCINAICLStart1.StartingBit = 0
        Me.optDCINAICLStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINAICLStart1.TabIndex = 0
        Me.optDCINAICLStart1.TabStop = True
        Me.optDCINAICLStart1.Tag = "200"
        Me.optDCINAICLStart1.Text = "500mA"
        Me.optDCINAICLStart1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel45)
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.chkAICLUsesADCForUSBIN)
        Me.TabPage2.Controls.Add(Me.chkUSBINAICLStartAtMax)
        Me.TabPage2.Controls.Add(Me.chkUSBRerunEnabled)
        Me.TabPage2.Controls.Add(Me.chkSuspendOnCollapseUSBIN)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(767, 331)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "USBIN Settings"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.pnlUSBSelect)
        Me.Panel45.Controls.Add(Me.pnlUSBINModeCharge)
        Me.Panel45.Controls.Add(Me.Label134)
        Me.Panel45.Controls.Add(Me.pnlSwitcherStart)
        Me.Panel45.Controls.Add(Me.pnlUSB51Mode)
        Me.Panel45.Location = New System.Drawing.Point(515, 6)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel45.Size = New System.Drawing.Size(241, 304)
        Me.Panel45.TabIndex = 174
        '
        'pnlUSBSelect
        '
        Me.pnlUSBSelect.Controls.Add(Me.optUSBSelect0)
        Me.pnlUSBSelect.Controls.Add(Me.Label130)
        Me.pnlUSBSelect.Controls.Add(Me.optUSBSelect1)
        Me.pnlUSBSelect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBSelect.HiddenInGUI = False
        Me.pnlUSBSelect.Location = New System.Drawing.Point(4, 33)
        Me.pnlUSBSelect.Name = "pnlUSBSelect"
        Me.pnlUSBSelect.NumOfBits = 0
        Me.pnlUSBSelect.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBSelect.PartFamilyList = Nothing
        Me.pnlUSBSelect.PartModule = Nothing
        Me.pnlUSBSelect.Register = CType(0, Long)
        Me.pnlUSBSelect.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBSelect.SettingIndex = 0
        Me.pnlUSBSelect.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlUSBSelect.Size = New System.Drawing.Size(232, 55)
        Me.pnlUSBSelect.StartingBit = 0
        Me.pnlUSBSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBSelect.TabIndex = 160
        '
        'optUSBSelect0
        '
        Me.optUSBSelect0.AutoSize = True
        Me.optUSBSelect0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBSelect0.HiddenInGUI = False
        Me.optUSBSelect0.SettingIndex = 0
        Me.optUSBSelect0.Location = New System.Drawing.Point(8, 32)
        Me.optUSBSelect0.Name = "optUSBSelect0"
        Me.optUSBSelect0.NumOfBits = 0
        Me.optUSBSelect0.PartFamilyList = Nothing
        Me.optUSBSelect0.PartModule = Nothing
        Me.optUSBSelect0.Register = CType(0, Long)
        Me.optUSBSelect0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBSelect0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBSelect0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBSelect0.StartingBit = 0
        Me.optUSBSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBSelect0.TabIndex = 11
        Me.optUSBSelect0.TabStop = True
        Me.optUSBSelect0.Tag = "100"
        Me.optUSBSelect0.Text = "0"
        Me.optUSBSelect0.UseVisualStyleBackColor = True
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.LightCyan
        Me.Label130.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label130.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Blue
        Me.Label130.Location = New System.Drawing.Point(3, 3)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(226, 26)
        Me.Label130.TabIndex = 8
        Me.Label130.Text = "USB ICL Select"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBSelect1
        '
        Me.optUSBSelect1.AutoSize = True
        Me.optUSBSelect1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBSelect1.HiddenInGUI = False
        Me.optUSBSelect1.SettingIndex = 0
        Me.optUSBSelect1.Location = New System.Drawing.Point(133, 32)
        Me.optUSBSelect1.Name = "optUSBSelect1"
        Me.optUSBSelect1.NumOfBits = 0
        Me.optUSBSelect1.PartFamilyList = Nothing
        Me.optUSBSelect1.PartModule = Nothing
        Me.optUSBSelect1.Register = CType(0, Long)
        Me.optUSBSelect1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBSelect1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBSelect1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBSelect1.StartingBit = 0
        Me.optUSBSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBSelect1.TabIndex = 0
        Me.optUSBSelect1.TabStop = True
        Me.optUSBSelect1.Tag = "200"
        Me.optUSBSelect1.Text = "1"
        Me.optUSBSelect1.UseVisualStyleBackColor = True
        '
        'pnlUSBINModeCharge
        '
        Me.pnlUSBINModeCharge.Controls.Add(Me.optUSBINModeCharge0)
        Me.pnlUSBINModeCharge.Controls.Add(Me.Label133)
        Me.pnlUSBINModeCharge.Controls.Add(Me.optUSBINModeCharge1)
        Me.pnlUSBINModeCharge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBINModeCharge.HiddenInGUI = False
        Me.pnlUSBINModeCharge.Location = New System.Drawing.Point(4, 93)
        Me.pnlUSBINModeCharge.Name = "pnlUSBINModeCharge"
        Me.pnlUSBINModeCharge.NumOfBits = 0
        Me.pnlUSBINModeCharge.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBINModeCharge.PartFamilyList = Nothing
        Me.pnlUSBINModeCharge.PartModule = Nothing
        Me.pnlUSBINModeCharge.Register = CType(0, Long)
        Me.pnlUSBINModeCharge.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBINModeCharge.SettingIndex = 0
        Me.pnlUSBINModeCharge.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlUSBINModeCharge.Size = New System.Drawing.Size(232, 60)
        Me.pnlUSBINModeCharge.StartingBit = 0
        Me.pnlUSBINModeCharge.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBINModeCharge.TabIndex = 169
        '
        'optUSBINModeCharge0
        '
        Me.optUSBINModeCharge0.AutoSize = True
        Me.optUSBINModeCharge0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINModeCharge0.HiddenInGUI = False
        Me.optUSBINModeCharge0.SettingIndex = 0
        Me.optUSBINModeCharge0.Location = New System.Drawing.Point(8, 32)
        Me.optUSBINModeCharge0.Name = "optUSBINModeCharge0"
        Me.optUSBINModeCharge0.NumOfBits = 0
        Me.optUSBINModeCharge0.PartFamilyList = Nothing
        Me.optUSBINModeCharge0.PartModule = Nothing
        Me.optUSBINModeCharge0.Register = CType(0, Long)
        Me.optUSBINModeCharge0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINModeCharge0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBINModeCharge0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINModeCharge0.StartingBit = 0
        Me.optUSBINModeCharge0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINModeCharge0.TabIndex = 11
        Me.optUSBINModeCharge0.TabStop = True
        Me.optUSBINModeCharge0.Tag = "100"
        Me.optUSBINModeCharge0.Text = "0"
        Me.optUSBINModeCharge0.UseVisualStyleBackColor = True
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.LightCyan
        Me.Label133.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label133.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Blue
        Me.Label133.Location = New System.Drawing.Point(3, 3)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(226, 26)
        Me.Label133.TabIndex = 8
        Me.Label133.Text = "pnlUSBINModeCharge"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBINModeCharge1
        '
        Me.optUSBINModeCharge1.AutoSize = True
        Me.optUSBINModeCharge1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINModeCharge1.HiddenInGUI = False
        Me.optUSBINModeCharge1.SettingIndex = 0
        Me.optUSBINModeCharge1.Location = New System.Drawing.Point(132, 32)
        Me.optUSBINModeCharge1.Name = "optUSBINModeCharge1"
        Me.optUSBINModeCharge1.NumOfBits = 0
        Me.optUSBINModeCharge1.PartFamilyList = Nothing
        Me.optUSBINModeCharge1.PartModule = Nothing
        Me.optUSBINModeCharge1.Register = CType(0, Long)
        Me.optUSBINModeCharge1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINModeCharge1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBINModeCharge1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINModeCharge1.StartingBit = 0
        Me.optUSBINModeCharge1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINModeCharge1.TabIndex = 0
        Me.optUSBINModeCharge1.TabStop = True
        Me.optUSBINModeCharge1.Tag = "200"
        Me.optUSBINModeCharge1.Text = "1"
        Me.optUSBINModeCharge1.UseVisualStyleBackColor = True
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.LightCyan
        Me.Label134.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label134.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Blue
        Me.Label134.Location = New System.Drawing.Point(3, 3)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(233, 24)
        Me.Label134.TabIndex = 8
        Me.Label134.Text = "USB Input Current Settings"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSwitcherStart
        '
        Me.pnlSwitcherStart.Controls.Add(Me.optSwitcherStart0)
        Me.pnlSwitcherStart.Controls.Add(Me.Label349)
        Me.pnlSwitcherStart.Controls.Add(Me.optSwitcherStart1)
        Me.pnlSwitcherStart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSwitcherStart.HiddenInGUI = False
        Me.pnlSwitcherStart.Location = New System.Drawing.Point(4, 219)
        Me.pnlSwitcherStart.Name = "pnlSwitcherStart"
        Me.pnlSwitcherStart.NumOfBits = 0
        Me.pnlSwitcherStart.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSwitcherStart.PartFamilyList = Nothing
        Me.pnlSwitcherStart.PartModule = Nothing
        Me.pnlSwitcherStart.Register = CType(0, Long)
        Me.pnlSwitcherStart.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSwitcherStart.SettingIndex = 0
        Me.pnlSwitcherStart.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSwitcherStart.Size = New System.Drawing.Size(232, 78)
        Me.pnlSwitcherStart.StartingBit = 0
        Me.pnlSwitcherStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSwitcherStart.TabIndex = 220
        '
        'optSwitcherStart0
        '
        Me.optSwitcherStart0.AutoSize = True
        Me.optSwitcherStart0.ForeColor = System.Drawing.Color.Blue
        Me.optSwitcherStart0.HiddenInGUI = False
        Me.optSwitcherStart0.SettingIndex = 0
        Me.optSwitcherStart0.Location = New System.Drawing.Point(8, 30)
        Me.optSwitcherStart0.Name = "optSwitcherStart0"
        Me.optSwitcherStart0.NumOfBits = 0
        Me.optSwitcherStart0.PartFamilyList = Nothing
        Me.optSwitcherStart0.PartModule = Nothing
        Me.optSwitcherStart0.Register = CType(0, Long)
        Me.optSwitcherStart0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitcherStart0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitcherStart0.Size = New System.Drawing.Size(32, 17)
        Me.optSwitcherStart0.StartingBit = 0
        Me.optSwitcherStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitcherStart0.TabIndex = 11
        Me.optSwitcherStart0.TabStop = True
        Me.optSwitcherStart0.Tag = "100"
        Me.optSwitcherStart0.Text = "0"
        Me.optSwitcherStart0.UseVisualStyleBackColor = True
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.Color.LightCyan
        Me.Label349.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label349.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.Blue
        Me.Label349.Location = New System.Drawing.Point(3, 3)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(226, 24)
        Me.Label349.TabIndex = 8
        Me.Label349.Text = "pnlSwitcherStart"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSwitcherStart1
        '
        Me.optSwitcherStart1.AutoSize = True
        Me.optSwitcherStart1.ForeColor = System.Drawing.Color.Blue
        Me.optSwitcherStart1.HiddenInGUI = False
        Me.optSwitcherStart1.SettingIndex = 0
        Me.optSwitcherStart1.Location = New System.Drawing.Point(8, 54)
        Me.optSwitcherStart1.Name = "optSwitcherStart1"
        Me.optSwitcherStart1.NumOfBits = 0
        Me.optSwitcherStart1.PartFamilyList = Nothing
        Me.optSwitcherStart1.PartModule = Nothing
        Me.optSwitcherStart1.Register = CType(0, Long)
        Me.optSwitcherStart1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitcherStart1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitcherStart1.Size = New System.Drawing.Size(32, 17)
        Me.optSwitcherStart1.StartingBit = 0
        Me.optSwitcherStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitcherStart1.TabIndex = 0
        Me.optSwitcherStart1.TabStop = True
        Me.optSwitcherStart1.Tag = "200"
        Me.optSwitcherStart1.Text = "1"
        Me.optSwitcherStart1.UseVisualStyleBackColor = True
        '
        'pnlUSB51Mode
        '
        Me.pnlUSB51Mode.Controls.Add(Me.optUSB51Mode0)
        Me.pnlUSB51Mode.Controls.Add(Me.Label135)
        Me.pnlUSB51Mode.Controls.Add(Me.optUSB51Mode1)
        Me.pnlUSB51Mode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSB51Mode.HiddenInGUI = False
        Me.pnlUSB51Mode.Location = New System.Drawing.Point(4, 158)
        Me.pnlUSB51Mode.Name = "pnlUSB51Mode"
        Me.pnlUSB51Mode.NumOfBits = 0
        Me.pnlUSB51Mode.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSB51Mode.PartFamilyList = Nothing
        Me.pnlUSB51Mode.PartModule = Nothing
        Me.pnlUSB51Mode.Register = CType(0, Long)
        Me.pnlUSB51Mode.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSB51Mode.SettingIndex = 0
        Me.pnlUSB51Mode.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlUSB51Mode.Size = New System.Drawing.Size(232, 55)
        Me.pnlUSB51Mode.StartingBit = 0
        Me.pnlUSB51Mode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSB51Mode.TabIndex = 168
        '
        'optUSB51Mode0
        '
        Me.optUSB51Mode0.AutoSize = True
        Me.optUSB51Mode0.ForeColor = System.Drawing.Color.Blue
        Me.optUSB51Mode0.HiddenInGUI = False
        Me.optUSB51Mode0.SettingIndex = 0
        Me.optUSB51Mode0.Location = New System.Drawing.Point(8, 32)
        Me.optUSB51Mode0.Name = "optUSB51Mode0"
        Me.optUSB51Mode0.NumOfBits = 0
        Me.optUSB51Mode0.PartFamilyList = Nothing
        Me.optUSB51Mode0.PartModule = Nothing
        Me.optUSB51Mode0.Register = CType(0, Long)
        Me.optUSB51Mode0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSB51Mode0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSB51Mode0.Size = New System.Drawing.Size(32, 17)
        Me.optUSB51Mode0.StartingBit = 0
        Me.optUSB51Mode0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSB51Mode0.TabIndex = 11
        Me.optUSB51Mode0.TabStop = True
        Me.optUSB51Mode0.Tag = "100"
        Me.optUSB51Mode0.Text = "0"
        Me.optUSB51Mode0.UseVisualStyleBackColor = True
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.LightCyan
        Me.Label135.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label135.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Location = New System.Drawing.Point(3, 3)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(226, 26)
        Me.Label135.TabIndex = 8
        Me.Label135.Text = "pnlUSB51Mode"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSB51Mode1
        '
        Me.optUSB51Mode1.AutoSize = True
        Me.optUSB51Mode1.ForeColor = System.Drawing.Color.Blue
        Me.optUSB51Mode1.HiddenInGUI = False
        Me.optUSB51Mode1.SettingIndex = 0
        Me.optUSB51Mode1.Location = New System.Drawing.Point(132, 32)
        Me.optUSB51Mode1.Name = "optUSB51Mode1"
        Me.optUSB51Mode1.NumOfBits = 0
        Me.optUSB51Mode1.PartFamilyList = Nothing
        Me.optUSB51Mode1.PartModule = Nothing
        Me.optUSB51Mode1.Register = CType(0, Long)
        Me.optUSB51Mode1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSB51Mode1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSB51Mode1.Size = New System.Drawing.Size(32, 17)
        Me.optUSB51Mode1.StartingBit = 0
        Me.optUSB51Mode1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSB51Mode1.TabIndex = 0
        Me.optUSB51Mode1.TabStop = True
        Me.optUSB51Mode1.Tag = "200"
        Me.optUSB51Mode1.Text = "1"
        Me.optUSB51Mode1.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.pnlUSBINContTrip)
        Me.Panel6.Controls.Add(Me.pnlUSBIN5VTrip)
        Me.Panel6.Controls.Add(Me.lblUSBINICL)
        Me.Panel6.Controls.Add(Me.cboUSBINICL)
        Me.Panel6.Controls.Add(Me.chkEnableUSBINAICL)
        Me.Panel6.Controls.Add(Me.Label85)
        Me.Panel6.Controls.Add(Me.pnlUSBINAdapterAllowance)
        Me.Panel6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(6, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel6.Size = New System.Drawing.Size(479, 206)
        Me.Panel6.TabIndex = 172
        '
        'pnlUSBINContTrip
        '
        Me.pnlUSBINContTrip.Controls.Add(Me.optUSBINContTrip1)
        Me.pnlUSBINContTrip.Controls.Add(Me.optUSBINContTrip3)
        Me.pnlUSBINContTrip.Controls.Add(Me.optUSBINContTrip0)
        Me.pnlUSBINContTrip.Controls.Add(Me.Label61)
        Me.pnlUSBINContTrip.Controls.Add(Me.optUSBINContTrip2)
        Me.pnlUSBINContTrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBINContTrip.HiddenInGUI = False
        Me.pnlUSBINContTrip.Location = New System.Drawing.Point(233, 116)
        Me.pnlUSBINContTrip.Name = "pnlUSBINContTrip"
        Me.pnlUSBINContTrip.NumOfBits = 0
        Me.pnlUSBINContTrip.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBINContTrip.PartFamilyList = Nothing
        Me.pnlUSBINContTrip.PartModule = Nothing
        Me.pnlUSBINContTrip.Register = CType(0, Long)
        Me.pnlUSBINContTrip.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBINContTrip.SettingIndex = 0
        Me.pnlUSBINContTrip.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlUSBINContTrip.Size = New System.Drawing.Size(238, 80)
        Me.pnlUSBINContTrip.StartingBit = 0
        Me.pnlUSBINContTrip.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBINContTrip.TabIndex = 233
        '
        'optUSBINContTrip1
        '
        Me.optUSBINContTrip1.AutoSize = True
        Me.optUSBINContTrip1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINContTrip1.HiddenInGUI = False
        Me.optUSBINContTrip1.SettingIndex = 0
        Me.optUSBINContTrip1.Location = New System.Drawing.Point(8, 49)
        Me.optUSBINContTrip1.Name = "optUSBINContTrip1"
        Me.optUSBINContTrip1.NumOfBits = 0
        Me.optUSBINContTrip1.PartFamilyList = Nothing
        Me.optUSBINContTrip1.PartModule = Nothing
        Me.optUSBINContTrip1.Register = CType(0, Long)
        Me.optUSBINContTrip1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINContTrip1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBINContTrip1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINContTrip1.StartingBit = 0
        Me.optUSBINContTrip1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINContTrip1.TabIndex = 13
        Me.optUSBINContTrip1.TabStop = True
        Me.optUSBINContTrip1.Tag = "100"
        Me.optUSBINContTrip1.Text = "1"
        Me.optUSBINContTrip1.UseVisualStyleBackColor = True
        '
        'optUSBINContTrip3
        '
        Me.optUSBINContTrip3.AutoSize = True
        Me.optUSBINContTrip3.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINContTrip3.HiddenInGUI = False
        Me.optUSBINContTrip3.SettingIndex = 0
        Me.optUSBINContTrip3.Location = New System.Drawing.Point(104, 49)
        Me.optUSBINContTrip3.Name = "optUSBINContTrip3"
        Me.optUSBINContTrip3.NumOfBits = 0
        Me.optUSBINContTrip3.PartFamilyList = Nothing
        Me.optUSBINContTrip3.PartModule = Nothing
        Me.optUSBINContTrip3.Register = CType(0, Long)
        Me.optUSBINContTrip3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINContTrip3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBINContTrip3.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINContTrip3.StartingBit = 0
        Me.optUSBINContTrip3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINContTrip3.TabIndex = 12
        Me.optUSBINContTrip3.TabStop = True
        Me.optUSBINContTrip3.Tag = "200"
        Me.optUSBINContTrip3.Text = "3"
        Me.optUSBINContTrip3.UseVisualStyleBackColor = True
        '
        'optUSBINContTrip0
        '
        Me.optUSBINContTrip0.AutoSize = True
        Me.optUSBINContTrip0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINContTrip0.HiddenInGUI = False
        Me.optUSBINContTrip0.SettingIndex = 0
        Me.optUSBINContTrip0.Location = New System.Drawing.Point(8, 30)
        Me.optUSBINContTrip0.Name = "optUSBINContTrip0"
        Me.optUSBINContTrip0.NumOfBits = 0
        Me.optUSBINContTrip0.PartFamilyList = Nothing
        Me.optUSBINContTrip0.PartModule = Nothing
        Me.optUSBINContTrip0.Register = CType(0, Long)
        Me.optUSBINContTrip0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINContTrip0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBINContTrip0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINContTrip0.StartingBit = 0
        Me.optUSBINContTrip0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINContTrip0.TabIndex = 11
        Me.optUSBINContTrip0.TabStop = True
        Me.optUSBINContTrip0.Tag = "100"
        Me.optUSBINContTrip0.Text = "0"
        Me.optUSBINContTrip0.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.LightCyan
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label61.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(3, 3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(232, 24)
        Me.Label61.TabIndex = 8
        Me.Label61.Text = "pnlUSBINContTrip"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBINContTrip2
        '
        Me.optUSBINContTrip2.AutoSize = True
        Me.optUSBINContTrip2.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINContTrip2.HiddenInGUI = False
        Me.optUSBINContTrip2.SettingIndex = 0
        Me.optUSBINContTrip2.Location = New System.Drawing.Point(104, 30)
        Me.optUSBINContTrip2.Name = "optUSBINContTrip2"
        Me.optUSBINContTrip2.NumOfBits = 0
        Me.optUSBINContTrip2.PartFamilyList = Nothing
        Me.optUSBINContTrip2.PartModule = Nothing
        Me.optUSBINContTrip2.Register = CType(0, Long)
        Me.optUSBINContTrip2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINContTrip2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBINContTrip2.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINContTrip2.StartingBit = 0
    End Sub

End Class
