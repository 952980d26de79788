Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        '
        'chkWiPwrBuckHoldOffModeEnabled
        '
        Me.chkWiPwrBuckHoldOffModeEnabled.Name = "chkWiPwrBuckHoldOffModeEnabled"
        Me.chkWiPwrBuckHoldOffModeEnabled.NumOfBits = 0
        Me.chkWiPwrBuckHoldOffModeEnabled.PartFamilyList = Nothing
        Me.chkWiPwrBuckHoldOffModeEnabled.PartModule = Nothing
        Me.chkWiPwrBuckHoldOffModeEnabled.Register = CType(0, Long)
        Me.chkWiPwrBuckHoldOffModeEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkWiPwrBuckHoldOffModeEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkWiPwrBuckHoldOffModeEnabled.Size = New System.Drawing.Size(226, 17)
        Me.chkWiPwrBuckHoldOffModeEnabled.StartingBit = 0
        Me.chkWiPwrBuckHoldOffModeEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkWiPwrBuckHoldOffModeEnabled.TabIndex = 214
        Me.chkWiPwrBuckHoldOffModeEnabled.Text = "chkWiPwrBuckHoldOffModeEnabled"
        Me.chkWiPwrBuckHoldOffModeEnabled.UseVisualStyleBackColor = True
        '
        'pnlWiPwrIRQTimer
        '
        Me.pnlWiPwrIRQTimer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer4)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer7)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer6)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer5)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer0)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer3)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.Label166)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer2)
        Me.pnlWiPwrIRQTimer.Controls.Add(Me.optWiPwrIRQTimer1)
        Me.pnlWiPwrIRQTimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlWiPwrIRQTimer.HiddenInGUI = False
        Me.pnlWiPwrIRQTimer.Location = New System.Drawing.Point(24, 21)
        Me.pnlWiPwrIRQTimer.Name = "pnlWiPwrIRQTimer"
        Me.pnlWiPwrIRQTimer.NumOfBits = 0
        Me.pnlWiPwrIRQTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlWiPwrIRQTimer.PartFamilyList = Nothing
        Me.pnlWiPwrIRQTimer.PartModule = Nothing
        Me.pnlWiPwrIRQTimer.Register = CType(0, Long)
        Me.pnlWiPwrIRQTimer.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlWiPwrIRQTimer.SettingIndex = 0
        Me.pnlWiPwrIRQTimer.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlWiPwrIRQTimer.Size = New System.Drawing.Size(396, 85)
        Me.pnlWiPwrIRQTimer.StartingBit = 0
        Me.pnlWiPwrIRQTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlWiPwrIRQTimer.TabIndex = 160
        '
        'optWiPwrIRQTimer4
        '
        Me.optWiPwrIRQTimer4.AutoSize = True
        Me.optWiPwrIRQTimer4.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer4.HiddenInGUI = False
        Me.optWiPwrIRQTimer4.Location = New System.Drawing.Point(192, 36)
        Me.optWiPwrIRQTimer4.Name = "optWiPwrIRQTimer4"
        Me.optWiPwrIRQTimer4.NumOfBits = 0
        Me.optWiPwrIRQTimer4.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer4.PartModule = Nothing
        Me.optWiPwrIRQTimer4.Register = CType(0, Long)
        Me.optWiPwrIRQTimer4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer4.SettingIndex = 0
        Me.optWiPwrIRQTimer4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer4.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer4.StartingBit = 0
        Me.optWiPwrIRQTimer4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer4.TabIndex = 15
        Me.optWiPwrIRQTimer4.TabStop = True
        Me.optWiPwrIRQTimer4.Tag = "100"
        Me.optWiPwrIRQTimer4.Text = "4"
        Me.optWiPwrIRQTimer4.UseVisualStyleBackColor = True
        '
        'optWiPwrIRQTimer7
        '
        Me.optWiPwrIRQTimer7.AutoSize = True
        Me.optWiPwrIRQTimer7.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer7.HiddenInGUI = False
        Me.optWiPwrIRQTimer7.Location = New System.Drawing.Point(284, 60)
        Me.optWiPwrIRQTimer7.Name = "optWiPwrIRQTimer7"
        Me.optWiPwrIRQTimer7.NumOfBits = 0
        Me.optWiPwrIRQTimer7.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer7.PartModule = Nothing
        Me.optWiPwrIRQTimer7.Register = CType(0, Long)
        Me.optWiPwrIRQTimer7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer7.SettingIndex = 0
        Me.optWiPwrIRQTimer7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer7.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer7.StartingBit = 0
        Me.optWiPwrIRQTimer7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer7.TabIndex = 14
        Me.optWiPwrIRQTimer7.TabStop = True
        Me.optWiPwrIRQTimer7.Tag = "400"
        Me.optWiPwrIRQTimer7.Text = "7"
        Me.optWiPwrIRQTimer7.UseVisualStyleBackColor = True
        '
        'optWiPwrIRQTimer6
        '
        Me.optWiPwrIRQTimer6.AutoSize = True
        Me.optWiPwrIRQTimer6.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer6.HiddenInGUI = False
        Me.optWiPwrIRQTimer6.Location = New System.Drawing.Point(284, 36)
        Me.optWiPwrIRQTimer6.Name = "optWiPwrIRQTimer6"
        Me.optWiPwrIRQTimer6.NumOfBits = 0
        Me.optWiPwrIRQTimer6.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer6.PartModule = Nothing
        Me.optWiPwrIRQTimer6.Register = CType(0, Long)
        Me.optWiPwrIRQTimer6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer6.SettingIndex = 0
        Me.optWiPwrIRQTimer6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer6.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer6.StartingBit = 0
        Me.optWiPwrIRQTimer6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer6.TabIndex = 13
        Me.optWiPwrIRQTimer6.TabStop = True
        Me.optWiPwrIRQTimer6.Tag = "300"
        Me.optWiPwrIRQTimer6.Text = "6"
        Me.optWiPwrIRQTimer6.UseVisualStyleBackColor = True
        '
        'optWiPwrIRQTimer5
        '
        Me.optWiPwrIRQTimer5.AutoSize = True
        Me.optWiPwrIRQTimer5.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer5.HiddenInGUI = False
        Me.optWiPwrIRQTimer5.Location = New System.Drawing.Point(192, 60)
        Me.optWiPwrIRQTimer5.Name = "optWiPwrIRQTimer5"
        Me.optWiPwrIRQTimer5.NumOfBits = 0
        Me.optWiPwrIRQTimer5.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer5.PartModule = Nothing
        Me.optWiPwrIRQTimer5.Register = CType(0, Long)
        Me.optWiPwrIRQTimer5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer5.SettingIndex = 0
        Me.optWiPwrIRQTimer5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer5.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer5.StartingBit = 0
        Me.optWiPwrIRQTimer5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer5.TabIndex = 12
        Me.optWiPwrIRQTimer5.TabStop = True
        Me.optWiPwrIRQTimer5.Tag = "200"
        Me.optWiPwrIRQTimer5.Text = "5"
        Me.optWiPwrIRQTimer5.UseVisualStyleBackColor = True
        '
        'optWiPwrIRQTimer0
        '
        Me.optWiPwrIRQTimer0.AutoSize = True
        Me.optWiPwrIRQTimer0.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer0.HiddenInGUI = False
        Me.optWiPwrIRQTimer0.Location = New System.Drawing.Point(8, 36)
        Me.optWiPwrIRQTimer0.Name = "optWiPwrIRQTimer0"
        Me.optWiPwrIRQTimer0.NumOfBits = 0
        Me.optWiPwrIRQTimer0.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer0.PartModule = Nothing
        Me.optWiPwrIRQTimer0.Register = CType(0, Long)
        Me.optWiPwrIRQTimer0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer0.SettingIndex = 0
        Me.optWiPwrIRQTimer0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer0.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer0.StartingBit = 0
        Me.optWiPwrIRQTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer0.TabIndex = 11
        Me.optWiPwrIRQTimer0.TabStop = True
        Me.optWiPwrIRQTimer0.Tag = "100"
        Me.optWiPwrIRQTimer0.Text = "0"
        Me.optWiPwrIRQTimer0.UseVisualStyleBackColor = True
        '
        'optWiPwrIRQTimer3
        '
        Me.optWiPwrIRQTimer3.AutoSize = True
        Me.optWiPwrIRQTimer3.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer3.HiddenInGUI = False
        Me.optWiPwrIRQTimer3.Location = New System.Drawing.Point(100, 60)
        Me.optWiPwrIRQTimer3.Name = "optWiPwrIRQTimer3"
        Me.optWiPwrIRQTimer3.NumOfBits = 0
        Me.optWiPwrIRQTimer3.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer3.PartModule = Nothing
        Me.optWiPwrIRQTimer3.Register = CType(0, Long)
        Me.optWiPwrIRQTimer3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer3.SettingIndex = 0
        Me.optWiPwrIRQTimer3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer3.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer3.StartingBit = 0
        Me.optWiPwrIRQTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer3.TabIndex = 2
        Me.optWiPwrIRQTimer3.TabStop = True
        Me.optWiPwrIRQTimer3.Tag = "400"
        Me.optWiPwrIRQTimer3.Text = "3"
        Me.optWiPwrIRQTimer3.UseVisualStyleBackColor = True
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.LightCyan
        Me.Label166.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label166.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(3, 3)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(388, 24)
        Me.Label166.TabIndex = 8
        Me.Label166.Text = "Wi Power IRQ Timer"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optWiPwrIRQTimer2
        '
        Me.optWiPwrIRQTimer2.AutoSize = True
        Me.optWiPwrIRQTimer2.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer2.HiddenInGUI = False
        Me.optWiPwrIRQTimer2.Location = New System.Drawing.Point(100, 36)
        Me.optWiPwrIRQTimer2.Name = "optWiPwrIRQTimer2"
        Me.optWiPwrIRQTimer2.NumOfBits = 0
        Me.optWiPwrIRQTimer2.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer2.PartModule = Nothing
        Me.optWiPwrIRQTimer2.Register = CType(0, Long)
        Me.optWiPwrIRQTimer2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer2.SettingIndex = 0
        Me.optWiPwrIRQTimer2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer2.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer2.StartingBit = 0
        Me.optWiPwrIRQTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer2.TabIndex = 1
        Me.optWiPwrIRQTimer2.TabStop = True
        Me.optWiPwrIRQTimer2.Tag = "300"
        Me.optWiPwrIRQTimer2.Text = "2"
        Me.optWiPwrIRQTimer2.UseVisualStyleBackColor = True
        '
        'optWiPwrIRQTimer1
        '
        Me.optWiPwrIRQTimer1.AutoSize = True
        Me.optWiPwrIRQTimer1.ForeColor = System.Drawing.Color.Blue
        Me.optWiPwrIRQTimer1.HiddenInGUI = False
        Me.optWiPwrIRQTimer1.Location = New System.Drawing.Point(8, 60)
        Me.optWiPwrIRQTimer1.Name = "optWiPwrIRQTimer1"
        Me.optWiPwrIRQTimer1.NumOfBits = 0
        Me.optWiPwrIRQTimer1.PartFamilyList = Nothing
        Me.optWiPwrIRQTimer1.PartModule = Nothing
        Me.optWiPwrIRQTimer1.Register = CType(0, Long)
        Me.optWiPwrIRQTimer1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optWiPwrIRQTimer1.SettingIndex = 0
        Me.optWiPwrIRQTimer1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optWiPwrIRQTimer1.Size = New System.Drawing.Size(32, 17)
        Me.optWiPwrIRQTimer1.StartingBit = 0
        Me.optWiPwrIRQTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optWiPwrIRQTimer1.TabIndex = 0
        Me.optWiPwrIRQTimer1.TabStop = True
        Me.optWiPwrIRQTimer1.Tag = "200"
        Me.optWiPwrIRQTimer1.Text = "1"
        Me.optWiPwrIRQTimer1.UseVisualStyleBackColor = True
        '
        'tabIRQ
        '
        Me.tabIRQ.Controls.Add(Me.Panel52)
        Me.tabIRQ.Controls.Add(Me.Panel10)
        Me.tabIRQ.Location = New System.Drawing.Point(4, 44)
        Me.tabIRQ.Name = "tabIRQ"
        Me.tabIRQ.Size = New System.Drawing.Size(788, 518)
        Me.tabIRQ.TabIndex = 23
        Me.tabIRQ.Text = "WD/STAT/IRQ"
        Me.tabIRQ.UseVisualStyleBackColor = True
        '
        'Panel52
        '
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.chkLEDBlinkingDurChgEnable)
        Me.Panel52.Controls.Add(Me.Label384)
        Me.Panel52.Controls.Add(Me.chkLEDBlinkingEnable)
        Me.Panel52.Location = New System.Drawing.Point(315, 10)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel52.Size = New System.Drawing.Size(461, 242)
        Me.Panel52.TabIndex = 211
        '
        'chkLEDBlinkingDurChgEnable
        '
        Me.chkLEDBlinkingDurChgEnable.AutoSize = True
        Me.chkLEDBlinkingDurChgEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLEDBlinkingDurChgEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkLEDBlinkingDurChgEnable.HiddenInGUI = False
        Me.chkLEDBlinkingDurChgEnable.InversePolarity = False
        Me.chkLEDBlinkingDurChgEnable.Location = New System.Drawing.Point(205, 34)
        Me.chkLEDBlinkingDurChgEnable.Name = "chkLEDBlinkingDurChgEnable"
        Me.chkLEDBlinkingDurChgEnable.NumOfBits = 0
        Me.chkLEDBlinkingDurChgEnable.PartFamilyList = Nothing
        Me.chkLEDBlinkingDurChgEnable.PartModule = Nothing
        Me.chkLEDBlinkingDurChgEnable.Register = CType(0, Long)
        Me.chkLEDBlinkingDurChgEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkLEDBlinkingDurChgEnable.SettingIndex = 0
        Me.chkLEDBlinkingDurChgEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLEDBlinkingDurChgEnable.Size = New System.Drawing.Size(195, 17)
        Me.chkLEDBlinkingDurChgEnable.StartingBit = 0
        Me.chkLEDBlinkingDurChgEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLEDBlinkingDurChgEnable.TabIndex = 212
        Me.chkLEDBlinkingDurChgEnable.Text = "chkLEDBlinkingDurChgEnable"
        Me.chkLEDBlinkingDurChgEnable.UseVisualStyleBackColor = True
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.LightCyan
        Me.Label384.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label384.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label384.ForeColor = System.Drawing.Color.Blue
        Me.Label384.Location = New System.Drawing.Point(3, 3)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(453, 24)
        Me.Label384.TabIndex = 8
        Me.Label384.Text = "LED Blinking Settings"
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkLEDBlinkingEnable
        '
        Me.chkLEDBlinkingEnable.AutoSize = True
        Me.chkLEDBlinkingEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLEDBlinkingEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkLEDBlinkingEnable.HiddenInGUI = False
        Me.chkLEDBlinkingEnable.InversePolarity = False
        Me.chkLEDBlinkingEnable.Location = New System.Drawing.Point(6, 34)
        Me.chkLEDBlinkingEnable.Name = "chkLEDBlinkingEnable"
        Me.chkLEDBlinkingEnable.NumOfBits = 0
        Me.chkLEDBlinkingEnable.PartFamilyList = Nothing
        Me.chkLEDBlinkingEnable.PartModule = Nothing
        Me.chkLEDBlinkingEnable.Register = CType(0, Long)
        Me.chkLEDBlinkingEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkLEDBlinkingEnable.SettingIndex = 0
        Me.chkLEDBlinkingEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLEDBlinkingEnable.Size = New System.Drawing.Size(151, 17)
        Me.chkLEDBlinkingEnable.StartingBit = 0
        Me.chkLEDBlinkingEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLEDBlinkingEnable.TabIndex = 210
        Me.chkLEDBlinkingEnable.Text = "chkLEDBlinkingEnable"
        Me.chkLEDBlinkingEnable.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.pnlBiteWDTimer)
        Me.Panel10.Controls.Add(Me.pnlBarkWDTimer)
        Me.Panel10.Controls.Add(Me.chkStopChgBiteWDogExpiryEnable)
        Me.Panel10.Controls.Add(Me.chkBiteWatchdogIntEnabled)
        Me.Panel10.Controls.Add(Me.chkBarkWatchdogIntEnabled)
        Me.Panel10.Controls.Add(Me.chkWatchdogTimerEnabled)
        Me.Panel10.Controls.Add(Me.pnlSnarlWDTimer)
        Me.Panel10.Controls.Add(Me.Label142)
        Me.Panel10.Controls.Add(Me.chkAFPWatchdogTimerEnabled)
        Me.Panel10.Location = New System.Drawing.Point(8, 10)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel10.Size = New System.Drawing.Size(298, 428)
        Me.Panel10.TabIndex = 196
        '
        'pnlBiteWDTimer
        '
        Me.pnlBiteWDTimer.Controls.Add(Me.optBiteWDTimer2)
        Me.pnlBiteWDTimer.Controls.Add(Me.optBiteWDTimer3)
        Me.pnlBiteWDTimer.Controls.Add(Me.optBiteWDTimer0)
        Me.pnlBiteWDTimer.Controls.Add(Me.Label382)
        Me.pnlBiteWDTimer.Controls.Add(Me.optBiteWDTimer1)
        Me.pnlBiteWDTimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBiteWDTimer.HiddenInGUI = False
        Me.pnlBiteWDTimer.Location = New System.Drawing.Point(6, 364)
        Me.pnlBiteWDTimer.Name = "pnlBiteWDTimer"
        Me.pnlBiteWDTimer.NumOfBits = 0
        Me.pnlBiteWDTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBiteWDTimer.PartFamilyList = Nothing
        Me.pnlBiteWDTimer.PartModule = Nothing
        Me.pnlBiteWDTimer.Register = CType(0, Long)
        Me.pnlBiteWDTimer.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBiteWDTimer.SettingIndex = 0
        Me.pnlBiteWDTimer.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBiteWDTimer.Size = New System.Drawing.Size(285, 57)
        Me.pnlBiteWDTimer.StartingBit = 0
        Me.pnlBiteWDTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBiteWDTimer.TabIndex = 190
        '
        'optBiteWDTimer2
        '
        Me.optBiteWDTimer2.AutoSize = True
        Me.optBiteWDTimer2.ForeColor = System.Drawing.Color.Blue
        Me.optBiteWDTimer2.HiddenInGUI = False
        Me.optBiteWDTimer2.Location = New System.Drawing.Point(152, 36)
        Me.optBiteWDTimer2.Name = "optBiteWDTimer2"
        Me.optBiteWDTimer2.NumOfBits = 0
        Me.optBiteWDTimer2.PartFamilyList = Nothing
        Me.optBiteWDTimer2.PartModule = Nothing
        Me.optBiteWDTimer2.Register = CType(0, Long)
        Me.optBiteWDTimer2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBiteWDTimer2.SettingIndex = 0
        Me.optBiteWDTimer2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBiteWDTimer2.Size = New System.Drawing.Size(32, 17)
        Me.optBiteWDTimer2.StartingBit = 0
        Me.optBiteWDTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBiteWDTimer2.TabIndex = 13
        Me.optBiteWDTimer2.TabStop = True
        Me.optBiteWDTimer2.Tag = "100"
        Me.optBiteWDTimer2.Text = "2"
        Me.optBiteWDTimer2.UseVisualStyleBackColor = True
        '
        'optBiteWDTimer3
        '
        Me.optBiteWDTimer3.AutoSize = True
        Me.optBiteWDTimer3.ForeColor = System.Drawing.Color.Blue
        Me.optBiteWDTimer3.HiddenInGUI = False
        Me.optBiteWDTimer3.Location = New System.Drawing.Point(224, 36)
        Me.optBiteWDTimer3.Name = "optBiteWDTimer3"
        Me.optBiteWDTimer3.NumOfBits = 0
        Me.optBiteWDTimer3.PartFamilyList = Nothing
        Me.optBiteWDTimer3.PartModule = Nothing
        Me.optBiteWDTimer3.Register = CType(0, Long)
        Me.optBiteWDTimer3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBiteWDTimer3.SettingIndex = 0
        Me.optBiteWDTimer3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBiteWDTimer3.Size = New System.Drawing.Size(32, 17)
        Me.optBiteWDTimer3.StartingBit = 0
        Me.optBiteWDTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBiteWDTimer3.TabIndex = 12
        Me.optBiteWDTimer3.TabStop = True
        Me.optBiteWDTimer3.Tag = "200"
        Me.optBiteWDTimer3.Text = "3"
        Me.optBiteWDTimer3.UseVisualStyleBackColor = True
        '
        'optBiteWDTimer0
        '
        Me.optBiteWDTimer0.AutoSize = True
        Me.optBiteWDTimer0.ForeColor = System.Drawing.Color.Blue
        Me.optBiteWDTimer0.HiddenInGUI = False
        Me.optBiteWDTimer0.Location = New System.Drawing.Point(8, 36)
        Me.optBiteWDTimer0.Name = "optBiteWDTimer0"
        Me.optBiteWDTimer0.NumOfBits = 0
        Me.optBiteWDTimer0.PartFamilyList = Nothing
        Me.optBiteWDTimer0.PartModule = Nothing
        Me.optBiteWDTimer0.Register = CType(0, Long)
        Me.optBiteWDTimer0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBiteWDTimer0.SettingIndex = 0
        Me.optBiteWDTimer0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBiteWDTimer0.Size = New System.Drawing.Size(32, 17)
        Me.optBiteWDTimer0.StartingBit = 0
        Me.optBiteWDTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBiteWDTimer0.TabIndex = 11
        Me.optBiteWDTimer0.TabStop = True
        Me.optBiteWDTimer0.Tag = "100"
        Me.optBiteWDTimer0.Text = "0"
        Me.optBiteWDTimer0.UseVisualStyleBackColor = True
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.LightCyan
        Me.Label382.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label382.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label382.ForeColor = System.Drawing.Color.Blue
        Me.Label382.Location = New System.Drawing.Point(3, 3)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(279, 24)
        Me.Label382.TabIndex = 8
        Me.Label382.Text = "pnlBiteWDTimer"
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBiteWDTimer1
        '
        Me.optBiteWDTimer1.AutoSize = True
        Me.optBiteWDTimer1.ForeColor = System.Drawing.Color.Blue
        Me.optBiteWDTimer1.HiddenInGUI = False
        Me.optBiteWDTimer1.Location = New System.Drawing.Point(80, 36)
        Me.optBiteWDTimer1.Name = "optBiteWDTimer1"
        Me.optBiteWDTimer1.NumOfBits = 0
        Me.optBiteWDTimer1.PartFamilyList = Nothing
        Me.optBiteWDTimer1.PartModule = Nothing
        Me.optBiteWDTimer1.Register = CType(0, Long)
        Me.optBiteWDTimer1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBiteWDTimer1.SettingIndex = 0
        Me.optBiteWDTimer1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBiteWDTimer1.Size = New System.Drawing.Size(32, 17)
        Me.optBiteWDTimer1.StartingBit = 0
        Me.optBiteWDTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBiteWDTimer1.TabIndex = 0
        Me.optBiteWDTimer1.TabStop = True
        Me.optBiteWDTimer1.Tag = "200"
        Me.optBiteWDTimer1.Text = "1"
        Me.optBiteWDTimer1.UseVisualStyleBackColor = True
        '
        'pnlBarkWDTimer
        '
        Me.pnlBarkWDTimer.Controls.Add(Me.optBarkWDTimer2)
        Me.pnlBarkWDTimer.Controls.Add(Me.optBarkWDTimer3)
        Me.pnlBarkWDTimer.Controls.Add(Me.optBarkWDTimer0)
        Me.pnlBarkWDTimer.Controls.Add(Me.Label168)
        Me.pnlBarkWDTimer.Controls.Add(Me.optBarkWDTimer1)
        Me.pnlBarkWDTimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBarkWDTimer.HiddenInGUI = False
        Me.pnlBarkWDTimer.Location = New System.Drawing.Point(6, 300)
        Me.pnlBarkWDTimer.Name = "pnlBarkWDTimer"
        Me.pnlBarkWDTimer.NumOfBits = 0
        Me.pnlBarkWDTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBarkWDTimer.PartFamilyList = Nothing
        Me.pnlBarkWDTimer.PartModule = Nothing
        Me.pnlBarkWDTimer.Register = CType(0, Long)
        Me.pnlBarkWDTimer.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBarkWDTimer.SettingIndex = 0
        Me.pnlBarkWDTimer.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBarkWDTimer.Size = New System.Drawing.Size(285, 57)
        Me.pnlBarkWDTimer.StartingBit = 0
        Me.pnlBarkWDTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBarkWDTimer.TabIndex = 189
        '
        'optBarkWDTimer2
        '
        Me.optBarkWDTimer2.AutoSize = True
        Me.optBarkWDTimer2.ForeColor = System.Drawing.Color.Blue
        Me.optBarkWDTimer2.HiddenInGUI = False
        Me.optBarkWDTimer2.Location = New System.Drawing.Point(152, 36)
        Me.optBarkWDTimer2.Name = "optBarkWDTimer2"
        Me.optBarkWDTimer2.NumOfBits = 0
        Me.optBarkWDTimer2.PartFamilyList = Nothing
        Me.optBarkWDTimer2.PartModule = Nothing
        Me.optBarkWDTimer2.Register = CType(0, Long)
        Me.optBarkWDTimer2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBarkWDTimer2.SettingIndex = 0
        Me.optBarkWDTimer2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBarkWDTimer2.Size = New System.Drawing.Size(32, 17)
        Me.optBarkWDTimer2.StartingBit = 0
        Me.optBarkWDTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBarkWDTimer2.TabIndex = 13
        Me.optBarkWDTimer2.TabStop = True
        Me.optBarkWDTimer2.Tag = "100"
        Me.optBarkWDTimer2.Text = "2"
        Me.optBarkWDTimer2.UseVisualStyleBackColor = True
        '
        'optBarkWDTimer3
        '
        Me.optBarkWDTimer3.AutoSize = True
        Me.optBarkWDTimer3.ForeColor = System.Drawing.Color.Blue
        Me.optBarkWDTimer3.HiddenInGUI = False
        Me.optBarkWDTimer3.Location = New System.Drawing.Point(224, 36)
        Me.optBarkWDTimer3.Name = "optBarkWDTimer3"
        Me.optBarkWDTimer3.NumOfBits = 0
        Me.optBarkWDTimer3.PartFamilyList = Nothing
        Me.optBarkWDTimer3.PartModule = Nothing
        Me.optBarkWDTimer3.Register = CType(0, Long)
        Me.optBarkWDTimer3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBarkWDTimer3.SettingIndex = 0
        Me.optBarkWDTimer3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBarkWDTimer3.Size = New System.Drawing.Size(32, 17)
        Me.optBarkWDTimer3.StartingBit = 0
        Me.optBarkWDTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBarkWDTimer3.TabIndex = 12
        Me.optBarkWDTimer3.TabStop = True
        Me.optBarkWDTimer3.Tag = "200"
        Me.optBarkWDTimer3.Text = "3"
        Me.optBarkWDTimer3.UseVisualStyleBackColor = True
        '
        'optBarkWDTimer0
        '
        Me.optBarkWDTimer0.AutoSize = True
        Me.optBarkWDTimer0.ForeColor = System.Drawing.Color.Blue
        Me.optBarkWDTimer0.HiddenInGUI = False
        Me.optBarkWDTimer0.Location = New System.Drawing.Point(8, 36)
        Me.optBarkWDTimer0.Name = "optBarkWDTimer0"
        Me.optBarkWDTimer0.NumOfBits = 0
        Me.optBarkWDTimer0.PartFamilyList = Nothing
        Me.optBarkWDTimer0.PartModule = Nothing
        Me.optBarkWDTimer0.Register = CType(0, Long)
        Me.optBarkWDTimer0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBarkWDTimer0.SettingIndex = 0
        Me.optBarkWDTimer0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBarkWDTimer0.Size = New System.Drawing.Size(32, 17)
        Me.optBarkWDTimer0.StartingBit = 0
        Me.optBarkWDTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBarkWDTimer0.TabIndex = 11
        Me.optBarkWDTimer0.TabStop = True
        Me.optBarkWDTimer0.Tag = "100"
        Me.optBarkWDTimer0.Text = "0"
        Me.optBarkWDTimer0.UseVisualStyleBackColor = True
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.LightCyan
        Me.Label168.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label168.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(3, 3)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(279, 24)
        Me.Label168.TabIndex = 8
        Me.Label168.Text = "pnlBarkWDTimer"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBarkWDTimer1
        '
        Me.optBarkWDTimer1.AutoSize = True
        Me.optBarkWDTimer1.ForeColor = System.Drawing.Color.Blue
        Me.optBarkWDTimer1.HiddenInGUI = False
        Me.optBarkWDTimer1.Location = New System.Drawing.Point(80, 36)
        Me.optBarkWDTimer1.Name = "optBarkWDTimer1"
        Me.optBarkWDTimer1.NumOfBits = 0
        Me.optBarkWDTimer1.PartFamilyList = Nothing
        Me.optBarkWDTimer1.PartModule = Nothing
        Me.optBarkWDTimer1.Register = CType(0, Long)
        Me.optBarkWDTimer1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBarkWDTimer1.SettingIndex = 0
        Me.optBarkWDTimer1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBarkWDTimer1.Size = New System.Drawing.Size(32, 17)
        Me.optBarkWDTimer1.StartingBit = 0
        Me.optBarkWDTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBarkWDTimer1.TabIndex = 0
        Me.optBarkWDTimer1.TabStop = True
        Me.optBarkWDTimer1.Tag = "200"
        Me.optBarkWDTimer1.Text = "1"
        Me.optBarkWDTimer1.UseVisualStyleBackColor = True
        '
        'chkStopChgBiteWDogExpiryEnable
        '
        Me.chkStopChgBiteWDogExpiryEnable.AutoSize = True
        Me.chkStopChgBiteWDogExpiryEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStopChgBiteWDogExpiryEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkStopChgBiteWDogExpiryEnable.HiddenInGUI = False
        Me.chkStopChgBiteWDogExpiryEnable.InversePolarity = False
        Me.chkStopChgBiteWDogExpiryEnable.Location = New System.Drawing.Point(6, 186)
        Me.chkStopChgBiteWDogExpiryEnable.Name = "chkStopChgBiteWDogExpiryEnable"
        Me.chkStopChgBiteWDogExpiryEnable.NumOfBits = 0
        Me.chkStopChgBiteWDogExpiryEnable.PartFamilyList = Nothing
        Me.chkStopChgBiteWDogExpiryEnable.PartModule = Nothing
        Me.chkStopChgBiteWDogExpiryEnable.Register = CType(0, Long)
        Me.chkStopChgBiteWDogExpiryEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkStopChgBiteWDogExpiryEnable.SettingIndex = 0
        Me.chkStopChgBiteWDogExpiryEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkStopChgBiteWDogExpiryEnable.Size = New System.Drawing.Size(225, 17)
        Me.chkStopChgBiteWDogExpiryEnable.StartingBit = 0
        Me.chkStopChgBiteWDogExpiryEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkStopChgBiteWDogExpiryEnable.TabIndex = 188
        Me.chkStopChgBiteWDogExpiryEnable.Text = "chkStopChgBiteWDogExpiryEnable"
        Me.chkStopChgBiteWDogExpiryEnable.UseVisualStyleBackColor = True
        '
        'chkBiteWatchdogIntEnabled
        '
        Me.chkBiteWatchdogIntEnabled.AutoSize = True
        Me.chkBiteWatchdogIntEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBiteWatchdogIntEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBiteWatchdogIntEnabled.HiddenInGUI = False
        Me.chkBiteWatchdogIntEnabled.InversePolarity = False
        Me.chkBiteWatchdogIntEnabled.Location = New System.Drawing.Point(6, 164)
        Me.chkBiteWatchdogIntEnabled.Name = "chkBiteWatchdogIntEnabled"
        Me.chkBiteWatchdogIntEnabled.NumOfBits = 0
        Me.chkBiteWatchdogIntEnabled.PartFamilyList = Nothing
        Me.chkBiteWatchdogIntEnabled.PartModule = Nothing
        Me.chkBiteWatchdogIntEnabled.Register = CType(0, Long)
        Me.chkBiteWatchdogIntEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBiteWatchdogIntEnabled.SettingIndex = 0
        Me.chkBiteWatchdogIntEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBiteWatchdogIntEnabled.Size = New System.Drawing.Size(184, 17)
        Me.chkBiteWatchdogIntEnabled.StartingBit = 0
        Me.chkBiteWatchdogIntEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBiteWatchdogIntEnabled.TabIndex = 187
        Me.chkBiteWatchdogIntEnabled.Text = "chkBiteWatchdogIntEnabled"
        Me.chkBiteWatchdogIntEnabled.UseVisualStyleBackColor = True
        '
        'chkBarkWatchdogIntEnabled
        '
        Me.chkBarkWatchdogIntEnabled.AutoSize = True
        Me.chkBarkWatchdogIntEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBarkWatchdogIntEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBarkWatchdogIntEnabled.HiddenInGUI = False
        Me.chkBarkWatchdogIntEnabled.InversePolarity = False
        Me.chkBarkWatchdogIntEnabled.Location = New System.Drawing.Point(6, 142)
        Me.chkBarkWatchdogIntEnabled.Name = "chkBarkWatchdogIntEnabled"
        Me.chkBarkWatchdogIntEnabled.NumOfBits = 0
        Me.chkBarkWatchdogIntEnabled.PartFamilyList = Nothing
        Me.chkBarkWatchdogIntEnabled.PartModule = Nothing
        Me.chkBarkWatchdogIntEnabled.Register = CType(0, Long)
        Me.chkBarkWatchdogIntEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBarkWatchdogIntEnabled.SettingIndex = 0
        Me.chkBarkWatchdogIntEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBarkWatchdogIntEnabled.Size = New System.Drawing.Size(189, 17)
        Me.chkBarkWatchdogIntEnabled.StartingBit = 0
        Me.chkBarkWatchdogIntEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBarkWatchdogIntEnabled.TabIndex = 186
        Me.chkBarkWatchdogIntEnabled.Text = "chkBarkWatchdogIntEnabled"
        Me.chkBarkWatchdogIntEnabled.UseVisualStyleBackColor = True
        '
        'chkWatchdogTimerEnabled
        '
        Me.chkWatchdogTimerEnabled.AutoSize = True
        Me.chkWatchdogTimerEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWatchdogTimerEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkWatchdogTimerEnabled.HiddenInGUI = False
        Me.chkWatchdogTimerEnabled.InversePolarity = False
        Me.chkWatchdogTimerEnabled.Location = New System.Drawing.Point(8, 34)
        Me.chkWatchdogTimerEnabled.Name = "chkWatchdogTimerEnabled"
        Me.chkWatchdogTimerEnabled.NumOfBits = 0
        Me.chkWatchdogTimerEnabled.PartFamilyList = Nothing
        Me.chkWatchdogTimerEnabled.PartModule = Nothing
        Me.chkWatchdogTimerEnabled.Register = CType(0, Long)
        Me.chkWatchdogTimerEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkWatchdogTimerEnabled.SettingIndex = 0
        Me.chkWatchdogTimerEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkWatchdogTimerEnabled.Size = New System.Drawing.Size(167, 17)
        Me.chkWatchdogTimerEnabled.StartingBit = 0
        Me.chkWatchdogTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkWatchdogTimerEnabled.TabIndex = 185
        Me.chkWatchdogTimerEnabled.Text = "Watchdog Timer Enabled"
        Me.chkWatchdogTimerEnabled.UseVisualStyleBackColor = True
        '
        'pnlSnarlWDTimer
        '
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer6)
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer7)
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer4)
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer5)
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer2)
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer3)
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer0)
        Me.pnlSnarlWDTimer.Controls.Add(Me.Label141)
        Me.pnlSnarlWDTimer.Controls.Add(Me.optSnarlWDTimer1)
        Me.pnlSnarlWDTimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSnarlWDTimer.HiddenInGUI = False
        Me.pnlSnarlWDTimer.Location = New System.Drawing.Point(6, 209)
        Me.pnlSnarlWDTimer.Name = "pnlSnarlWDTimer"
        Me.pnlSnarlWDTimer.NumOfBits = 0
        Me.pnlSnarlWDTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSnarlWDTimer.PartFamilyList = Nothing
        Me.pnlSnarlWDTimer.PartModule = Nothing
        Me.pnlSnarlWDTimer.Register = CType(0, Long)
        Me.pnlSnarlWDTimer.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSnarlWDTimer.SettingIndex = 0
        Me.pnlSnarlWDTimer.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSnarlWDTimer.Size = New System.Drawing.Size(285, 85)
        Me.pnlSnarlWDTimer.StartingBit = 0
        Me.pnlSnarlWDTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSnarlWDTimer.TabIndex = 169
        '
        'optSnarlWDTimer6
        '
        Me.optSnarlWDTimer6.AutoSize = True
        Me.optSnarlWDTimer6.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer6.HiddenInGUI = False
        Me.optSnarlWDTimer6.Location = New System.Drawing.Point(152, 60)
        Me.optSnarlWDTimer6.Name = "optSnarlWDTimer6"
        Me.optSnarlWDTimer6.NumOfBits = 0
        Me.optSnarlWDTimer6.PartFamilyList = Nothing
        Me.optSnarlWDTimer6.PartModule = Nothing
        Me.optSnarlWDTimer6.Register = CType(0, Long)
        Me.optSnarlWDTimer6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer6.SettingIndex = 0
        Me.optSnarlWDTimer6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer6.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer6.StartingBit = 0
        Me.optSnarlWDTimer6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer6.TabIndex = 17
        Me.optSnarlWDTimer6.TabStop = True
        Me.optSnarlWDTimer6.Tag = "100"
        Me.optSnarlWDTimer6.Text = "6"
        Me.optSnarlWDTimer6.UseVisualStyleBackColor = True
        '
        'optSnarlWDTimer7
        '
        Me.optSnarlWDTimer7.AutoSize = True
        Me.optSnarlWDTimer7.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer7.HiddenInGUI = False
        Me.optSnarlWDTimer7.Location = New System.Drawing.Point(224, 60)
        Me.optSnarlWDTimer7.Name = "optSnarlWDTimer7"
        Me.optSnarlWDTimer7.NumOfBits = 0
        Me.optSnarlWDTimer7.PartFamilyList = Nothing
        Me.optSnarlWDTimer7.PartModule = Nothing
        Me.optSnarlWDTimer7.Register = CType(0, Long)
        Me.optSnarlWDTimer7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer7.SettingIndex = 0
        Me.optSnarlWDTimer7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer7.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer7.StartingBit = 0
        Me.optSnarlWDTimer7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer7.TabIndex = 16
        Me.optSnarlWDTimer7.TabStop = True
        Me.optSnarlWDTimer7.Tag = "200"
        Me.optSnarlWDTimer7.Text = "7"
        Me.optSnarlWDTimer7.UseVisualStyleBackColor = True
        '
        'optSnarlWDTimer4
        '
        Me.optSnarlWDTimer4.AutoSize = True
        Me.optSnarlWDTimer4.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer4.HiddenInGUI = False
        Me.optSnarlWDTimer4.Location = New System.Drawing.Point(8, 60)
        Me.optSnarlWDTimer4.Name = "optSnarlWDTimer4"
        Me.optSnarlWDTimer4.NumOfBits = 0
        Me.optSnarlWDTimer4.PartFamilyList = Nothing
        Me.optSnarlWDTimer4.PartModule = Nothing
        Me.optSnarlWDTimer4.Register = CType(0, Long)
        Me.optSnarlWDTimer4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer4.SettingIndex = 0
        Me.optSnarlWDTimer4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer4.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer4.StartingBit = 0
        Me.optSnarlWDTimer4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer4.TabIndex = 15
        Me.optSnarlWDTimer4.TabStop = True
        Me.optSnarlWDTimer4.Tag = "100"
        Me.optSnarlWDTimer4.Text = "4"
        Me.optSnarlWDTimer4.UseVisualStyleBackColor = True
        '
        'optSnarlWDTimer5
        '
        Me.optSnarlWDTimer5.AutoSize = True
        Me.optSnarlWDTimer5.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer5.HiddenInGUI = False
        Me.optSnarlWDTimer5.Location = New System.Drawing.Point(80, 60)
        Me.optSnarlWDTimer5.Name = "optSnarlWDTimer5"
        Me.optSnarlWDTimer5.NumOfBits = 0
        Me.optSnarlWDTimer5.PartFamilyList = Nothing
        Me.optSnarlWDTimer5.PartModule = Nothing
        Me.optSnarlWDTimer5.Register = CType(0, Long)
        Me.optSnarlWDTimer5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer5.SettingIndex = 0
        Me.optSnarlWDTimer5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer5.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer5.StartingBit = 0
        Me.optSnarlWDTimer5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer5.TabIndex = 14
        Me.optSnarlWDTimer5.TabStop = True
        Me.optSnarlWDTimer5.Tag = "200"
        Me.optSnarlWDTimer5.Text = "5"
        Me.optSnarlWDTimer5.UseVisualStyleBackColor = True
        '
        'optSnarlWDTimer2
        '
        Me.optSnarlWDTimer2.AutoSize = True
        Me.optSnarlWDTimer2.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer2.HiddenInGUI = False
        Me.optSnarlWDTimer2.Location = New System.Drawing.Point(152, 36)
        Me.optSnarlWDTimer2.Name = "optSnarlWDTimer2"
        Me.optSnarlWDTimer2.NumOfBits = 0
        Me.optSnarlWDTimer2.PartFamilyList = Nothing
        Me.optSnarlWDTimer2.PartModule = Nothing
        Me.optSnarlWDTimer2.Register = CType(0, Long)
        Me.optSnarlWDTimer2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer2.SettingIndex = 0
        Me.optSnarlWDTimer2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer2.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer2.StartingBit = 0
        Me.optSnarlWDTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer2.TabIndex = 13
        Me.optSnarlWDTimer2.TabStop = True
        Me.optSnarlWDTimer2.Tag = "100"
        Me.optSnarlWDTimer2.Text = "2"
        Me.optSnarlWDTimer2.UseVisualStyleBackColor = True
        '
        'optSnarlWDTimer3
        '
        Me.optSnarlWDTimer3.AutoSize = True
        Me.optSnarlWDTimer3.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer3.HiddenInGUI = False
        Me.optSnarlWDTimer3.Location = New System.Drawing.Point(224, 36)
        Me.optSnarlWDTimer3.Name = "optSnarlWDTimer3"
        Me.optSnarlWDTimer3.NumOfBits = 0
        Me.optSnarlWDTimer3.PartFamilyList = Nothing
        Me.optSnarlWDTimer3.PartModule = Nothing
        Me.optSnarlWDTimer3.Register = CType(0, Long)
        Me.optSnarlWDTimer3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer3.SettingIndex = 0
        Me.optSnarlWDTimer3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer3.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer3.StartingBit = 0
        Me.optSnarlWDTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer3.TabIndex = 12
        Me.optSnarlWDTimer3.TabStop = True
        Me.optSnarlWDTimer3.Tag = "200"
        Me.optSnarlWDTimer3.Text = "3"
        Me.optSnarlWDTimer3.UseVisualStyleBackColor = True
        '
        'optSnarlWDTimer0
        '
        Me.optSnarlWDTimer0.AutoSize = True
        Me.optSnarlWDTimer0.ForeColor = System.Drawing.Color.Blue
        Me.optSnarlWDTimer0.HiddenInGUI = False
        Me.optSnarlWDTimer0.Location = New System.Drawing.Point(8, 36)
        Me.optSnarlWDTimer0.Name = "optSnarlWDTimer0"
        Me.optSnarlWDTimer0.NumOfBits = 0
        Me.optSnarlWDTimer0.PartFamilyList = Nothing
        Me.optSnarlWDTimer0.PartModule = Nothing
        Me.optSnarlWDTimer0.Register = CType(0, Long)
        Me.optSnarlWDTimer0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSnarlWDTimer0.SettingIndex = 0
        Me.optSnarlWDTimer0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSnarlWDTimer0.Size = New System.Drawing.Size(32, 17)
        Me.optSnarlWDTimer0.StartingBit = 0
        Me.optSnarlWDTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSnarlWDTimer0.TabIndex = 11
        Me.optSnarlWDTimer0.TabStop = True
        Me.optSnarlWDTimer0.Tag = "100"
        Me.optSnarlWDTimer0.Text = "0"
        Me.optSnarlWDTimer0.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.LightCyan
        Me.Label141.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label141.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Blue
        Me.Label141.Location = New System.Drawing.Point(3, 3)
        Me.Label141.Name = "Label141"

    End Sub

End Class
