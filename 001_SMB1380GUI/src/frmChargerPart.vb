Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart33()
        '
        'optUSBINStepTiming3
        '
        Me.optUSBINStepTiming3.HiddenInGUI = False
        Me.optUSBINStepTiming3.SettingIndex = 0
        Me.optUSBINStepTiming3.Location = New System.Drawing.Point(230, 30)
        Me.optUSBINStepTiming3.Name = "optUSBINStepTiming3"
        Me.optUSBINStepTiming3.NumOfBits = 0
        Me.optUSBINStepTiming3.PartFamilyList = Nothing
        Me.optUSBINStepTiming3.PartModule = Nothing
        Me.optUSBINStepTiming3.Register = CType(0, Long)
        Me.optUSBINStepTiming3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINStepTiming3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINStepTiming3.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINStepTiming3.StartingBit = 0
        Me.optUSBINStepTiming3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINStepTiming3.TabIndex = 12
        Me.optUSBINStepTiming3.TabStop = True
        Me.optUSBINStepTiming3.Tag = "200"
        Me.optUSBINStepTiming3.Text = "3"
        Me.optUSBINStepTiming3.UseVisualStyleBackColor = True
        '
        'optUSBINStepTiming0
        '
        Me.optUSBINStepTiming0.AutoSize = True
        Me.optUSBINStepTiming0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINStepTiming0.HiddenInGUI = False
        Me.optUSBINStepTiming0.SettingIndex = 0
        Me.optUSBINStepTiming0.Location = New System.Drawing.Point(8, 30)
        Me.optUSBINStepTiming0.Name = "optUSBINStepTiming0"
        Me.optUSBINStepTiming0.NumOfBits = 0
        Me.optUSBINStepTiming0.PartFamilyList = Nothing
        Me.optUSBINStepTiming0.PartModule = Nothing
        Me.optUSBINStepTiming0.Register = CType(0, Long)
        Me.optUSBINStepTiming0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINStepTiming0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINStepTiming0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINStepTiming0.StartingBit = 0
        Me.optUSBINStepTiming0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINStepTiming0.TabIndex = 11
        Me.optUSBINStepTiming0.TabStop = True
        Me.optUSBINStepTiming0.Tag = "100"
        Me.optUSBINStepTiming0.Text = "0"
        Me.optUSBINStepTiming0.UseVisualStyleBackColor = True
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.LightCyan
        Me.Label194.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label194.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(3, 3)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(316, 24)
        Me.Label194.TabIndex = 8
        Me.Label194.Text = "pnlUSBINStepTiming"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBINStepTiming1
        '
        Me.optUSBINStepTiming1.AutoSize = True
        Me.optUSBINStepTiming1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINStepTiming1.HiddenInGUI = False
        Me.optUSBINStepTiming1.SettingIndex = 0
        Me.optUSBINStepTiming1.Location = New System.Drawing.Point(82, 30)
        Me.optUSBINStepTiming1.Name = "optUSBINStepTiming1"
        Me.optUSBINStepTiming1.NumOfBits = 0
        Me.optUSBINStepTiming1.PartFamilyList = Nothing
        Me.optUSBINStepTiming1.PartModule = Nothing
        Me.optUSBINStepTiming1.Register = CType(0, Long)
        Me.optUSBINStepTiming1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINStepTiming1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINStepTiming1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINStepTiming1.StartingBit = 0
        Me.optUSBINStepTiming1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINStepTiming1.TabIndex = 0
        Me.optUSBINStepTiming1.TabStop = True
        Me.optUSBINStepTiming1.Tag = "200"
        Me.optUSBINStepTiming1.Text = "1"
        Me.optUSBINStepTiming1.UseVisualStyleBackColor = True
        '
        'chkDisableUSBINPathOnDCINOV
        '
        Me.chkDisableUSBINPathOnDCINOV.AutoSize = True
        Me.chkDisableUSBINPathOnDCINOV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableUSBINPathOnDCINOV.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableUSBINPathOnDCINOV.HiddenInGUI = False
        Me.chkDisableUSBINPathOnDCINOV.SettingIndex = 0
        Me.chkDisableUSBINPathOnDCINOV.InversePolarity = False
        Me.chkDisableUSBINPathOnDCINOV.Location = New System.Drawing.Point(15, 253)
        Me.chkDisableUSBINPathOnDCINOV.Name = "chkDisableUSBINPathOnDCINOV"
        Me.chkDisableUSBINPathOnDCINOV.NumOfBits = 0
        Me.chkDisableUSBINPathOnDCINOV.PartFamilyList = Nothing
        Me.chkDisableUSBINPathOnDCINOV.PartModule = Nothing
        Me.chkDisableUSBINPathOnDCINOV.Register = CType(0, Long)
        Me.chkDisableUSBINPathOnDCINOV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableUSBINPathOnDCINOV.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableUSBINPathOnDCINOV.Size = New System.Drawing.Size(214, 17)
        Me.chkDisableUSBINPathOnDCINOV.StartingBit = 0
        Me.chkDisableUSBINPathOnDCINOV.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableUSBINPathOnDCINOV.TabIndex = 302
        Me.chkDisableUSBINPathOnDCINOV.Text = "chkDisableUSBINPathOnDCINOV"
        Me.chkDisableUSBINPathOnDCINOV.UseVisualStyleBackColor = True
        '
        'pnlBCICLConfig
        '
        Me.pnlBCICLConfig.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBCICLConfig.Controls.Add(Me.optBCICLConfig0)
        Me.pnlBCICLConfig.Controls.Add(Me.Label175)
        Me.pnlBCICLConfig.Controls.Add(Me.optBCICLConfig1)
        Me.pnlBCICLConfig.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBCICLConfig.HiddenInGUI = False
        Me.pnlBCICLConfig.Location = New System.Drawing.Point(15, 18)
        Me.pnlBCICLConfig.Name = "pnlBCICLConfig"
        Me.pnlBCICLConfig.NumOfBits = 0
        Me.pnlBCICLConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBCICLConfig.PartFamilyList = Nothing
        Me.pnlBCICLConfig.PartModule = Nothing
        Me.pnlBCICLConfig.Register = CType(0, Long)
        Me.pnlBCICLConfig.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBCICLConfig.SettingIndex = 0
        Me.pnlBCICLConfig.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlBCICLConfig.Size = New System.Drawing.Size(324, 54)
        Me.pnlBCICLConfig.StartingBit = 0
        Me.pnlBCICLConfig.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBCICLConfig.TabIndex = 287
        '
        'optBCICLConfig0
        '
        Me.optBCICLConfig0.AutoSize = True
        Me.optBCICLConfig0.ForeColor = System.Drawing.Color.Blue
        Me.optBCICLConfig0.HiddenInGUI = False
        Me.optBCICLConfig0.SettingIndex = 0
        Me.optBCICLConfig0.Location = New System.Drawing.Point(8, 30)
        Me.optBCICLConfig0.Name = "optBCICLConfig0"
        Me.optBCICLConfig0.NumOfBits = 0
        Me.optBCICLConfig0.PartFamilyList = Nothing
        Me.optBCICLConfig0.PartModule = Nothing
        Me.optBCICLConfig0.Register = CType(0, Long)
        Me.optBCICLConfig0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBCICLConfig0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBCICLConfig0.Size = New System.Drawing.Size(32, 17)
        Me.optBCICLConfig0.StartingBit = 0
        Me.optBCICLConfig0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBCICLConfig0.TabIndex = 11
        Me.optBCICLConfig0.TabStop = True
        Me.optBCICLConfig0.Tag = "100"
        Me.optBCICLConfig0.Text = "0"
        Me.optBCICLConfig0.UseVisualStyleBackColor = True
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.LightCyan
        Me.Label175.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label175.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Blue
        Me.Label175.Location = New System.Drawing.Point(3, 3)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(316, 24)
        Me.Label175.TabIndex = 8
        Me.Label175.Text = "pnlBCICLConfig"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBCICLConfig1
        '
        Me.optBCICLConfig1.AutoSize = True
        Me.optBCICLConfig1.ForeColor = System.Drawing.Color.Blue
        Me.optBCICLConfig1.HiddenInGUI = False
        Me.optBCICLConfig1.SettingIndex = 0
        Me.optBCICLConfig1.Location = New System.Drawing.Point(141, 31)
        Me.optBCICLConfig1.Name = "optBCICLConfig1"
        Me.optBCICLConfig1.NumOfBits = 0
        Me.optBCICLConfig1.PartFamilyList = Nothing
        Me.optBCICLConfig1.PartModule = Nothing
        Me.optBCICLConfig1.Register = CType(0, Long)
        Me.optBCICLConfig1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBCICLConfig1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBCICLConfig1.Size = New System.Drawing.Size(32, 17)
        Me.optBCICLConfig1.StartingBit = 0
        Me.optBCICLConfig1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBCICLConfig1.TabIndex = 0
        Me.optBCICLConfig1.TabStop = True
        Me.optBCICLConfig1.Tag = "200"
        Me.optBCICLConfig1.Text = "1"
        Me.optBCICLConfig1.UseVisualStyleBackColor = True
        '
        'pnlUSBINInputCollapseGF
        '
        Me.pnlUSBINInputCollapseGF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUSBINInputCollapseGF.Controls.Add(Me.optUSBINInputCollapseGF2)
        Me.pnlUSBINInputCollapseGF.Controls.Add(Me.optUSBINInputCollapseGF3)
        Me.pnlUSBINInputCollapseGF.Controls.Add(Me.optUSBINInputCollapseGF0)
        Me.pnlUSBINInputCollapseGF.Controls.Add(Me.Label193)
        Me.pnlUSBINInputCollapseGF.Controls.Add(Me.optUSBINInputCollapseGF1)
        Me.pnlUSBINInputCollapseGF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBINInputCollapseGF.HiddenInGUI = False
        Me.pnlUSBINInputCollapseGF.Location = New System.Drawing.Point(15, 193)
        Me.pnlUSBINInputCollapseGF.Name = "pnlUSBINInputCollapseGF"
        Me.pnlUSBINInputCollapseGF.NumOfBits = 0
        Me.pnlUSBINInputCollapseGF.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBINInputCollapseGF.PartFamilyList = Nothing
        Me.pnlUSBINInputCollapseGF.PartModule = Nothing
        Me.pnlUSBINInputCollapseGF.Register = CType(0, Long)
        Me.pnlUSBINInputCollapseGF.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBINInputCollapseGF.SettingIndex = 0
        Me.pnlUSBINInputCollapseGF.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlUSBINInputCollapseGF.Size = New System.Drawing.Size(324, 52)
        Me.pnlUSBINInputCollapseGF.StartingBit = 0
        Me.pnlUSBINInputCollapseGF.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBINInputCollapseGF.TabIndex = 301
        '
        'optUSBINInputCollapseGF2
        '
        Me.optUSBINInputCollapseGF2.AutoSize = True
        Me.optUSBINInputCollapseGF2.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINInputCollapseGF2.HiddenInGUI = False
        Me.optUSBINInputCollapseGF2.SettingIndex = 0
        Me.optUSBINInputCollapseGF2.Location = New System.Drawing.Point(158, 30)
        Me.optUSBINInputCollapseGF2.Name = "optUSBINInputCollapseGF2"
        Me.optUSBINInputCollapseGF2.NumOfBits = 0
        Me.optUSBINInputCollapseGF2.PartFamilyList = Nothing
        Me.optUSBINInputCollapseGF2.PartModule = Nothing
        Me.optUSBINInputCollapseGF2.Register = CType(0, Long)
        Me.optUSBINInputCollapseGF2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINInputCollapseGF2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINInputCollapseGF2.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINInputCollapseGF2.StartingBit = 0
        Me.optUSBINInputCollapseGF2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINInputCollapseGF2.TabIndex = 13
        Me.optUSBINInputCollapseGF2.TabStop = True
        Me.optUSBINInputCollapseGF2.Tag = "100"
        Me.optUSBINInputCollapseGF2.Text = "2"
        Me.optUSBINInputCollapseGF2.UseVisualStyleBackColor = True
        '
        'optUSBINInputCollapseGF3
        '
        Me.optUSBINInputCollapseGF3.AutoSize = True
        Me.optUSBINInputCollapseGF3.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINInputCollapseGF3.HiddenInGUI = False
        Me.optUSBINInputCollapseGF3.SettingIndex = 0
        Me.optUSBINInputCollapseGF3.Location = New System.Drawing.Point(230, 30)
        Me.optUSBINInputCollapseGF3.Name = "optUSBINInputCollapseGF3"
        Me.optUSBINInputCollapseGF3.NumOfBits = 0
        Me.optUSBINInputCollapseGF3.PartFamilyList = Nothing
        Me.optUSBINInputCollapseGF3.PartModule = Nothing
        Me.optUSBINInputCollapseGF3.Register = CType(0, Long)
        Me.optUSBINInputCollapseGF3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINInputCollapseGF3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINInputCollapseGF3.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINInputCollapseGF3.StartingBit = 0
        Me.optUSBINInputCollapseGF3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINInputCollapseGF3.TabIndex = 12
        Me.optUSBINInputCollapseGF3.TabStop = True
        Me.optUSBINInputCollapseGF3.Tag = "200"
        Me.optUSBINInputCollapseGF3.Text = "3"
        Me.optUSBINInputCollapseGF3.UseVisualStyleBackColor = True
        '
        'optUSBINInputCollapseGF0
        '
        Me.optUSBINInputCollapseGF0.AutoSize = True
        Me.optUSBINInputCollapseGF0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINInputCollapseGF0.HiddenInGUI = False
        Me.optUSBINInputCollapseGF0.SettingIndex = 0
        Me.optUSBINInputCollapseGF0.Location = New System.Drawing.Point(8, 30)
        Me.optUSBINInputCollapseGF0.Name = "optUSBINInputCollapseGF0"
        Me.optUSBINInputCollapseGF0.NumOfBits = 0
        Me.optUSBINInputCollapseGF0.PartFamilyList = Nothing
        Me.optUSBINInputCollapseGF0.PartModule = Nothing
        Me.optUSBINInputCollapseGF0.Register = CType(0, Long)
        Me.optUSBINInputCollapseGF0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINInputCollapseGF0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINInputCollapseGF0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINInputCollapseGF0.StartingBit = 0
        Me.optUSBINInputCollapseGF0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINInputCollapseGF0.TabIndex = 11
        Me.optUSBINInputCollapseGF0.TabStop = True
        Me.optUSBINInputCollapseGF0.Tag = "100"
        Me.optUSBINInputCollapseGF0.Text = "0"
        Me.optUSBINInputCollapseGF0.UseVisualStyleBackColor = True
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.LightCyan
        Me.Label193.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label193.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        Me.Label193.Location = New System.Drawing.Point(3, 3)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(316, 24)
        Me.Label193.TabIndex = 8
        Me.Label193.Text = "pnlUSBINInputCollapseGF"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBINInputCollapseGF1
        '
        Me.optUSBINInputCollapseGF1.AutoSize = True
        Me.optUSBINInputCollapseGF1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINInputCollapseGF1.HiddenInGUI = False
        Me.optUSBINInputCollapseGF1.SettingIndex = 0
        Me.optUSBINInputCollapseGF1.Location = New System.Drawing.Point(82, 30)
        Me.optUSBINInputCollapseGF1.Name = "optUSBINInputCollapseGF1"
        Me.optUSBINInputCollapseGF1.NumOfBits = 0
        Me.optUSBINInputCollapseGF1.PartFamilyList = Nothing
        Me.optUSBINInputCollapseGF1.PartModule = Nothing
        Me.optUSBINInputCollapseGF1.Register = CType(0, Long)
        Me.optUSBINInputCollapseGF1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINInputCollapseGF1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINInputCollapseGF1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINInputCollapseGF1.StartingBit = 0
        Me.optUSBINInputCollapseGF1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINInputCollapseGF1.TabIndex = 0
        Me.optUSBINInputCollapseGF1.TabStop = True
        Me.optUSBINInputCollapseGF1.Tag = "200"
        Me.optUSBINInputCollapseGF1.Text = "1"
        Me.optUSBINInputCollapseGF1.UseVisualStyleBackColor = True
        '
        'tabStatus
        '
        Me.tabStatus.BackColor = System.Drawing.Color.White
        Me.tabStatus.Controls.Add(Me.cmdReadStatusSeq)
        Me.tabStatus.Controls.Add(Me.tabInt_Status)
        Me.tabStatus.Controls.Add(Me.cmdReadStatus)
        Me.tabStatus.Controls.Add(Me.cmdDisableVolatileWrites)
        Me.tabStatus.Location = New System.Drawing.Point(4, 44)
        Me.tabStatus.Name = "tabStatus"
        Me.tabStatus.Size = New System.Drawing.Size(788, 518)
        Me.tabStatus.TabIndex = 12
        Me.tabStatus.Text = "Interrupts/Status"
        Me.tabStatus.UseVisualStyleBackColor = True
        '
        'tabInt_Status
        '
        Me.tabInt_Status.Controls.Add(Me.tabInterrupts1)
        Me.tabInt_Status.Controls.Add(Me.TabPage8)
        Me.tabInt_Status.Controls.Add(Me.TabPage9)
        Me.tabInt_Status.Controls.Add(Me.TabPage10)
        Me.tabInt_Status.Controls.Add(Me.TabPage17)
        Me.tabInt_Status.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabInt_Status.Location = New System.Drawing.Point(7, 10)
        Me.tabInt_Status.Name = "tabInt_Status"
        Me.tabInt_Status.SelectedIndex = 0
        Me.tabInt_Status.Size = New System.Drawing.Size(775, 459)
        Me.tabInt_Status.TabIndex = 185
        '
        'tabInterrupts1
        '
        Me.tabInterrupts1.Controls.Add(Me.cmdClearAllIRQs)
        Me.tabInterrupts1.Controls.Add(Me.tlpIRQs)
        Me.tabInterrupts1.Controls.Add(Me.cmdSelectAllIRQs)
        Me.tabInterrupts1.Controls.Add(Me.cmdEnableIRQActiveHigh)
        Me.tabInterrupts1.Controls.Add(Me.cmdClearIRQs)
        Me.tabInterrupts1.Controls.Add(Me.cmdEnableIRQActiveLow)
        Me.tabInterrupts1.Location = New System.Drawing.Point(4, 22)
        Me.tabInterrupts1.Name = "tabInterrupts1"
        Me.tabInterrupts1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabInterrupts1.Size = New System.Drawing.Size(767, 433)
        Me.tabInterrupts1.TabIndex = 3
        Me.tabInterrupts1.Text = "Interrupts"
        Me.tabInterrupts1.UseVisualStyleBackColor = True
        '
        'cmdClearAllIRQs
        '
        Me.cmdClearAllIRQs.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearAllIRQs.Location = New System.Drawing.Point(634, 364)
        Me.cmdClearAllIRQs.Name = "cmdClearAllIRQs"
        Me.cmdClearAllIRQs.Size = New System.Drawing.Size(75, 38)
        Me.cmdClearAllIRQs.TabIndex = 5
        Me.cmdClearAllIRQs.Text = "Clear All"
        Me.cmdClearAllIRQs.UseVisualStyleBackColor = True
        '
        'tlpIRQs
        '
        Me.tlpIRQs.AutoScroll = True
        Me.tlpIRQs.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.tlpIRQs.ColumnCount = 4
        Me.tlpIRQs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpIRQs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpIRQs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpIRQs.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpIRQs.Controls.Add(Me.Panel463, 2, 28)
        Me.tlpIRQs.Controls.Add(Me.Panel462, 1, 28)
        Me.tlpIRQs.Controls.Add(Me.Label381, 0, 28)
        Me.tlpIRQs.Controls.Add(Me.Panel357, 2, 5)
        Me.tlpIRQs.Controls.Add(Me.Panel356, 1, 5)
        Me.tlpIRQs.Controls.Add(Me.Label272, 0, 5)
        Me.tlpIRQs.Controls.Add(Me.Panel355, 2, 10)
        Me.tlpIRQs.Controls.Add(Me.Panel354, 1, 10)
        Me.tlpIRQs.Controls.Add(Me.Label271, 0, 10)
        Me.tlpIRQs.Controls.Add(Me.Panel106, 2, 21)
        Me.tlpIRQs.Controls.Add(Me.Panel73, 1, 21)
        Me.tlpIRQs.Controls.Add(Me.Label117, 0, 21)
        Me.tlpIRQs.Controls.Add(Me.Panel298, 2, 38)
        Me.tlpIRQs.Controls.Add(Me.Panel297, 2, 35)
        Me.tlpIRQs.Controls.Add(Me.Panel299, 2, 37)
        Me.tlpIRQs.Controls.Add(Me.Panel293, 1, 37)
        Me.tlpIRQs.Controls.Add(Me.Panel292, 1, 35)
        Me.tlpIRQs.Controls.Add(Me.Panel301, 2, 36)
        Me.tlpIRQs.Controls.Add(Me.Label146, 0, 35)
        Me.tlpIRQs.Controls.Add(Me.Label125, 0, 36)
        Me.tlpIRQs.Controls.Add(Me.Panel296, 1, 36)
        Me.tlpIRQs.Controls.Add(Me.Label94, 0, 37)
        Me.tlpIRQs.Controls.Add(Me.Label93, 0, 38)
        Me.tlpIRQs.Controls.Add(Me.Label92, 0, 0)
        Me.tlpIRQs.Controls.Add(Me.Panel107, 2, 29)
        Me.tlpIRQs.Controls.Add(Me.Panel100, 2, 27)
        Me.tlpIRQs.Controls.Add(Me.Panel110, 2, 34)
        Me.tlpIRQs.Controls.Add(Me.Panel99, 2, 20)
        Me.tlpIRQs.Controls.Add(Me.Panel111, 2, 31)
        Me.tlpIRQs.Controls.Add(Me.Panel113, 2, 33)
        Me.tlpIRQs.Controls.Add(Me.Panel80, 1, 33)
        Me.tlpIRQs.Controls.Add(Me.Label161, 0, 33)
        Me.tlpIRQs.Controls.Add(Me.Panel78, 1, 31)
        Me.tlpIRQs.Controls.Add(Me.Panel101, 2, 26)
        Me.tlpIRQs.Controls.Add(Me.Label163, 0, 31)
        Me.tlpIRQs.Controls.Add(Me.Panel112, 2, 32)
        Me.tlpIRQs.Controls.Add(Me.Panel92, 2, 19)
        Me.tlpIRQs.Controls.Add(Me.Panel102, 2, 25)
        Me.tlpIRQs.Controls.Add(Me.Panel114, 2, 30)
        Me.tlpIRQs.Controls.Add(Me.Panel91, 2, 12)
        Me.tlpIRQs.Controls.Add(Me.Panel93, 2, 18)
        Me.tlpIRQs.Controls.Add(Me.Panel104, 2, 23)
        Me.tlpIRQs.Controls.Add(Me.Panel84, 2, 11)
        Me.tlpIRQs.Controls.Add(Me.Panel105, 2, 22)
        Me.tlpIRQs.Controls.Add(Me.Panel94, 2, 17)
        Me.tlpIRQs.Controls.Add(Me.Panel83, 2, 2)
        Me.tlpIRQs.Controls.Add(Me.Panel95, 2, 16)
        Me.tlpIRQs.Controls.Add(Me.Panel85, 2, 9)
        Me.tlpIRQs.Controls.Add(Me.Panel96, 2, 15)
        Me.tlpIRQs.Controls.Add(Me.Panel76, 2, 1)
        Me.tlpIRQs.Controls.Add(Me.Panel97, 2, 14)
        Me.tlpIRQs.Controls.Add(Me.Panel86, 2, 8)
        Me.tlpIRQs.Controls.Add(Me.Panel98, 2, 13)
        Me.tlpIRQs.Controls.Add(Me.Panel75, 1, 27)
        Me.tlpIRQs.Controls.Add(Me.Panel87, 2, 7)
        Me.tlpIRQs.Controls.Add(Me.Panel77, 1, 34)
        Me.tlpIRQs.Controls.Add(Me.Panel88, 2, 6)
        Me.tlpIRQs.Controls.Add(Me.Panel68, 1, 26)
        Me.tlpIRQs.Controls.Add(Me.Panel89, 2, 4)
        Me.tlpIRQs.Controls.Add(Me.Panel90, 2, 3)
        Me.tlpIRQs.Controls.Add(Me.Panel67, 1, 19)
        Me.tlpIRQs.Controls.Add(Me.Panel79, 1, 32)
        Me.tlpIRQs.Controls.Add(Me.Panel69, 1, 25)
        Me.tlpIRQs.Controls.Add(Me.Panel59, 1, 11)
        Me.tlpIRQs.Controls.Add(Me.Panel81, 1, 30)
        Me.tlpIRQs.Controls.Add(Me.Panel70, 1, 24)
        Me.tlpIRQs.Controls.Add(Me.Panel82, 1, 29)
        Me.tlpIRQs.Controls.Add(Me.Panel1, 1, 1)
        Me.tlpIRQs.Controls.Add(Me.Panel71, 1, 23)
        Me.tlpIRQs.Controls.Add(Me.Panel2, 1, 9)
        Me.tlpIRQs.Controls.Add(Me.Panel72, 1, 22)
        Me.tlpIRQs.Controls.Add(Me.Panel24, 1, 8)
        Me.tlpIRQs.Controls.Add(Me.Panel27, 1, 7)
        Me.tlpIRQs.Controls.Add(Me.Panel74, 1, 20)
        Me.tlpIRQs.Controls.Add(Me.Panel31, 1, 6)
        Me.tlpIRQs.Controls.Add(Me.Panel37, 1, 4)
        Me.tlpIRQs.Controls.Add(Me.Panel38, 1, 3)
        Me.tlpIRQs.Controls.Add(Me.Panel40, 1, 2)
        Me.tlpIRQs.Controls.Add(Me.Label20, 1, 0)
        Me.tlpIRQs.Controls.Add(Me.Label104, 0, 8)
        Me.tlpIRQs.Controls.Add(Me.Label103, 0, 9)
        Me.tlpIRQs.Controls.Add(Me.Label102, 0, 7)
        Me.tlpIRQs.Controls.Add(Me.Label101, 0, 6)
        Me.tlpIRQs.Controls.Add(Me.Label100, 0, 4)
        Me.tlpIRQs.Controls.Add(Me.Label99, 0, 3)
        Me.tlpIRQs.Controls.Add(Me.Label98, 0, 2)
        Me.tlpIRQs.Controls.Add(Me.Label97, 0, 1)
        Me.tlpIRQs.Controls.Add(Me.Label95, 2, 0)
        Me.tlpIRQs.Controls.Add(Me.Label105, 0, 11)
        Me.tlpIRQs.Controls.Add(Me.Label107, 0, 12)
        Me.tlpIRQs.Controls.Add(Me.Label106, 0, 13)
        Me.tlpIRQs.Controls.Add(Me.Label108, 0, 14)
        Me.tlpIRQs.Controls.Add(Me.Label109, 0, 15)
        Me.tlpIRQs.Controls.Add(Me.Label110, 0, 16)
        Me.tlpIRQs.Controls.Add(Me.Label111, 0, 17)
        Me.tlpIRQs.Controls.Add(Me.Label113, 0, 18)
        Me.tlpIRQs.Controls.Add(Me.Label114, 0, 19)
        Me.tlpIRQs.Controls.Add(Me.Label115, 0, 20)
        Me.tlpIRQs.Controls.Add(Me.Label149, 0, 22)
        Me.tlpIRQs.Controls.Add(Me.Label151, 0, 23)
        Me.tlpIRQs.Controls.Add(Me.Label152, 0, 24)
        Me.tlpIRQs.Controls.Add(Me.Label153, 0, 25)
        Me.tlpIRQs.Controls.Add(Me.Label157, 0, 26)
        Me.tlpIRQs.Controls.Add(Me.Label158, 0, 27)
        Me.tlpIRQs.Controls.Add(Me.Label159, 0, 29)
        Me.tlpIRQs.Controls.Add(Me.Label160, 0, 30)
        Me.tlpIRQs.Controls.Add(Me.Label162, 0, 32)
        Me.tlpIRQs.Controls.Add(Me.Label112, 0, 34)
        Me.tlpIRQs.Controls.Add(Me.Panel66, 1, 12)
        Me.tlpIRQs.Controls.Add(Me.Panel64, 1, 13)
        Me.tlpIRQs.Controls.Add(Me.Panel65, 1, 14)
        Me.tlpIRQs.Controls.Add(Me.Panel63, 1, 15)
        Me.tlpIRQs.Controls.Add(Me.Panel61, 1, 16)
        Me.tlpIRQs.Controls.Add(Me.Panel60, 1, 17)
        Me.tlpIRQs.Controls.Add(Me.Panel62, 1, 18)
        Me.tlpIRQs.Controls.Add(Me.Label84, 3, 0)
        Me.tlpIRQs.Controls.Add(Me.Panel294, 1, 38)
        Me.tlpIRQs.Controls.Add(Me.Panel103, 2, 24)
        Me.tlpIRQs.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tlpIRQs.Location = New System.Drawing.Point(8, 11)
        Me.tlpIRQs.Name = "tlpIRQs"
        Me.tlpIRQs.RowCount = 40
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpIRQs.Size = New System.Drawing.Size(584, 416)
        Me.tlpIRQs.TabIndex = 0
        '
        'Panel463
        '
        Me.Panel463.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel463.BackColor = System.Drawing.Color.Transparent
        Me.Panel463.Controls.Add(Me.ShapeContainer441)
        Me.Panel463.Location = New System.Drawing.Point(386, 592)
        Me.Panel463.Name = "Panel463"
        Me.Panel463.Size = New System.Drawing.Size(18, 12)
        Me.Panel463.TabIndex = 123
        '
        'ShapeContainer441
        '
        Me.ShapeContainer441.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer441.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer441.Name = "ShapeContainer441"
        Me.ShapeContainer441.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_Plugin_LATCHED_STS})
        Me.ShapeContainer441.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer441.TabIndex = 0
        Me.ShapeContainer441.TabStop = False
        '
        'ovlDCIN_Plugin_LATCHED_STS
        '
        Me.ovlDCIN_Plugin_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_Plugin_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_Plugin_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_Plugin_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.ovlDCIN_Plugin_LATCHED_STS.HiddenInGUI = False
        Me.ovlDCIN_Plugin_LATCHED_STS.SettingIndex = 0
        Me.ovlDCIN_Plugin_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_Plugin_LATCHED_STS.Name = "ovlDCIN_Plugin_LATCHED_STS"
        Me.ovlDCIN_Plugin_LATCHED_STS.NumOfBits = 0
        Me.ovlDCIN_Plugin_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlDCIN_Plugin_LATCHED_STS.PartModule = Nothing
        Me.ovlDCIN_Plugin_LATCHED_STS.Register = CType(0, Long)
        Me.ovlDCIN_Plugin_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_Plugin_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_Plugin_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_Plugin_LATCHED_STS.StartingBit = 0
        Me.ovlDCIN_Plugin_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_Plugin_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel462
        '
        Me.Panel462.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel462.BackColor = System.Drawing.Color.Transparent
        Me.Panel462.Controls.Add(Me.ShapeContainer440)
        Me.Panel462.Location = New System.Drawing.Point(273, 592)
        Me.Panel462.Name = "Panel462"
        Me.Panel462.Size = New System.Drawing.Size(18, 12)
        Me.Panel462.TabIndex = 123
        '
        'ShapeContainer440
        '
        Me.ShapeContainer440.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer440.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer440.Name = "ShapeContainer440"
        Me.ShapeContainer440.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_Plugin_RT_STS})
        Me.ShapeContainer440.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer440.TabIndex = 0
        Me.ShapeContainer440.TabStop = False
        '
        'ovlDCIN_Plugin_RT_STS
        '
        Me.ovlDCIN_Plugin_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_Plugin_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_Plugin_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_Plugin_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.ovlDCIN_Plugin_RT_STS.HiddenInGUI = False
        Me.ovlDCIN_Plugin_RT_STS.SettingIndex = 0
        Me.ovlDCIN_Plugin_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_Plugin_RT_STS.Name = "ovlDCIN_Plugin_RT_STS"
        Me.ovlDCIN_Plugin_RT_STS.NumOfBits = 0
        Me.ovlDCIN_Plugin_RT_STS.PartFamilyList = Nothing
        Me.ovlDCIN_Plugin_RT_STS.PartModule = Nothing
        Me.ovlDCIN_Plugin_RT_STS.Register = CType(0, Long)
        Me.ovlDCIN_Plugin_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_Plugin_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_Plugin_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_Plugin_RT_STS.StartingBit = 0
        Me.ovlDCIN_Plugin_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_Plugin_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label381
        '
        Me.Label381.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Maroon
        Me.Label381.Location = New System.Drawing.Point(4, 592)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(76, 13)
        Me.Label381.TabIndex = 36
        Me.Label381.Text = "DCIN Plugin"
        '
        'Panel357
        '
        Me.Panel357.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel357.Controls.Add(Me.ShapeContainer336)
        Me.Panel357.Location = New System.Drawing.Point(386, 109)
        Me.Panel357.Name = "Panel357"
        Me.Panel357.Size = New System.Drawing.Size(18, 12)
        Me.Panel357.TabIndex = 119
        '
        'ShapeContainer336
        '
        Me.ShapeContainer336.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer336.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer336.Name = "ShapeContainer336"
        Me.ShapeContainer336.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS})
        Me.ShapeContainer336.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer336.TabIndex = 0
        Me.ShapeContainer336.TabStop = False
        '
        'ovlOTG_OC_DIS_SW_STS_LATCHED_STS
        '
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.HiddenInGUI = False
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.SettingIndex = 0
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.Name = "ovlOTG_OC_DIS_SW_STS_LATCHED_STS"
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.NumOfBits = 0
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.PartModule = Nothing
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.Register = CType(0, Long)
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.StartingBit = 0
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlOTG_OC_DIS_SW_STS_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel356
        '
        Me.Panel356.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel356.Controls.Add(Me.ShapeContainer335)
        Me.Panel356.Location = New System.Drawing.Point(273, 109)
        Me.Panel356.Name = "Panel356"
        Me.Panel356.Size = New System.Drawing.Size(18, 12)
        Me.Panel356.TabIndex = 119
        '
        'ShapeContainer335
        '
        Me.ShapeContainer335.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer335.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer335.Name = "ShapeContainer335"
        Me.ShapeContainer335.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlOTG_OC_DIS_SW_STS_RT_STS})
        Me.ShapeContainer335.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer335.TabIndex = 0
        Me.ShapeContainer335.TabStop = False
        '
        'ovlOTG_OC_DIS_SW_STS_RT_STS
        '
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.HiddenInGUI = False
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.SettingIndex = 0
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.Name = "ovlOTG_OC_DIS_SW_STS_RT_STS"
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.NumOfBits = 0
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.PartFamilyList = Nothing
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.PartModule = Nothing
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.Register = CType(0, Long)
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.StartingBit = 0
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlOTG_OC_DIS_SW_STS_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label272
        '
        Me.Label272.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.Maroon
        Me.Label272.Location = New System.Drawing.Point(4, 109)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(160, 13)
        Me.Label272.TabIndex = 14
        Me.Label272.Text = "OTG OC Disabled Switcher"
        '
        'Panel355
        '
        Me.Panel355.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel355.BackColor = System.Drawing.Color.Transparent
        Me.Panel355.Controls.Add(Me.ShapeContainer334)
        Me.Panel355.Location = New System.Drawing.Point(386, 214)
        Me.Panel355.Name = "Panel355"
        Me.Panel355.Size = New System.Drawing.Size(18, 12)
        Me.Panel355.TabIndex = 123
        '
        'ShapeContainer334
        '
        Me.ShapeContainer334.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer334.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer334.Name = "ShapeContainer334"
        Me.ShapeContainer334.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS})
        Me.ShapeContainer334.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer334.TabIndex = 0
        Me.ShapeContainer334.TabStop = False
        '
        'ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS
        '
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.HiddenInGUI = False
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.SettingIndex = 0
    End Sub

End Class
