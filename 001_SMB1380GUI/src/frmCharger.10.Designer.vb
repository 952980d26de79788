Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'optCurrentSource1
        '
        Me.optCurrentSource1.Location = New System.Drawing.Point(9, 60)
        Me.optCurrentSource1.Name = "optCurrentSource1"
        Me.optCurrentSource1.NumOfBits = 0
        Me.optCurrentSource1.PartFamilyList = Nothing
        Me.optCurrentSource1.PartModule = Nothing
        Me.optCurrentSource1.Register = CType(0, Long)
        Me.optCurrentSource1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurrentSource1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCurrentSource1.Size = New System.Drawing.Size(32, 17)
        Me.optCurrentSource1.StartingBit = 0
        Me.optCurrentSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurrentSource1.TabIndex = 0
        Me.optCurrentSource1.TabStop = True
        Me.optCurrentSource1.Tag = "200"
        Me.optCurrentSource1.Text = "1"
        Me.optCurrentSource1.UseVisualStyleBackColor = True
        '
        'pnlUFP
        '
        Me.pnlUFP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUFP.Controls.Add(Me.optUFP0)
        Me.pnlUFP.Controls.Add(Me.Label345)
        Me.pnlUFP.Controls.Add(Me.optUFP1)
        Me.pnlUFP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUFP.HiddenInGUI = False
        Me.pnlUFP.Location = New System.Drawing.Point(518, 241)
        Me.pnlUFP.Name = "pnlUFP"
        Me.pnlUFP.NumOfBits = 0
        Me.pnlUFP.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUFP.PartFamilyList = Nothing
        Me.pnlUFP.PartModule = Nothing
        Me.pnlUFP.Register = CType(0, Long)
        Me.pnlUFP.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUFP.SettingIndex = 0
        Me.pnlUFP.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlUFP.Size = New System.Drawing.Size(264, 87)
        Me.pnlUFP.StartingBit = 0
        Me.pnlUFP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUFP.TabIndex = 229
        '
        'optUFP0
        '
        Me.optUFP0.AutoSize = True
        Me.optUFP0.ForeColor = System.Drawing.Color.Blue
        Me.optUFP0.HiddenInGUI = False
        Me.optUFP0.SettingIndex = 0
        Me.optUFP0.Location = New System.Drawing.Point(9, 36)
        Me.optUFP0.Name = "optUFP0"
        Me.optUFP0.NumOfBits = 0
        Me.optUFP0.PartFamilyList = Nothing
        Me.optUFP0.PartModule = Nothing
        Me.optUFP0.Register = CType(0, Long)
        Me.optUFP0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUFP0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUFP0.Size = New System.Drawing.Size(32, 17)
        Me.optUFP0.StartingBit = 0
        Me.optUFP0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUFP0.TabIndex = 11
        Me.optUFP0.TabStop = True
        Me.optUFP0.Tag = "100"
        Me.optUFP0.Text = "0"
        Me.optUFP0.UseVisualStyleBackColor = True
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.LightCyan
        Me.Label345.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label345.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label345.ForeColor = System.Drawing.Color.Blue
        Me.Label345.Location = New System.Drawing.Point(3, 3)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(256, 24)
        Me.Label345.TabIndex = 8
        Me.Label345.Text = "pnlUFP"
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUFP1
        '
        Me.optUFP1.AutoSize = True
        Me.optUFP1.ForeColor = System.Drawing.Color.Blue
        Me.optUFP1.HiddenInGUI = False
        Me.optUFP1.SettingIndex = 0
        Me.optUFP1.Location = New System.Drawing.Point(9, 59)
        Me.optUFP1.Name = "optUFP1"
        Me.optUFP1.NumOfBits = 0
        Me.optUFP1.PartFamilyList = Nothing
        Me.optUFP1.PartModule = Nothing
        Me.optUFP1.Register = CType(0, Long)
        Me.optUFP1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUFP1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUFP1.Size = New System.Drawing.Size(32, 17)
        Me.optUFP1.StartingBit = 0
        Me.optUFP1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUFP1.TabIndex = 0
        Me.optUFP1.TabStop = True
        Me.optUFP1.Tag = "200"
        Me.optUFP1.Text = "1"
        Me.optUFP1.UseVisualStyleBackColor = True
        '
        'pnlUSBMode
        '
        Me.pnlUSBMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlUSBMode.Controls.Add(Me.optUSBMode0)
        Me.pnlUSBMode.Controls.Add(Me.Label316)
        Me.pnlUSBMode.Controls.Add(Me.optUSBMode1)
        Me.pnlUSBMode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBMode.HiddenInGUI = False
        Me.pnlUSBMode.Location = New System.Drawing.Point(18, 12)
        Me.pnlUSBMode.Name = "pnlUSBMode"
        Me.pnlUSBMode.NumOfBits = 0
        Me.pnlUSBMode.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBMode.PartFamilyList = Nothing
        Me.pnlUSBMode.PartModule = Nothing
        Me.pnlUSBMode.Register = CType(0, Long)
        Me.pnlUSBMode.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBMode.SettingIndex = 0
        Me.pnlUSBMode.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlUSBMode.Size = New System.Drawing.Size(184, 81)
        Me.pnlUSBMode.StartingBit = 0
        Me.pnlUSBMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBMode.TabIndex = 222
        '
        'optUSBMode0
        '
        Me.optUSBMode0.AutoSize = True
        Me.optUSBMode0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBMode0.HiddenInGUI = False
        Me.optUSBMode0.SettingIndex = 0
        Me.optUSBMode0.Location = New System.Drawing.Point(9, 32)
        Me.optUSBMode0.Name = "optUSBMode0"
        Me.optUSBMode0.NumOfBits = 0
        Me.optUSBMode0.PartFamilyList = Nothing
        Me.optUSBMode0.PartModule = Nothing
        Me.optUSBMode0.Register = CType(0, Long)
        Me.optUSBMode0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBMode0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBMode0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBMode0.StartingBit = 0
        Me.optUSBMode0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBMode0.TabIndex = 11
        Me.optUSBMode0.TabStop = True
        Me.optUSBMode0.Tag = "100"
        Me.optUSBMode0.Text = "0"
        Me.optUSBMode0.UseVisualStyleBackColor = True
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.LightCyan
        Me.Label316.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label316.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.Blue
        Me.Label316.Location = New System.Drawing.Point(3, 3)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(176, 24)
        Me.Label316.TabIndex = 8
        Me.Label316.Text = "pnlUSBMode"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBMode1
        '
        Me.optUSBMode1.AutoSize = True
        Me.optUSBMode1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBMode1.HiddenInGUI = False
        Me.optUSBMode1.SettingIndex = 0
        Me.optUSBMode1.Location = New System.Drawing.Point(9, 56)
        Me.optUSBMode1.Name = "optUSBMode1"
        Me.optUSBMode1.NumOfBits = 0
        Me.optUSBMode1.PartFamilyList = Nothing
        Me.optUSBMode1.PartModule = Nothing
        Me.optUSBMode1.Register = CType(0, Long)
        Me.optUSBMode1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBMode1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBMode1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBMode1.StartingBit = 0
        Me.optUSBMode1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBMode1.TabIndex = 0
        Me.optUSBMode1.TabStop = True
        Me.optUSBMode1.Tag = "200"
        Me.optUSBMode1.Text = "1"
        Me.optUSBMode1.UseVisualStyleBackColor = True
        '
        'chkWaitForAPSD
        '
        Me.chkWaitForAPSD.AutoSize = True
        Me.chkWaitForAPSD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWaitForAPSD.ForeColor = System.Drawing.Color.Blue
        Me.chkWaitForAPSD.HiddenInGUI = False
        Me.chkWaitForAPSD.SettingIndex = 0
        Me.chkWaitForAPSD.InversePolarity = False
        Me.chkWaitForAPSD.Location = New System.Drawing.Point(18, 104)
        Me.chkWaitForAPSD.Name = "chkWaitForAPSD"
        Me.chkWaitForAPSD.NumOfBits = 0
        Me.chkWaitForAPSD.PartFamilyList = Nothing
        Me.chkWaitForAPSD.PartModule = Nothing
        Me.chkWaitForAPSD.Register = CType(0, Long)
        Me.chkWaitForAPSD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkWaitForAPSD.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkWaitForAPSD.Size = New System.Drawing.Size(120, 17)
        Me.chkWaitForAPSD.StartingBit = 0
        Me.chkWaitForAPSD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkWaitForAPSD.TabIndex = 223
        Me.chkWaitForAPSD.Text = "chkWaitForAPSD"
        Me.chkWaitForAPSD.UseVisualStyleBackColor = True
        '
        'pnlTerminateOnOC
        '
        Me.pnlTerminateOnOC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTerminateOnOC.Controls.Add(Me.optTerminateOnOC0)
        Me.pnlTerminateOnOC.Controls.Add(Me.Label315)
        Me.pnlTerminateOnOC.Controls.Add(Me.optTerminateOnOC1)
        Me.pnlTerminateOnOC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTerminateOnOC.HiddenInGUI = False
        Me.pnlTerminateOnOC.Location = New System.Drawing.Point(18, 349)
        Me.pnlTerminateOnOC.Name = "pnlTerminateOnOC"
        Me.pnlTerminateOnOC.NumOfBits = 0
        Me.pnlTerminateOnOC.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTerminateOnOC.PartFamilyList = Nothing
        Me.pnlTerminateOnOC.PartModule = Nothing
        Me.pnlTerminateOnOC.Register = CType(0, Long)
        Me.pnlTerminateOnOC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTerminateOnOC.SettingIndex = 0
        Me.pnlTerminateOnOC.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTerminateOnOC.Size = New System.Drawing.Size(184, 87)
        Me.pnlTerminateOnOC.StartingBit = 0
        Me.pnlTerminateOnOC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTerminateOnOC.TabIndex = 221
        '
        'optTerminateOnOC0
        '
        Me.optTerminateOnOC0.AutoSize = True
        Me.optTerminateOnOC0.ForeColor = System.Drawing.Color.Blue
        Me.optTerminateOnOC0.HiddenInGUI = False
        Me.optTerminateOnOC0.SettingIndex = 0
        Me.optTerminateOnOC0.Location = New System.Drawing.Point(9, 36)
        Me.optTerminateOnOC0.Name = "optTerminateOnOC0"
        Me.optTerminateOnOC0.NumOfBits = 0
        Me.optTerminateOnOC0.PartFamilyList = Nothing
        Me.optTerminateOnOC0.PartModule = Nothing
        Me.optTerminateOnOC0.Register = CType(0, Long)
        Me.optTerminateOnOC0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminateOnOC0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTerminateOnOC0.Size = New System.Drawing.Size(32, 17)
        Me.optTerminateOnOC0.StartingBit = 0
        Me.optTerminateOnOC0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminateOnOC0.TabIndex = 11
        Me.optTerminateOnOC0.TabStop = True
        Me.optTerminateOnOC0.Tag = "100"
        Me.optTerminateOnOC0.Text = "0"
        Me.optTerminateOnOC0.UseVisualStyleBackColor = True
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.LightCyan
        Me.Label315.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label315.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.Blue
        Me.Label315.Location = New System.Drawing.Point(3, 3)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(176, 24)
        Me.Label315.TabIndex = 8
        Me.Label315.Text = "pnlTerminateOnOC"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTerminateOnOC1
        '
        Me.optTerminateOnOC1.AutoSize = True
        Me.optTerminateOnOC1.ForeColor = System.Drawing.Color.Blue
        Me.optTerminateOnOC1.HiddenInGUI = False
        Me.optTerminateOnOC1.SettingIndex = 0
        Me.optTerminateOnOC1.Location = New System.Drawing.Point(10, 60)
        Me.optTerminateOnOC1.Name = "optTerminateOnOC1"
        Me.optTerminateOnOC1.NumOfBits = 0
        Me.optTerminateOnOC1.PartFamilyList = Nothing
        Me.optTerminateOnOC1.PartModule = Nothing
        Me.optTerminateOnOC1.Register = CType(0, Long)
        Me.optTerminateOnOC1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminateOnOC1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTerminateOnOC1.Size = New System.Drawing.Size(32, 17)
        Me.optTerminateOnOC1.StartingBit = 0
        Me.optTerminateOnOC1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminateOnOC1.TabIndex = 0
        Me.optTerminateOnOC1.TabStop = True
        Me.optTerminateOnOC1.Tag = "200"
        Me.optTerminateOnOC1.Text = "1"
        Me.optTerminateOnOC1.UseVisualStyleBackColor = True
        '
        'chkSuspendNonCompliantChargeEnable
        '
        Me.chkSuspendNonCompliantChargeEnable.AutoSize = True
        Me.chkSuspendNonCompliantChargeEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSuspendNonCompliantChargeEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkSuspendNonCompliantChargeEnable.HiddenInGUI = False
        Me.chkSuspendNonCompliantChargeEnable.SettingIndex = 0
        Me.chkSuspendNonCompliantChargeEnable.InversePolarity = False
        Me.chkSuspendNonCompliantChargeEnable.Location = New System.Drawing.Point(18, 203)
        Me.chkSuspendNonCompliantChargeEnable.Name = "chkSuspendNonCompliantChargeEnable"
        Me.chkSuspendNonCompliantChargeEnable.NumOfBits = 0
        Me.chkSuspendNonCompliantChargeEnable.PartFamilyList = Nothing
        Me.chkSuspendNonCompliantChargeEnable.PartModule = Nothing
        Me.chkSuspendNonCompliantChargeEnable.Register = CType(0, Long)
        Me.chkSuspendNonCompliantChargeEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkSuspendNonCompliantChargeEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkSuspendNonCompliantChargeEnable.Size = New System.Drawing.Size(255, 17)
        Me.chkSuspendNonCompliantChargeEnable.StartingBit = 0
        Me.chkSuspendNonCompliantChargeEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkSuspendNonCompliantChargeEnable.TabIndex = 226
        Me.chkSuspendNonCompliantChargeEnable.Text = "chkSuspendNonCompliantChargeEnable"
        Me.chkSuspendNonCompliantChargeEnable.UseVisualStyleBackColor = True
        '
        'chkFactoryModeDetectable
        '
        Me.chkFactoryModeDetectable.AutoSize = True
        Me.chkFactoryModeDetectable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFactoryModeDetectable.ForeColor = System.Drawing.Color.Blue
        Me.chkFactoryModeDetectable.HiddenInGUI = False
        Me.chkFactoryModeDetectable.SettingIndex = 0
        Me.chkFactoryModeDetectable.InversePolarity = False
        Me.chkFactoryModeDetectable.Location = New System.Drawing.Point(18, 137)
        Me.chkFactoryModeDetectable.Name = "chkFactoryModeDetectable"
        Me.chkFactoryModeDetectable.NumOfBits = 0
        Me.chkFactoryModeDetectable.PartFamilyList = Nothing
        Me.chkFactoryModeDetectable.PartModule = Nothing
        Me.chkFactoryModeDetectable.Register = CType(0, Long)
        Me.chkFactoryModeDetectable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFactoryModeDetectable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkFactoryModeDetectable.Size = New System.Drawing.Size(178, 17)
        Me.chkFactoryModeDetectable.StartingBit = 0
        Me.chkFactoryModeDetectable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkFactoryModeDetectable.TabIndex = 224
        Me.chkFactoryModeDetectable.Text = "chkFactoryModeDetectable"
        Me.chkFactoryModeDetectable.UseVisualStyleBackColor = True
        '
        'chkFactoryModeDisablesCharging
        '
        Me.chkFactoryModeDisablesCharging.AutoSize = True
        Me.chkFactoryModeDisablesCharging.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFactoryModeDisablesCharging.ForeColor = System.Drawing.Color.Blue
        Me.chkFactoryModeDisablesCharging.HiddenInGUI = False
        Me.chkFactoryModeDisablesCharging.SettingIndex = 0
        Me.chkFactoryModeDisablesCharging.InversePolarity = False
        Me.chkFactoryModeDisablesCharging.Location = New System.Drawing.Point(18, 170)
        Me.chkFactoryModeDisablesCharging.Name = "chkFactoryModeDisablesCharging"
        Me.chkFactoryModeDisablesCharging.NumOfBits = 0
        Me.chkFactoryModeDisablesCharging.PartFamilyList = Nothing
        Me.chkFactoryModeDisablesCharging.PartModule = Nothing
        Me.chkFactoryModeDisablesCharging.Register = CType(0, Long)
        Me.chkFactoryModeDisablesCharging.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFactoryModeDisablesCharging.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkFactoryModeDisablesCharging.Size = New System.Drawing.Size(217, 17)
        Me.chkFactoryModeDisablesCharging.StartingBit = 0
        Me.chkFactoryModeDisablesCharging.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkFactoryModeDisablesCharging.TabIndex = 225
        Me.chkFactoryModeDisablesCharging.Text = "chkFactoryModeDisablesCharging"
        Me.chkFactoryModeDisablesCharging.UseVisualStyleBackColor = True
        '
        'pnlAPSDStart
        '
        Me.pnlAPSDStart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAPSDStart.Controls.Add(Me.optAPSDStart0)
        Me.pnlAPSDStart.Controls.Add(Me.Label313)
        Me.pnlAPSDStart.Controls.Add(Me.optAPSDStart1)
        Me.pnlAPSDStart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAPSDStart.HiddenInGUI = False
        Me.pnlAPSDStart.Location = New System.Drawing.Point(18, 241)
        Me.pnlAPSDStart.Name = "pnlAPSDStart"
        Me.pnlAPSDStart.NumOfBits = 0
        Me.pnlAPSDStart.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlAPSDStart.PartFamilyList = Nothing
        Me.pnlAPSDStart.PartModule = Nothing
        Me.pnlAPSDStart.Register = CType(0, Long)
        Me.pnlAPSDStart.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlAPSDStart.SettingIndex = 0
        Me.pnlAPSDStart.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlAPSDStart.Size = New System.Drawing.Size(184, 87)
        Me.pnlAPSDStart.StartingBit = 0
        Me.pnlAPSDStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlAPSDStart.TabIndex = 219
        '
        'optAPSDStart0
        '
        Me.optAPSDStart0.AutoSize = True
        Me.optAPSDStart0.ForeColor = System.Drawing.Color.Blue
        Me.optAPSDStart0.HiddenInGUI = False
        Me.optAPSDStart0.SettingIndex = 0
        Me.optAPSDStart0.Location = New System.Drawing.Point(9, 36)
        Me.optAPSDStart0.Name = "optAPSDStart0"
        Me.optAPSDStart0.NumOfBits = 0
        Me.optAPSDStart0.PartFamilyList = Nothing
        Me.optAPSDStart0.PartModule = Nothing
        Me.optAPSDStart0.Register = CType(0, Long)
        Me.optAPSDStart0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAPSDStart0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAPSDStart0.Size = New System.Drawing.Size(32, 17)
        Me.optAPSDStart0.StartingBit = 0
        Me.optAPSDStart0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAPSDStart0.TabIndex = 11
        Me.optAPSDStart0.TabStop = True
        Me.optAPSDStart0.Tag = "100"
        Me.optAPSDStart0.Text = "0"
        Me.optAPSDStart0.UseVisualStyleBackColor = True
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.LightCyan
        Me.Label313.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label313.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Blue
        Me.Label313.Location = New System.Drawing.Point(3, 3)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(176, 24)
        Me.Label313.TabIndex = 8
        Me.Label313.Text = "pnlAPSDStart"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optAPSDStart1
        '
        Me.optAPSDStart1.AutoSize = True
        Me.optAPSDStart1.ForeColor = System.Drawing.Color.Blue
        Me.optAPSDStart1.HiddenInGUI = False
        Me.optAPSDStart1.SettingIndex = 0
        Me.optAPSDStart1.Location = New System.Drawing.Point(10, 60)
        Me.optAPSDStart1.Name = "optAPSDStart1"
        Me.optAPSDStart1.NumOfBits = 0
        Me.optAPSDStart1.PartFamilyList = Nothing
        Me.optAPSDStart1.PartModule = Nothing
        Me.optAPSDStart1.Register = CType(0, Long)
        Me.optAPSDStart1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAPSDStart1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAPSDStart1.Size = New System.Drawing.Size(32, 17)
        Me.optAPSDStart1.StartingBit = 0
        Me.optAPSDStart1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAPSDStart1.TabIndex = 0
        Me.optAPSDStart1.TabStop = True
        Me.optAPSDStart1.Tag = "200"
        Me.optAPSDStart1.Text = "1"
        Me.optAPSDStart1.UseVisualStyleBackColor = True
        '
        'tabOTG
        '
        Me.tabOTG.Controls.Add(Me.chkEnableHVDCPAuthAlgo)
        Me.tabOTG.Controls.Add(Me.chkEnableHVDCPAutoIncMode)
        Me.tabOTG.Controls.Add(Me.cmdINOV_On)
        Me.tabOTG.Controls.Add(Me.chkHVDCPEnabled)
        Me.tabOTG.Controls.Add(Me.Panel22)
        Me.tabOTG.Controls.Add(Me.Panel51)
        Me.tabOTG.Controls.Add(Me.pnlFloatingChargerICL)
        Me.tabOTG.Controls.Add(Me.pnlBoostRefVoltage)
        Me.tabOTG.Controls.Add(Me.pnlDCDTimeoutDelay)
        Me.tabOTG.Controls.Add(Me.pnlOCDISEL)
        Me.tabOTG.Controls.Add(Me.chkAutoSourceDetectEnabled)
        Me.tabOTG.Controls.Add(Me.pnlSDPSuspend)
        Me.tabOTG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabOTG.Location = New System.Drawing.Point(4, 44)
        Me.tabOTG.Name = "tabOTG"
        Me.tabOTG.Size = New System.Drawing.Size(788, 518)
        Me.tabOTG.TabIndex = 21
        Me.tabOTG.Text = "HVDCP/BC1.2/OTG"
        Me.tabOTG.UseVisualStyleBackColor = True
        '
        'chkEnableHVDCPAuthAlgo
        '
        Me.chkEnableHVDCPAuthAlgo.AutoSize = True
        Me.chkEnableHVDCPAuthAlgo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableHVDCPAuthAlgo.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableHVDCPAuthAlgo.HiddenInGUI = False
        Me.chkEnableHVDCPAuthAlgo.SettingIndex = 0
        Me.chkEnableHVDCPAuthAlgo.InversePolarity = False
        Me.chkEnableHVDCPAuthAlgo.Location = New System.Drawing.Point(14, 313)
        Me.chkEnableHVDCPAuthAlgo.Name = "chkEnableHVDCPAuthAlgo"
        Me.chkEnableHVDCPAuthAlgo.NumOfBits = 0
        Me.chkEnableHVDCPAuthAlgo.PartFamilyList = Nothing
        Me.chkEnableHVDCPAuthAlgo.PartModule = Nothing
        Me.chkEnableHVDCPAuthAlgo.Register = CType(0, Long)
        Me.chkEnableHVDCPAuthAlgo.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableHVDCPAuthAlgo.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEnableHVDCPAuthAlgo.Size = New System.Drawing.Size(176, 17)
        Me.chkEnableHVDCPAuthAlgo.StartingBit = 0
        Me.chkEnableHVDCPAuthAlgo.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableHVDCPAuthAlgo.TabIndex = 238
        Me.chkEnableHVDCPAuthAlgo.Text = "chkEnableHVDCPAuthAlgo"
        Me.chkEnableHVDCPAuthAlgo.UseVisualStyleBackColor = True
        '
        'chkEnableHVDCPAutoIncMode
        '
        Me.chkEnableHVDCPAutoIncMode.AutoSize = True
        Me.chkEnableHVDCPAutoIncMode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableHVDCPAutoIncMode.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableHVDCPAutoIncMode.HiddenInGUI = False
        Me.chkEnableHVDCPAutoIncMode.SettingIndex = 0
        Me.chkEnableHVDCPAutoIncMode.InversePolarity = False
        Me.chkEnableHVDCPAutoIncMode.Location = New System.Drawing.Point(14, 344)
        Me.chkEnableHVDCPAutoIncMode.Name = "chkEnableHVDCPAutoIncMode"
        Me.chkEnableHVDCPAutoIncMode.NumOfBits = 0
        Me.chkEnableHVDCPAutoIncMode.PartFamilyList = Nothing
        Me.chkEnableHVDCPAutoIncMode.PartModule = Nothing
        Me.chkEnableHVDCPAutoIncMode.Register = CType(0, Long)
        Me.chkEnableHVDCPAutoIncMode.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableHVDCPAutoIncMode.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEnableHVDCPAutoIncMode.Size = New System.Drawing.Size(199, 17)
        Me.chkEnableHVDCPAutoIncMode.StartingBit = 0
        Me.chkEnableHVDCPAutoIncMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableHVDCPAutoIncMode.TabIndex = 239
        Me.chkEnableHVDCPAutoIncMode.Text = "chkEnableHVDCPAutoIncMode"
        Me.chkEnableHVDCPAutoIncMode.UseVisualStyleBackColor = True
        '
        'chkHVDCPEnabled
        '
        Me.chkHVDCPEnabled.AutoSize = True
        Me.chkHVDCPEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHVDCPEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkHVDCPEnabled.HiddenInGUI = False
        Me.chkHVDCPEnabled.SettingIndex = 0
        Me.chkHVDCPEnabled.InversePolarity = False
        Me.chkHVDCPEnabled.Location = New System.Drawing.Point(465, 42)
        Me.chkHVDCPEnabled.Name = "chkHVDCPEnabled"
        Me.chkHVDCPEnabled.NumOfBits = 0
        Me.chkHVDCPEnabled.PartFamilyList = Nothing
        Me.chkHVDCPEnabled.PartModule = Nothing
        Me.chkHVDCPEnabled.Register = CType(0, Long)
        Me.chkHVDCPEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHVDCPEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHVDCPEnabled.Size = New System.Drawing.Size(116, 17)
        Me.chkHVDCPEnabled.StartingBit = 0
        Me.chkHVDCPEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHVDCPEnabled.TabIndex = 185
        Me.chkHVDCPEnabled.Text = "HVDCP Enabled"
        Me.chkHVDCPEnabled.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.pnlPHYONSelect)
        Me.Panel22.Controls.Add(Me.chkPHYONFunctionEnabled)
        Me.Panel22.Controls.Add(Me.Label17)
        Me.Panel22.Controls.Add(Me.pnlUSBPHYONConfig)
        Me.Panel22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel22.Location = New System.Drawing.Point(465, 309)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel22.Size = New System.Drawing.Size(306, 201)
        Me.Panel22.TabIndex = 208
        '
        'pnlPHYONSelect
        '
        Me.pnlPHYONSelect.Controls.Add(Me.optPHYONSelect0)
        Me.pnlPHYONSelect.Controls.Add(Me.Label150)
        Me.pnlPHYONSelect.Controls.Add(Me.optPHYONSelect1)
        Me.pnlPHYONSelect.HiddenInGUI = False
        Me.pnlPHYONSelect.Location = New System.Drawing.Point(2, 132)
        Me.pnlPHYONSelect.Name = "pnlPHYONSelect"
        Me.pnlPHYONSelect.NumOfBits = 0
        Me.pnlPHYONSelect.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlPHYONSelect.PartFamilyList = Nothing
        Me.pnlPHYONSelect.PartModule = Nothing
        Me.pnlPHYONSelect.Register = CType(0, Long)
        Me.pnlPHYONSelect.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlPHYONSelect.SettingIndex = 0
        Me.pnlPHYONSelect.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlPHYONSelect.Size = New System.Drawing.Size(300, 57)
        Me.pnlPHYONSelect.StartingBit = 0
        Me.pnlPHYONSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlPHYONSelect.TabIndex = 122
        '
        'optPHYONSelect0
        '
        Me.optPHYONSelect0.AutoSize = True
        Me.optPHYONSelect0.ForeColor = System.Drawing.Color.Blue
        Me.optPHYONSelect0.HiddenInGUI = False
        Me.optPHYONSelect0.SettingIndex = 0
        Me.optPHYONSelect0.Location = New System.Drawing.Point(8, 32)
        Me.optPHYONSelect0.Name = "optPHYONSelect0"
        Me.optPHYONSelect0.NumOfBits = 0
        Me.optPHYONSelect0.PartFamilyList = Nothing
        Me.optPHYONSelect0.PartModule = Nothing
        Me.optPHYONSelect0.Register = CType(0, Long)
        Me.optPHYONSelect0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPHYONSelect0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPHYONSelect0.Size = New System.Drawing.Size(32, 17)
        Me.optPHYONSelect0.StartingBit = 0
        Me.optPHYONSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPHYONSelect0.TabIndex = 11
        Me.optPHYONSelect0.TabStop = True
        Me.optPHYONSelect0.Tag = "100"
        Me.optPHYONSelect0.Text = "0"
        Me.optPHYONSelect0.UseVisualStyleBackColor = True
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.LightCyan
        Me.Label150.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label150.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Blue
        Me.Label150.Location = New System.Drawing.Point(3, 3)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(294, 24)
        Me.Label150.TabIndex = 8
        Me.Label150.Text = "pnlPHYONSelect"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optPHYONSelect1
        '
        Me.optPHYONSelect1.AutoSize = True
        Me.optPHYONSelect1.ForeColor = System.Drawing.Color.Blue
        Me.optPHYONSelect1.HiddenInGUI = False
        Me.optPHYONSelect1.SettingIndex = 0
        Me.optPHYONSelect1.Location = New System.Drawing.Point(177, 32)
        Me.optPHYONSelect1.Name = "optPHYONSelect1"
        Me.optPHYONSelect1.NumOfBits = 0
        Me.optPHYONSelect1.PartFamilyList = Nothing
        Me.optPHYONSelect1.PartModule = Nothing
        Me.optPHYONSelect1.Register = CType(0, Long)
        Me.optPHYONSelect1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPHYONSelect1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPHYONSelect1.Size = New System.Drawing.Size(32, 17)
        Me.optPHYONSelect1.StartingBit = 0
        Me.optPHYONSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPHYONSelect1.TabIndex = 0
        Me.optPHYONSelect1.TabStop = True
        Me.optPHYONSelect1.Tag = "200"
        Me.optPHYONSelect1.Text = "1"
        Me.optPHYONSelect1.UseVisualStyleBackColor = True
        '
        'chkPHYONFunctionEnabled
        '
        Me.chkPHYONFunctionEnabled.AutoSize = True
        Me.chkPHYONFunctionEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkPHYONFunctionEnabled.HiddenInGUI = False
        Me.chkPHYONFunctionEnabled.SettingIndex = 0
        Me.chkPHYONFunctionEnabled.InversePolarity = False
        Me.chkPHYONFunctionEnabled.Location = New System.Drawing.Point(10, 34)
        Me.chkPHYONFunctionEnabled.Name = "chkPHYONFunctionEnabled"
        Me.chkPHYONFunctionEnabled.NumOfBits = 0
        Me.chkPHYONFunctionEnabled.PartFamilyList = Nothing
        Me.chkPHYONFunctionEnabled.PartModule = Nothing
        Me.chkPHYONFunctionEnabled.Register = CType(0, Long)
        Me.chkPHYONFunctionEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkPHYONFunctionEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkPHYONFunctionEnabled.Size = New System.Drawing.Size(177, 17)
        Me.chkPHYONFunctionEnabled.StartingBit = 0
        Me.chkPHYONFunctionEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkPHYONFunctionEnabled.TabIndex = 101
        Me.chkPHYONFunctionEnabled.Text = "chkPHYONFunctionEnabled"
        Me.chkPHYONFunctionEnabled.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.LightCyan
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(3, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(298, 24)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "USB PHY_ON Settings"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlUSBPHYONConfig
        '
        Me.pnlUSBPHYONConfig.Controls.Add(Me.optUSBPHYONConfig0)
        Me.pnlUSBPHYONConfig.Controls.Add(Me.Label155)
        Me.pnlUSBPHYONConfig.Controls.Add(Me.optUSBPHYONConfig1)
        Me.pnlUSBPHYONConfig.HiddenInGUI = False
        Me.pnlUSBPHYONConfig.Location = New System.Drawing.Point(2, 63)
        Me.pnlUSBPHYONConfig.Name = "pnlUSBPHYONConfig"
        Me.pnlUSBPHYONConfig.NumOfBits = 0
        Me.pnlUSBPHYONConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBPHYONConfig.PartFamilyList = Nothing
        Me.pnlUSBPHYONConfig.PartModule = Nothing
        Me.pnlUSBPHYONConfig.Register = CType(0, Long)
        Me.pnlUSBPHYONConfig.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBPHYONConfig.SettingIndex = 0
        Me.pnlUSBPHYONConfig.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlUSBPHYONConfig.Size = New System.Drawing.Size(300, 57)
        Me.pnlUSBPHYONConfig.StartingBit = 0
        Me.pnlUSBPHYONConfig.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBPHYONConfig.TabIndex = 121
        '
        'optUSBPHYONConfig0
        '
        Me.optUSBPHYONConfig0.AutoSize = True
        Me.optUSBPHYONConfig0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBPHYONConfig0.HiddenInGUI = False
        Me.optUSBPHYONConfig0.SettingIndex = 0
        Me.optUSBPHYONConfig0.Location = New System.Drawing.Point(8, 32)
        Me.optUSBPHYONConfig0.Name = "optUSBPHYONConfig0"
        Me.optUSBPHYONConfig0.NumOfBits = 0
        Me.optUSBPHYONConfig0.PartFamilyList = Nothing
        Me.optUSBPHYONConfig0.PartModule = Nothing
        Me.optUSBPHYONConfig0.Register = CType(0, Long)
        Me.optUSBPHYONConfig0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBPHYONConfig0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBPHYONConfig0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBPHYONConfig0.StartingBit = 0
        Me.optUSBPHYONConfig0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBPHYONConfig0.TabIndex = 11
        Me.optUSBPHYONConfig0.TabStop = True
        Me.optUSBPHYONConfig0.Tag = "100"
        Me.optUSBPHYONConfig0.Text = "0"
        Me.optUSBPHYONConfig0.UseVisualStyleBackColor = True
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.LightCyan
        Me.Label155.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label155.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Blue
        Me.Label155.Location = New System.Drawing.Point(3, 3)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(294, 24)
        Me.Label155.TabIndex = 8
        Me.Label155.Text = "USBPHYONConfig"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBPHYONConfig1
        '
        Me.optUSBPHYONConfig1.AutoSize = True
        Me.optUSBPHYONConfig1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBPHYONConfig1.HiddenInGUI = False
        Me.optUSBPHYONConfig1.SettingIndex = 0
        Me.optUSBPHYONConfig1.Location = New System.Drawing.Point(177, 32)
        Me.optUSBPHYONConfig1.Name = "optUSBPHYONConfig1"
        Me.optUSBPHYONConfig1.NumOfBits = 0
        Me.optUSBPHYONConfig1.PartFamilyList = Nothing
        Me.optUSBPHYONConfig1.PartModule = Nothing
        Me.optUSBPHYONConfig1.Register = CType(0, Long)
        Me.optUSBPHYONConfig1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBPHYONConfig1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optUSBPHYONConfig1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBPHYONConfig1.StartingBit = 0
        Me.optUSBPHYONConfig1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBPHYONConfig1.TabIndex = 0
        Me.optUSBPHYONConfig1.TabStop = True
        Me.optUSBPHYONConfig1.Tag = "200"
        Me.optUSBPHYONConfig1.Text = "1"
        Me.optUSBPHYONConfig1.UseVisualStyleBackColor = True
        '
        'Panel51
        '
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.pnlOTGCurrentLimit)
        Me.Panel51.Controls.Add(Me.pnlOTGBattUVLockout)
        Me.Panel51.Controls.Add(Me.pnlOTGEnableSource)
        Me.Panel51.Controls.Add(Me.Label143)
        Me.Panel51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel51.Location = New System.Drawing.Point(14, 21)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel51.Size = New System.Drawing.Size(432, 278)
        Me.Panel51.TabIndex = 189
        '
        'pnlOTGCurrentLimit
        '
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit6)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit7)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit4)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit5)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit2)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit3)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit0)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.Label10)
        Me.pnlOTGCurrentLimit.Controls.Add(Me.optOTGCurrentLimit1)
        Me.pnlOTGCurrentLimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOTGCurrentLimit.HiddenInGUI = False
        Me.pnlOTGCurrentLimit.Location = New System.Drawing.Point(238, 35)
        Me.pnlOTGCurrentLimit.Name = "pnlOTGCurrentLimit"
        Me.pnlOTGCurrentLimit.NumOfBits = 0
        Me.pnlOTGCurrentLimit.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlOTGCurrentLimit.PartFamilyList = Nothing
        Me.pnlOTGCurrentLimit.PartModule = Nothing
        Me.pnlOTGCurrentLimit.Register = CType(0, Long)
        Me.pnlOTGCurrentLimit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlOTGCurrentLimit.SettingIndex = 0
        Me.pnlOTGCurrentLimit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlOTGCurrentLimit.Size = New System.Drawing.Size(185, 130)
        Me.pnlOTGCurrentLimit.StartingBit = 0
        Me.pnlOTGCurrentLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlOTGCurrentLimit.TabIndex = 187
        '
        'optOTGCurrentLimit6
        '
        Me.optOTGCurrentLimit6.AutoSize = True
        Me.optOTGCurrentLimit6.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit6.HiddenInGUI = False
        Me.optOTGCurrentLimit6.SettingIndex = 0
        Me.optOTGCurrentLimit6.Location = New System.Drawing.Point(108, 81)
        Me.optOTGCurrentLimit6.Name = "optOTGCurrentLimit6"
        Me.optOTGCurrentLimit6.NumOfBits = 0
        Me.optOTGCurrentLimit6.PartFamilyList = Nothing
        Me.optOTGCurrentLimit6.PartModule = Nothing
        Me.optOTGCurrentLimit6.Register = CType(0, Long)
        Me.optOTGCurrentLimit6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGCurrentLimit6.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit6.StartingBit = 0
        Me.optOTGCurrentLimit6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit6.TabIndex = 17
        Me.optOTGCurrentLimit6.TabStop = True
        Me.optOTGCurrentLimit6.Tag = "100"
        Me.optOTGCurrentLimit6.Text = "6"
        Me.optOTGCurrentLimit6.UseVisualStyleBackColor = True
        '
        'optOTGCurrentLimit7
        '
        Me.optOTGCurrentLimit7.AutoSize = True
        Me.optOTGCurrentLimit7.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit7.HiddenInGUI = False
        Me.optOTGCurrentLimit7.SettingIndex = 0
        Me.optOTGCurrentLimit7.Location = New System.Drawing.Point(108, 105)
        Me.optOTGCurrentLimit7.Name = "optOTGCurrentLimit7"
        Me.optOTGCurrentLimit7.NumOfBits = 0
        Me.optOTGCurrentLimit7.PartFamilyList = Nothing
        Me.optOTGCurrentLimit7.PartModule = Nothing
        Me.optOTGCurrentLimit7.Register = CType(0, Long)
        Me.optOTGCurrentLimit7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGCurrentLimit7.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit7.StartingBit = 0
        Me.optOTGCurrentLimit7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit7.TabIndex = 16
        Me.optOTGCurrentLimit7.TabStop = True
        Me.optOTGCurrentLimit7.Tag = "200"
        Me.optOTGCurrentLimit7.Text = "7"
        Me.optOTGCurrentLimit7.UseVisualStyleBackColor = True
        '
        'optOTGCurrentLimit4
        '
        Me.optOTGCurrentLimit4.AutoSize = True
        Me.optOTGCurrentLimit4.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit4.HiddenInGUI = False
        Me.optOTGCurrentLimit4.SettingIndex = 0
        Me.optOTGCurrentLimit4.Location = New System.Drawing.Point(108, 36)
        Me.optOTGCurrentLimit4.Name = "optOTGCurrentLimit4"
        Me.optOTGCurrentLimit4.NumOfBits = 0
        Me.optOTGCurrentLimit4.PartFamilyList = Nothing
        Me.optOTGCurrentLimit4.PartModule = Nothing
        Me.optOTGCurrentLimit4.Register = CType(0, Long)
        Me.optOTGCurrentLimit4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGCurrentLimit4.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit4.StartingBit = 0
        Me.optOTGCurrentLimit4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit4.TabIndex = 15
        Me.optOTGCurrentLimit4.TabStop = True
        Me.optOTGCurrentLimit4.Tag = "100"
        Me.optOTGCurrentLimit4.Text = "4"
        Me.optOTGCurrentLimit4.UseVisualStyleBackColor = True
        '
        'optOTGCurrentLimit5
        '
        Me.optOTGCurrentLimit5.AutoSize = True
        Me.optOTGCurrentLimit5.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit5.HiddenInGUI = False
        Me.optOTGCurrentLimit5.SettingIndex = 0
        Me.optOTGCurrentLimit5.Location = New System.Drawing.Point(108, 58)
        Me.optOTGCurrentLimit5.Name = "optOTGCurrentLimit5"
        Me.optOTGCurrentLimit5.NumOfBits = 0
        Me.optOTGCurrentLimit5.PartFamilyList = Nothing
        Me.optOTGCurrentLimit5.PartModule = Nothing
        Me.optOTGCurrentLimit5.Register = CType(0, Long)
        Me.optOTGCurrentLimit5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGCurrentLimit5.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit5.StartingBit = 0
        Me.optOTGCurrentLimit5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit5.TabIndex = 14
        Me.optOTGCurrentLimit5.TabStop = True
        Me.optOTGCurrentLimit5.Tag = "200"
        Me.optOTGCurrentLimit5.Text = "5"
        Me.optOTGCurrentLimit5.UseVisualStyleBackColor = True
        '
        'optOTGCurrentLimit2
        '
        Me.optOTGCurrentLimit2.AutoSize = True
        Me.optOTGCurrentLimit2.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit2.HiddenInGUI = False
        Me.optOTGCurrentLimit2.SettingIndex = 0
        Me.optOTGCurrentLimit2.Location = New System.Drawing.Point(8, 81)
        Me.optOTGCurrentLimit2.Name = "optOTGCurrentLimit2"
        Me.optOTGCurrentLimit2.NumOfBits = 0
        Me.optOTGCurrentLimit2.PartFamilyList = Nothing
        Me.optOTGCurrentLimit2.PartModule = Nothing
        Me.optOTGCurrentLimit2.Register = CType(0, Long)
        Me.optOTGCurrentLimit2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit2.SettingType = clsBadgerMain.SettingType.Configuration
    End Sub

End Class
