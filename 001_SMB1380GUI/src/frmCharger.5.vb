Imports SMB1380GUI.SMB1380BadgerGlobal
Imports SMB1380GUI.I2C.SMB1380I2C_Global
Imports SMB1380GUI.clsBadgerMain
Imports SMB1380GUI.SMB1380_Setting_Descriptor
Imports SMB1380GUI.BadgerControls

Partial Public Class frmCharger

    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart32()
        '
        'chkDisableShipModeSHDN
        '
        Me.chkDisableShipModeSHDN.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableShipModeSHDN.TabIndex = 306
        Me.chkDisableShipModeSHDN.Text = "chkDisableShipModeSHDN"
        Me.chkDisableShipModeSHDN.UseVisualStyleBackColor = True
        '
        'chkBlockHighDCAICLICL
        '
        Me.chkBlockHighDCAICLICL.AutoSize = True
        Me.chkBlockHighDCAICLICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBlockHighDCAICLICL.ForeColor = System.Drawing.Color.Blue
        Me.chkBlockHighDCAICLICL.HiddenInGUI = False
        Me.chkBlockHighDCAICLICL.SettingIndex = 0
        Me.chkBlockHighDCAICLICL.InversePolarity = False
        Me.chkBlockHighDCAICLICL.Location = New System.Drawing.Point(15, 209)
        Me.chkBlockHighDCAICLICL.Name = "chkBlockHighDCAICLICL"
        Me.chkBlockHighDCAICLICL.NumOfBits = 0
        Me.chkBlockHighDCAICLICL.PartFamilyList = Nothing
        Me.chkBlockHighDCAICLICL.PartModule = Nothing
        Me.chkBlockHighDCAICLICL.Register = CType(0, Long)
        Me.chkBlockHighDCAICLICL.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBlockHighDCAICLICL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkBlockHighDCAICLICL.Size = New System.Drawing.Size(168, 17)
        Me.chkBlockHighDCAICLICL.StartingBit = 0
        Me.chkBlockHighDCAICLICL.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBlockHighDCAICLICL.TabIndex = 307
        Me.chkBlockHighDCAICLICL.Text = "chkBlockHighDCAICLICL"
        Me.chkBlockHighDCAICLICL.UseVisualStyleBackColor = True
        '
        'pnlUSBEnablePolarity
        '
        Me.pnlUSBEnablePolarity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUSBEnablePolarity.Controls.Add(Me.optUSBEnablePolarity0)
        Me.pnlUSBEnablePolarity.Controls.Add(Me.Label197)
        Me.pnlUSBEnablePolarity.Controls.Add(Me.optUSBEnablePolarity1)
        Me.pnlUSBEnablePolarity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBEnablePolarity.HiddenInGUI = False
        Me.pnlUSBEnablePolarity.Location = New System.Drawing.Point(15, 139)
        Me.pnlUSBEnablePolarity.Name = "pnlUSBEnablePolarity"
        Me.pnlUSBEnablePolarity.NumOfBits = 0
        Me.pnlUSBEnablePolarity.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBEnablePolarity.PartFamilyList = Nothing
        Me.pnlUSBEnablePolarity.PartModule = Nothing
        Me.pnlUSBEnablePolarity.Register = CType(0, Long)
        Me.pnlUSBEnablePolarity.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBEnablePolarity.SettingIndex = 0
        Me.pnlUSBEnablePolarity.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlUSBEnablePolarity.Size = New System.Drawing.Size(324, 54)
        Me.pnlUSBEnablePolarity.StartingBit = 0
        Me.pnlUSBEnablePolarity.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBEnablePolarity.TabIndex = 304
        '
        'optUSBEnablePolarity0
        '
        Me.optUSBEnablePolarity0.AutoSize = True
        Me.optUSBEnablePolarity0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBEnablePolarity0.HiddenInGUI = False
        Me.optUSBEnablePolarity0.SettingIndex = 0
        Me.optUSBEnablePolarity0.Location = New System.Drawing.Point(8, 30)
        Me.optUSBEnablePolarity0.Name = "optUSBEnablePolarity0"
        Me.optUSBEnablePolarity0.NumOfBits = 0
        Me.optUSBEnablePolarity0.PartFamilyList = Nothing
        Me.optUSBEnablePolarity0.PartModule = Nothing
        Me.optUSBEnablePolarity0.Register = CType(0, Long)
        Me.optUSBEnablePolarity0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBEnablePolarity0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBEnablePolarity0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBEnablePolarity0.StartingBit = 0
        Me.optUSBEnablePolarity0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBEnablePolarity0.TabIndex = 11
        Me.optUSBEnablePolarity0.TabStop = True
        Me.optUSBEnablePolarity0.Tag = "100"
        Me.optUSBEnablePolarity0.Text = "0"
        Me.optUSBEnablePolarity0.UseVisualStyleBackColor = True
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.LightCyan
        Me.Label197.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label197.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Blue
        Me.Label197.Location = New System.Drawing.Point(3, 3)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(316, 24)
        Me.Label197.TabIndex = 8
        Me.Label197.Text = "pnlUSBEnablePolarity"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBEnablePolarity1
        '
        Me.optUSBEnablePolarity1.AutoSize = True
        Me.optUSBEnablePolarity1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBEnablePolarity1.HiddenInGUI = False
        Me.optUSBEnablePolarity1.SettingIndex = 0
        Me.optUSBEnablePolarity1.Location = New System.Drawing.Point(141, 31)
        Me.optUSBEnablePolarity1.Name = "optUSBEnablePolarity1"
        Me.optUSBEnablePolarity1.NumOfBits = 0
        Me.optUSBEnablePolarity1.PartFamilyList = Nothing
        Me.optUSBEnablePolarity1.PartModule = Nothing
        Me.optUSBEnablePolarity1.Register = CType(0, Long)
        Me.optUSBEnablePolarity1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBEnablePolarity1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBEnablePolarity1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBEnablePolarity1.StartingBit = 0
        Me.optUSBEnablePolarity1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBEnablePolarity1.TabIndex = 0
        Me.optUSBEnablePolarity1.TabStop = True
        Me.optUSBEnablePolarity1.Tag = "200"
        Me.optUSBEnablePolarity1.Text = "1"
        Me.optUSBEnablePolarity1.UseVisualStyleBackColor = True
        '
        'pnlDCEnablePolarity
        '
        Me.pnlDCEnablePolarity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDCEnablePolarity.Controls.Add(Me.optDCEnablePolarity0)
        Me.pnlDCEnablePolarity.Controls.Add(Me.Label198)
        Me.pnlDCEnablePolarity.Controls.Add(Me.optDCEnablePolarity1)
        Me.pnlDCEnablePolarity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDCEnablePolarity.HiddenInGUI = False
        Me.pnlDCEnablePolarity.Location = New System.Drawing.Point(15, 79)
        Me.pnlDCEnablePolarity.Name = "pnlDCEnablePolarity"
        Me.pnlDCEnablePolarity.NumOfBits = 0
        Me.pnlDCEnablePolarity.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDCEnablePolarity.PartFamilyList = Nothing
        Me.pnlDCEnablePolarity.PartModule = Nothing
        Me.pnlDCEnablePolarity.Register = CType(0, Long)
        Me.pnlDCEnablePolarity.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDCEnablePolarity.SettingIndex = 0
        Me.pnlDCEnablePolarity.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlDCEnablePolarity.Size = New System.Drawing.Size(324, 54)
        Me.pnlDCEnablePolarity.StartingBit = 0
        Me.pnlDCEnablePolarity.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDCEnablePolarity.TabIndex = 303
        '
        'optDCEnablePolarity0
        '
        Me.optDCEnablePolarity0.AutoSize = True
        Me.optDCEnablePolarity0.ForeColor = System.Drawing.Color.Blue
        Me.optDCEnablePolarity0.HiddenInGUI = False
        Me.optDCEnablePolarity0.SettingIndex = 0
        Me.optDCEnablePolarity0.Location = New System.Drawing.Point(8, 30)
        Me.optDCEnablePolarity0.Name = "optDCEnablePolarity0"
        Me.optDCEnablePolarity0.NumOfBits = 0
        Me.optDCEnablePolarity0.PartFamilyList = Nothing
        Me.optDCEnablePolarity0.PartModule = Nothing
        Me.optDCEnablePolarity0.Register = CType(0, Long)
        Me.optDCEnablePolarity0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCEnablePolarity0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDCEnablePolarity0.Size = New System.Drawing.Size(32, 17)
        Me.optDCEnablePolarity0.StartingBit = 0
        Me.optDCEnablePolarity0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCEnablePolarity0.TabIndex = 11
        Me.optDCEnablePolarity0.TabStop = True
        Me.optDCEnablePolarity0.Tag = "100"
        Me.optDCEnablePolarity0.Text = "0"
        Me.optDCEnablePolarity0.UseVisualStyleBackColor = True
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.LightCyan
        Me.Label198.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label198.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Blue
        Me.Label198.Location = New System.Drawing.Point(3, 3)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(316, 24)
        Me.Label198.TabIndex = 8
        Me.Label198.Text = "pnlDCEnablePolarity"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCEnablePolarity1
        '
        Me.optDCEnablePolarity1.AutoSize = True
        Me.optDCEnablePolarity1.ForeColor = System.Drawing.Color.Blue
        Me.optDCEnablePolarity1.HiddenInGUI = False
        Me.optDCEnablePolarity1.SettingIndex = 0
        Me.optDCEnablePolarity1.Location = New System.Drawing.Point(141, 31)
        Me.optDCEnablePolarity1.Name = "optDCEnablePolarity1"
        Me.optDCEnablePolarity1.NumOfBits = 0
        Me.optDCEnablePolarity1.PartFamilyList = Nothing
        Me.optDCEnablePolarity1.PartModule = Nothing
        Me.optDCEnablePolarity1.Register = CType(0, Long)
        Me.optDCEnablePolarity1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCEnablePolarity1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDCEnablePolarity1.Size = New System.Drawing.Size(32, 17)
        Me.optDCEnablePolarity1.StartingBit = 0
        Me.optDCEnablePolarity1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCEnablePolarity1.TabIndex = 0
        Me.optDCEnablePolarity1.TabStop = True
        Me.optDCEnablePolarity1.Tag = "200"
        Me.optDCEnablePolarity1.Text = "1"
        Me.optDCEnablePolarity1.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.pnlDCINAICLStepTimer)
        Me.GroupBox10.Controls.Add(Me.pnlDCINICGF)
        Me.GroupBox10.Location = New System.Drawing.Point(378, 9)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(380, 142)
        Me.GroupBox10.TabIndex = 304
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "DCIN Config"
        '
        'pnlDCINAICLStepTimer
        '
        Me.pnlDCINAICLStepTimer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDCINAICLStepTimer.Controls.Add(Me.optACINAICLStepTimer2)
        Me.pnlDCINAICLStepTimer.Controls.Add(Me.optACINAICLStepTimer3)
        Me.pnlDCINAICLStepTimer.Controls.Add(Me.optACINAICLStepTimer0)
        Me.pnlDCINAICLStepTimer.Controls.Add(Me.Label199)
        Me.pnlDCINAICLStepTimer.Controls.Add(Me.optACINAICLStepTimer1)
        Me.pnlDCINAICLStepTimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDCINAICLStepTimer.HiddenInGUI = False
        Me.pnlDCINAICLStepTimer.Location = New System.Drawing.Point(15, 20)
        Me.pnlDCINAICLStepTimer.Name = "pnlDCINAICLStepTimer"
        Me.pnlDCINAICLStepTimer.NumOfBits = 0
        Me.pnlDCINAICLStepTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDCINAICLStepTimer.PartFamilyList = Nothing
        Me.pnlDCINAICLStepTimer.PartModule = Nothing
        Me.pnlDCINAICLStepTimer.Register = CType(0, Long)
        Me.pnlDCINAICLStepTimer.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDCINAICLStepTimer.SettingIndex = 0
        Me.pnlDCINAICLStepTimer.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlDCINAICLStepTimer.Size = New System.Drawing.Size(324, 52)
        Me.pnlDCINAICLStepTimer.StartingBit = 0
        Me.pnlDCINAICLStepTimer.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDCINAICLStepTimer.TabIndex = 300
        '
        'optACINAICLStepTimer2
        '
        Me.optACINAICLStepTimer2.AutoSize = True
        Me.optACINAICLStepTimer2.ForeColor = System.Drawing.Color.Blue
        Me.optACINAICLStepTimer2.HiddenInGUI = False
        Me.optACINAICLStepTimer2.SettingIndex = 0
        Me.optACINAICLStepTimer2.Location = New System.Drawing.Point(158, 30)
        Me.optACINAICLStepTimer2.Name = "optACINAICLStepTimer2"
        Me.optACINAICLStepTimer2.NumOfBits = 0
        Me.optACINAICLStepTimer2.PartFamilyList = Nothing
        Me.optACINAICLStepTimer2.PartModule = Nothing
        Me.optACINAICLStepTimer2.Register = CType(0, Long)
        Me.optACINAICLStepTimer2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optACINAICLStepTimer2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optACINAICLStepTimer2.Size = New System.Drawing.Size(32, 17)
        Me.optACINAICLStepTimer2.StartingBit = 0
        Me.optACINAICLStepTimer2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optACINAICLStepTimer2.TabIndex = 13
        Me.optACINAICLStepTimer2.TabStop = True
        Me.optACINAICLStepTimer2.Tag = "100"
        Me.optACINAICLStepTimer2.Text = "2"
        Me.optACINAICLStepTimer2.UseVisualStyleBackColor = True
        '
        'optACINAICLStepTimer3
        '
        Me.optACINAICLStepTimer3.AutoSize = True
        Me.optACINAICLStepTimer3.ForeColor = System.Drawing.Color.Blue
        Me.optACINAICLStepTimer3.HiddenInGUI = False
        Me.optACINAICLStepTimer3.SettingIndex = 0
        Me.optACINAICLStepTimer3.Location = New System.Drawing.Point(230, 30)
        Me.optACINAICLStepTimer3.Name = "optACINAICLStepTimer3"
        Me.optACINAICLStepTimer3.NumOfBits = 0
        Me.optACINAICLStepTimer3.PartFamilyList = Nothing
        Me.optACINAICLStepTimer3.PartModule = Nothing
        Me.optACINAICLStepTimer3.Register = CType(0, Long)
        Me.optACINAICLStepTimer3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optACINAICLStepTimer3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optACINAICLStepTimer3.Size = New System.Drawing.Size(32, 17)
        Me.optACINAICLStepTimer3.StartingBit = 0
        Me.optACINAICLStepTimer3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optACINAICLStepTimer3.TabIndex = 12
        Me.optACINAICLStepTimer3.TabStop = True
        Me.optACINAICLStepTimer3.Tag = "200"
        Me.optACINAICLStepTimer3.Text = "3"
        Me.optACINAICLStepTimer3.UseVisualStyleBackColor = True
        '
        'optACINAICLStepTimer0
        '
        Me.optACINAICLStepTimer0.AutoSize = True
        Me.optACINAICLStepTimer0.ForeColor = System.Drawing.Color.Blue
        Me.optACINAICLStepTimer0.HiddenInGUI = False
        Me.optACINAICLStepTimer0.SettingIndex = 0
        Me.optACINAICLStepTimer0.Location = New System.Drawing.Point(8, 30)
        Me.optACINAICLStepTimer0.Name = "optACINAICLStepTimer0"
        Me.optACINAICLStepTimer0.NumOfBits = 0
        Me.optACINAICLStepTimer0.PartFamilyList = Nothing
        Me.optACINAICLStepTimer0.PartModule = Nothing
        Me.optACINAICLStepTimer0.Register = CType(0, Long)
        Me.optACINAICLStepTimer0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optACINAICLStepTimer0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optACINAICLStepTimer0.Size = New System.Drawing.Size(32, 17)
        Me.optACINAICLStepTimer0.StartingBit = 0
        Me.optACINAICLStepTimer0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optACINAICLStepTimer0.TabIndex = 11
        Me.optACINAICLStepTimer0.TabStop = True
        Me.optACINAICLStepTimer0.Tag = "100"
        Me.optACINAICLStepTimer0.Text = "0"
        Me.optACINAICLStepTimer0.UseVisualStyleBackColor = True
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.LightCyan
        Me.Label199.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label199.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Blue
        Me.Label199.Location = New System.Drawing.Point(3, 3)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(316, 24)
        Me.Label199.TabIndex = 8
        Me.Label199.Text = "pnlDCINAICLStepTimer"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optACINAICLStepTimer1
        '
        Me.optACINAICLStepTimer1.AutoSize = True
        Me.optACINAICLStepTimer1.ForeColor = System.Drawing.Color.Blue
        Me.optACINAICLStepTimer1.HiddenInGUI = False
        Me.optACINAICLStepTimer1.SettingIndex = 0
        Me.optACINAICLStepTimer1.Location = New System.Drawing.Point(82, 30)
        Me.optACINAICLStepTimer1.Name = "optACINAICLStepTimer1"
        Me.optACINAICLStepTimer1.NumOfBits = 0
        Me.optACINAICLStepTimer1.PartFamilyList = Nothing
        Me.optACINAICLStepTimer1.PartModule = Nothing
        Me.optACINAICLStepTimer1.Register = CType(0, Long)
        Me.optACINAICLStepTimer1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optACINAICLStepTimer1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optACINAICLStepTimer1.Size = New System.Drawing.Size(32, 17)
        Me.optACINAICLStepTimer1.StartingBit = 0
        Me.optACINAICLStepTimer1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optACINAICLStepTimer1.TabIndex = 0
        Me.optACINAICLStepTimer1.TabStop = True
        Me.optACINAICLStepTimer1.Tag = "200"
        Me.optACINAICLStepTimer1.Text = "1"
        Me.optACINAICLStepTimer1.UseVisualStyleBackColor = True
        '
        'pnlDCINICGF
        '
        Me.pnlDCINICGF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDCINICGF.Controls.Add(Me.optDCINICGF2)
        Me.pnlDCINICGF.Controls.Add(Me.optDCINICGF3)
        Me.pnlDCINICGF.Controls.Add(Me.optDCINICGF0)
        Me.pnlDCINICGF.Controls.Add(Me.Label200)
        Me.pnlDCINICGF.Controls.Add(Me.optDCINICGF1)
        Me.pnlDCINICGF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDCINICGF.HiddenInGUI = False
        Me.pnlDCINICGF.Location = New System.Drawing.Point(15, 80)
        Me.pnlDCINICGF.Name = "pnlDCINICGF"
        Me.pnlDCINICGF.NumOfBits = 0
        Me.pnlDCINICGF.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDCINICGF.PartFamilyList = Nothing
        Me.pnlDCINICGF.PartModule = Nothing
        Me.pnlDCINICGF.Register = CType(0, Long)
        Me.pnlDCINICGF.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDCINICGF.SettingIndex = 0
        Me.pnlDCINICGF.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlDCINICGF.Size = New System.Drawing.Size(324, 52)
        Me.pnlDCINICGF.StartingBit = 0
        Me.pnlDCINICGF.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDCINICGF.TabIndex = 301
        '
        'optDCINICGF2
        '
        Me.optDCINICGF2.AutoSize = True
        Me.optDCINICGF2.ForeColor = System.Drawing.Color.Blue
        Me.optDCINICGF2.HiddenInGUI = False
        Me.optDCINICGF2.SettingIndex = 0
        Me.optDCINICGF2.Location = New System.Drawing.Point(158, 30)
        Me.optDCINICGF2.Name = "optDCINICGF2"
        Me.optDCINICGF2.NumOfBits = 0
        Me.optDCINICGF2.PartFamilyList = Nothing
        Me.optDCINICGF2.PartModule = Nothing
        Me.optDCINICGF2.Register = CType(0, Long)
        Me.optDCINICGF2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINICGF2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDCINICGF2.Size = New System.Drawing.Size(32, 17)
        Me.optDCINICGF2.StartingBit = 0
        Me.optDCINICGF2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINICGF2.TabIndex = 13
        Me.optDCINICGF2.TabStop = True
        Me.optDCINICGF2.Tag = "100"
        Me.optDCINICGF2.Text = "2"
        Me.optDCINICGF2.UseVisualStyleBackColor = True
        '
        'optDCINICGF3
        '
        Me.optDCINICGF3.AutoSize = True
        Me.optDCINICGF3.ForeColor = System.Drawing.Color.Blue
        Me.optDCINICGF3.HiddenInGUI = False
        Me.optDCINICGF3.SettingIndex = 0
        Me.optDCINICGF3.Location = New System.Drawing.Point(230, 30)
        Me.optDCINICGF3.Name = "optDCINICGF3"
        Me.optDCINICGF3.NumOfBits = 0
        Me.optDCINICGF3.PartFamilyList = Nothing
        Me.optDCINICGF3.PartModule = Nothing
        Me.optDCINICGF3.Register = CType(0, Long)
        Me.optDCINICGF3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINICGF3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDCINICGF3.Size = New System.Drawing.Size(32, 17)
        Me.optDCINICGF3.StartingBit = 0
        Me.optDCINICGF3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINICGF3.TabIndex = 12
        Me.optDCINICGF3.TabStop = True
        Me.optDCINICGF3.Tag = "200"
        Me.optDCINICGF3.Text = "3"
        Me.optDCINICGF3.UseVisualStyleBackColor = True
        '
        'optDCINICGF0
        '
        Me.optDCINICGF0.AutoSize = True
        Me.optDCINICGF0.ForeColor = System.Drawing.Color.Blue
        Me.optDCINICGF0.HiddenInGUI = False
        Me.optDCINICGF0.SettingIndex = 0
        Me.optDCINICGF0.Location = New System.Drawing.Point(8, 30)
        Me.optDCINICGF0.Name = "optDCINICGF0"
        Me.optDCINICGF0.NumOfBits = 0
        Me.optDCINICGF0.PartFamilyList = Nothing
        Me.optDCINICGF0.PartModule = Nothing
        Me.optDCINICGF0.Register = CType(0, Long)
        Me.optDCINICGF0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINICGF0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDCINICGF0.Size = New System.Drawing.Size(32, 17)
        Me.optDCINICGF0.StartingBit = 0
        Me.optDCINICGF0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINICGF0.TabIndex = 11
        Me.optDCINICGF0.TabStop = True
        Me.optDCINICGF0.Tag = "100"
        Me.optDCINICGF0.Text = "0"
        Me.optDCINICGF0.UseVisualStyleBackColor = True
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.LightCyan
        Me.Label200.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label200.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Blue
        Me.Label200.Location = New System.Drawing.Point(3, 3)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(316, 24)
        Me.Label200.TabIndex = 8
        Me.Label200.Text = "pnlDCINICGF"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCINICGF1
        '
        Me.optDCINICGF1.AutoSize = True
        Me.optDCINICGF1.ForeColor = System.Drawing.Color.Blue
        Me.optDCINICGF1.HiddenInGUI = False
        Me.optDCINICGF1.SettingIndex = 0
        Me.optDCINICGF1.Location = New System.Drawing.Point(82, 30)
        Me.optDCINICGF1.Name = "optDCINICGF1"
        Me.optDCINICGF1.NumOfBits = 0
        Me.optDCINICGF1.PartFamilyList = Nothing
        Me.optDCINICGF1.PartModule = Nothing
        Me.optDCINICGF1.Register = CType(0, Long)
        Me.optDCINICGF1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINICGF1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDCINICGF1.Size = New System.Drawing.Size(32, 17)
        Me.optDCINICGF1.StartingBit = 0
        Me.optDCINICGF1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINICGF1.TabIndex = 0
        Me.optDCINICGF1.TabStop = True
        Me.optDCINICGF1.Tag = "200"
        Me.optDCINICGF1.Text = "1"
        Me.optDCINICGF1.UseVisualStyleBackColor = True
        '
        'chkPerformClockGating
        '
        Me.chkPerformClockGating.AutoSize = True
        Me.chkPerformClockGating.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPerformClockGating.ForeColor = System.Drawing.Color.Blue
        Me.chkPerformClockGating.HiddenInGUI = False
        Me.chkPerformClockGating.SettingIndex = 0
        Me.chkPerformClockGating.InversePolarity = False
        Me.chkPerformClockGating.Location = New System.Drawing.Point(393, 461)
        Me.chkPerformClockGating.Name = "chkPerformClockGating"
        Me.chkPerformClockGating.NumOfBits = 0
        Me.chkPerformClockGating.PartFamilyList = Nothing
        Me.chkPerformClockGating.PartModule = Nothing
        Me.chkPerformClockGating.Register = CType(0, Long)
        Me.chkPerformClockGating.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkPerformClockGating.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkPerformClockGating.Size = New System.Drawing.Size(161, 17)
        Me.chkPerformClockGating.StartingBit = 0
        Me.chkPerformClockGating.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkPerformClockGating.TabIndex = 302
        Me.chkPerformClockGating.Text = "chkPerformClockGating"
        Me.chkPerformClockGating.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.chkTypeCSinkCommandEnable)
        Me.GroupBox9.Controls.Add(Me.chkTypeCSourceCommandEnable)
        Me.GroupBox9.Controls.Add(Me.chkHVDCPTimeoutIRQEnable)
        Me.GroupBox9.Controls.Add(Me.pnlEnableVCONN)
        Me.GroupBox9.Controls.Add(Me.pnlUFPExit)
        Me.GroupBox9.Controls.Add(Me.pnlICLOverrideAfterAPSD)
        Me.GroupBox9.Controls.Add(Me.pnlUSBINStepTiming)
        Me.GroupBox9.Controls.Add(Me.chkDisableUSBINPathOnDCINOV)
        Me.GroupBox9.Controls.Add(Me.pnlBCICLConfig)
        Me.GroupBox9.Controls.Add(Me.pnlUSBINInputCollapseGF)
        Me.GroupBox9.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(352, 461)
        Me.GroupBox9.TabIndex = 303
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "USBIN Config 2"
        '
        'chkTypeCSinkCommandEnable
        '
        Me.chkTypeCSinkCommandEnable.AutoSize = True
        Me.chkTypeCSinkCommandEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTypeCSinkCommandEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkTypeCSinkCommandEnable.HiddenInGUI = False
        Me.chkTypeCSinkCommandEnable.SettingIndex = 0
        Me.chkTypeCSinkCommandEnable.InversePolarity = False
        Me.chkTypeCSinkCommandEnable.Location = New System.Drawing.Point(15, 396)
        Me.chkTypeCSinkCommandEnable.Name = "chkTypeCSinkCommandEnable"
        Me.chkTypeCSinkCommandEnable.NumOfBits = 0
        Me.chkTypeCSinkCommandEnable.PartFamilyList = Nothing
        Me.chkTypeCSinkCommandEnable.PartModule = Nothing
        Me.chkTypeCSinkCommandEnable.Register = CType(0, Long)
        Me.chkTypeCSinkCommandEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTypeCSinkCommandEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkTypeCSinkCommandEnable.Size = New System.Drawing.Size(204, 17)
        Me.chkTypeCSinkCommandEnable.StartingBit = 0
        Me.chkTypeCSinkCommandEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTypeCSinkCommandEnable.TabIndex = 305
        Me.chkTypeCSinkCommandEnable.Text = "chkTypeCSinkCommandEnable"
        Me.chkTypeCSinkCommandEnable.UseVisualStyleBackColor = True
        '
        'chkTypeCSourceCommandEnable
        '
        Me.chkTypeCSourceCommandEnable.AutoSize = True
        Me.chkTypeCSourceCommandEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTypeCSourceCommandEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkTypeCSourceCommandEnable.HiddenInGUI = False
        Me.chkTypeCSourceCommandEnable.SettingIndex = 0
        Me.chkTypeCSourceCommandEnable.InversePolarity = False
        Me.chkTypeCSourceCommandEnable.Location = New System.Drawing.Point(15, 416)
        Me.chkTypeCSourceCommandEnable.Name = "chkTypeCSourceCommandEnable"
        Me.chkTypeCSourceCommandEnable.NumOfBits = 0
        Me.chkTypeCSourceCommandEnable.PartFamilyList = Nothing
        Me.chkTypeCSourceCommandEnable.PartModule = Nothing
        Me.chkTypeCSourceCommandEnable.Register = CType(0, Long)
        Me.chkTypeCSourceCommandEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTypeCSourceCommandEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkTypeCSourceCommandEnable.Size = New System.Drawing.Size(219, 17)
        Me.chkTypeCSourceCommandEnable.StartingBit = 0
        Me.chkTypeCSourceCommandEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTypeCSourceCommandEnable.TabIndex = 306
        Me.chkTypeCSourceCommandEnable.Text = "chkTypeCSourceCommandEnable"
        Me.chkTypeCSourceCommandEnable.UseVisualStyleBackColor = True
        '
        'chkHVDCPTimeoutIRQEnable
        '
        Me.chkHVDCPTimeoutIRQEnable.AutoSize = True
        Me.chkHVDCPTimeoutIRQEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHVDCPTimeoutIRQEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkHVDCPTimeoutIRQEnable.HiddenInGUI = False
        Me.chkHVDCPTimeoutIRQEnable.SettingIndex = 0
        Me.chkHVDCPTimeoutIRQEnable.InversePolarity = False
        Me.chkHVDCPTimeoutIRQEnable.Location = New System.Drawing.Point(15, 436)
        Me.chkHVDCPTimeoutIRQEnable.Name = "chkHVDCPTimeoutIRQEnable"
        Me.chkHVDCPTimeoutIRQEnable.NumOfBits = 0
        Me.chkHVDCPTimeoutIRQEnable.PartFamilyList = Nothing
        Me.chkHVDCPTimeoutIRQEnable.PartModule = Nothing
        Me.chkHVDCPTimeoutIRQEnable.Register = CType(0, Long)
        Me.chkHVDCPTimeoutIRQEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHVDCPTimeoutIRQEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkHVDCPTimeoutIRQEnable.Size = New System.Drawing.Size(193, 17)
        Me.chkHVDCPTimeoutIRQEnable.StartingBit = 0
        Me.chkHVDCPTimeoutIRQEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHVDCPTimeoutIRQEnable.TabIndex = 307
        Me.chkHVDCPTimeoutIRQEnable.Text = "chkHVDCPTimeoutIRQEnable"
        Me.chkHVDCPTimeoutIRQEnable.UseVisualStyleBackColor = True
        '
        'pnlEnableVCONN
        '
        Me.pnlEnableVCONN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEnableVCONN.Controls.Add(Me.optEnableVCONN0)
        Me.pnlEnableVCONN.Controls.Add(Me.Label195)
        Me.pnlEnableVCONN.Controls.Add(Me.optEnableVCONN1)
        Me.pnlEnableVCONN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlEnableVCONN.HiddenInGUI = False
        Me.pnlEnableVCONN.Location = New System.Drawing.Point(15, 336)
        Me.pnlEnableVCONN.Name = "pnlEnableVCONN"
        Me.pnlEnableVCONN.NumOfBits = 0
        Me.pnlEnableVCONN.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlEnableVCONN.PartFamilyList = Nothing
        Me.pnlEnableVCONN.PartModule = Nothing
        Me.pnlEnableVCONN.Register = CType(0, Long)
        Me.pnlEnableVCONN.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlEnableVCONN.SettingIndex = 0
        Me.pnlEnableVCONN.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlEnableVCONN.Size = New System.Drawing.Size(324, 54)
        Me.pnlEnableVCONN.StartingBit = 0
        Me.pnlEnableVCONN.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlEnableVCONN.TabIndex = 304
        '
        'optEnableVCONN0
        '
        Me.optEnableVCONN0.AutoSize = True
        Me.optEnableVCONN0.ForeColor = System.Drawing.Color.Blue
        Me.optEnableVCONN0.HiddenInGUI = False
        Me.optEnableVCONN0.SettingIndex = 0
        Me.optEnableVCONN0.Location = New System.Drawing.Point(8, 30)
        Me.optEnableVCONN0.Name = "optEnableVCONN0"
        Me.optEnableVCONN0.NumOfBits = 0
        Me.optEnableVCONN0.PartFamilyList = Nothing
        Me.optEnableVCONN0.PartModule = Nothing
        Me.optEnableVCONN0.Register = CType(0, Long)
        Me.optEnableVCONN0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optEnableVCONN0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optEnableVCONN0.Size = New System.Drawing.Size(32, 17)
        Me.optEnableVCONN0.StartingBit = 0
        Me.optEnableVCONN0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optEnableVCONN0.TabIndex = 11
        Me.optEnableVCONN0.TabStop = True
        Me.optEnableVCONN0.Tag = "100"
        Me.optEnableVCONN0.Text = "0"
        Me.optEnableVCONN0.UseVisualStyleBackColor = True
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.LightCyan
        Me.Label195.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label195.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Blue
        Me.Label195.Location = New System.Drawing.Point(3, 3)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(316, 24)
        Me.Label195.TabIndex = 8
        Me.Label195.Text = "pnlEnableVCONN"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optEnableVCONN1
        '
        Me.optEnableVCONN1.AutoSize = True
        Me.optEnableVCONN1.ForeColor = System.Drawing.Color.Blue
        Me.optEnableVCONN1.HiddenInGUI = False
        Me.optEnableVCONN1.SettingIndex = 0
        Me.optEnableVCONN1.Location = New System.Drawing.Point(158, 31)
        Me.optEnableVCONN1.Name = "optEnableVCONN1"
        Me.optEnableVCONN1.NumOfBits = 0
        Me.optEnableVCONN1.PartFamilyList = Nothing
        Me.optEnableVCONN1.PartModule = Nothing
        Me.optEnableVCONN1.Register = CType(0, Long)
        Me.optEnableVCONN1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optEnableVCONN1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optEnableVCONN1.Size = New System.Drawing.Size(32, 17)
        Me.optEnableVCONN1.StartingBit = 0
        Me.optEnableVCONN1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optEnableVCONN1.TabIndex = 0
        Me.optEnableVCONN1.TabStop = True
        Me.optEnableVCONN1.Tag = "200"
        Me.optEnableVCONN1.Text = "1"
        Me.optEnableVCONN1.UseVisualStyleBackColor = True
        '
        'pnlUFPExit
        '
        Me.pnlUFPExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUFPExit.Controls.Add(Me.optUFPExit0)
        Me.pnlUFPExit.Controls.Add(Me.Label196)
        Me.pnlUFPExit.Controls.Add(Me.optUFPExit1)
        Me.pnlUFPExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUFPExit.HiddenInGUI = False
        Me.pnlUFPExit.Location = New System.Drawing.Point(15, 276)
        Me.pnlUFPExit.Name = "pnlUFPExit"
        Me.pnlUFPExit.NumOfBits = 0
        Me.pnlUFPExit.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUFPExit.PartFamilyList = Nothing
        Me.pnlUFPExit.PartModule = Nothing
        Me.pnlUFPExit.Register = CType(0, Long)
        Me.pnlUFPExit.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUFPExit.SettingIndex = 0
        Me.pnlUFPExit.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlUFPExit.Size = New System.Drawing.Size(324, 54)
        Me.pnlUFPExit.StartingBit = 0
        Me.pnlUFPExit.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUFPExit.TabIndex = 303
        '
        'optUFPExit0
        '
        Me.optUFPExit0.AutoSize = True
        Me.optUFPExit0.ForeColor = System.Drawing.Color.Blue
        Me.optUFPExit0.HiddenInGUI = False
        Me.optUFPExit0.SettingIndex = 0
        Me.optUFPExit0.Location = New System.Drawing.Point(8, 30)
        Me.optUFPExit0.Name = "optUFPExit0"
        Me.optUFPExit0.NumOfBits = 0
        Me.optUFPExit0.PartFamilyList = Nothing
        Me.optUFPExit0.PartModule = Nothing
        Me.optUFPExit0.Register = CType(0, Long)
        Me.optUFPExit0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUFPExit0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUFPExit0.Size = New System.Drawing.Size(32, 17)
        Me.optUFPExit0.StartingBit = 0
        Me.optUFPExit0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUFPExit0.TabIndex = 11
        Me.optUFPExit0.TabStop = True
        Me.optUFPExit0.Tag = "100"
        Me.optUFPExit0.Text = "0"
        Me.optUFPExit0.UseVisualStyleBackColor = True
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.LightCyan
        Me.Label196.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label196.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Blue
        Me.Label196.Location = New System.Drawing.Point(3, 3)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(316, 24)
        Me.Label196.TabIndex = 8
        Me.Label196.Text = "pnlUFPExit"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUFPExit1
        '
        Me.optUFPExit1.AutoSize = True
        Me.optUFPExit1.ForeColor = System.Drawing.Color.Blue
        Me.optUFPExit1.HiddenInGUI = False
        Me.optUFPExit1.SettingIndex = 0
        Me.optUFPExit1.Location = New System.Drawing.Point(158, 31)
        Me.optUFPExit1.Name = "optUFPExit1"
        Me.optUFPExit1.NumOfBits = 0
        Me.optUFPExit1.PartFamilyList = Nothing
        Me.optUFPExit1.PartModule = Nothing
        Me.optUFPExit1.Register = CType(0, Long)
        Me.optUFPExit1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUFPExit1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUFPExit1.Size = New System.Drawing.Size(32, 17)
        Me.optUFPExit1.StartingBit = 0
        Me.optUFPExit1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUFPExit1.TabIndex = 0
        Me.optUFPExit1.TabStop = True
        Me.optUFPExit1.Tag = "200"
        Me.optUFPExit1.Text = "1"
        Me.optUFPExit1.UseVisualStyleBackColor = True
        '
        'pnlICLOverrideAfterAPSD
        '
        Me.pnlICLOverrideAfterAPSD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlICLOverrideAfterAPSD.Controls.Add(Me.optICLOverrideAfterAPSD0)
        Me.pnlICLOverrideAfterAPSD.Controls.Add(Me.Label180)
        Me.pnlICLOverrideAfterAPSD.Controls.Add(Me.optICLOverrideAfterAPSD1)
        Me.pnlICLOverrideAfterAPSD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlICLOverrideAfterAPSD.HiddenInGUI = False
        Me.pnlICLOverrideAfterAPSD.Location = New System.Drawing.Point(15, 78)
        Me.pnlICLOverrideAfterAPSD.Name = "pnlICLOverrideAfterAPSD"
        Me.pnlICLOverrideAfterAPSD.NumOfBits = 0
        Me.pnlICLOverrideAfterAPSD.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlICLOverrideAfterAPSD.PartFamilyList = Nothing
        Me.pnlICLOverrideAfterAPSD.PartModule = Nothing
        Me.pnlICLOverrideAfterAPSD.Register = CType(0, Long)
        Me.pnlICLOverrideAfterAPSD.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlICLOverrideAfterAPSD.SettingIndex = 0
        Me.pnlICLOverrideAfterAPSD.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlICLOverrideAfterAPSD.Size = New System.Drawing.Size(324, 54)
        Me.pnlICLOverrideAfterAPSD.StartingBit = 0
        Me.pnlICLOverrideAfterAPSD.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlICLOverrideAfterAPSD.TabIndex = 289
        '
        'optICLOverrideAfterAPSD0
        '
        Me.optICLOverrideAfterAPSD0.AutoSize = True
        Me.optICLOverrideAfterAPSD0.ForeColor = System.Drawing.Color.Blue
        Me.optICLOverrideAfterAPSD0.HiddenInGUI = False
        Me.optICLOverrideAfterAPSD0.SettingIndex = 0
        Me.optICLOverrideAfterAPSD0.Location = New System.Drawing.Point(8, 30)
        Me.optICLOverrideAfterAPSD0.Name = "optICLOverrideAfterAPSD0"
        Me.optICLOverrideAfterAPSD0.NumOfBits = 0
        Me.optICLOverrideAfterAPSD0.PartFamilyList = Nothing
        Me.optICLOverrideAfterAPSD0.PartModule = Nothing
        Me.optICLOverrideAfterAPSD0.Register = CType(0, Long)
        Me.optICLOverrideAfterAPSD0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLOverrideAfterAPSD0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLOverrideAfterAPSD0.Size = New System.Drawing.Size(32, 17)
        Me.optICLOverrideAfterAPSD0.StartingBit = 0
        Me.optICLOverrideAfterAPSD0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLOverrideAfterAPSD0.TabIndex = 11
        Me.optICLOverrideAfterAPSD0.TabStop = True
        Me.optICLOverrideAfterAPSD0.Tag = "100"
        Me.optICLOverrideAfterAPSD0.Text = "0"
        Me.optICLOverrideAfterAPSD0.UseVisualStyleBackColor = True
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.LightCyan
        Me.Label180.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label180.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Blue
        Me.Label180.Location = New System.Drawing.Point(3, 3)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(316, 24)
        Me.Label180.TabIndex = 8
        Me.Label180.Text = "pnlICLOverrideAfterAPSD"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optICLOverrideAfterAPSD1
        '
        Me.optICLOverrideAfterAPSD1.AutoSize = True
        Me.optICLOverrideAfterAPSD1.ForeColor = System.Drawing.Color.Blue
        Me.optICLOverrideAfterAPSD1.HiddenInGUI = False
        Me.optICLOverrideAfterAPSD1.SettingIndex = 0
        Me.optICLOverrideAfterAPSD1.Location = New System.Drawing.Point(141, 31)
        Me.optICLOverrideAfterAPSD1.Name = "optICLOverrideAfterAPSD1"
        Me.optICLOverrideAfterAPSD1.NumOfBits = 0
        Me.optICLOverrideAfterAPSD1.PartFamilyList = Nothing
        Me.optICLOverrideAfterAPSD1.PartModule = Nothing
        Me.optICLOverrideAfterAPSD1.Register = CType(0, Long)
        Me.optICLOverrideAfterAPSD1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optICLOverrideAfterAPSD1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optICLOverrideAfterAPSD1.Size = New System.Drawing.Size(32, 17)
        Me.optICLOverrideAfterAPSD1.StartingBit = 0
        Me.optICLOverrideAfterAPSD1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optICLOverrideAfterAPSD1.TabIndex = 0
        Me.optICLOverrideAfterAPSD1.TabStop = True
        Me.optICLOverrideAfterAPSD1.Tag = "200"
        Me.optICLOverrideAfterAPSD1.Text = "1"
        Me.optICLOverrideAfterAPSD1.UseVisualStyleBackColor = True
        '
        'pnlUSBINStepTiming
        '
        Me.pnlUSBINStepTiming.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUSBINStepTiming.Controls.Add(Me.optUSBINStepTiming2)
        Me.pnlUSBINStepTiming.Controls.Add(Me.optUSBINStepTiming3)
        Me.pnlUSBINStepTiming.Controls.Add(Me.optUSBINStepTiming0)
        Me.pnlUSBINStepTiming.Controls.Add(Me.Label194)
        Me.pnlUSBINStepTiming.Controls.Add(Me.optUSBINStepTiming1)
        Me.pnlUSBINStepTiming.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBINStepTiming.HiddenInGUI = False
        Me.pnlUSBINStepTiming.Location = New System.Drawing.Point(15, 133)
        Me.pnlUSBINStepTiming.Name = "pnlUSBINStepTiming"
        Me.pnlUSBINStepTiming.NumOfBits = 0
        Me.pnlUSBINStepTiming.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBINStepTiming.PartFamilyList = Nothing
        Me.pnlUSBINStepTiming.PartModule = Nothing
        Me.pnlUSBINStepTiming.Register = CType(0, Long)
        Me.pnlUSBINStepTiming.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBINStepTiming.SettingIndex = 0
        Me.pnlUSBINStepTiming.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlUSBINStepTiming.Size = New System.Drawing.Size(324, 52)
        Me.pnlUSBINStepTiming.StartingBit = 0
        Me.pnlUSBINStepTiming.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBINStepTiming.TabIndex = 300
        '
        'optUSBINStepTiming2
        '
        Me.optUSBINStepTiming2.AutoSize = True
        Me.optUSBINStepTiming2.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINStepTiming2.HiddenInGUI = False
        Me.optUSBINStepTiming2.SettingIndex = 0
        Me.optUSBINStepTiming2.Location = New System.Drawing.Point(158, 30)
        Me.optUSBINStepTiming2.Name = "optUSBINStepTiming2"
        Me.optUSBINStepTiming2.NumOfBits = 0
        Me.optUSBINStepTiming2.PartFamilyList = Nothing
        Me.optUSBINStepTiming2.PartModule = Nothing
        Me.optUSBINStepTiming2.Register = CType(0, Long)
        Me.optUSBINStepTiming2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINStepTiming2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINStepTiming2.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINStepTiming2.StartingBit = 0
        Me.optUSBINStepTiming2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINStepTiming2.TabIndex = 13
        Me.optUSBINStepTiming2.TabStop = True
        Me.optUSBINStepTiming2.Tag = "100"
        Me.optUSBINStepTiming2.Text = "2"
        Me.optUSBINStepTiming2.UseVisualStyleBackColor = True
        '
        'optUSBINStepTiming3
        '
        Me.optUSBINStepTiming3.AutoSize = True
        Me.optUSBINStepTiming3.ForeColor = System.Drawing.Color.Blue
    End Sub

End Class
