Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Me.pnlBATOCPResetTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBATOCPResetTimer.TabIndex = 244
        '
        'optBATOCPResetTimer2
        '
        Me.optBATOCPResetTimer2.AutoSize = True
        Me.optBATOCPResetTimer2.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer2.HiddenInGUI = False
        Me.optBATOCPResetTimer2.SettingIndex = 0
        Me.optBATOCPResetTimer2.Location = New System.Drawing.Point(151, 30)
        Me.optBATOCPResetTimer2.Name = "optBATOCPResetTimer2"
        Me.optBATOCPResetTimer2.NumOfBits = 0
        Me.optBATOCPResetTimer2.PartFamilyList = Nothing
        Me.optBATOCPResetTimer2.PartModule = Nothing
        Me.optBATOCPResetTimer2.Register = CType(0, Long)
        Me.optBATOCPResetTimer2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer2.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer2.StartingBit = 0
        Me.optBATOCPResetTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer2.TabIndex = 15
        Me.optBATOCPResetTimer2.TabStop = True
        Me.optBATOCPResetTimer2.Tag = "100"
        Me.optBATOCPResetTimer2.Text = "2"
        Me.optBATOCPResetTimer2.UseVisualStyleBackColor = True
        '
        'optBATOCPResetTimer7
        '
        Me.optBATOCPResetTimer7.AutoSize = True
        Me.optBATOCPResetTimer7.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer7.HiddenInGUI = False
        Me.optBATOCPResetTimer7.SettingIndex = 0
        Me.optBATOCPResetTimer7.Location = New System.Drawing.Point(222, 52)
        Me.optBATOCPResetTimer7.Name = "optBATOCPResetTimer7"
        Me.optBATOCPResetTimer7.NumOfBits = 0
        Me.optBATOCPResetTimer7.PartFamilyList = Nothing
        Me.optBATOCPResetTimer7.PartModule = Nothing
        Me.optBATOCPResetTimer7.Register = CType(0, Long)
        Me.optBATOCPResetTimer7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer7.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer7.StartingBit = 0
        Me.optBATOCPResetTimer7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer7.TabIndex = 14
        Me.optBATOCPResetTimer7.TabStop = True
        Me.optBATOCPResetTimer7.Tag = "400"
        Me.optBATOCPResetTimer7.Text = "7"
        Me.optBATOCPResetTimer7.UseVisualStyleBackColor = True
        '
        'optBATOCPResetTimer6
        '
        Me.optBATOCPResetTimer6.AutoSize = True
        Me.optBATOCPResetTimer6.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer6.HiddenInGUI = False
        Me.optBATOCPResetTimer6.SettingIndex = 0
        Me.optBATOCPResetTimer6.Location = New System.Drawing.Point(151, 52)
        Me.optBATOCPResetTimer6.Name = "optBATOCPResetTimer6"
        Me.optBATOCPResetTimer6.NumOfBits = 0
        Me.optBATOCPResetTimer6.PartFamilyList = Nothing
        Me.optBATOCPResetTimer6.PartModule = Nothing
        Me.optBATOCPResetTimer6.Register = CType(0, Long)
        Me.optBATOCPResetTimer6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer6.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer6.StartingBit = 0
        Me.optBATOCPResetTimer6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer6.TabIndex = 13
        Me.optBATOCPResetTimer6.TabStop = True
        Me.optBATOCPResetTimer6.Tag = "300"
        Me.optBATOCPResetTimer6.Text = "6"
        Me.optBATOCPResetTimer6.UseVisualStyleBackColor = True
        '
        'optBATOCPResetTimer3
        '
        Me.optBATOCPResetTimer3.AutoSize = True
        Me.optBATOCPResetTimer3.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer3.HiddenInGUI = False
        Me.optBATOCPResetTimer3.SettingIndex = 0
        Me.optBATOCPResetTimer3.Location = New System.Drawing.Point(222, 30)
        Me.optBATOCPResetTimer3.Name = "optBATOCPResetTimer3"
        Me.optBATOCPResetTimer3.NumOfBits = 0
        Me.optBATOCPResetTimer3.PartFamilyList = Nothing
        Me.optBATOCPResetTimer3.PartModule = Nothing
        Me.optBATOCPResetTimer3.Register = CType(0, Long)
        Me.optBATOCPResetTimer3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer3.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer3.StartingBit = 0
        Me.optBATOCPResetTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer3.TabIndex = 12
        Me.optBATOCPResetTimer3.TabStop = True
        Me.optBATOCPResetTimer3.Tag = "200"
        Me.optBATOCPResetTimer3.Text = "3"
        Me.optBATOCPResetTimer3.UseVisualStyleBackColor = True
        '
        'optBATOCPResetTimer0
        '
        Me.optBATOCPResetTimer0.AutoSize = True
        Me.optBATOCPResetTimer0.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer0.HiddenInGUI = False
        Me.optBATOCPResetTimer0.SettingIndex = 0
        Me.optBATOCPResetTimer0.Location = New System.Drawing.Point(8, 30)
        Me.optBATOCPResetTimer0.Name = "optBATOCPResetTimer0"
        Me.optBATOCPResetTimer0.NumOfBits = 0
        Me.optBATOCPResetTimer0.PartFamilyList = Nothing
        Me.optBATOCPResetTimer0.PartModule = Nothing
        Me.optBATOCPResetTimer0.Register = CType(0, Long)
        Me.optBATOCPResetTimer0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer0.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer0.StartingBit = 0
        Me.optBATOCPResetTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer0.TabIndex = 11
        Me.optBATOCPResetTimer0.TabStop = True
        Me.optBATOCPResetTimer0.Tag = "100"
        Me.optBATOCPResetTimer0.Text = "0"
        Me.optBATOCPResetTimer0.UseVisualStyleBackColor = True
        '
        'optBATOCPResetTimer5
        '
        Me.optBATOCPResetTimer5.AutoSize = True
        Me.optBATOCPResetTimer5.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer5.HiddenInGUI = False
        Me.optBATOCPResetTimer5.SettingIndex = 0
        Me.optBATOCPResetTimer5.Location = New System.Drawing.Point(75, 52)
        Me.optBATOCPResetTimer5.Name = "optBATOCPResetTimer5"
        Me.optBATOCPResetTimer5.NumOfBits = 0
        Me.optBATOCPResetTimer5.PartFamilyList = Nothing
        Me.optBATOCPResetTimer5.PartModule = Nothing
        Me.optBATOCPResetTimer5.Register = CType(0, Long)
        Me.optBATOCPResetTimer5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer5.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer5.StartingBit = 0
        Me.optBATOCPResetTimer5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer5.TabIndex = 2
        Me.optBATOCPResetTimer5.TabStop = True
        Me.optBATOCPResetTimer5.Tag = "400"
        Me.optBATOCPResetTimer5.Text = "5"
        Me.optBATOCPResetTimer5.UseVisualStyleBackColor = True
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.LightCyan
        Me.Label266.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label266.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Blue
        Me.Label266.Location = New System.Drawing.Point(3, 3)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(269, 24)
        Me.Label266.TabIndex = 8
        Me.Label266.Text = "pnlBATOCPResetTimer"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBATOCPResetTimer4
        '
        Me.optBATOCPResetTimer4.AutoSize = True
        Me.optBATOCPResetTimer4.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer4.HiddenInGUI = False
        Me.optBATOCPResetTimer4.SettingIndex = 0
        Me.optBATOCPResetTimer4.Location = New System.Drawing.Point(9, 52)
        Me.optBATOCPResetTimer4.Name = "optBATOCPResetTimer4"
        Me.optBATOCPResetTimer4.NumOfBits = 0
        Me.optBATOCPResetTimer4.PartFamilyList = Nothing
        Me.optBATOCPResetTimer4.PartModule = Nothing
        Me.optBATOCPResetTimer4.Register = CType(0, Long)
        Me.optBATOCPResetTimer4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer4.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer4.StartingBit = 0
        Me.optBATOCPResetTimer4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer4.TabIndex = 1
        Me.optBATOCPResetTimer4.TabStop = True
        Me.optBATOCPResetTimer4.Tag = "300"
        Me.optBATOCPResetTimer4.Text = "4"
        Me.optBATOCPResetTimer4.UseVisualStyleBackColor = True
        '
        'optBATOCPResetTimer1
        '
        Me.optBATOCPResetTimer1.AutoSize = True
        Me.optBATOCPResetTimer1.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCPResetTimer1.HiddenInGUI = False
        Me.optBATOCPResetTimer1.SettingIndex = 0
        Me.optBATOCPResetTimer1.Location = New System.Drawing.Point(75, 30)
        Me.optBATOCPResetTimer1.Name = "optBATOCPResetTimer1"
        Me.optBATOCPResetTimer1.NumOfBits = 0
        Me.optBATOCPResetTimer1.PartFamilyList = Nothing
        Me.optBATOCPResetTimer1.PartModule = Nothing
        Me.optBATOCPResetTimer1.Register = CType(0, Long)
        Me.optBATOCPResetTimer1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCPResetTimer1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCPResetTimer1.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCPResetTimer1.StartingBit = 0
        Me.optBATOCPResetTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCPResetTimer1.TabIndex = 0
        Me.optBATOCPResetTimer1.TabStop = True
        Me.optBATOCPResetTimer1.Tag = "200"
        Me.optBATOCPResetTimer1.Text = "1"
        Me.optBATOCPResetTimer1.UseVisualStyleBackColor = True
        '
        'chkDisableBATFETGateClmp
        '
        Me.chkDisableBATFETGateClmp.AutoSize = True
        Me.chkDisableBATFETGateClmp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableBATFETGateClmp.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableBATFETGateClmp.HiddenInGUI = False
        Me.chkDisableBATFETGateClmp.SettingIndex = 0
        Me.chkDisableBATFETGateClmp.InversePolarity = False
        Me.chkDisableBATFETGateClmp.Location = New System.Drawing.Point(7, 50)
        Me.chkDisableBATFETGateClmp.Name = "chkDisableBATFETGateClmp"
        Me.chkDisableBATFETGateClmp.NumOfBits = 0
        Me.chkDisableBATFETGateClmp.PartFamilyList = Nothing
        Me.chkDisableBATFETGateClmp.PartModule = Nothing
        Me.chkDisableBATFETGateClmp.Register = CType(0, Long)
        Me.chkDisableBATFETGateClmp.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableBATFETGateClmp.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableBATFETGateClmp.Size = New System.Drawing.Size(179, 17)
        Me.chkDisableBATFETGateClmp.StartingBit = 0
        Me.chkDisableBATFETGateClmp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableBATFETGateClmp.TabIndex = 264
        Me.chkDisableBATFETGateClmp.Text = "chkDisableBATFETGateClmp"
        Me.chkDisableBATFETGateClmp.UseVisualStyleBackColor = True
        '
        'chkRBIAS1Connected
        '
        Me.chkRBIAS1Connected.AutoSize = True
        Me.chkRBIAS1Connected.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRBIAS1Connected.ForeColor = System.Drawing.Color.Blue
        Me.chkRBIAS1Connected.HiddenInGUI = False
        Me.chkRBIAS1Connected.SettingIndex = 0
        Me.chkRBIAS1Connected.InversePolarity = False
        Me.chkRBIAS1Connected.Location = New System.Drawing.Point(7, 72)
        Me.chkRBIAS1Connected.Name = "chkRBIAS1Connected"
        Me.chkRBIAS1Connected.NumOfBits = 0
        Me.chkRBIAS1Connected.PartFamilyList = Nothing
        Me.chkRBIAS1Connected.PartModule = Nothing
        Me.chkRBIAS1Connected.Register = CType(0, Long)
        Me.chkRBIAS1Connected.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkRBIAS1Connected.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkRBIAS1Connected.Size = New System.Drawing.Size(138, 17)
        Me.chkRBIAS1Connected.StartingBit = 0
        Me.chkRBIAS1Connected.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkRBIAS1Connected.TabIndex = 263
        Me.chkRBIAS1Connected.Text = "chkRBIAS1Connected"
        Me.chkRBIAS1Connected.UseVisualStyleBackColor = True
        '
        'chkRBIAS2Connected
        '
        Me.chkRBIAS2Connected.AutoSize = True
        Me.chkRBIAS2Connected.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRBIAS2Connected.ForeColor = System.Drawing.Color.Blue
        Me.chkRBIAS2Connected.HiddenInGUI = False
        Me.chkRBIAS2Connected.SettingIndex = 0
        Me.chkRBIAS2Connected.InversePolarity = False
        Me.chkRBIAS2Connected.Location = New System.Drawing.Point(7, 94)
        Me.chkRBIAS2Connected.Name = "chkRBIAS2Connected"
        Me.chkRBIAS2Connected.NumOfBits = 0
        Me.chkRBIAS2Connected.PartFamilyList = Nothing
        Me.chkRBIAS2Connected.PartModule = Nothing
        Me.chkRBIAS2Connected.Register = CType(0, Long)
        Me.chkRBIAS2Connected.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkRBIAS2Connected.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkRBIAS2Connected.Size = New System.Drawing.Size(138, 17)
        Me.chkRBIAS2Connected.StartingBit = 0
        Me.chkRBIAS2Connected.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkRBIAS2Connected.TabIndex = 262
        Me.chkRBIAS2Connected.Text = "chkRBIAS2Connected"
        Me.chkRBIAS2Connected.UseVisualStyleBackColor = True
        '
        'chkRBIAS1Ctrl
        '
        Me.chkRBIAS1Ctrl.AutoSize = True
        Me.chkRBIAS1Ctrl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRBIAS1Ctrl.ForeColor = System.Drawing.Color.Blue
        Me.chkRBIAS1Ctrl.HiddenInGUI = False
        Me.chkRBIAS1Ctrl.SettingIndex = 0
        Me.chkRBIAS1Ctrl.InversePolarity = False
        Me.chkRBIAS1Ctrl.Location = New System.Drawing.Point(7, 116)
        Me.chkRBIAS1Ctrl.Name = "chkRBIAS1Ctrl"
        Me.chkRBIAS1Ctrl.NumOfBits = 0
        Me.chkRBIAS1Ctrl.PartFamilyList = Nothing
        Me.chkRBIAS1Ctrl.PartModule = Nothing
        Me.chkRBIAS1Ctrl.Register = CType(0, Long)
        Me.chkRBIAS1Ctrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkRBIAS1Ctrl.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkRBIAS1Ctrl.Size = New System.Drawing.Size(104, 17)
        Me.chkRBIAS1Ctrl.StartingBit = 0
        Me.chkRBIAS1Ctrl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkRBIAS1Ctrl.TabIndex = 261
        Me.chkRBIAS1Ctrl.Text = "chkRBIAS1Ctrl"
        Me.chkRBIAS1Ctrl.UseVisualStyleBackColor = True
        '
        'chkRBIAS2Ctrl
        '
        Me.chkRBIAS2Ctrl.AutoSize = True
        Me.chkRBIAS2Ctrl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRBIAS2Ctrl.ForeColor = System.Drawing.Color.Blue
        Me.chkRBIAS2Ctrl.HiddenInGUI = False
        Me.chkRBIAS2Ctrl.SettingIndex = 0
        Me.chkRBIAS2Ctrl.InversePolarity = False
        Me.chkRBIAS2Ctrl.Location = New System.Drawing.Point(7, 138)
        Me.chkRBIAS2Ctrl.Name = "chkRBIAS2Ctrl"
        Me.chkRBIAS2Ctrl.NumOfBits = 0
        Me.chkRBIAS2Ctrl.PartFamilyList = Nothing
        Me.chkRBIAS2Ctrl.PartModule = Nothing
        Me.chkRBIAS2Ctrl.Register = CType(0, Long)
        Me.chkRBIAS2Ctrl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkRBIAS2Ctrl.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkRBIAS2Ctrl.Size = New System.Drawing.Size(104, 17)
        Me.chkRBIAS2Ctrl.StartingBit = 0
        Me.chkRBIAS2Ctrl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkRBIAS2Ctrl.TabIndex = 260
        Me.chkRBIAS2Ctrl.Text = "chkRBIAS2Ctrl"
        Me.chkRBIAS2Ctrl.UseVisualStyleBackColor = True
        '
        'pnlBatteryMissingTimerStart
        '
        Me.pnlBatteryMissingTimerStart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBatteryMissingTimerStart.Controls.Add(Me.optBatteryMissingTimerStart0)
        Me.pnlBatteryMissingTimerStart.Controls.Add(Me.Label2)
        Me.pnlBatteryMissingTimerStart.Controls.Add(Me.optBatteryMissingTimerStart1)
        Me.pnlBatteryMissingTimerStart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBatteryMissingTimerStart.HiddenInGUI = False
        Me.pnlBatteryMissingTimerStart.Location = New System.Drawing.Point(250, 6)
        Me.pnlBatteryMissingTimerStart.Name = "pnlBatteryMissingTimerStart"
        Me.pnlBatteryMissingTimerStart.NumOfBits = 0
        Me.pnlBatteryMissingTimerStart.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBatteryMissingTimerStart.PartFamilyList = Nothing
        Me.pnlBatteryMissingTimerStart.PartModule = Nothing
        Me.pnlBatteryMissingTimerStart.Register = CType(0, Long)
        Me.pnlBatteryMissingTimerStart.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBatteryMissingTimerStart.SettingIndex = 0
        Me.pnlBatteryMissingTimerStart.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBatteryMissingTimerStart.Size = New System.Drawing.Size(227, 54)
        Me.pnlBatteryMissingTimerStart.StartingBit = 0
        Me.pnlBatteryMissingTimerStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBatteryMissingTimerStart.TabIndex = 259
        '
        'optBatteryMissingTimerStart0
        '
        Me.optBatteryMissingTimerStart0.AutoSize = True
        Me.optBatteryMissingTimerStart0.ForeColor = System.Drawing.Color.Blue
        Me.optBatteryMissingTimerStart0.HiddenInGUI = False
        Me.optBatteryMissingTimerStart0.SettingIndex = 0
        Me.optBatteryMissingTimerStart0.Location = New System.Drawing.Point(8, 30)
        Me.optBatteryMissingTimerStart0.Name = "optBatteryMissingTimerStart0"
        Me.optBatteryMissingTimerStart0.NumOfBits = 0
        Me.optBatteryMissingTimerStart0.PartFamilyList = Nothing
        Me.optBatteryMissingTimerStart0.PartModule = Nothing
        Me.optBatteryMissingTimerStart0.Register = CType(0, Long)
        Me.optBatteryMissingTimerStart0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBatteryMissingTimerStart0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBatteryMissingTimerStart0.Size = New System.Drawing.Size(32, 17)
        Me.optBatteryMissingTimerStart0.StartingBit = 0
        Me.optBatteryMissingTimerStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBatteryMissingTimerStart0.TabIndex = 11
        Me.optBatteryMissingTimerStart0.TabStop = True
        Me.optBatteryMissingTimerStart0.Tag = "100"
        Me.optBatteryMissingTimerStart0.Text = "0"
        Me.optBatteryMissingTimerStart0.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightCyan
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(219, 24)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "pnlBatteryMissingTimerStart"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBatteryMissingTimerStart1
        '
        Me.optBatteryMissingTimerStart1.AutoSize = True
        Me.optBatteryMissingTimerStart1.ForeColor = System.Drawing.Color.Blue
        Me.optBatteryMissingTimerStart1.HiddenInGUI = False
        Me.optBatteryMissingTimerStart1.SettingIndex = 0
        Me.optBatteryMissingTimerStart1.Location = New System.Drawing.Point(141, 31)
        Me.optBatteryMissingTimerStart1.Name = "optBatteryMissingTimerStart1"
        Me.optBatteryMissingTimerStart1.NumOfBits = 0
        Me.optBatteryMissingTimerStart1.PartFamilyList = Nothing
        Me.optBatteryMissingTimerStart1.PartModule = Nothing
        Me.optBatteryMissingTimerStart1.Register = CType(0, Long)
        Me.optBatteryMissingTimerStart1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBatteryMissingTimerStart1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBatteryMissingTimerStart1.Size = New System.Drawing.Size(32, 17)
        Me.optBatteryMissingTimerStart1.StartingBit = 0
        Me.optBatteryMissingTimerStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBatteryMissingTimerStart1.TabIndex = 0
        Me.optBatteryMissingTimerStart1.TabStop = True
        Me.optBatteryMissingTimerStart1.Tag = "200"
        Me.optBatteryMissingTimerStart1.Text = "1"
        Me.optBatteryMissingTimerStart1.UseVisualStyleBackColor = True
        '
        'pnlCFG_SMISC_THERM_BMD
        '
        Me.pnlCFG_SMISC_THERM_BMD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCFG_SMISC_THERM_BMD.Controls.Add(Me.optCFG_SMISC_THERM_BMD0)
        Me.pnlCFG_SMISC_THERM_BMD.Controls.Add(Me.optCFG_SMISC_THERM_BMD3)
        Me.pnlCFG_SMISC_THERM_BMD.Controls.Add(Me.Label268)
        Me.pnlCFG_SMISC_THERM_BMD.Controls.Add(Me.optCFG_SMISC_THERM_BMD2)
        Me.pnlCFG_SMISC_THERM_BMD.Controls.Add(Me.optCFG_SMISC_THERM_BMD1)
        Me.pnlCFG_SMISC_THERM_BMD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCFG_SMISC_THERM_BMD.HiddenInGUI = False
        Me.pnlCFG_SMISC_THERM_BMD.Location = New System.Drawing.Point(489, 306)
        Me.pnlCFG_SMISC_THERM_BMD.Name = "pnlCFG_SMISC_THERM_BMD"
        Me.pnlCFG_SMISC_THERM_BMD.NumOfBits = 0
        Me.pnlCFG_SMISC_THERM_BMD.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlCFG_SMISC_THERM_BMD.PartFamilyList = Nothing
        Me.pnlCFG_SMISC_THERM_BMD.PartModule = Nothing
        Me.pnlCFG_SMISC_THERM_BMD.Register = CType(0, Long)
        Me.pnlCFG_SMISC_THERM_BMD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlCFG_SMISC_THERM_BMD.SettingIndex = 0
        Me.pnlCFG_SMISC_THERM_BMD.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlCFG_SMISC_THERM_BMD.Size = New System.Drawing.Size(277, 53)
        Me.pnlCFG_SMISC_THERM_BMD.StartingBit = 0
        Me.pnlCFG_SMISC_THERM_BMD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlCFG_SMISC_THERM_BMD.TabIndex = 258
        '
        'optCFG_SMISC_THERM_BMD0
        '
        Me.optCFG_SMISC_THERM_BMD0.AutoSize = True
        Me.optCFG_SMISC_THERM_BMD0.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_THERM_BMD0.HiddenInGUI = False
        Me.optCFG_SMISC_THERM_BMD0.SettingIndex = 0
        Me.optCFG_SMISC_THERM_BMD0.Location = New System.Drawing.Point(8, 30)
        Me.optCFG_SMISC_THERM_BMD0.Name = "optCFG_SMISC_THERM_BMD0"
        Me.optCFG_SMISC_THERM_BMD0.NumOfBits = 0
        Me.optCFG_SMISC_THERM_BMD0.PartFamilyList = Nothing
        Me.optCFG_SMISC_THERM_BMD0.PartModule = Nothing
        Me.optCFG_SMISC_THERM_BMD0.Register = CType(0, Long)
        Me.optCFG_SMISC_THERM_BMD0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_THERM_BMD0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_THERM_BMD0.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_THERM_BMD0.StartingBit = 0
        Me.optCFG_SMISC_THERM_BMD0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_THERM_BMD0.TabIndex = 11
        Me.optCFG_SMISC_THERM_BMD0.TabStop = True
        Me.optCFG_SMISC_THERM_BMD0.Tag = "100"
        Me.optCFG_SMISC_THERM_BMD0.Text = "0"
        Me.optCFG_SMISC_THERM_BMD0.UseVisualStyleBackColor = True
        '
        'optCFG_SMISC_THERM_BMD3
        '
        Me.optCFG_SMISC_THERM_BMD3.AutoSize = True
        Me.optCFG_SMISC_THERM_BMD3.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_THERM_BMD3.HiddenInGUI = False
        Me.optCFG_SMISC_THERM_BMD3.SettingIndex = 0
        Me.optCFG_SMISC_THERM_BMD3.Location = New System.Drawing.Point(200, 30)
        Me.optCFG_SMISC_THERM_BMD3.Name = "optCFG_SMISC_THERM_BMD3"
        Me.optCFG_SMISC_THERM_BMD3.NumOfBits = 0
        Me.optCFG_SMISC_THERM_BMD3.PartFamilyList = Nothing
        Me.optCFG_SMISC_THERM_BMD3.PartModule = Nothing
        Me.optCFG_SMISC_THERM_BMD3.Register = CType(0, Long)
        Me.optCFG_SMISC_THERM_BMD3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_THERM_BMD3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_THERM_BMD3.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_THERM_BMD3.StartingBit = 0
        Me.optCFG_SMISC_THERM_BMD3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_THERM_BMD3.TabIndex = 12
        Me.optCFG_SMISC_THERM_BMD3.TabStop = True
        Me.optCFG_SMISC_THERM_BMD3.Tag = "400"
        Me.optCFG_SMISC_THERM_BMD3.Text = "3"
        Me.optCFG_SMISC_THERM_BMD3.UseVisualStyleBackColor = True
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.LightCyan
        Me.Label268.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label268.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.Blue
        Me.Label268.Location = New System.Drawing.Point(3, 3)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(269, 24)
        Me.Label268.TabIndex = 8
        Me.Label268.Text = "pnlCFG_SMISC_THERM_BMD"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optCFG_SMISC_THERM_BMD2
        '
        Me.optCFG_SMISC_THERM_BMD2.AutoSize = True
        Me.optCFG_SMISC_THERM_BMD2.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_THERM_BMD2.HiddenInGUI = False
        Me.optCFG_SMISC_THERM_BMD2.SettingIndex = 0
        Me.optCFG_SMISC_THERM_BMD2.Location = New System.Drawing.Point(141, 30)
        Me.optCFG_SMISC_THERM_BMD2.Name = "optCFG_SMISC_THERM_BMD2"
        Me.optCFG_SMISC_THERM_BMD2.NumOfBits = 0
        Me.optCFG_SMISC_THERM_BMD2.PartFamilyList = Nothing
        Me.optCFG_SMISC_THERM_BMD2.PartModule = Nothing
        Me.optCFG_SMISC_THERM_BMD2.Register = CType(0, Long)
        Me.optCFG_SMISC_THERM_BMD2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_THERM_BMD2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_THERM_BMD2.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_THERM_BMD2.StartingBit = 0
        Me.optCFG_SMISC_THERM_BMD2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_THERM_BMD2.TabIndex = 0
        Me.optCFG_SMISC_THERM_BMD2.TabStop = True
        Me.optCFG_SMISC_THERM_BMD2.Tag = "300"
        Me.optCFG_SMISC_THERM_BMD2.Text = "2"
        Me.optCFG_SMISC_THERM_BMD2.UseVisualStyleBackColor = True
        '
        'optCFG_SMISC_THERM_BMD1
        '
        Me.optCFG_SMISC_THERM_BMD1.AutoSize = True
        Me.optCFG_SMISC_THERM_BMD1.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_THERM_BMD1.HiddenInGUI = False
        Me.optCFG_SMISC_THERM_BMD1.SettingIndex = 0
        Me.optCFG_SMISC_THERM_BMD1.Location = New System.Drawing.Point(72, 30)
        Me.optCFG_SMISC_THERM_BMD1.Name = "optCFG_SMISC_THERM_BMD1"
        Me.optCFG_SMISC_THERM_BMD1.NumOfBits = 0
        Me.optCFG_SMISC_THERM_BMD1.PartFamilyList = Nothing
        Me.optCFG_SMISC_THERM_BMD1.PartModule = Nothing
        Me.optCFG_SMISC_THERM_BMD1.Register = CType(0, Long)
        Me.optCFG_SMISC_THERM_BMD1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_THERM_BMD1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_THERM_BMD1.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_THERM_BMD1.StartingBit = 0
        Me.optCFG_SMISC_THERM_BMD1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_THERM_BMD1.TabIndex = 13
        Me.optCFG_SMISC_THERM_BMD1.TabStop = True
        Me.optCFG_SMISC_THERM_BMD1.Tag = "200"
        Me.optCFG_SMISC_THERM_BMD1.Text = "1"
        Me.optCFG_SMISC_THERM_BMD1.UseVisualStyleBackColor = True
        '
        'pnlIncreaseRechgTimeout
        '
        Me.pnlIncreaseRechgTimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlIncreaseRechgTimeout.Controls.Add(Me.optIncreaseRechgTimeout0)
        Me.pnlIncreaseRechgTimeout.Controls.Add(Me.Label208)
        Me.pnlIncreaseRechgTimeout.Controls.Add(Me.optIncreaseRechgTimeout1)
        Me.pnlIncreaseRechgTimeout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlIncreaseRechgTimeout.HiddenInGUI = False
        Me.pnlIncreaseRechgTimeout.Location = New System.Drawing.Point(250, 66)
        Me.pnlIncreaseRechgTimeout.Name = "pnlIncreaseRechgTimeout"
        Me.pnlIncreaseRechgTimeout.NumOfBits = 0
        Me.pnlIncreaseRechgTimeout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlIncreaseRechgTimeout.PartFamilyList = Nothing
        Me.pnlIncreaseRechgTimeout.PartModule = Nothing
        Me.pnlIncreaseRechgTimeout.Register = CType(0, Long)
        Me.pnlIncreaseRechgTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlIncreaseRechgTimeout.SettingIndex = 0
        Me.pnlIncreaseRechgTimeout.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlIncreaseRechgTimeout.Size = New System.Drawing.Size(227, 54)
        Me.pnlIncreaseRechgTimeout.StartingBit = 0
        Me.pnlIncreaseRechgTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlIncreaseRechgTimeout.TabIndex = 257
        '
        'optIncreaseRechgTimeout0
        '
        Me.optIncreaseRechgTimeout0.AutoSize = True
        Me.optIncreaseRechgTimeout0.ForeColor = System.Drawing.Color.Blue
        Me.optIncreaseRechgTimeout0.HiddenInGUI = False
        Me.optIncreaseRechgTimeout0.SettingIndex = 0
        Me.optIncreaseRechgTimeout0.Location = New System.Drawing.Point(8, 30)
        Me.optIncreaseRechgTimeout0.Name = "optIncreaseRechgTimeout0"
        Me.optIncreaseRechgTimeout0.NumOfBits = 0
        Me.optIncreaseRechgTimeout0.PartFamilyList = Nothing
        Me.optIncreaseRechgTimeout0.PartModule = Nothing
        Me.optIncreaseRechgTimeout0.Register = CType(0, Long)
        Me.optIncreaseRechgTimeout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optIncreaseRechgTimeout0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optIncreaseRechgTimeout0.Size = New System.Drawing.Size(32, 17)
        Me.optIncreaseRechgTimeout0.StartingBit = 0
        Me.optIncreaseRechgTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optIncreaseRechgTimeout0.TabIndex = 11
        Me.optIncreaseRechgTimeout0.TabStop = True
        Me.optIncreaseRechgTimeout0.Tag = "100"
        Me.optIncreaseRechgTimeout0.Text = "0"
        Me.optIncreaseRechgTimeout0.UseVisualStyleBackColor = True
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.LightCyan
        Me.Label208.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label208.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Blue
        Me.Label208.Location = New System.Drawing.Point(3, 3)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(219, 24)
        Me.Label208.TabIndex = 8
        Me.Label208.Text = "pnlIncreaseRechgTimeout"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optIncreaseRechgTimeout1
        '
        Me.optIncreaseRechgTimeout1.AutoSize = True
        Me.optIncreaseRechgTimeout1.ForeColor = System.Drawing.Color.Blue
        Me.optIncreaseRechgTimeout1.HiddenInGUI = False
        Me.optIncreaseRechgTimeout1.SettingIndex = 0
        Me.optIncreaseRechgTimeout1.Location = New System.Drawing.Point(141, 31)
        Me.optIncreaseRechgTimeout1.Name = "optIncreaseRechgTimeout1"
        Me.optIncreaseRechgTimeout1.NumOfBits = 0
        Me.optIncreaseRechgTimeout1.PartFamilyList = Nothing
        Me.optIncreaseRechgTimeout1.PartModule = Nothing
        Me.optIncreaseRechgTimeout1.Register = CType(0, Long)
        Me.optIncreaseRechgTimeout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optIncreaseRechgTimeout1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optIncreaseRechgTimeout1.Size = New System.Drawing.Size(32, 17)
        Me.optIncreaseRechgTimeout1.StartingBit = 0
        Me.optIncreaseRechgTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optIncreaseRechgTimeout1.TabIndex = 0
        Me.optIncreaseRechgTimeout1.TabStop = True
        Me.optIncreaseRechgTimeout1.Tag = "200"
        Me.optIncreaseRechgTimeout1.Text = "1"
        Me.optIncreaseRechgTimeout1.UseVisualStyleBackColor = True
        '
        'pnlCFG_SMISC_BATID_BMD
        '
        Me.pnlCFG_SMISC_BATID_BMD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCFG_SMISC_BATID_BMD.Controls.Add(Me.optCFG_SMISC_BATID_BMD0)
        Me.pnlCFG_SMISC_BATID_BMD.Controls.Add(Me.optCFG_SMISC_BATID_BMD3)
        Me.pnlCFG_SMISC_BATID_BMD.Controls.Add(Me.Label267)
        Me.pnlCFG_SMISC_BATID_BMD.Controls.Add(Me.optCFG_SMISC_BATID_BMD2)
        Me.pnlCFG_SMISC_BATID_BMD.Controls.Add(Me.optCFG_SMISC_BATID_BMD1)
        Me.pnlCFG_SMISC_BATID_BMD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCFG_SMISC_BATID_BMD.HiddenInGUI = False
        Me.pnlCFG_SMISC_BATID_BMD.Location = New System.Drawing.Point(489, 367)
        Me.pnlCFG_SMISC_BATID_BMD.Name = "pnlCFG_SMISC_BATID_BMD"
        Me.pnlCFG_SMISC_BATID_BMD.NumOfBits = 0
        Me.pnlCFG_SMISC_BATID_BMD.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlCFG_SMISC_BATID_BMD.PartFamilyList = Nothing
        Me.pnlCFG_SMISC_BATID_BMD.PartModule = Nothing
        Me.pnlCFG_SMISC_BATID_BMD.Register = CType(0, Long)
        Me.pnlCFG_SMISC_BATID_BMD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlCFG_SMISC_BATID_BMD.SettingIndex = 0
        Me.pnlCFG_SMISC_BATID_BMD.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlCFG_SMISC_BATID_BMD.Size = New System.Drawing.Size(277, 53)
        Me.pnlCFG_SMISC_BATID_BMD.StartingBit = 0
        Me.pnlCFG_SMISC_BATID_BMD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlCFG_SMISC_BATID_BMD.TabIndex = 256
        '
        'optCFG_SMISC_BATID_BMD0
        '
        Me.optCFG_SMISC_BATID_BMD0.AutoSize = True
        Me.optCFG_SMISC_BATID_BMD0.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_BATID_BMD0.HiddenInGUI = False
        Me.optCFG_SMISC_BATID_BMD0.SettingIndex = 0
        Me.optCFG_SMISC_BATID_BMD0.Location = New System.Drawing.Point(8, 30)
        Me.optCFG_SMISC_BATID_BMD0.Name = "optCFG_SMISC_BATID_BMD0"
        Me.optCFG_SMISC_BATID_BMD0.NumOfBits = 0
        Me.optCFG_SMISC_BATID_BMD0.PartFamilyList = Nothing
        Me.optCFG_SMISC_BATID_BMD0.PartModule = Nothing
        Me.optCFG_SMISC_BATID_BMD0.Register = CType(0, Long)
        Me.optCFG_SMISC_BATID_BMD0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_BATID_BMD0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_BATID_BMD0.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_BATID_BMD0.StartingBit = 0
        Me.optCFG_SMISC_BATID_BMD0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_BATID_BMD0.TabIndex = 11
        Me.optCFG_SMISC_BATID_BMD0.TabStop = True
        Me.optCFG_SMISC_BATID_BMD0.Tag = "100"
        Me.optCFG_SMISC_BATID_BMD0.Text = "0"
        Me.optCFG_SMISC_BATID_BMD0.UseVisualStyleBackColor = True
        '
        'optCFG_SMISC_BATID_BMD3
        '
        Me.optCFG_SMISC_BATID_BMD3.AutoSize = True
        Me.optCFG_SMISC_BATID_BMD3.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_BATID_BMD3.HiddenInGUI = False
        Me.optCFG_SMISC_BATID_BMD3.SettingIndex = 0
        Me.optCFG_SMISC_BATID_BMD3.Location = New System.Drawing.Point(200, 30)
        Me.optCFG_SMISC_BATID_BMD3.Name = "optCFG_SMISC_BATID_BMD3"
        Me.optCFG_SMISC_BATID_BMD3.NumOfBits = 0
        Me.optCFG_SMISC_BATID_BMD3.PartFamilyList = Nothing
        Me.optCFG_SMISC_BATID_BMD3.PartModule = Nothing
        Me.optCFG_SMISC_BATID_BMD3.Register = CType(0, Long)
        Me.optCFG_SMISC_BATID_BMD3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_BATID_BMD3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_BATID_BMD3.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_BATID_BMD3.StartingBit = 0
        Me.optCFG_SMISC_BATID_BMD3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_BATID_BMD3.TabIndex = 12
        Me.optCFG_SMISC_BATID_BMD3.TabStop = True
        Me.optCFG_SMISC_BATID_BMD3.Tag = "400"
        Me.optCFG_SMISC_BATID_BMD3.Text = "3"
        Me.optCFG_SMISC_BATID_BMD3.UseVisualStyleBackColor = True
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.LightCyan
        Me.Label267.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label267.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Blue
        Me.Label267.Location = New System.Drawing.Point(3, 3)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(269, 24)
        Me.Label267.TabIndex = 8
        Me.Label267.Text = "pnlCFG_SMISC_BATID_BMD"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optCFG_SMISC_BATID_BMD2
        '
        Me.optCFG_SMISC_BATID_BMD2.AutoSize = True
        Me.optCFG_SMISC_BATID_BMD2.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_BATID_BMD2.HiddenInGUI = False
        Me.optCFG_SMISC_BATID_BMD2.SettingIndex = 0
        Me.optCFG_SMISC_BATID_BMD2.Location = New System.Drawing.Point(141, 30)
        Me.optCFG_SMISC_BATID_BMD2.Name = "optCFG_SMISC_BATID_BMD2"
        Me.optCFG_SMISC_BATID_BMD2.NumOfBits = 0
        Me.optCFG_SMISC_BATID_BMD2.PartFamilyList = Nothing
        Me.optCFG_SMISC_BATID_BMD2.PartModule = Nothing
        Me.optCFG_SMISC_BATID_BMD2.Register = CType(0, Long)
        Me.optCFG_SMISC_BATID_BMD2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_BATID_BMD2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_BATID_BMD2.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_BATID_BMD2.StartingBit = 0
        Me.optCFG_SMISC_BATID_BMD2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_BATID_BMD2.TabIndex = 0
        Me.optCFG_SMISC_BATID_BMD2.TabStop = True
        Me.optCFG_SMISC_BATID_BMD2.Tag = "300"
        Me.optCFG_SMISC_BATID_BMD2.Text = "2"
        Me.optCFG_SMISC_BATID_BMD2.UseVisualStyleBackColor = True
        '
        'optCFG_SMISC_BATID_BMD1
        '
        Me.optCFG_SMISC_BATID_BMD1.AutoSize = True
        Me.optCFG_SMISC_BATID_BMD1.ForeColor = System.Drawing.Color.Blue
        Me.optCFG_SMISC_BATID_BMD1.HiddenInGUI = False
        Me.optCFG_SMISC_BATID_BMD1.SettingIndex = 0
        Me.optCFG_SMISC_BATID_BMD1.Location = New System.Drawing.Point(72, 30)
        Me.optCFG_SMISC_BATID_BMD1.Name = "optCFG_SMISC_BATID_BMD1"
        Me.optCFG_SMISC_BATID_BMD1.NumOfBits = 0
        Me.optCFG_SMISC_BATID_BMD1.PartFamilyList = Nothing
        Me.optCFG_SMISC_BATID_BMD1.PartModule = Nothing
        Me.optCFG_SMISC_BATID_BMD1.Register = CType(0, Long)
        Me.optCFG_SMISC_BATID_BMD1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCFG_SMISC_BATID_BMD1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCFG_SMISC_BATID_BMD1.Size = New System.Drawing.Size(32, 17)
        Me.optCFG_SMISC_BATID_BMD1.StartingBit = 0
        Me.optCFG_SMISC_BATID_BMD1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCFG_SMISC_BATID_BMD1.TabIndex = 13
        Me.optCFG_SMISC_BATID_BMD1.TabStop = True
        Me.optCFG_SMISC_BATID_BMD1.Tag = "200"
        Me.optCFG_SMISC_BATID_BMD1.Text = "1"
        Me.optCFG_SMISC_BATID_BMD1.UseVisualStyleBackColor = True
        '
        'pnlChargeCurrentSoftStart
        '
        Me.pnlChargeCurrentSoftStart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlChargeCurrentSoftStart.Controls.Add(Me.optChargeCurrentSoftStart0)
        Me.pnlChargeCurrentSoftStart.Controls.Add(Me.optChargeCurrentSoftStart3)
        Me.pnlChargeCurrentSoftStart.Controls.Add(Me.Label57)
        Me.pnlChargeCurrentSoftStart.Controls.Add(Me.optChargeCurrentSoftStart2)
        Me.pnlChargeCurrentSoftStart.Controls.Add(Me.optChargeCurrentSoftStart1)
        Me.pnlChargeCurrentSoftStart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlChargeCurrentSoftStart.HiddenInGUI = False
        Me.pnlChargeCurrentSoftStart.Location = New System.Drawing.Point(489, 12)
        Me.pnlChargeCurrentSoftStart.Name = "pnlChargeCurrentSoftStart"
        Me.pnlChargeCurrentSoftStart.NumOfBits = 0
        Me.pnlChargeCurrentSoftStart.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlChargeCurrentSoftStart.PartFamilyList = Nothing
        Me.pnlChargeCurrentSoftStart.PartModule = Nothing
        Me.pnlChargeCurrentSoftStart.Register = CType(0, Long)
        Me.pnlChargeCurrentSoftStart.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlChargeCurrentSoftStart.SettingIndex = 0
        Me.pnlChargeCurrentSoftStart.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlChargeCurrentSoftStart.Size = New System.Drawing.Size(277, 53)
        Me.pnlChargeCurrentSoftStart.StartingBit = 0
        Me.pnlChargeCurrentSoftStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlChargeCurrentSoftStart.TabIndex = 255
        '
        'optChargeCurrentSoftStart0
        '
        Me.optChargeCurrentSoftStart0.AutoSize = True
        Me.optChargeCurrentSoftStart0.ForeColor = System.Drawing.Color.Blue
        Me.optChargeCurrentSoftStart0.HiddenInGUI = False
        Me.optChargeCurrentSoftStart0.SettingIndex = 0
        Me.optChargeCurrentSoftStart0.Location = New System.Drawing.Point(8, 30)
        Me.optChargeCurrentSoftStart0.Name = "optChargeCurrentSoftStart0"
        Me.optChargeCurrentSoftStart0.NumOfBits = 0
        Me.optChargeCurrentSoftStart0.PartFamilyList = Nothing
        Me.optChargeCurrentSoftStart0.PartModule = Nothing
        Me.optChargeCurrentSoftStart0.Register = CType(0, Long)
        Me.optChargeCurrentSoftStart0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeCurrentSoftStart0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChargeCurrentSoftStart0.Size = New System.Drawing.Size(32, 17)
        Me.optChargeCurrentSoftStart0.StartingBit = 0
        Me.optChargeCurrentSoftStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeCurrentSoftStart0.TabIndex = 11
        Me.optChargeCurrentSoftStart0.TabStop = True
        Me.optChargeCurrentSoftStart0.Tag = "100"
        Me.optChargeCurrentSoftStart0.Text = "0"
        Me.optChargeCurrentSoftStart0.UseVisualStyleBackColor = True
        '
        'optChargeCurrentSoftStart3
        '
        Me.optChargeCurrentSoftStart3.AutoSize = True
        Me.optChargeCurrentSoftStart3.ForeColor = System.Drawing.Color.Blue
        Me.optChargeCurrentSoftStart3.HiddenInGUI = False
        Me.optChargeCurrentSoftStart3.SettingIndex = 0
        Me.optChargeCurrentSoftStart3.Location = New System.Drawing.Point(200, 30)
        Me.optChargeCurrentSoftStart3.Name = "optChargeCurrentSoftStart3"
        Me.optChargeCurrentSoftStart3.NumOfBits = 0
        Me.optChargeCurrentSoftStart3.PartFamilyList = Nothing
        Me.optChargeCurrentSoftStart3.PartModule = Nothing
        Me.optChargeCurrentSoftStart3.Register = CType(0, Long)
        Me.optChargeCurrentSoftStart3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeCurrentSoftStart3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChargeCurrentSoftStart3.Size = New System.Drawing.Size(32, 17)
        Me.optChargeCurrentSoftStart3.StartingBit = 0
        Me.optChargeCurrentSoftStart3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeCurrentSoftStart3.TabIndex = 12
        Me.optChargeCurrentSoftStart3.TabStop = True
        Me.optChargeCurrentSoftStart3.Tag = "400"
        Me.optChargeCurrentSoftStart3.Text = "3"
        Me.optChargeCurrentSoftStart3.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.LightCyan
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label57.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(3, 3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(269, 24)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "pnlChargeCurrentSoftStart"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optChargeCurrentSoftStart2
        '
        Me.optChargeCurrentSoftStart2.AutoSize = True
        Me.optChargeCurrentSoftStart2.ForeColor = System.Drawing.Color.Blue
        Me.optChargeCurrentSoftStart2.HiddenInGUI = False
        Me.optChargeCurrentSoftStart2.SettingIndex = 0
        Me.optChargeCurrentSoftStart2.Location = New System.Drawing.Point(141, 30)
        Me.optChargeCurrentSoftStart2.Name = "optChargeCurrentSoftStart2"
        Me.optChargeCurrentSoftStart2.NumOfBits = 0
        Me.optChargeCurrentSoftStart2.PartFamilyList = Nothing
        Me.optChargeCurrentSoftStart2.PartModule = Nothing
        Me.optChargeCurrentSoftStart2.Register = CType(0, Long)
        Me.optChargeCurrentSoftStart2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeCurrentSoftStart2.SettingType = clsBadgerMain.SettingType.Configuration
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart29()
        Me.Label29.Size = New System.Drawing.Size(219, 24)
        Me.Label29.TabIndex = 8
        Me.Label29.Text = "pnlFullOnThreshold"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFullOnThreshold1
        '
        Me.optFullOnThreshold1.AutoSize = True
        Me.optFullOnThreshold1.ForeColor = System.Drawing.Color.Blue
        Me.optFullOnThreshold1.HiddenInGUI = False
        Me.optFullOnThreshold1.SettingIndex = 0
        Me.optFullOnThreshold1.Location = New System.Drawing.Point(9, 60)
        Me.optFullOnThreshold1.Name = "optFullOnThreshold1"
        Me.optFullOnThreshold1.NumOfBits = 0
        Me.optFullOnThreshold1.PartFamilyList = Nothing
        Me.optFullOnThreshold1.PartModule = Nothing
        Me.optFullOnThreshold1.Register = CType(0, Long)
        Me.optFullOnThreshold1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFullOnThreshold1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFullOnThreshold1.Size = New System.Drawing.Size(32, 17)
        Me.optFullOnThreshold1.StartingBit = 0
        Me.optFullOnThreshold1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFullOnThreshold1.TabIndex = 0
        Me.optFullOnThreshold1.TabStop = True
        Me.optFullOnThreshold1.Tag = "200"
        Me.optFullOnThreshold1.Text = "1"
        Me.optFullOnThreshold1.UseVisualStyleBackColor = True
        '
        'chk2XTracking
        '
        Me.chk2XTracking.AutoSize = True
        Me.chk2XTracking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2XTracking.ForeColor = System.Drawing.Color.Blue
        Me.chk2XTracking.HiddenInGUI = False
        Me.chk2XTracking.SettingIndex = 0
        Me.chk2XTracking.InversePolarity = False
        Me.chk2XTracking.Location = New System.Drawing.Point(12, 163)
        Me.chk2XTracking.Name = "chk2XTracking"
        Me.chk2XTracking.NumOfBits = 0
        Me.chk2XTracking.PartFamilyList = Nothing
        Me.chk2XTracking.PartModule = Nothing
        Me.chk2XTracking.Register = CType(0, Long)
        Me.chk2XTracking.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chk2XTracking.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chk2XTracking.Size = New System.Drawing.Size(104, 17)
        Me.chk2XTracking.StartingBit = 0
        Me.chk2XTracking.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chk2XTracking.TabIndex = 231
        Me.chk2XTracking.Text = "chk2XTracking"
        Me.chk2XTracking.UseVisualStyleBackColor = True
        '
        'pnlHiccup
        '
        Me.pnlHiccup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHiccup.Controls.Add(Me.optHiccup2)
        Me.pnlHiccup.Controls.Add(Me.optHiccup3)
        Me.pnlHiccup.Controls.Add(Me.optHiccup0)
        Me.pnlHiccup.Controls.Add(Me.Label154)
        Me.pnlHiccup.Controls.Add(Me.optHiccup1)
        Me.pnlHiccup.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHiccup.HiddenInGUI = False
        Me.pnlHiccup.Location = New System.Drawing.Point(12, 65)
        Me.pnlHiccup.Name = "pnlHiccup"
        Me.pnlHiccup.NumOfBits = 0
        Me.pnlHiccup.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlHiccup.PartFamilyList = Nothing
        Me.pnlHiccup.PartModule = Nothing
        Me.pnlHiccup.Register = CType(0, Long)
        Me.pnlHiccup.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlHiccup.SettingIndex = 0
        Me.pnlHiccup.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlHiccup.Size = New System.Drawing.Size(227, 90)
        Me.pnlHiccup.StartingBit = 0
        Me.pnlHiccup.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlHiccup.TabIndex = 230
        '
        'optHiccup2
        '
        Me.optHiccup2.AutoSize = True
        Me.optHiccup2.ForeColor = System.Drawing.Color.Blue
        Me.optHiccup2.HiddenInGUI = False
        Me.optHiccup2.SettingIndex = 0
        Me.optHiccup2.Location = New System.Drawing.Point(102, 36)
        Me.optHiccup2.Name = "optHiccup2"
        Me.optHiccup2.NumOfBits = 0
        Me.optHiccup2.PartFamilyList = Nothing
        Me.optHiccup2.PartModule = Nothing
        Me.optHiccup2.Register = CType(0, Long)
        Me.optHiccup2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHiccup2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHiccup2.Size = New System.Drawing.Size(32, 17)
        Me.optHiccup2.StartingBit = 0
        Me.optHiccup2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHiccup2.TabIndex = 13
        Me.optHiccup2.TabStop = True
        Me.optHiccup2.Tag = "100"
        Me.optHiccup2.Text = "2"
        Me.optHiccup2.UseVisualStyleBackColor = True
        '
        'optHiccup3
        '
        Me.optHiccup3.AutoSize = True
        Me.optHiccup3.ForeColor = System.Drawing.Color.Blue
        Me.optHiccup3.HiddenInGUI = False
        Me.optHiccup3.SettingIndex = 0
        Me.optHiccup3.Location = New System.Drawing.Point(103, 60)
        Me.optHiccup3.Name = "optHiccup3"
        Me.optHiccup3.NumOfBits = 0
        Me.optHiccup3.PartFamilyList = Nothing
        Me.optHiccup3.PartModule = Nothing
        Me.optHiccup3.Register = CType(0, Long)
        Me.optHiccup3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHiccup3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHiccup3.Size = New System.Drawing.Size(32, 17)
        Me.optHiccup3.StartingBit = 0
        Me.optHiccup3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHiccup3.TabIndex = 12
        Me.optHiccup3.TabStop = True
        Me.optHiccup3.Tag = "200"
        Me.optHiccup3.Text = "3"
        Me.optHiccup3.UseVisualStyleBackColor = True
        '
        'optHiccup0
        '
        Me.optHiccup0.AutoSize = True
        Me.optHiccup0.ForeColor = System.Drawing.Color.Blue
        Me.optHiccup0.HiddenInGUI = False
        Me.optHiccup0.SettingIndex = 0
        Me.optHiccup0.Location = New System.Drawing.Point(9, 36)
        Me.optHiccup0.Name = "optHiccup0"
        Me.optHiccup0.NumOfBits = 0
        Me.optHiccup0.PartFamilyList = Nothing
        Me.optHiccup0.PartModule = Nothing
        Me.optHiccup0.Register = CType(0, Long)
        Me.optHiccup0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHiccup0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHiccup0.Size = New System.Drawing.Size(32, 17)
        Me.optHiccup0.StartingBit = 0
        Me.optHiccup0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHiccup0.TabIndex = 11
        Me.optHiccup0.TabStop = True
        Me.optHiccup0.Tag = "100"
        Me.optHiccup0.Text = "0"
        Me.optHiccup0.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.LightCyan
        Me.Label154.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label154.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Blue
        Me.Label154.Location = New System.Drawing.Point(3, 3)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(219, 24)
        Me.Label154.TabIndex = 8
        Me.Label154.Text = "pnlHiccup"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optHiccup1
        '
        Me.optHiccup1.AutoSize = True
        Me.optHiccup1.ForeColor = System.Drawing.Color.Blue
        Me.optHiccup1.HiddenInGUI = False
        Me.optHiccup1.SettingIndex = 0
        Me.optHiccup1.Location = New System.Drawing.Point(9, 60)
        Me.optHiccup1.Name = "optHiccup1"
        Me.optHiccup1.NumOfBits = 0
        Me.optHiccup1.PartFamilyList = Nothing
        Me.optHiccup1.PartModule = Nothing
        Me.optHiccup1.Register = CType(0, Long)
        Me.optHiccup1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHiccup1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHiccup1.Size = New System.Drawing.Size(32, 17)
        Me.optHiccup1.StartingBit = 0
        Me.optHiccup1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHiccup1.TabIndex = 0
        Me.optHiccup1.TabStop = True
        Me.optHiccup1.Tag = "200"
        Me.optHiccup1.Text = "1"
        Me.optHiccup1.UseVisualStyleBackColor = True
        '
        'chkEnableOTGDebugMode
        '
        Me.chkEnableOTGDebugMode.AutoSize = True
        Me.chkEnableOTGDebugMode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableOTGDebugMode.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableOTGDebugMode.HiddenInGUI = False
        Me.chkEnableOTGDebugMode.SettingIndex = 0
        Me.chkEnableOTGDebugMode.InversePolarity = False
        Me.chkEnableOTGDebugMode.Location = New System.Drawing.Point(12, 188)
        Me.chkEnableOTGDebugMode.Name = "chkEnableOTGDebugMode"
        Me.chkEnableOTGDebugMode.NumOfBits = 0
        Me.chkEnableOTGDebugMode.PartFamilyList = Nothing
        Me.chkEnableOTGDebugMode.PartModule = Nothing
        Me.chkEnableOTGDebugMode.Register = CType(0, Long)
        Me.chkEnableOTGDebugMode.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableOTGDebugMode.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEnableOTGDebugMode.Size = New System.Drawing.Size(158, 17)
        Me.chkEnableOTGDebugMode.StartingBit = 0
        Me.chkEnableOTGDebugMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableOTGDebugMode.TabIndex = 229
        Me.chkEnableOTGDebugMode.Text = "chkEnableOTGDebugMode"
        Me.chkEnableOTGDebugMode.UseVisualStyleBackColor = True
        '
        'chkOTGConcurrentModeEnabled
        '
        Me.chkOTGConcurrentModeEnabled.AutoSize = True
        Me.chkOTGConcurrentModeEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOTGConcurrentModeEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkOTGConcurrentModeEnabled.HiddenInGUI = False
        Me.chkOTGConcurrentModeEnabled.SettingIndex = 0
        Me.chkOTGConcurrentModeEnabled.InversePolarity = False
        Me.chkOTGConcurrentModeEnabled.Location = New System.Drawing.Point(12, 213)
        Me.chkOTGConcurrentModeEnabled.Name = "chkOTGConcurrentModeEnabled"
        Me.chkOTGConcurrentModeEnabled.NumOfBits = 0
        Me.chkOTGConcurrentModeEnabled.PartFamilyList = Nothing
        Me.chkOTGConcurrentModeEnabled.PartModule = Nothing
        Me.chkOTGConcurrentModeEnabled.Register = CType(0, Long)
        Me.chkOTGConcurrentModeEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkOTGConcurrentModeEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkOTGConcurrentModeEnabled.Size = New System.Drawing.Size(199, 17)
        Me.chkOTGConcurrentModeEnabled.StartingBit = 0
        Me.chkOTGConcurrentModeEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkOTGConcurrentModeEnabled.TabIndex = 228
        Me.chkOTGConcurrentModeEnabled.Text = "chkOTGConcurrentModeEnabled"
        Me.chkOTGConcurrentModeEnabled.UseVisualStyleBackColor = True
        '
        'pnlDFPCCTime
        '
        Me.pnlDFPCCTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDFPCCTime.Controls.Add(Me.optDFPCCTime0)
        Me.pnlDFPCCTime.Controls.Add(Me.Label144)
        Me.pnlDFPCCTime.Controls.Add(Me.optDFPCCTime1)
        Me.pnlDFPCCTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDFPCCTime.HiddenInGUI = False
        Me.pnlDFPCCTime.Location = New System.Drawing.Point(12, 288)
        Me.pnlDFPCCTime.Name = "pnlDFPCCTime"
        Me.pnlDFPCCTime.NumOfBits = 0
        Me.pnlDFPCCTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDFPCCTime.PartFamilyList = Nothing
        Me.pnlDFPCCTime.PartModule = Nothing
        Me.pnlDFPCCTime.Register = CType(0, Long)
        Me.pnlDFPCCTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDFPCCTime.SettingIndex = 0
        Me.pnlDFPCCTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDFPCCTime.Size = New System.Drawing.Size(227, 86)
        Me.pnlDFPCCTime.StartingBit = 0
        Me.pnlDFPCCTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDFPCCTime.TabIndex = 227
        '
        'optDFPCCTime0
        '
        Me.optDFPCCTime0.AutoSize = True
        Me.optDFPCCTime0.ForeColor = System.Drawing.Color.Blue
        Me.optDFPCCTime0.HiddenInGUI = False
        Me.optDFPCCTime0.SettingIndex = 0
        Me.optDFPCCTime0.Location = New System.Drawing.Point(8, 36)
        Me.optDFPCCTime0.Name = "optDFPCCTime0"
        Me.optDFPCCTime0.NumOfBits = 0
        Me.optDFPCCTime0.PartFamilyList = Nothing
        Me.optDFPCCTime0.PartModule = Nothing
        Me.optDFPCCTime0.Register = CType(0, Long)
        Me.optDFPCCTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDFPCCTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDFPCCTime0.Size = New System.Drawing.Size(32, 17)
        Me.optDFPCCTime0.StartingBit = 0
        Me.optDFPCCTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDFPCCTime0.TabIndex = 11
        Me.optDFPCCTime0.TabStop = True
        Me.optDFPCCTime0.Tag = "100"
        Me.optDFPCCTime0.Text = "0"
        Me.optDFPCCTime0.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.LightCyan
        Me.Label144.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label144.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Blue
        Me.Label144.Location = New System.Drawing.Point(3, 3)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(219, 24)
        Me.Label144.TabIndex = 8
        Me.Label144.Text = "pnlDFPCCTime"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDFPCCTime1
        '
        Me.optDFPCCTime1.AutoSize = True
        Me.optDFPCCTime1.ForeColor = System.Drawing.Color.Blue
        Me.optDFPCCTime1.HiddenInGUI = False
        Me.optDFPCCTime1.SettingIndex = 0
        Me.optDFPCCTime1.Location = New System.Drawing.Point(8, 60)
        Me.optDFPCCTime1.Name = "optDFPCCTime1"
        Me.optDFPCCTime1.NumOfBits = 0
        Me.optDFPCCTime1.PartFamilyList = Nothing
        Me.optDFPCCTime1.PartModule = Nothing
        Me.optDFPCCTime1.Register = CType(0, Long)
        Me.optDFPCCTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDFPCCTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDFPCCTime1.Size = New System.Drawing.Size(32, 17)
        Me.optDFPCCTime1.StartingBit = 0
        Me.optDFPCCTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDFPCCTime1.TabIndex = 0
        Me.optDFPCCTime1.TabStop = True
        Me.optDFPCCTime1.Tag = "200"
        Me.optDFPCCTime1.Text = "1"
        Me.optDFPCCTime1.UseVisualStyleBackColor = True
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.pnlFPFET)
        Me.TabPage16.Controls.Add(Me.chkBypass_ICHRG_AMPF)
        Me.TabPage16.Controls.Add(Me.chkDisableFastVirtualDiode)
        Me.TabPage16.Controls.Add(Me.pnlFullOnHyst)
        Me.TabPage16.Controls.Add(Me.pnlBuckVoltageRefFullOn)
        Me.TabPage16.Controls.Add(Me.GroupBox7)
        Me.TabPage16.Controls.Add(Me.GroupBox6)
        Me.TabPage16.Controls.Add(Me.GroupBox5)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(772, 481)
        Me.TabPage16.TabIndex = 3
        Me.TabPage16.Text = "V2_1"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'pnlFPFET
        '
        Me.pnlFPFET.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFPFET.Controls.Add(Me.optFPFET0)
        Me.pnlFPFET.Controls.Add(Me.Label212)
        Me.pnlFPFET.Controls.Add(Me.optFPFET1)
        Me.pnlFPFET.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFPFET.HiddenInGUI = False
        Me.pnlFPFET.Location = New System.Drawing.Point(452, 240)
        Me.pnlFPFET.Name = "pnlFPFET"
        Me.pnlFPFET.NumOfBits = 0
        Me.pnlFPFET.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFPFET.PartFamilyList = Nothing
        Me.pnlFPFET.PartModule = Nothing
        Me.pnlFPFET.Register = CType(0, Long)
        Me.pnlFPFET.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFPFET.SettingIndex = 0
        Me.pnlFPFET.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlFPFET.Size = New System.Drawing.Size(310, 54)
        Me.pnlFPFET.StartingBit = 0
        Me.pnlFPFET.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFPFET.TabIndex = 6
        '
        'optFPFET0
        '
        Me.optFPFET0.AutoSize = True
        Me.optFPFET0.ForeColor = System.Drawing.Color.Blue
        Me.optFPFET0.HiddenInGUI = False
        Me.optFPFET0.SettingIndex = 0
        Me.optFPFET0.Location = New System.Drawing.Point(8, 30)
        Me.optFPFET0.Name = "optFPFET0"
        Me.optFPFET0.NumOfBits = 0
        Me.optFPFET0.PartFamilyList = Nothing
        Me.optFPFET0.PartModule = Nothing
        Me.optFPFET0.Register = CType(0, Long)
        Me.optFPFET0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFPFET0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFPFET0.Size = New System.Drawing.Size(32, 17)
        Me.optFPFET0.StartingBit = 0
        Me.optFPFET0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFPFET0.TabIndex = 11
        Me.optFPFET0.TabStop = True
        Me.optFPFET0.Tag = "100"
        Me.optFPFET0.Text = "0"
        Me.optFPFET0.UseVisualStyleBackColor = True
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.LightCyan
        Me.Label212.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label212.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Blue
        Me.Label212.Location = New System.Drawing.Point(3, 3)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(302, 24)
        Me.Label212.TabIndex = 8
        Me.Label212.Text = "pnlFPFET"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFPFET1
        '
        Me.optFPFET1.AutoSize = True
        Me.optFPFET1.ForeColor = System.Drawing.Color.Blue
        Me.optFPFET1.HiddenInGUI = False
        Me.optFPFET1.SettingIndex = 0
        Me.optFPFET1.Location = New System.Drawing.Point(141, 31)
        Me.optFPFET1.Name = "optFPFET1"
        Me.optFPFET1.NumOfBits = 0
        Me.optFPFET1.PartFamilyList = Nothing
        Me.optFPFET1.PartModule = Nothing
        Me.optFPFET1.Register = CType(0, Long)
        Me.optFPFET1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFPFET1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFPFET1.Size = New System.Drawing.Size(32, 17)
        Me.optFPFET1.StartingBit = 0
        Me.optFPFET1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFPFET1.TabIndex = 0
        Me.optFPFET1.TabStop = True
        Me.optFPFET1.Tag = "200"
        Me.optFPFET1.Text = "1"
        Me.optFPFET1.UseVisualStyleBackColor = True
        '
        'chkBypass_ICHRG_AMPF
        '
        Me.chkBypass_ICHRG_AMPF.AutoSize = True
        Me.chkBypass_ICHRG_AMPF.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBypass_ICHRG_AMPF.ForeColor = System.Drawing.Color.Blue
        Me.chkBypass_ICHRG_AMPF.HiddenInGUI = False
        Me.chkBypass_ICHRG_AMPF.SettingIndex = 0
        Me.chkBypass_ICHRG_AMPF.InversePolarity = False
        Me.chkBypass_ICHRG_AMPF.Location = New System.Drawing.Point(458, 422)
        Me.chkBypass_ICHRG_AMPF.Name = "chkBypass_ICHRG_AMPF"
        Me.chkBypass_ICHRG_AMPF.NumOfBits = 0
        Me.chkBypass_ICHRG_AMPF.PartFamilyList = Nothing
        Me.chkBypass_ICHRG_AMPF.PartModule = Nothing
        Me.chkBypass_ICHRG_AMPF.Register = CType(0, Long)
        Me.chkBypass_ICHRG_AMPF.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBypass_ICHRG_AMPF.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBypass_ICHRG_AMPF.Size = New System.Drawing.Size(152, 17)
        Me.chkBypass_ICHRG_AMPF.StartingBit = 0
        Me.chkBypass_ICHRG_AMPF.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBypass_ICHRG_AMPF.TabIndex = 7
        Me.chkBypass_ICHRG_AMPF.Text = "chkBypass_ICHRG_AMPF"
        Me.chkBypass_ICHRG_AMPF.UseVisualStyleBackColor = True
        '
        'chkDisableFastVirtualDiode
        '
        Me.chkDisableFastVirtualDiode.AutoSize = True
        Me.chkDisableFastVirtualDiode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableFastVirtualDiode.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableFastVirtualDiode.HiddenInGUI = False
        Me.chkDisableFastVirtualDiode.SettingIndex = 0
        Me.chkDisableFastVirtualDiode.InversePolarity = False
        Me.chkDisableFastVirtualDiode.Location = New System.Drawing.Point(458, 445)
        Me.chkDisableFastVirtualDiode.Name = "chkDisableFastVirtualDiode"
        Me.chkDisableFastVirtualDiode.NumOfBits = 0
        Me.chkDisableFastVirtualDiode.PartFamilyList = Nothing
        Me.chkDisableFastVirtualDiode.PartModule = Nothing
        Me.chkDisableFastVirtualDiode.Register = CType(0, Long)
        Me.chkDisableFastVirtualDiode.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableFastVirtualDiode.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableFastVirtualDiode.Size = New System.Drawing.Size(192, 17)
        Me.chkDisableFastVirtualDiode.StartingBit = 0
        Me.chkDisableFastVirtualDiode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableFastVirtualDiode.TabIndex = 8
        Me.chkDisableFastVirtualDiode.Text = "chkDisableFastVirtualDiode"
        Me.chkDisableFastVirtualDiode.UseVisualStyleBackColor = True
        '
        'pnlFullOnHyst
        '
        Me.pnlFullOnHyst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFullOnHyst.Controls.Add(Me.optFullOnHyst0)
        Me.pnlFullOnHyst.Controls.Add(Me.Label211)
        Me.pnlFullOnHyst.Controls.Add(Me.optFullOnHyst1)
        Me.pnlFullOnHyst.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFullOnHyst.HiddenInGUI = False
        Me.pnlFullOnHyst.Location = New System.Drawing.Point(452, 300)
        Me.pnlFullOnHyst.Name = "pnlFullOnHyst"
        Me.pnlFullOnHyst.NumOfBits = 0
        Me.pnlFullOnHyst.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFullOnHyst.PartFamilyList = Nothing
        Me.pnlFullOnHyst.PartModule = Nothing
        Me.pnlFullOnHyst.Register = CType(0, Long)
        Me.pnlFullOnHyst.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFullOnHyst.SettingIndex = 0
        Me.pnlFullOnHyst.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlFullOnHyst.Size = New System.Drawing.Size(310, 54)
        Me.pnlFullOnHyst.StartingBit = 0
        Me.pnlFullOnHyst.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFullOnHyst.TabIndex = 9
        '
        'optFullOnHyst0
        '
        Me.optFullOnHyst0.AutoSize = True
        Me.optFullOnHyst0.ForeColor = System.Drawing.Color.Blue
        Me.optFullOnHyst0.HiddenInGUI = False
        Me.optFullOnHyst0.SettingIndex = 0
        Me.optFullOnHyst0.Location = New System.Drawing.Point(8, 30)
        Me.optFullOnHyst0.Name = "optFullOnHyst0"
        Me.optFullOnHyst0.NumOfBits = 0
        Me.optFullOnHyst0.PartFamilyList = Nothing
        Me.optFullOnHyst0.PartModule = Nothing
        Me.optFullOnHyst0.Register = CType(0, Long)
        Me.optFullOnHyst0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFullOnHyst0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFullOnHyst0.Size = New System.Drawing.Size(32, 17)
        Me.optFullOnHyst0.StartingBit = 0
        Me.optFullOnHyst0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFullOnHyst0.TabIndex = 11
        Me.optFullOnHyst0.TabStop = True
        Me.optFullOnHyst0.Tag = "100"
        Me.optFullOnHyst0.Text = "0"
        Me.optFullOnHyst0.UseVisualStyleBackColor = True
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.LightCyan
        Me.Label211.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label211.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Blue
        Me.Label211.Location = New System.Drawing.Point(3, 3)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(302, 24)
        Me.Label211.TabIndex = 8
        Me.Label211.Text = "pnlFullOnHyst"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFullOnHyst1
        '
        Me.optFullOnHyst1.AutoSize = True
        Me.optFullOnHyst1.ForeColor = System.Drawing.Color.Blue
        Me.optFullOnHyst1.HiddenInGUI = False
        Me.optFullOnHyst1.SettingIndex = 0
        Me.optFullOnHyst1.Location = New System.Drawing.Point(141, 31)
        Me.optFullOnHyst1.Name = "optFullOnHyst1"
        Me.optFullOnHyst1.NumOfBits = 0
        Me.optFullOnHyst1.PartFamilyList = Nothing
        Me.optFullOnHyst1.PartModule = Nothing
        Me.optFullOnHyst1.Register = CType(0, Long)
        Me.optFullOnHyst1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFullOnHyst1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFullOnHyst1.Size = New System.Drawing.Size(32, 17)
        Me.optFullOnHyst1.StartingBit = 0
        Me.optFullOnHyst1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFullOnHyst1.TabIndex = 0
        Me.optFullOnHyst1.TabStop = True
        Me.optFullOnHyst1.Tag = "200"
        Me.optFullOnHyst1.Text = "1"
        Me.optFullOnHyst1.UseVisualStyleBackColor = True
        '
        'pnlBuckVoltageRefFullOn
        '
        Me.pnlBuckVoltageRefFullOn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBuckVoltageRefFullOn.Controls.Add(Me.optBuckVoltageRefFullOn0)
        Me.pnlBuckVoltageRefFullOn.Controls.Add(Me.Label207)
        Me.pnlBuckVoltageRefFullOn.Controls.Add(Me.optBuckVoltageRefFullOn1)
        Me.pnlBuckVoltageRefFullOn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBuckVoltageRefFullOn.HiddenInGUI = False
        Me.pnlBuckVoltageRefFullOn.Location = New System.Drawing.Point(452, 360)
        Me.pnlBuckVoltageRefFullOn.Name = "pnlBuckVoltageRefFullOn"
        Me.pnlBuckVoltageRefFullOn.NumOfBits = 0
        Me.pnlBuckVoltageRefFullOn.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBuckVoltageRefFullOn.PartFamilyList = Nothing
        Me.pnlBuckVoltageRefFullOn.PartModule = Nothing
        Me.pnlBuckVoltageRefFullOn.Register = CType(0, Long)
        Me.pnlBuckVoltageRefFullOn.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBuckVoltageRefFullOn.SettingIndex = 0
        Me.pnlBuckVoltageRefFullOn.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBuckVoltageRefFullOn.Size = New System.Drawing.Size(310, 54)
        Me.pnlBuckVoltageRefFullOn.StartingBit = 0
        Me.pnlBuckVoltageRefFullOn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBuckVoltageRefFullOn.TabIndex = 10
        '
        'optBuckVoltageRefFullOn0
        '
        Me.optBuckVoltageRefFullOn0.AutoSize = True
        Me.optBuckVoltageRefFullOn0.ForeColor = System.Drawing.Color.Blue
        Me.optBuckVoltageRefFullOn0.HiddenInGUI = False
        Me.optBuckVoltageRefFullOn0.SettingIndex = 0
        Me.optBuckVoltageRefFullOn0.Location = New System.Drawing.Point(8, 30)
        Me.optBuckVoltageRefFullOn0.Name = "optBuckVoltageRefFullOn0"
        Me.optBuckVoltageRefFullOn0.NumOfBits = 0
        Me.optBuckVoltageRefFullOn0.PartFamilyList = Nothing
        Me.optBuckVoltageRefFullOn0.PartModule = Nothing
        Me.optBuckVoltageRefFullOn0.Register = CType(0, Long)
        Me.optBuckVoltageRefFullOn0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckVoltageRefFullOn0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckVoltageRefFullOn0.Size = New System.Drawing.Size(32, 17)
        Me.optBuckVoltageRefFullOn0.StartingBit = 0
        Me.optBuckVoltageRefFullOn0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckVoltageRefFullOn0.TabIndex = 11
        Me.optBuckVoltageRefFullOn0.TabStop = True
        Me.optBuckVoltageRefFullOn0.Tag = "100"
        Me.optBuckVoltageRefFullOn0.Text = "0"
        Me.optBuckVoltageRefFullOn0.UseVisualStyleBackColor = True
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.LightCyan
        Me.Label207.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label207.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Blue
        Me.Label207.Location = New System.Drawing.Point(3, 3)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(302, 24)
        Me.Label207.TabIndex = 8
        Me.Label207.Text = "pnlBuckVoltageRefFullOn"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBuckVoltageRefFullOn1
        '
        Me.optBuckVoltageRefFullOn1.AutoSize = True
        Me.optBuckVoltageRefFullOn1.ForeColor = System.Drawing.Color.Blue
        Me.optBuckVoltageRefFullOn1.HiddenInGUI = False
        Me.optBuckVoltageRefFullOn1.SettingIndex = 0
        Me.optBuckVoltageRefFullOn1.Location = New System.Drawing.Point(141, 31)
        Me.optBuckVoltageRefFullOn1.Name = "optBuckVoltageRefFullOn1"
        Me.optBuckVoltageRefFullOn1.NumOfBits = 0
        Me.optBuckVoltageRefFullOn1.PartFamilyList = Nothing
        Me.optBuckVoltageRefFullOn1.PartModule = Nothing
        Me.optBuckVoltageRefFullOn1.Register = CType(0, Long)
        Me.optBuckVoltageRefFullOn1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckVoltageRefFullOn1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckVoltageRefFullOn1.Size = New System.Drawing.Size(32, 17)
        Me.optBuckVoltageRefFullOn1.StartingBit = 0
        Me.optBuckVoltageRefFullOn1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckVoltageRefFullOn1.TabIndex = 0
        Me.optBuckVoltageRefFullOn1.TabStop = True
        Me.optBuckVoltageRefFullOn1.Tag = "200"
        Me.optBuckVoltageRefFullOn1.Text = "1"
        Me.optBuckVoltageRefFullOn1.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkDVBATLowAssertionEnable)
        Me.GroupBox7.Controls.Add(Me.chkAllowShipShdn)
        Me.GroupBox7.Controls.Add(Me.chkQuickstartOTG)
        Me.GroupBox7.Controls.Add(Me.chkEnableOTGTLIM)
        Me.GroupBox7.Location = New System.Drawing.Point(452, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(310, 110)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "OTG/BATIF Config"
        '
        'chkDVBATLowAssertionEnable
        '
        Me.chkDVBATLowAssertionEnable.AutoSize = True
        Me.chkDVBATLowAssertionEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDVBATLowAssertionEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkDVBATLowAssertionEnable.HiddenInGUI = False
        Me.chkDVBATLowAssertionEnable.SettingIndex = 0
        Me.chkDVBATLowAssertionEnable.InversePolarity = False
        Me.chkDVBATLowAssertionEnable.Location = New System.Drawing.Point(15, 20)
        Me.chkDVBATLowAssertionEnable.Name = "chkDVBATLowAssertionEnable"
        Me.chkDVBATLowAssertionEnable.NumOfBits = 0
        Me.chkDVBATLowAssertionEnable.PartFamilyList = Nothing
        Me.chkDVBATLowAssertionEnable.PartModule = Nothing
        Me.chkDVBATLowAssertionEnable.Register = CType(0, Long)
        Me.chkDVBATLowAssertionEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDVBATLowAssertionEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDVBATLowAssertionEnable.Size = New System.Drawing.Size(192, 17)
        Me.chkDVBATLowAssertionEnable.StartingBit = 0
        Me.chkDVBATLowAssertionEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDVBATLowAssertionEnable.TabIndex = 0
        Me.chkDVBATLowAssertionEnable.Text = "chkDVBATLowAssertionEnable"
        Me.chkDVBATLowAssertionEnable.UseVisualStyleBackColor = True
        '
        'chkAllowShipShdn
        '
        Me.chkAllowShipShdn.AutoSize = True
        Me.chkAllowShipShdn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllowShipShdn.ForeColor = System.Drawing.Color.Blue
        Me.chkAllowShipShdn.HiddenInGUI = False
        Me.chkAllowShipShdn.SettingIndex = 0
        Me.chkAllowShipShdn.InversePolarity = False
        Me.chkAllowShipShdn.Location = New System.Drawing.Point(15, 42)
        Me.chkAllowShipShdn.Name = "chkAllowShipShdn"
        Me.chkAllowShipShdn.NumOfBits = 0
        Me.chkAllowShipShdn.PartFamilyList = Nothing
        Me.chkAllowShipShdn.PartModule = Nothing
        Me.chkAllowShipShdn.Register = CType(0, Long)
        Me.chkAllowShipShdn.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAllowShipShdn.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkAllowShipShdn.Size = New System.Drawing.Size(124, 17)
        Me.chkAllowShipShdn.StartingBit = 0
        Me.chkAllowShipShdn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAllowShipShdn.TabIndex = 1
        Me.chkAllowShipShdn.Text = "chkAllowShipShdn"
        Me.chkAllowShipShdn.UseVisualStyleBackColor = True
        '
        'chkQuickstartOTG
        '
        Me.chkQuickstartOTG.AutoSize = True
        Me.chkQuickstartOTG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkQuickstartOTG.ForeColor = System.Drawing.Color.Blue
        Me.chkQuickstartOTG.HiddenInGUI = False
        Me.chkQuickstartOTG.SettingIndex = 0
        Me.chkQuickstartOTG.InversePolarity = False
        Me.chkQuickstartOTG.Location = New System.Drawing.Point(15, 64)
        Me.chkQuickstartOTG.Name = "chkQuickstartOTG"
        Me.chkQuickstartOTG.NumOfBits = 0
        Me.chkQuickstartOTG.PartFamilyList = Nothing
        Me.chkQuickstartOTG.PartModule = Nothing
        Me.chkQuickstartOTG.Register = CType(0, Long)
        Me.chkQuickstartOTG.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkQuickstartOTG.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkQuickstartOTG.Size = New System.Drawing.Size(124, 17)
        Me.chkQuickstartOTG.StartingBit = 0
        Me.chkQuickstartOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkQuickstartOTG.TabIndex = 2
        Me.chkQuickstartOTG.Text = "chkQuickstartOTG"
        Me.chkQuickstartOTG.UseVisualStyleBackColor = True
        '
        'chkEnableOTGTLIM
        '
        Me.chkEnableOTGTLIM.AutoSize = True
        Me.chkEnableOTGTLIM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableOTGTLIM.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableOTGTLIM.HiddenInGUI = False
        Me.chkEnableOTGTLIM.SettingIndex = 0
        Me.chkEnableOTGTLIM.InversePolarity = False
        Me.chkEnableOTGTLIM.Location = New System.Drawing.Point(15, 86)
        Me.chkEnableOTGTLIM.Name = "chkEnableOTGTLIM"
        Me.chkEnableOTGTLIM.NumOfBits = 0
        Me.chkEnableOTGTLIM.PartFamilyList = Nothing
        Me.chkEnableOTGTLIM.PartModule = Nothing
        Me.chkEnableOTGTLIM.Register = CType(0, Long)
        Me.chkEnableOTGTLIM.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableOTGTLIM.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEnableOTGTLIM.Size = New System.Drawing.Size(124, 17)
        Me.chkEnableOTGTLIM.StartingBit = 0
        Me.chkEnableOTGTLIM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableOTGTLIM.TabIndex = 3
        Me.chkEnableOTGTLIM.Text = "chkEnableOTGTLIM"
        Me.chkEnableOTGTLIM.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.pnlSwitchRef)
        Me.GroupBox6.Controls.Add(Me.chkInternalPinSnsGain)
        Me.GroupBox6.Location = New System.Drawing.Point(452, 125)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(310, 106)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Switcher Config"
        '
        'pnlSwitchRef
        '
        Me.pnlSwitchRef.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSwitchRef.Controls.Add(Me.optSwitchRef0)
        Me.pnlSwitchRef.Controls.Add(Me.Label31)
        Me.pnlSwitchRef.Controls.Add(Me.optSwitchRef1)
        Me.pnlSwitchRef.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSwitchRef.HiddenInGUI = False
        Me.pnlSwitchRef.Location = New System.Drawing.Point(15, 20)
        Me.pnlSwitchRef.Name = "pnlSwitchRef"
        Me.pnlSwitchRef.NumOfBits = 0
        Me.pnlSwitchRef.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSwitchRef.PartFamilyList = Nothing
        Me.pnlSwitchRef.PartModule = Nothing
        Me.pnlSwitchRef.Register = CType(0, Long)
        Me.pnlSwitchRef.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSwitchRef.SettingIndex = 0
        Me.pnlSwitchRef.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSwitchRef.Size = New System.Drawing.Size(280, 54)
        Me.pnlSwitchRef.StartingBit = 0
        Me.pnlSwitchRef.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSwitchRef.TabIndex = 0
        '
        'optSwitchRef0
        '
        Me.optSwitchRef0.AutoSize = True
        Me.optSwitchRef0.ForeColor = System.Drawing.Color.Blue
        Me.optSwitchRef0.HiddenInGUI = False
        Me.optSwitchRef0.SettingIndex = 0
        Me.optSwitchRef0.Location = New System.Drawing.Point(8, 30)
        Me.optSwitchRef0.Name = "optSwitchRef0"
        Me.optSwitchRef0.NumOfBits = 0
        Me.optSwitchRef0.PartFamilyList = Nothing
        Me.optSwitchRef0.PartModule = Nothing
        Me.optSwitchRef0.Register = CType(0, Long)
        Me.optSwitchRef0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitchRef0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitchRef0.Size = New System.Drawing.Size(32, 17)
        Me.optSwitchRef0.StartingBit = 0
        Me.optSwitchRef0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitchRef0.TabIndex = 11
        Me.optSwitchRef0.TabStop = True
        Me.optSwitchRef0.Tag = "100"
        Me.optSwitchRef0.Text = "0"
        Me.optSwitchRef0.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.LightCyan
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(3, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(272, 24)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "pnlSwitchRef"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSwitchRef1
        '
        Me.optSwitchRef1.AutoSize = True
        Me.optSwitchRef1.ForeColor = System.Drawing.Color.Blue
        Me.optSwitchRef1.HiddenInGUI = False
        Me.optSwitchRef1.SettingIndex = 0
        Me.optSwitchRef1.Location = New System.Drawing.Point(141, 31)
        Me.optSwitchRef1.Name = "optSwitchRef1"
        Me.optSwitchRef1.NumOfBits = 0
        Me.optSwitchRef1.PartFamilyList = Nothing
        Me.optSwitchRef1.PartModule = Nothing
        Me.optSwitchRef1.Register = CType(0, Long)
        Me.optSwitchRef1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitchRef1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitchRef1.Size = New System.Drawing.Size(32, 17)
        Me.optSwitchRef1.StartingBit = 0
        Me.optSwitchRef1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitchRef1.TabIndex = 0
        Me.optSwitchRef1.TabStop = True
        Me.optSwitchRef1.Tag = "200"
        Me.optSwitchRef1.Text = "1"
        Me.optSwitchRef1.UseVisualStyleBackColor = True
        '
        'chkInternalPinSnsGain
        '
        Me.chkInternalPinSnsGain.AutoSize = True
        Me.chkInternalPinSnsGain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInternalPinSnsGain.ForeColor = System.Drawing.Color.Blue
        Me.chkInternalPinSnsGain.HiddenInGUI = False
        Me.chkInternalPinSnsGain.SettingIndex = 0
        Me.chkInternalPinSnsGain.InversePolarity = False
        Me.chkInternalPinSnsGain.Location = New System.Drawing.Point(15, 80)
        Me.chkInternalPinSnsGain.Name = "chkInternalPinSnsGain"
        Me.chkInternalPinSnsGain.NumOfBits = 0
        Me.chkInternalPinSnsGain.PartFamilyList = Nothing
        Me.chkInternalPinSnsGain.PartModule = Nothing
        Me.chkInternalPinSnsGain.Register = CType(0, Long)
        Me.chkInternalPinSnsGain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkInternalPinSnsGain.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkInternalPinSnsGain.Size = New System.Drawing.Size(158, 17)
        Me.chkInternalPinSnsGain.StartingBit = 0
        Me.chkInternalPinSnsGain.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkInternalPinSnsGain.TabIndex = 1
        Me.chkInternalPinSnsGain.Text = "chkInternalPinSnsGain"
        Me.chkInternalPinSnsGain.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkJEITA_EN_FVCOMP_IN_CV)
        Me.GroupBox5.Controls.Add(Me.chkCC_STATE_TAPER_EN_INT)
        Me.GroupBox5.Controls.Add(Me.chkCC_STATE_INVALID_EN_INT)
        Me.GroupBox5.Controls.Add(Me.chkCC_STATE_TERMINATE_EN_INT)
        Me.GroupBox5.Controls.Add(Me.chkCC_STATE_PRECHARGE_EN_INT)
        Me.GroupBox5.Controls.Add(Me.chkCC_STATE_FAST_EN_INT)
        Me.GroupBox5.Controls.Add(Me.chkCC_STATE_FULLON_EN_INT)
        Me.GroupBox5.Controls.Add(Me.chkTERM_QUALIFY_0)
        Me.GroupBox5.Controls.Add(Me.chkChargerAddnl300msHoldoffTimerEn)
        Me.GroupBox5.Controls.Add(Me.chkCC_STATE_TRICKLE_EN_INT)
        Me.GroupBox5.Controls.Add(Me.chkTERM_QUALIFY_4)
        Me.GroupBox5.Controls.Add(Me.chkTERM_QUALIFY_3)
        Me.GroupBox5.Controls.Add(Me.chkTERM_QUALIFY_2)
        Me.GroupBox5.Controls.Add(Me.pnlTaperLowDeglitchTimeout)
        Me.GroupBox5.Controls.Add(Me.chkErrorBMAEnInt)
        Me.GroupBox5.Controls.Add(Me.chkErrorSafetyTimerEnInt)
        Me.GroupBox5.Controls.Add(Me.chkErrorBATOVEnInt)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 9)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(430, 461)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Charger Config"
        '
        'chkJEITA_EN_FVCOMP_IN_CV
        '
        Me.chkJEITA_EN_FVCOMP_IN_CV.AutoSize = True
        Me.chkJEITA_EN_FVCOMP_IN_CV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkJEITA_EN_FVCOMP_IN_CV.ForeColor = System.Drawing.Color.Blue
        Me.chkJEITA_EN_FVCOMP_IN_CV.HiddenInGUI = False
        Me.chkJEITA_EN_FVCOMP_IN_CV.SettingIndex = 0
        Me.chkJEITA_EN_FVCOMP_IN_CV.InversePolarity = False
        Me.chkJEITA_EN_FVCOMP_IN_CV.Location = New System.Drawing.Point(16, 420)
        Me.chkJEITA_EN_FVCOMP_IN_CV.Name = "chkJEITA_EN_FVCOMP_IN_CV"
        Me.chkJEITA_EN_FVCOMP_IN_CV.NumOfBits = 0
        Me.chkJEITA_EN_FVCOMP_IN_CV.PartFamilyList = Nothing
        Me.chkJEITA_EN_FVCOMP_IN_CV.PartModule = Nothing
        Me.chkJEITA_EN_FVCOMP_IN_CV.Register = CType(0, Long)
        Me.chkJEITA_EN_FVCOMP_IN_CV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkJEITA_EN_FVCOMP_IN_CV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkJEITA_EN_FVCOMP_IN_CV.Size = New System.Drawing.Size(179, 17)
        Me.chkJEITA_EN_FVCOMP_IN_CV.StartingBit = 0
        Me.chkJEITA_EN_FVCOMP_IN_CV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkJEITA_EN_FVCOMP_IN_CV.TabIndex = 278
        Me.chkJEITA_EN_FVCOMP_IN_CV.Text = "chkJEITA_EN_FVCOMP_IN_CV"
        Me.chkJEITA_EN_FVCOMP_IN_CV.UseVisualStyleBackColor = True
    End Sub

End Class
