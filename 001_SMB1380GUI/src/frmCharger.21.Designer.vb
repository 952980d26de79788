Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart25()
        'Label129
        '
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(273, 24)
        Me.Label129.TabIndex = 8
        Me.Label129.Text = "pnlBoostSetPointConcurrentOTG"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBoostSetPointConcurrentOTG2
        '
        Me.optBoostSetPointConcurrentOTG2.AutoSize = True
        Me.optBoostSetPointConcurrentOTG2.ForeColor = System.Drawing.Color.Blue
        Me.optBoostSetPointConcurrentOTG2.HiddenInGUI = False
        Me.optBoostSetPointConcurrentOTG2.SettingIndex = 0
        Me.optBoostSetPointConcurrentOTG2.Location = New System.Drawing.Point(142, 30)
        Me.optBoostSetPointConcurrentOTG2.Name = "optBoostSetPointConcurrentOTG2"
        Me.optBoostSetPointConcurrentOTG2.NumOfBits = 0
        Me.optBoostSetPointConcurrentOTG2.PartFamilyList = Nothing
        Me.optBoostSetPointConcurrentOTG2.PartModule = Nothing
        Me.optBoostSetPointConcurrentOTG2.Register = CType(0, Long)
        Me.optBoostSetPointConcurrentOTG2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostSetPointConcurrentOTG2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBoostSetPointConcurrentOTG2.Size = New System.Drawing.Size(32, 17)
        Me.optBoostSetPointConcurrentOTG2.StartingBit = 0
        Me.optBoostSetPointConcurrentOTG2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostSetPointConcurrentOTG2.TabIndex = 0
        Me.optBoostSetPointConcurrentOTG2.TabStop = True
        Me.optBoostSetPointConcurrentOTG2.Tag = "200"
        Me.optBoostSetPointConcurrentOTG2.Text = "2"
        Me.optBoostSetPointConcurrentOTG2.UseVisualStyleBackColor = True
        '
        'chkDisableAZCL
        '
        Me.chkDisableAZCL.AutoSize = True
        Me.chkDisableAZCL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAZCL.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableAZCL.HiddenInGUI = False
        Me.chkDisableAZCL.SettingIndex = 0
        Me.chkDisableAZCL.InversePolarity = False
        Me.chkDisableAZCL.Location = New System.Drawing.Point(6, 9)
        Me.chkDisableAZCL.Name = "chkDisableAZCL"
        Me.chkDisableAZCL.NumOfBits = 0
        Me.chkDisableAZCL.PartFamilyList = Nothing
        Me.chkDisableAZCL.PartModule = Nothing
        Me.chkDisableAZCL.Register = CType(0, Long)
        Me.chkDisableAZCL.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableAZCL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableAZCL.Size = New System.Drawing.Size(119, 17)
        Me.chkDisableAZCL.StartingBit = 0
        Me.chkDisableAZCL.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableAZCL.TabIndex = 246
        Me.chkDisableAZCL.Text = "chkDisableAZCL"
        Me.chkDisableAZCL.UseVisualStyleBackColor = True
        '
        'pnlBoostRefConcurrentOTG
        '
        Me.pnlBoostRefConcurrentOTG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBoostRefConcurrentOTG.Controls.Add(Me.optBoostRefConcurrentOTG1)
        Me.pnlBoostRefConcurrentOTG.Controls.Add(Me.optBoostRefConcurrentOTG3)
        Me.pnlBoostRefConcurrentOTG.Controls.Add(Me.optBoostRefConcurrentOTG0)
        Me.pnlBoostRefConcurrentOTG.Controls.Add(Me.Label174)
        Me.pnlBoostRefConcurrentOTG.Controls.Add(Me.optBoostRefConcurrentOTG2)
        Me.pnlBoostRefConcurrentOTG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBoostRefConcurrentOTG.ForeColor = System.Drawing.Color.Blue
        Me.pnlBoostRefConcurrentOTG.HiddenInGUI = False
        Me.pnlBoostRefConcurrentOTG.Location = New System.Drawing.Point(519, 255)
        Me.pnlBoostRefConcurrentOTG.Name = "pnlBoostRefConcurrentOTG"
        Me.pnlBoostRefConcurrentOTG.NumOfBits = 0
        Me.pnlBoostRefConcurrentOTG.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBoostRefConcurrentOTG.PartFamilyList = Nothing
        Me.pnlBoostRefConcurrentOTG.PartModule = Nothing
        Me.pnlBoostRefConcurrentOTG.Register = CType(0, Long)
        Me.pnlBoostRefConcurrentOTG.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBoostRefConcurrentOTG.SettingIndex = 0
        Me.pnlBoostRefConcurrentOTG.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlBoostRefConcurrentOTG.Size = New System.Drawing.Size(234, 76)
        Me.pnlBoostRefConcurrentOTG.StartingBit = 0
        Me.pnlBoostRefConcurrentOTG.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBoostRefConcurrentOTG.TabIndex = 262
        '
        'optBoostRefConcurrentOTG1
        '
        Me.optBoostRefConcurrentOTG1.AutoSize = True
        Me.optBoostRefConcurrentOTG1.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefConcurrentOTG1.HiddenInGUI = False
        Me.optBoostRefConcurrentOTG1.SettingIndex = 0
        Me.optBoostRefConcurrentOTG1.Location = New System.Drawing.Point(141, 30)
        Me.optBoostRefConcurrentOTG1.Name = "optBoostRefConcurrentOTG1"
        Me.optBoostRefConcurrentOTG1.NumOfBits = 0
        Me.optBoostRefConcurrentOTG1.PartFamilyList = Nothing
        Me.optBoostRefConcurrentOTG1.PartModule = Nothing
        Me.optBoostRefConcurrentOTG1.Register = CType(0, Long)
        Me.optBoostRefConcurrentOTG1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefConcurrentOTG1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBoostRefConcurrentOTG1.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefConcurrentOTG1.StartingBit = 0
        Me.optBoostRefConcurrentOTG1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefConcurrentOTG1.TabIndex = 13
        Me.optBoostRefConcurrentOTG1.TabStop = True
        Me.optBoostRefConcurrentOTG1.Tag = "100"
        Me.optBoostRefConcurrentOTG1.Text = "1"
        Me.optBoostRefConcurrentOTG1.UseVisualStyleBackColor = True
        '
        'optBoostRefConcurrentOTG3
        '
        Me.optBoostRefConcurrentOTG3.AutoSize = True
        Me.optBoostRefConcurrentOTG3.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefConcurrentOTG3.HiddenInGUI = False
        Me.optBoostRefConcurrentOTG3.SettingIndex = 0
        Me.optBoostRefConcurrentOTG3.Location = New System.Drawing.Point(141, 53)
        Me.optBoostRefConcurrentOTG3.Name = "optBoostRefConcurrentOTG3"
        Me.optBoostRefConcurrentOTG3.NumOfBits = 0
        Me.optBoostRefConcurrentOTG3.PartFamilyList = Nothing
        Me.optBoostRefConcurrentOTG3.PartModule = Nothing
        Me.optBoostRefConcurrentOTG3.Register = CType(0, Long)
        Me.optBoostRefConcurrentOTG3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefConcurrentOTG3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBoostRefConcurrentOTG3.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefConcurrentOTG3.StartingBit = 0
        Me.optBoostRefConcurrentOTG3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefConcurrentOTG3.TabIndex = 12
        Me.optBoostRefConcurrentOTG3.TabStop = True
        Me.optBoostRefConcurrentOTG3.Tag = "200"
        Me.optBoostRefConcurrentOTG3.Text = "3"
        Me.optBoostRefConcurrentOTG3.UseVisualStyleBackColor = True
        '
        'optBoostRefConcurrentOTG0
        '
        Me.optBoostRefConcurrentOTG0.AutoSize = True
        Me.optBoostRefConcurrentOTG0.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefConcurrentOTG0.HiddenInGUI = False
        Me.optBoostRefConcurrentOTG0.SettingIndex = 0
        Me.optBoostRefConcurrentOTG0.Location = New System.Drawing.Point(8, 30)
        Me.optBoostRefConcurrentOTG0.Name = "optBoostRefConcurrentOTG0"
        Me.optBoostRefConcurrentOTG0.NumOfBits = 0
        Me.optBoostRefConcurrentOTG0.PartFamilyList = Nothing
        Me.optBoostRefConcurrentOTG0.PartModule = Nothing
        Me.optBoostRefConcurrentOTG0.Register = CType(0, Long)
        Me.optBoostRefConcurrentOTG0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefConcurrentOTG0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBoostRefConcurrentOTG0.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefConcurrentOTG0.StartingBit = 0
        Me.optBoostRefConcurrentOTG0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefConcurrentOTG0.TabIndex = 11
        Me.optBoostRefConcurrentOTG0.TabStop = True
        Me.optBoostRefConcurrentOTG0.Tag = "100"
        Me.optBoostRefConcurrentOTG0.Text = "0"
        Me.optBoostRefConcurrentOTG0.UseVisualStyleBackColor = True
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.LightCyan
        Me.Label174.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label174.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(3, 3)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(226, 24)
        Me.Label174.TabIndex = 8
        Me.Label174.Text = "pnlBoostRefConcurrentOTG"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBoostRefConcurrentOTG2
        '
        Me.optBoostRefConcurrentOTG2.AutoSize = True
        Me.optBoostRefConcurrentOTG2.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefConcurrentOTG2.HiddenInGUI = False
        Me.optBoostRefConcurrentOTG2.SettingIndex = 0
        Me.optBoostRefConcurrentOTG2.Location = New System.Drawing.Point(8, 53)
        Me.optBoostRefConcurrentOTG2.Name = "optBoostRefConcurrentOTG2"
        Me.optBoostRefConcurrentOTG2.NumOfBits = 0
        Me.optBoostRefConcurrentOTG2.PartFamilyList = Nothing
        Me.optBoostRefConcurrentOTG2.PartModule = Nothing
        Me.optBoostRefConcurrentOTG2.Register = CType(0, Long)
        Me.optBoostRefConcurrentOTG2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefConcurrentOTG2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBoostRefConcurrentOTG2.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefConcurrentOTG2.StartingBit = 0
        Me.optBoostRefConcurrentOTG2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefConcurrentOTG2.TabIndex = 0
        Me.optBoostRefConcurrentOTG2.TabStop = True
        Me.optBoostRefConcurrentOTG2.Tag = "200"
        Me.optBoostRefConcurrentOTG2.Text = "2"
        Me.optBoostRefConcurrentOTG2.UseVisualStyleBackColor = True
        '
        'chkDisableBypassSoftStart
        '
        Me.chkDisableBypassSoftStart.AutoSize = True
        Me.chkDisableBypassSoftStart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableBypassSoftStart.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableBypassSoftStart.HiddenInGUI = False
        Me.chkDisableBypassSoftStart.SettingIndex = 0
        Me.chkDisableBypassSoftStart.InversePolarity = False
        Me.chkDisableBypassSoftStart.Location = New System.Drawing.Point(6, 93)
        Me.chkDisableBypassSoftStart.Name = "chkDisableBypassSoftStart"
        Me.chkDisableBypassSoftStart.NumOfBits = 0
        Me.chkDisableBypassSoftStart.PartFamilyList = Nothing
        Me.chkDisableBypassSoftStart.PartModule = Nothing
        Me.chkDisableBypassSoftStart.Register = CType(0, Long)
        Me.chkDisableBypassSoftStart.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableBypassSoftStart.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableBypassSoftStart.Size = New System.Drawing.Size(180, 17)
        Me.chkDisableBypassSoftStart.StartingBit = 0
        Me.chkDisableBypassSoftStart.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableBypassSoftStart.TabIndex = 251
        Me.chkDisableBypassSoftStart.Text = "chkDisableBypassSoftStart"
        Me.chkDisableBypassSoftStart.UseVisualStyleBackColor = True
        '
        'pnlIsenseGainOTG
        '
        Me.pnlIsenseGainOTG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlIsenseGainOTG.Controls.Add(Me.optIsenseGainOTG1)
        Me.pnlIsenseGainOTG.Controls.Add(Me.optIsenseGainOTG3)
        Me.pnlIsenseGainOTG.Controls.Add(Me.optIsenseGainOTG0)
        Me.pnlIsenseGainOTG.Controls.Add(Me.Label124)
        Me.pnlIsenseGainOTG.Controls.Add(Me.optIsenseGainOTG2)
        Me.pnlIsenseGainOTG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlIsenseGainOTG.ForeColor = System.Drawing.Color.Blue
        Me.pnlIsenseGainOTG.HiddenInGUI = False
        Me.pnlIsenseGainOTG.Location = New System.Drawing.Point(219, 258)
        Me.pnlIsenseGainOTG.Name = "pnlIsenseGainOTG"
        Me.pnlIsenseGainOTG.NumOfBits = 0
        Me.pnlIsenseGainOTG.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlIsenseGainOTG.PartFamilyList = Nothing
        Me.pnlIsenseGainOTG.PartModule = Nothing
        Me.pnlIsenseGainOTG.Register = CType(0, Long)
        Me.pnlIsenseGainOTG.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlIsenseGainOTG.SettingIndex = 0
        Me.pnlIsenseGainOTG.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlIsenseGainOTG.Size = New System.Drawing.Size(281, 81)
        Me.pnlIsenseGainOTG.StartingBit = 0
        Me.pnlIsenseGainOTG.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlIsenseGainOTG.TabIndex = 255
        '
        'optIsenseGainOTG1
        '
        Me.optIsenseGainOTG1.AutoSize = True
        Me.optIsenseGainOTG1.ForeColor = System.Drawing.Color.Blue
        Me.optIsenseGainOTG1.HiddenInGUI = False
        Me.optIsenseGainOTG1.SettingIndex = 0
        Me.optIsenseGainOTG1.Location = New System.Drawing.Point(116, 30)
        Me.optIsenseGainOTG1.Name = "optIsenseGainOTG1"
        Me.optIsenseGainOTG1.NumOfBits = 0
        Me.optIsenseGainOTG1.PartFamilyList = Nothing
        Me.optIsenseGainOTG1.PartModule = Nothing
        Me.optIsenseGainOTG1.Register = CType(0, Long)
        Me.optIsenseGainOTG1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optIsenseGainOTG1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optIsenseGainOTG1.Size = New System.Drawing.Size(32, 17)
        Me.optIsenseGainOTG1.StartingBit = 0
        Me.optIsenseGainOTG1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optIsenseGainOTG1.TabIndex = 13
        Me.optIsenseGainOTG1.TabStop = True
        Me.optIsenseGainOTG1.Tag = "100"
        Me.optIsenseGainOTG1.Text = "1"
        Me.optIsenseGainOTG1.UseVisualStyleBackColor = True
        '
        'optIsenseGainOTG3
        '
        Me.optIsenseGainOTG3.AutoSize = True
        Me.optIsenseGainOTG3.ForeColor = System.Drawing.Color.Blue
        Me.optIsenseGainOTG3.HiddenInGUI = False
        Me.optIsenseGainOTG3.SettingIndex = 0
        Me.optIsenseGainOTG3.Location = New System.Drawing.Point(116, 53)
        Me.optIsenseGainOTG3.Name = "optIsenseGainOTG3"
        Me.optIsenseGainOTG3.NumOfBits = 0
        Me.optIsenseGainOTG3.PartFamilyList = Nothing
        Me.optIsenseGainOTG3.PartModule = Nothing
        Me.optIsenseGainOTG3.Register = CType(0, Long)
        Me.optIsenseGainOTG3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optIsenseGainOTG3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optIsenseGainOTG3.Size = New System.Drawing.Size(32, 17)
        Me.optIsenseGainOTG3.StartingBit = 0
        Me.optIsenseGainOTG3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optIsenseGainOTG3.TabIndex = 12
        Me.optIsenseGainOTG3.TabStop = True
        Me.optIsenseGainOTG3.Tag = "200"
        Me.optIsenseGainOTG3.Text = "3"
        Me.optIsenseGainOTG3.UseVisualStyleBackColor = True
        '
        'optIsenseGainOTG0
        '
        Me.optIsenseGainOTG0.AutoSize = True
        Me.optIsenseGainOTG0.ForeColor = System.Drawing.Color.Blue
        Me.optIsenseGainOTG0.HiddenInGUI = False
        Me.optIsenseGainOTG0.SettingIndex = 0
        Me.optIsenseGainOTG0.Location = New System.Drawing.Point(8, 30)
        Me.optIsenseGainOTG0.Name = "optIsenseGainOTG0"
        Me.optIsenseGainOTG0.NumOfBits = 0
        Me.optIsenseGainOTG0.PartFamilyList = Nothing
        Me.optIsenseGainOTG0.PartModule = Nothing
        Me.optIsenseGainOTG0.Register = CType(0, Long)
        Me.optIsenseGainOTG0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optIsenseGainOTG0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optIsenseGainOTG0.Size = New System.Drawing.Size(32, 17)
        Me.optIsenseGainOTG0.StartingBit = 0
        Me.optIsenseGainOTG0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optIsenseGainOTG0.TabIndex = 11
        Me.optIsenseGainOTG0.TabStop = True
        Me.optIsenseGainOTG0.Tag = "100"
        Me.optIsenseGainOTG0.Text = "0"
        Me.optIsenseGainOTG0.UseVisualStyleBackColor = True
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.LightCyan
        Me.Label124.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label124.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(3, 3)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(273, 24)
        Me.Label124.TabIndex = 8
        Me.Label124.Text = "pnlIsenseGainOTG"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optIsenseGainOTG2
        '
        Me.optIsenseGainOTG2.AutoSize = True
        Me.optIsenseGainOTG2.ForeColor = System.Drawing.Color.Blue
        Me.optIsenseGainOTG2.HiddenInGUI = False
        Me.optIsenseGainOTG2.SettingIndex = 0
        Me.optIsenseGainOTG2.Location = New System.Drawing.Point(8, 53)
        Me.optIsenseGainOTG2.Name = "optIsenseGainOTG2"
        Me.optIsenseGainOTG2.NumOfBits = 0
        Me.optIsenseGainOTG2.PartFamilyList = Nothing
        Me.optIsenseGainOTG2.PartModule = Nothing
        Me.optIsenseGainOTG2.Register = CType(0, Long)
        Me.optIsenseGainOTG2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optIsenseGainOTG2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optIsenseGainOTG2.Size = New System.Drawing.Size(32, 17)
        Me.optIsenseGainOTG2.StartingBit = 0
        Me.optIsenseGainOTG2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optIsenseGainOTG2.TabIndex = 0
        Me.optIsenseGainOTG2.TabStop = True
        Me.optIsenseGainOTG2.Tag = "200"
        Me.optIsenseGainOTG2.Text = "2"
        Me.optIsenseGainOTG2.UseVisualStyleBackColor = True
        '
        'pnlPartSelect
        '
        Me.pnlPartSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPartSelect.Controls.Add(Me.optPartSelect0)
        Me.pnlPartSelect.Controls.Add(Me.Label179)
        Me.pnlPartSelect.Controls.Add(Me.optPartSelect1)
        Me.pnlPartSelect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlPartSelect.HiddenInGUI = False
        Me.pnlPartSelect.Location = New System.Drawing.Point(519, 335)
        Me.pnlPartSelect.Name = "pnlPartSelect"
        Me.pnlPartSelect.NumOfBits = 0
        Me.pnlPartSelect.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlPartSelect.PartFamilyList = Nothing
        Me.pnlPartSelect.PartModule = Nothing
        Me.pnlPartSelect.Register = CType(0, Long)
        Me.pnlPartSelect.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlPartSelect.SettingIndex = 0
        Me.pnlPartSelect.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlPartSelect.Size = New System.Drawing.Size(234, 54)
        Me.pnlPartSelect.StartingBit = 0
        Me.pnlPartSelect.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlPartSelect.TabIndex = 266
        '
        'optPartSelect0
        '
        Me.optPartSelect0.AutoSize = True
        Me.optPartSelect0.ForeColor = System.Drawing.Color.Blue
        Me.optPartSelect0.HiddenInGUI = False
        Me.optPartSelect0.SettingIndex = 0
        Me.optPartSelect0.Location = New System.Drawing.Point(8, 30)
        Me.optPartSelect0.Name = "optPartSelect0"
        Me.optPartSelect0.NumOfBits = 0
        Me.optPartSelect0.PartFamilyList = Nothing
        Me.optPartSelect0.PartModule = Nothing
        Me.optPartSelect0.Register = CType(0, Long)
        Me.optPartSelect0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPartSelect0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optPartSelect0.Size = New System.Drawing.Size(32, 17)
        Me.optPartSelect0.StartingBit = 0
        Me.optPartSelect0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optPartSelect0.TabIndex = 11
        Me.optPartSelect0.TabStop = True
        Me.optPartSelect0.Tag = "100"
        Me.optPartSelect0.Text = "0"
        Me.optPartSelect0.UseVisualStyleBackColor = True
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.LightCyan
        Me.Label179.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label179.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Blue
        Me.Label179.Location = New System.Drawing.Point(3, 3)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(226, 24)
        Me.Label179.TabIndex = 8
        Me.Label179.Text = "pnlPartSelect"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optPartSelect1
        '
        Me.optPartSelect1.AutoSize = True
        Me.optPartSelect1.ForeColor = System.Drawing.Color.Blue
        Me.optPartSelect1.HiddenInGUI = False
        Me.optPartSelect1.SettingIndex = 0
        Me.optPartSelect1.Location = New System.Drawing.Point(141, 31)
        Me.optPartSelect1.Name = "optPartSelect1"
        Me.optPartSelect1.NumOfBits = 0
        Me.optPartSelect1.PartFamilyList = Nothing
        Me.optPartSelect1.PartModule = Nothing
        Me.optPartSelect1.Register = CType(0, Long)
        Me.optPartSelect1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPartSelect1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optPartSelect1.Size = New System.Drawing.Size(32, 17)
        Me.optPartSelect1.StartingBit = 0
        Me.optPartSelect1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optPartSelect1.TabIndex = 0
        Me.optPartSelect1.TabStop = True
        Me.optPartSelect1.Tag = "200"
        Me.optPartSelect1.Text = "1"
        Me.optPartSelect1.UseVisualStyleBackColor = True
        '
        'lblOTGSlopeCompAdj
        '
        Me.lblOTGSlopeCompAdj.AutoSize = True
        Me.lblOTGSlopeCompAdj.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOTGSlopeCompAdj.ForeColor = System.Drawing.Color.Blue
        Me.lblOTGSlopeCompAdj.Location = New System.Drawing.Point(516, 142)
        Me.lblOTGSlopeCompAdj.Name = "lblOTGSlopeCompAdj"
        Me.lblOTGSlopeCompAdj.Size = New System.Drawing.Size(137, 13)
        Me.lblOTGSlopeCompAdj.TabIndex = 260
        Me.lblOTGSlopeCompAdj.Text = "cboOTGSlopeCompAdj"
        '
        'chkDisableAZZC
        '
        Me.chkDisableAZZC.AutoSize = True
        Me.chkDisableAZZC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAZZC.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableAZZC.HiddenInGUI = False
        Me.chkDisableAZZC.SettingIndex = 0
        Me.chkDisableAZZC.InversePolarity = False
        Me.chkDisableAZZC.Location = New System.Drawing.Point(6, 37)
        Me.chkDisableAZZC.Name = "chkDisableAZZC"
        Me.chkDisableAZZC.NumOfBits = 0
        Me.chkDisableAZZC.PartFamilyList = Nothing
        Me.chkDisableAZZC.PartModule = Nothing
        Me.chkDisableAZZC.Register = CType(0, Long)
        Me.chkDisableAZZC.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableAZZC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableAZZC.Size = New System.Drawing.Size(121, 17)
        Me.chkDisableAZZC.StartingBit = 0
        Me.chkDisableAZZC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableAZZC.TabIndex = 247
        Me.chkDisableAZZC.Text = "chkDisableAZZC"
        Me.chkDisableAZZC.UseVisualStyleBackColor = True
        '
        'pnlReduceEAMPBW
        '
        Me.pnlReduceEAMPBW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReduceEAMPBW.Controls.Add(Me.optReduceEAMPBW1)
        Me.pnlReduceEAMPBW.Controls.Add(Me.optReduceEAMPBW3)
        Me.pnlReduceEAMPBW.Controls.Add(Me.optReduceEAMPBW0)
        Me.pnlReduceEAMPBW.Controls.Add(Me.Label172)
        Me.pnlReduceEAMPBW.Controls.Add(Me.optReduceEAMPBW2)
        Me.pnlReduceEAMPBW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlReduceEAMPBW.ForeColor = System.Drawing.Color.Blue
        Me.pnlReduceEAMPBW.HiddenInGUI = False
        Me.pnlReduceEAMPBW.Location = New System.Drawing.Point(519, 167)
        Me.pnlReduceEAMPBW.Name = "pnlReduceEAMPBW"
        Me.pnlReduceEAMPBW.NumOfBits = 0
        Me.pnlReduceEAMPBW.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlReduceEAMPBW.PartFamilyList = Nothing
        Me.pnlReduceEAMPBW.PartModule = Nothing
        Me.pnlReduceEAMPBW.Register = CType(0, Long)
        Me.pnlReduceEAMPBW.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlReduceEAMPBW.SettingIndex = 0
        Me.pnlReduceEAMPBW.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlReduceEAMPBW.Size = New System.Drawing.Size(234, 79)
        Me.pnlReduceEAMPBW.StartingBit = 0
        Me.pnlReduceEAMPBW.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlReduceEAMPBW.TabIndex = 261
        '
        'optReduceEAMPBW1
        '
        Me.optReduceEAMPBW1.AutoSize = True
        Me.optReduceEAMPBW1.ForeColor = System.Drawing.Color.Blue
        Me.optReduceEAMPBW1.HiddenInGUI = False
        Me.optReduceEAMPBW1.SettingIndex = 0
        Me.optReduceEAMPBW1.Location = New System.Drawing.Point(141, 30)
        Me.optReduceEAMPBW1.Name = "optReduceEAMPBW1"
        Me.optReduceEAMPBW1.NumOfBits = 0
        Me.optReduceEAMPBW1.PartFamilyList = Nothing
        Me.optReduceEAMPBW1.PartModule = Nothing
        Me.optReduceEAMPBW1.Register = CType(0, Long)
        Me.optReduceEAMPBW1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optReduceEAMPBW1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optReduceEAMPBW1.Size = New System.Drawing.Size(32, 17)
        Me.optReduceEAMPBW1.StartingBit = 0
        Me.optReduceEAMPBW1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optReduceEAMPBW1.TabIndex = 13
        Me.optReduceEAMPBW1.TabStop = True
        Me.optReduceEAMPBW1.Tag = "100"
        Me.optReduceEAMPBW1.Text = "1"
        Me.optReduceEAMPBW1.UseVisualStyleBackColor = True
        '
        'optReduceEAMPBW3
        '
        Me.optReduceEAMPBW3.AutoSize = True
        Me.optReduceEAMPBW3.ForeColor = System.Drawing.Color.Blue
        Me.optReduceEAMPBW3.HiddenInGUI = False
        Me.optReduceEAMPBW3.SettingIndex = 0
        Me.optReduceEAMPBW3.Location = New System.Drawing.Point(141, 53)
        Me.optReduceEAMPBW3.Name = "optReduceEAMPBW3"
        Me.optReduceEAMPBW3.NumOfBits = 0
        Me.optReduceEAMPBW3.PartFamilyList = Nothing
        Me.optReduceEAMPBW3.PartModule = Nothing
        Me.optReduceEAMPBW3.Register = CType(0, Long)
        Me.optReduceEAMPBW3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optReduceEAMPBW3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optReduceEAMPBW3.Size = New System.Drawing.Size(32, 17)
        Me.optReduceEAMPBW3.StartingBit = 0
        Me.optReduceEAMPBW3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optReduceEAMPBW3.TabIndex = 12
        Me.optReduceEAMPBW3.TabStop = True
        Me.optReduceEAMPBW3.Tag = "200"
        Me.optReduceEAMPBW3.Text = "3"
        Me.optReduceEAMPBW3.UseVisualStyleBackColor = True
        '
        'optReduceEAMPBW0
        '
        Me.optReduceEAMPBW0.AutoSize = True
        Me.optReduceEAMPBW0.ForeColor = System.Drawing.Color.Blue
        Me.optReduceEAMPBW0.HiddenInGUI = False
        Me.optReduceEAMPBW0.SettingIndex = 0
        Me.optReduceEAMPBW0.Location = New System.Drawing.Point(8, 30)
        Me.optReduceEAMPBW0.Name = "optReduceEAMPBW0"
        Me.optReduceEAMPBW0.NumOfBits = 0
        Me.optReduceEAMPBW0.PartFamilyList = Nothing
        Me.optReduceEAMPBW0.PartModule = Nothing
        Me.optReduceEAMPBW0.Register = CType(0, Long)
        Me.optReduceEAMPBW0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optReduceEAMPBW0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optReduceEAMPBW0.Size = New System.Drawing.Size(32, 17)
        Me.optReduceEAMPBW0.StartingBit = 0
        Me.optReduceEAMPBW0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optReduceEAMPBW0.TabIndex = 11
        Me.optReduceEAMPBW0.TabStop = True
        Me.optReduceEAMPBW0.Tag = "100"
        Me.optReduceEAMPBW0.Text = "0"
        Me.optReduceEAMPBW0.UseVisualStyleBackColor = True
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.LightCyan
        Me.Label172.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label172.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(3, 3)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(226, 24)
        Me.Label172.TabIndex = 8
        Me.Label172.Text = "pnlReduceEAMPBW"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optReduceEAMPBW2
        '
        Me.optReduceEAMPBW2.AutoSize = True
        Me.optReduceEAMPBW2.ForeColor = System.Drawing.Color.Blue
        Me.optReduceEAMPBW2.HiddenInGUI = False
        Me.optReduceEAMPBW2.SettingIndex = 0
        Me.optReduceEAMPBW2.Location = New System.Drawing.Point(8, 53)
        Me.optReduceEAMPBW2.Name = "optReduceEAMPBW2"
        Me.optReduceEAMPBW2.NumOfBits = 0
        Me.optReduceEAMPBW2.PartFamilyList = Nothing
        Me.optReduceEAMPBW2.PartModule = Nothing
        Me.optReduceEAMPBW2.Register = CType(0, Long)
        Me.optReduceEAMPBW2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optReduceEAMPBW2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optReduceEAMPBW2.Size = New System.Drawing.Size(32, 17)
        Me.optReduceEAMPBW2.StartingBit = 0
        Me.optReduceEAMPBW2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optReduceEAMPBW2.TabIndex = 0
        Me.optReduceEAMPBW2.TabStop = True
        Me.optReduceEAMPBW2.Tag = "200"
        Me.optReduceEAMPBW2.Text = "2"
        Me.optReduceEAMPBW2.UseVisualStyleBackColor = True
        '
        'chkBypassDriverDelayLSON
        '
        Me.chkBypassDriverDelayLSON.AutoSize = True
        Me.chkBypassDriverDelayLSON.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBypassDriverDelayLSON.ForeColor = System.Drawing.Color.Blue
        Me.chkBypassDriverDelayLSON.HiddenInGUI = False
        Me.chkBypassDriverDelayLSON.SettingIndex = 0
        Me.chkBypassDriverDelayLSON.InversePolarity = False
        Me.chkBypassDriverDelayLSON.Location = New System.Drawing.Point(6, 417)
        Me.chkBypassDriverDelayLSON.Name = "chkBypassDriverDelayLSON"
        Me.chkBypassDriverDelayLSON.NumOfBits = 0
        Me.chkBypassDriverDelayLSON.PartFamilyList = Nothing
        Me.chkBypassDriverDelayLSON.PartModule = Nothing
        Me.chkBypassDriverDelayLSON.Register = CType(0, Long)
        Me.chkBypassDriverDelayLSON.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBypassDriverDelayLSON.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkBypassDriverDelayLSON.Size = New System.Drawing.Size(274, 17)
        Me.chkBypassDriverDelayLSON.StartingBit = 0
        Me.chkBypassDriverDelayLSON.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBypassDriverDelayLSON.TabIndex = 263
        Me.chkBypassDriverDelayLSON.Text = "Bypass Driver Delay to Detect LSON Signal"
        Me.chkBypassDriverDelayLSON.UseVisualStyleBackColor = True
        '
        'chkDisableAZPWM
        '
        Me.chkDisableAZPWM.AutoSize = True
        Me.chkDisableAZPWM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableAZPWM.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableAZPWM.HiddenInGUI = False
        Me.chkDisableAZPWM.SettingIndex = 0
        Me.chkDisableAZPWM.InversePolarity = False
        Me.chkDisableAZPWM.Location = New System.Drawing.Point(6, 65)
        Me.chkDisableAZPWM.Name = "chkDisableAZPWM"
        Me.chkDisableAZPWM.NumOfBits = 0
        Me.chkDisableAZPWM.PartFamilyList = Nothing
        Me.chkDisableAZPWM.PartModule = Nothing
        Me.chkDisableAZPWM.Register = CType(0, Long)
        Me.chkDisableAZPWM.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableAZPWM.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableAZPWM.Size = New System.Drawing.Size(131, 17)
        Me.chkDisableAZPWM.StartingBit = 0
        Me.chkDisableAZPWM.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableAZPWM.TabIndex = 248
        Me.chkDisableAZPWM.Text = "chkDisableAZPWM"
        Me.chkDisableAZPWM.UseVisualStyleBackColor = True
        '
        'chkDisableVDDCAPReady
        '
        Me.chkDisableVDDCAPReady.AutoSize = True
        Me.chkDisableVDDCAPReady.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableVDDCAPReady.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableVDDCAPReady.HiddenInGUI = False
        Me.chkDisableVDDCAPReady.SettingIndex = 0
        Me.chkDisableVDDCAPReady.InversePolarity = False
        Me.chkDisableVDDCAPReady.Location = New System.Drawing.Point(6, 397)
        Me.chkDisableVDDCAPReady.Name = "chkDisableVDDCAPReady"
        Me.chkDisableVDDCAPReady.NumOfBits = 0
        Me.chkDisableVDDCAPReady.PartFamilyList = Nothing
        Me.chkDisableVDDCAPReady.PartModule = Nothing
        Me.chkDisableVDDCAPReady.Register = CType(0, Long)
        Me.chkDisableVDDCAPReady.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableVDDCAPReady.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkDisableVDDCAPReady.Size = New System.Drawing.Size(174, 17)
        Me.chkDisableVDDCAPReady.StartingBit = 0
        Me.chkDisableVDDCAPReady.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableVDDCAPReady.TabIndex = 262
        Me.chkDisableVDDCAPReady.Text = "chkDisableVDDCAPReady"
        Me.chkDisableVDDCAPReady.UseVisualStyleBackColor = True
        '
        'cboOTGSlopeCompAdj
        '
        Me.cboOTGSlopeCompAdj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOTGSlopeCompAdj.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOTGSlopeCompAdj.ForeColor = System.Drawing.Color.Blue
        Me.cboOTGSlopeCompAdj.FormattingEnabled = True
        Me.cboOTGSlopeCompAdj.HiddenInGUI = False
        Me.cboOTGSlopeCompAdj.SettingIndex = 0
        Me.cboOTGSlopeCompAdj.Location = New System.Drawing.Point(663, 139)
        Me.cboOTGSlopeCompAdj.Name = "cboOTGSlopeCompAdj"
        Me.cboOTGSlopeCompAdj.NumOfBits = 0
        Me.cboOTGSlopeCompAdj.PartFamilyList = Nothing
        Me.cboOTGSlopeCompAdj.PartModule = Nothing
        Me.cboOTGSlopeCompAdj.Register = CType(0, Long)
        Me.cboOTGSlopeCompAdj.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboOTGSlopeCompAdj.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboOTGSlopeCompAdj.Size = New System.Drawing.Size(90, 21)
        Me.cboOTGSlopeCompAdj.StartingBit = 0
        Me.cboOTGSlopeCompAdj.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboOTGSlopeCompAdj.TabIndex = 259
        '
        'pnlBypassCapRCBW
        '
        Me.pnlBypassCapRCBW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBypassCapRCBW.Controls.Add(Me.optBypassCapRCBW1)
        Me.pnlBypassCapRCBW.Controls.Add(Me.optBypassCapRCBW3)
        Me.pnlBypassCapRCBW.Controls.Add(Me.optBypassCapRCBW0)
        Me.pnlBypassCapRCBW.Controls.Add(Me.Label138)
        Me.pnlBypassCapRCBW.Controls.Add(Me.optBypassCapRCBW2)
        Me.pnlBypassCapRCBW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBypassCapRCBW.ForeColor = System.Drawing.Color.Blue
        Me.pnlBypassCapRCBW.HiddenInGUI = False
        Me.pnlBypassCapRCBW.Location = New System.Drawing.Point(519, 10)
        Me.pnlBypassCapRCBW.Name = "pnlBypassCapRCBW"
        Me.pnlBypassCapRCBW.NumOfBits = 0
        Me.pnlBypassCapRCBW.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBypassCapRCBW.PartFamilyList = Nothing
        Me.pnlBypassCapRCBW.PartModule = Nothing
        Me.pnlBypassCapRCBW.Register = CType(0, Long)
        Me.pnlBypassCapRCBW.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBypassCapRCBW.SettingIndex = 0
        Me.pnlBypassCapRCBW.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlBypassCapRCBW.Size = New System.Drawing.Size(234, 125)
        Me.pnlBypassCapRCBW.StartingBit = 0
        Me.pnlBypassCapRCBW.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBypassCapRCBW.TabIndex = 258
        '
        'optBypassCapRCBW1
        '
        Me.optBypassCapRCBW1.AutoSize = True
        Me.optBypassCapRCBW1.ForeColor = System.Drawing.Color.Blue
        Me.optBypassCapRCBW1.HiddenInGUI = False
        Me.optBypassCapRCBW1.SettingIndex = 0
        Me.optBypassCapRCBW1.Location = New System.Drawing.Point(8, 49)
        Me.optBypassCapRCBW1.Name = "optBypassCapRCBW1"
        Me.optBypassCapRCBW1.NumOfBits = 0
        Me.optBypassCapRCBW1.PartFamilyList = Nothing
        Me.optBypassCapRCBW1.PartModule = Nothing
        Me.optBypassCapRCBW1.Register = CType(0, Long)
        Me.optBypassCapRCBW1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBypassCapRCBW1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBypassCapRCBW1.Size = New System.Drawing.Size(32, 17)
        Me.optBypassCapRCBW1.StartingBit = 0
        Me.optBypassCapRCBW1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBypassCapRCBW1.TabIndex = 13
        Me.optBypassCapRCBW1.TabStop = True
        Me.optBypassCapRCBW1.Tag = "100"
        Me.optBypassCapRCBW1.Text = "1"
        Me.optBypassCapRCBW1.UseVisualStyleBackColor = True
        '
        'optBypassCapRCBW3
        '
        Me.optBypassCapRCBW3.ForeColor = System.Drawing.Color.Blue
        Me.optBypassCapRCBW3.HiddenInGUI = False
        Me.optBypassCapRCBW3.SettingIndex = 0
        Me.optBypassCapRCBW3.Location = New System.Drawing.Point(8, 84)
        Me.optBypassCapRCBW3.Name = "optBypassCapRCBW3"
        Me.optBypassCapRCBW3.NumOfBits = 0
        Me.optBypassCapRCBW3.PartFamilyList = Nothing
        Me.optBypassCapRCBW3.PartModule = Nothing
        Me.optBypassCapRCBW3.Register = CType(0, Long)
        Me.optBypassCapRCBW3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBypassCapRCBW3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBypassCapRCBW3.Size = New System.Drawing.Size(218, 37)
        Me.optBypassCapRCBW3.StartingBit = 0
        Me.optBypassCapRCBW3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBypassCapRCBW3.TabIndex = 12
        Me.optBypassCapRCBW3.TabStop = True
        Me.optBypassCapRCBW3.Tag = "200"
        Me.optBypassCapRCBW3.Text = "3"
        Me.optBypassCapRCBW3.UseVisualStyleBackColor = True
        '
        'optBypassCapRCBW0
        '
        Me.optBypassCapRCBW0.AutoSize = True
        Me.optBypassCapRCBW0.ForeColor = System.Drawing.Color.Blue
        Me.optBypassCapRCBW0.HiddenInGUI = False
        Me.optBypassCapRCBW0.SettingIndex = 0
        Me.optBypassCapRCBW0.Location = New System.Drawing.Point(8, 30)
        Me.optBypassCapRCBW0.Name = "optBypassCapRCBW0"
        Me.optBypassCapRCBW0.NumOfBits = 0
        Me.optBypassCapRCBW0.PartFamilyList = Nothing
        Me.optBypassCapRCBW0.PartModule = Nothing
        Me.optBypassCapRCBW0.Register = CType(0, Long)
        Me.optBypassCapRCBW0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBypassCapRCBW0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBypassCapRCBW0.Size = New System.Drawing.Size(32, 17)
        Me.optBypassCapRCBW0.StartingBit = 0
        Me.optBypassCapRCBW0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBypassCapRCBW0.TabIndex = 11
        Me.optBypassCapRCBW0.TabStop = True
        Me.optBypassCapRCBW0.Tag = "100"
        Me.optBypassCapRCBW0.Text = "0"
        Me.optBypassCapRCBW0.UseVisualStyleBackColor = True
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.LightCyan
        Me.Label138.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label138.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(3, 3)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(226, 24)
        Me.Label138.TabIndex = 8
        Me.Label138.Text = "pnlBypassCapRCBW"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBypassCapRCBW2
        '
        Me.optBypassCapRCBW2.AutoSize = True
        Me.optBypassCapRCBW2.ForeColor = System.Drawing.Color.Blue
        Me.optBypassCapRCBW2.HiddenInGUI = False
        Me.optBypassCapRCBW2.SettingIndex = 0
        Me.optBypassCapRCBW2.Location = New System.Drawing.Point(8, 69)
        Me.optBypassCapRCBW2.Name = "optBypassCapRCBW2"
        Me.optBypassCapRCBW2.NumOfBits = 0
        Me.optBypassCapRCBW2.PartFamilyList = Nothing
        Me.optBypassCapRCBW2.PartModule = Nothing
        Me.optBypassCapRCBW2.Register = CType(0, Long)
        Me.optBypassCapRCBW2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBypassCapRCBW2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBypassCapRCBW2.Size = New System.Drawing.Size(32, 17)
        Me.optBypassCapRCBW2.StartingBit = 0
        Me.optBypassCapRCBW2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBypassCapRCBW2.TabIndex = 0
        Me.optBypassCapRCBW2.TabStop = True
        Me.optBypassCapRCBW2.Tag = "200"
        Me.optBypassCapRCBW2.Text = "2"
        Me.optBypassCapRCBW2.UseVisualStyleBackColor = True
        '
        'pnlBuckSoftStartTime
        '
        Me.pnlBuckSoftStartTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime6)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime7)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime2)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime3)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime4)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime5)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime0)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.Label123)
        Me.pnlBuckSoftStartTime.Controls.Add(Me.optBuckSoftStartTime1)
        Me.pnlBuckSoftStartTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBuckSoftStartTime.HiddenInGUI = False
        Me.pnlBuckSoftStartTime.Location = New System.Drawing.Point(6, 266)
        Me.pnlBuckSoftStartTime.Name = "pnlBuckSoftStartTime"
        Me.pnlBuckSoftStartTime.NumOfBits = 0
        Me.pnlBuckSoftStartTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBuckSoftStartTime.PartFamilyList = Nothing
        Me.pnlBuckSoftStartTime.PartModule = Nothing
        Me.pnlBuckSoftStartTime.Register = CType(0, Long)
        Me.pnlBuckSoftStartTime.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBuckSoftStartTime.SettingIndex = 0
        Me.pnlBuckSoftStartTime.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlBuckSoftStartTime.Size = New System.Drawing.Size(200, 127)
        Me.pnlBuckSoftStartTime.StartingBit = 0
        Me.pnlBuckSoftStartTime.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBuckSoftStartTime.TabIndex = 254
        '
        'optBuckSoftStartTime6
        '
        Me.optBuckSoftStartTime6.AutoSize = True
        Me.optBuckSoftStartTime6.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime6.HiddenInGUI = False
        Me.optBuckSoftStartTime6.SettingIndex = 0
        Me.optBuckSoftStartTime6.Location = New System.Drawing.Point(105, 78)
        Me.optBuckSoftStartTime6.Name = "optBuckSoftStartTime6"
        Me.optBuckSoftStartTime6.NumOfBits = 0
        Me.optBuckSoftStartTime6.PartFamilyList = Nothing
        Me.optBuckSoftStartTime6.PartModule = Nothing
        Me.optBuckSoftStartTime6.Register = CType(0, Long)
        Me.optBuckSoftStartTime6.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime6.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optBuckSoftStartTime6.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime6.StartingBit = 0
        Me.optBuckSoftStartTime6.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime6.TabIndex = 17
        Me.optBuckSoftStartTime6.TabStop = True
        Me.optBuckSoftStartTime6.Tag = "100"
        Me.optBuckSoftStartTime6.Text = "6"
        Me.optBuckSoftStartTime6.UseVisualStyleBackColor = True
        '
        'optBuckSoftStartTime7
        '
        Me.optBuckSoftStartTime7.AutoSize = True
        Me.optBuckSoftStartTime7.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime7.HiddenInGUI = False
        Me.optBuckSoftStartTime7.SettingIndex = 0
        Me.optBuckSoftStartTime7.Location = New System.Drawing.Point(105, 101)
        Me.optBuckSoftStartTime7.Name = "optBuckSoftStartTime7"
        Me.optBuckSoftStartTime7.NumOfBits = 0
        Me.optBuckSoftStartTime7.PartFamilyList = Nothing
        Me.optBuckSoftStartTime7.PartModule = Nothing
        Me.optBuckSoftStartTime7.Register = CType(0, Long)
        Me.optBuckSoftStartTime7.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime7.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
    End Sub

End Class
