Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'optOTGCurrentLimit2
        '
        Me.optOTGCurrentLimit2.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit2.StartingBit = 0
        Me.optOTGCurrentLimit2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit2.TabIndex = 13
        Me.optOTGCurrentLimit2.TabStop = True
        Me.optOTGCurrentLimit2.Tag = "100"
        Me.optOTGCurrentLimit2.Text = "2"
        Me.optOTGCurrentLimit2.UseVisualStyleBackColor = True
        '
        'optOTGCurrentLimit3
        '
        Me.optOTGCurrentLimit3.AutoSize = True
        Me.optOTGCurrentLimit3.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit3.HiddenInGUI = False
        Me.optOTGCurrentLimit3.SettingIndex = 0
        Me.optOTGCurrentLimit3.Location = New System.Drawing.Point(8, 105)
        Me.optOTGCurrentLimit3.Name = "optOTGCurrentLimit3"
        Me.optOTGCurrentLimit3.NumOfBits = 0
        Me.optOTGCurrentLimit3.PartFamilyList = Nothing
        Me.optOTGCurrentLimit3.PartModule = Nothing
        Me.optOTGCurrentLimit3.Register = CType(0, Long)
        Me.optOTGCurrentLimit3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGCurrentLimit3.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit3.StartingBit = 0
        Me.optOTGCurrentLimit3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit3.TabIndex = 12
        Me.optOTGCurrentLimit3.TabStop = True
        Me.optOTGCurrentLimit3.Tag = "200"
        Me.optOTGCurrentLimit3.Text = "3"
        Me.optOTGCurrentLimit3.UseVisualStyleBackColor = True
        '
        'optOTGCurrentLimit0
        '
        Me.optOTGCurrentLimit0.AutoSize = True
        Me.optOTGCurrentLimit0.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit0.HiddenInGUI = False
        Me.optOTGCurrentLimit0.SettingIndex = 0
        Me.optOTGCurrentLimit0.Location = New System.Drawing.Point(8, 36)
        Me.optOTGCurrentLimit0.Name = "optOTGCurrentLimit0"
        Me.optOTGCurrentLimit0.NumOfBits = 0
        Me.optOTGCurrentLimit0.PartFamilyList = Nothing
        Me.optOTGCurrentLimit0.PartModule = Nothing
        Me.optOTGCurrentLimit0.Register = CType(0, Long)
        Me.optOTGCurrentLimit0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGCurrentLimit0.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit0.StartingBit = 0
        Me.optOTGCurrentLimit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit0.TabIndex = 11
        Me.optOTGCurrentLimit0.TabStop = True
        Me.optOTGCurrentLimit0.Tag = "100"
        Me.optOTGCurrentLimit0.Text = "0"
        Me.optOTGCurrentLimit0.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.LightCyan
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(3, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(179, 24)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Current Limit"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optOTGCurrentLimit1
        '
        Me.optOTGCurrentLimit1.AutoSize = True
        Me.optOTGCurrentLimit1.ForeColor = System.Drawing.Color.Blue
        Me.optOTGCurrentLimit1.HiddenInGUI = False
        Me.optOTGCurrentLimit1.SettingIndex = 0
        Me.optOTGCurrentLimit1.Location = New System.Drawing.Point(8, 58)
        Me.optOTGCurrentLimit1.Name = "optOTGCurrentLimit1"
        Me.optOTGCurrentLimit1.NumOfBits = 0
        Me.optOTGCurrentLimit1.PartFamilyList = Nothing
        Me.optOTGCurrentLimit1.PartModule = Nothing
        Me.optOTGCurrentLimit1.Register = CType(0, Long)
        Me.optOTGCurrentLimit1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGCurrentLimit1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGCurrentLimit1.Size = New System.Drawing.Size(32, 17)
        Me.optOTGCurrentLimit1.StartingBit = 0
        Me.optOTGCurrentLimit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGCurrentLimit1.TabIndex = 0
        Me.optOTGCurrentLimit1.TabStop = True
        Me.optOTGCurrentLimit1.Tag = "200"
        Me.optOTGCurrentLimit1.Text = "1"
        Me.optOTGCurrentLimit1.UseVisualStyleBackColor = True
        '
        'pnlOTGBattUVLockout
        '
        Me.pnlOTGBattUVLockout.Controls.Add(Me.optOTGBattUVLockout0)
        Me.pnlOTGBattUVLockout.Controls.Add(Me.optOTGBattUVLockout3)
        Me.pnlOTGBattUVLockout.Controls.Add(Me.Label136)
        Me.pnlOTGBattUVLockout.Controls.Add(Me.optOTGBattUVLockout2)
        Me.pnlOTGBattUVLockout.Controls.Add(Me.optOTGBattUVLockout1)
        Me.pnlOTGBattUVLockout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOTGBattUVLockout.HiddenInGUI = False
        Me.pnlOTGBattUVLockout.Location = New System.Drawing.Point(238, 181)
        Me.pnlOTGBattUVLockout.Name = "pnlOTGBattUVLockout"
        Me.pnlOTGBattUVLockout.NumOfBits = 0
        Me.pnlOTGBattUVLockout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlOTGBattUVLockout.PartFamilyList = Nothing
        Me.pnlOTGBattUVLockout.PartModule = Nothing
        Me.pnlOTGBattUVLockout.Register = CType(0, Long)
        Me.pnlOTGBattUVLockout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlOTGBattUVLockout.SettingIndex = 0
        Me.pnlOTGBattUVLockout.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlOTGBattUVLockout.Size = New System.Drawing.Size(185, 86)
        Me.pnlOTGBattUVLockout.StartingBit = 0
        Me.pnlOTGBattUVLockout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlOTGBattUVLockout.TabIndex = 127
        '
        'optOTGBattUVLockout0
        '
        Me.optOTGBattUVLockout0.AutoSize = True
        Me.optOTGBattUVLockout0.ForeColor = System.Drawing.Color.Blue
        Me.optOTGBattUVLockout0.HiddenInGUI = False
        Me.optOTGBattUVLockout0.SettingIndex = 0
        Me.optOTGBattUVLockout0.Location = New System.Drawing.Point(8, 36)
        Me.optOTGBattUVLockout0.Name = "optOTGBattUVLockout0"
        Me.optOTGBattUVLockout0.NumOfBits = 0
        Me.optOTGBattUVLockout0.PartFamilyList = Nothing
        Me.optOTGBattUVLockout0.PartModule = Nothing
        Me.optOTGBattUVLockout0.Register = CType(0, Long)
        Me.optOTGBattUVLockout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGBattUVLockout0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGBattUVLockout0.Size = New System.Drawing.Size(32, 17)
        Me.optOTGBattUVLockout0.StartingBit = 0
        Me.optOTGBattUVLockout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGBattUVLockout0.TabIndex = 11
        Me.optOTGBattUVLockout0.TabStop = True
        Me.optOTGBattUVLockout0.Tag = "100"
        Me.optOTGBattUVLockout0.Text = "0"
        Me.optOTGBattUVLockout0.UseVisualStyleBackColor = True
        '
        'optOTGBattUVLockout3
        '
        Me.optOTGBattUVLockout3.AutoSize = True
        Me.optOTGBattUVLockout3.ForeColor = System.Drawing.Color.Blue
        Me.optOTGBattUVLockout3.HiddenInGUI = False
        Me.optOTGBattUVLockout3.SettingIndex = 0
        Me.optOTGBattUVLockout3.Location = New System.Drawing.Point(108, 60)
        Me.optOTGBattUVLockout3.Name = "optOTGBattUVLockout3"
        Me.optOTGBattUVLockout3.NumOfBits = 0
        Me.optOTGBattUVLockout3.PartFamilyList = Nothing
        Me.optOTGBattUVLockout3.PartModule = Nothing
        Me.optOTGBattUVLockout3.Register = CType(0, Long)
        Me.optOTGBattUVLockout3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGBattUVLockout3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGBattUVLockout3.Size = New System.Drawing.Size(32, 17)
        Me.optOTGBattUVLockout3.StartingBit = 0
        Me.optOTGBattUVLockout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGBattUVLockout3.TabIndex = 2
        Me.optOTGBattUVLockout3.TabStop = True
        Me.optOTGBattUVLockout3.Tag = "400"
        Me.optOTGBattUVLockout3.Text = "3"
        Me.optOTGBattUVLockout3.UseVisualStyleBackColor = True
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.LightCyan
        Me.Label136.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label136.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Blue
        Me.Label136.Location = New System.Drawing.Point(3, 3)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(179, 24)
        Me.Label136.TabIndex = 8
        Me.Label136.Text = "Battery UV Lockout"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optOTGBattUVLockout2
        '
        Me.optOTGBattUVLockout2.AutoSize = True
        Me.optOTGBattUVLockout2.ForeColor = System.Drawing.Color.Blue
        Me.optOTGBattUVLockout2.HiddenInGUI = False
        Me.optOTGBattUVLockout2.SettingIndex = 0
        Me.optOTGBattUVLockout2.Location = New System.Drawing.Point(108, 36)
        Me.optOTGBattUVLockout2.Name = "optOTGBattUVLockout2"
        Me.optOTGBattUVLockout2.NumOfBits = 0
        Me.optOTGBattUVLockout2.PartFamilyList = Nothing
        Me.optOTGBattUVLockout2.PartModule = Nothing
        Me.optOTGBattUVLockout2.Register = CType(0, Long)
        Me.optOTGBattUVLockout2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGBattUVLockout2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGBattUVLockout2.Size = New System.Drawing.Size(32, 17)
        Me.optOTGBattUVLockout2.StartingBit = 0
        Me.optOTGBattUVLockout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGBattUVLockout2.TabIndex = 1
        Me.optOTGBattUVLockout2.TabStop = True
        Me.optOTGBattUVLockout2.Tag = "300"
        Me.optOTGBattUVLockout2.Text = "2"
        Me.optOTGBattUVLockout2.UseVisualStyleBackColor = True
        '
        'optOTGBattUVLockout1
        '
        Me.optOTGBattUVLockout1.AutoSize = True
        Me.optOTGBattUVLockout1.ForeColor = System.Drawing.Color.Blue
        Me.optOTGBattUVLockout1.HiddenInGUI = False
        Me.optOTGBattUVLockout1.SettingIndex = 0
        Me.optOTGBattUVLockout1.Location = New System.Drawing.Point(8, 60)
        Me.optOTGBattUVLockout1.Name = "optOTGBattUVLockout1"
        Me.optOTGBattUVLockout1.NumOfBits = 0
        Me.optOTGBattUVLockout1.PartFamilyList = Nothing
        Me.optOTGBattUVLockout1.PartModule = Nothing
        Me.optOTGBattUVLockout1.Register = CType(0, Long)
        Me.optOTGBattUVLockout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGBattUVLockout1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGBattUVLockout1.Size = New System.Drawing.Size(32, 17)
        Me.optOTGBattUVLockout1.StartingBit = 0
        Me.optOTGBattUVLockout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGBattUVLockout1.TabIndex = 0
        Me.optOTGBattUVLockout1.TabStop = True
        Me.optOTGBattUVLockout1.Tag = "200"
        Me.optOTGBattUVLockout1.Text = "1"
        Me.optOTGBattUVLockout1.UseVisualStyleBackColor = True
        '
        'pnlOTGEnableSource
        '
        Me.pnlOTGEnableSource.Controls.Add(Me.optOTGEnableSource0)
        Me.pnlOTGEnableSource.Controls.Add(Me.Label140)
        Me.pnlOTGEnableSource.Controls.Add(Me.optOTGEnableSource1)
        Me.pnlOTGEnableSource.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOTGEnableSource.HiddenInGUI = False
        Me.pnlOTGEnableSource.Location = New System.Drawing.Point(4, 35)
        Me.pnlOTGEnableSource.Name = "pnlOTGEnableSource"
        Me.pnlOTGEnableSource.NumOfBits = 0
        Me.pnlOTGEnableSource.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlOTGEnableSource.PartFamilyList = Nothing
        Me.pnlOTGEnableSource.PartModule = Nothing
        Me.pnlOTGEnableSource.Register = CType(0, Long)
        Me.pnlOTGEnableSource.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlOTGEnableSource.SettingIndex = 0
        Me.pnlOTGEnableSource.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlOTGEnableSource.Size = New System.Drawing.Size(225, 84)
        Me.pnlOTGEnableSource.StartingBit = 0
        Me.pnlOTGEnableSource.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlOTGEnableSource.TabIndex = 169
        '
        'optOTGEnableSource0
        '
        Me.optOTGEnableSource0.AutoSize = True
        Me.optOTGEnableSource0.ForeColor = System.Drawing.Color.Blue
        Me.optOTGEnableSource0.HiddenInGUI = False
        Me.optOTGEnableSource0.SettingIndex = 0
        Me.optOTGEnableSource0.Location = New System.Drawing.Point(8, 36)
        Me.optOTGEnableSource0.Name = "optOTGEnableSource0"
        Me.optOTGEnableSource0.NumOfBits = 0
        Me.optOTGEnableSource0.PartFamilyList = Nothing
        Me.optOTGEnableSource0.PartModule = Nothing
        Me.optOTGEnableSource0.Register = CType(0, Long)
        Me.optOTGEnableSource0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGEnableSource0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGEnableSource0.Size = New System.Drawing.Size(32, 17)
        Me.optOTGEnableSource0.StartingBit = 0
        Me.optOTGEnableSource0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGEnableSource0.TabIndex = 11
        Me.optOTGEnableSource0.TabStop = True
        Me.optOTGEnableSource0.Tag = "100"
        Me.optOTGEnableSource0.Text = "0"
        Me.optOTGEnableSource0.UseVisualStyleBackColor = True
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.LightCyan
        Me.Label140.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label140.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Blue
        Me.Label140.Location = New System.Drawing.Point(3, 3)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(219, 24)
        Me.Label140.TabIndex = 8
        Me.Label140.Text = "Control"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optOTGEnableSource1
        '
        Me.optOTGEnableSource1.AutoSize = True
        Me.optOTGEnableSource1.ForeColor = System.Drawing.Color.Blue
        Me.optOTGEnableSource1.HiddenInGUI = False
        Me.optOTGEnableSource1.SettingIndex = 0
        Me.optOTGEnableSource1.Location = New System.Drawing.Point(8, 60)
        Me.optOTGEnableSource1.Name = "optOTGEnableSource1"
        Me.optOTGEnableSource1.NumOfBits = 0
        Me.optOTGEnableSource1.PartFamilyList = Nothing
        Me.optOTGEnableSource1.PartModule = Nothing
        Me.optOTGEnableSource1.Register = CType(0, Long)
        Me.optOTGEnableSource1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTGEnableSource1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTGEnableSource1.Size = New System.Drawing.Size(32, 17)
        Me.optOTGEnableSource1.StartingBit = 0
        Me.optOTGEnableSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTGEnableSource1.TabIndex = 0
        Me.optOTGEnableSource1.TabStop = True
        Me.optOTGEnableSource1.Tag = "200"
        Me.optOTGEnableSource1.Text = "1"
        Me.optOTGEnableSource1.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.LightCyan
        Me.Label143.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label143.ForeColor = System.Drawing.Color.Blue
        Me.Label143.Location = New System.Drawing.Point(3, 3)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(424, 24)
        Me.Label143.TabIndex = 8
        Me.Label143.Text = "OTG Settings"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlFloatingChargerICL
        '
        Me.pnlFloatingChargerICL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFloatingChargerICL.Controls.Add(Me.optFloatingChargerICL0)
        Me.pnlFloatingChargerICL.Controls.Add(Me.Label65)
        Me.pnlFloatingChargerICL.Controls.Add(Me.optFloatingChargerICL1)
        Me.pnlFloatingChargerICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFloatingChargerICL.HiddenInGUI = False
        Me.pnlFloatingChargerICL.Location = New System.Drawing.Point(465, 233)
        Me.pnlFloatingChargerICL.Name = "pnlFloatingChargerICL"
        Me.pnlFloatingChargerICL.NumOfBits = 0
        Me.pnlFloatingChargerICL.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFloatingChargerICL.PartFamilyList = Nothing
        Me.pnlFloatingChargerICL.PartModule = Nothing
        Me.pnlFloatingChargerICL.Register = CType(0, Long)
        Me.pnlFloatingChargerICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFloatingChargerICL.SettingIndex = 0
        Me.pnlFloatingChargerICL.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlFloatingChargerICL.Size = New System.Drawing.Size(306, 66)
        Me.pnlFloatingChargerICL.StartingBit = 0
        Me.pnlFloatingChargerICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFloatingChargerICL.TabIndex = 217
        '
        'optFloatingChargerICL0
        '
        Me.optFloatingChargerICL0.AutoSize = True
        Me.optFloatingChargerICL0.ForeColor = System.Drawing.Color.Blue
        Me.optFloatingChargerICL0.HiddenInGUI = False
        Me.optFloatingChargerICL0.SettingIndex = 0
        Me.optFloatingChargerICL0.Location = New System.Drawing.Point(9, 36)
        Me.optFloatingChargerICL0.Name = "optFloatingChargerICL0"
        Me.optFloatingChargerICL0.NumOfBits = 0
        Me.optFloatingChargerICL0.PartFamilyList = Nothing
        Me.optFloatingChargerICL0.PartModule = Nothing
        Me.optFloatingChargerICL0.Register = CType(0, Long)
        Me.optFloatingChargerICL0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFloatingChargerICL0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFloatingChargerICL0.Size = New System.Drawing.Size(32, 17)
        Me.optFloatingChargerICL0.StartingBit = 0
        Me.optFloatingChargerICL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFloatingChargerICL0.TabIndex = 11
        Me.optFloatingChargerICL0.TabStop = True
        Me.optFloatingChargerICL0.Tag = "100"
        Me.optFloatingChargerICL0.Text = "0"
        Me.optFloatingChargerICL0.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.LightCyan
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label65.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Blue
        Me.Label65.Location = New System.Drawing.Point(3, 3)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(298, 24)
        Me.Label65.TabIndex = 8
        Me.Label65.Text = "pnlFloatingChargerICL"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFloatingChargerICL1
        '
        Me.optFloatingChargerICL1.AutoSize = True
        Me.optFloatingChargerICL1.ForeColor = System.Drawing.Color.Blue
        Me.optFloatingChargerICL1.HiddenInGUI = False
        Me.optFloatingChargerICL1.SettingIndex = 0
        Me.optFloatingChargerICL1.Location = New System.Drawing.Point(109, 36)
        Me.optFloatingChargerICL1.Name = "optFloatingChargerICL1"
        Me.optFloatingChargerICL1.NumOfBits = 0
        Me.optFloatingChargerICL1.PartFamilyList = Nothing
        Me.optFloatingChargerICL1.PartModule = Nothing
        Me.optFloatingChargerICL1.Register = CType(0, Long)
        Me.optFloatingChargerICL1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFloatingChargerICL1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFloatingChargerICL1.Size = New System.Drawing.Size(32, 17)
        Me.optFloatingChargerICL1.StartingBit = 0
        Me.optFloatingChargerICL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFloatingChargerICL1.TabIndex = 0
        Me.optFloatingChargerICL1.TabStop = True
        Me.optFloatingChargerICL1.Tag = "200"
        Me.optFloatingChargerICL1.Text = "1"
        Me.optFloatingChargerICL1.UseVisualStyleBackColor = True
        '
        'pnlBoostRefVoltage
        '
        Me.pnlBoostRefVoltage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBoostRefVoltage.Controls.Add(Me.optBoostRefVoltage1)
        Me.pnlBoostRefVoltage.Controls.Add(Me.optBoostRefVoltage3)
        Me.pnlBoostRefVoltage.Controls.Add(Me.optBoostRefVoltage0)
        Me.pnlBoostRefVoltage.Controls.Add(Me.Label190)
        Me.pnlBoostRefVoltage.Controls.Add(Me.optBoostRefVoltage2)
        Me.pnlBoostRefVoltage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBoostRefVoltage.HiddenInGUI = False
        Me.pnlBoostRefVoltage.Location = New System.Drawing.Point(14, 371)
        Me.pnlBoostRefVoltage.Name = "pnlBoostRefVoltage"
        Me.pnlBoostRefVoltage.NumOfBits = 0
        Me.pnlBoostRefVoltage.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBoostRefVoltage.PartFamilyList = Nothing
        Me.pnlBoostRefVoltage.PartModule = Nothing
        Me.pnlBoostRefVoltage.Register = CType(0, Long)
        Me.pnlBoostRefVoltage.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBoostRefVoltage.SettingIndex = 0
        Me.pnlBoostRefVoltage.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBoostRefVoltage.Size = New System.Drawing.Size(325, 59)
        Me.pnlBoostRefVoltage.StartingBit = 0
        Me.pnlBoostRefVoltage.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBoostRefVoltage.TabIndex = 236
        '
        'optBoostRefVoltage1
        '
        Me.optBoostRefVoltage1.AutoSize = True
        Me.optBoostRefVoltage1.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefVoltage1.HiddenInGUI = False
        Me.optBoostRefVoltage1.SettingIndex = 0
        Me.optBoostRefVoltage1.Location = New System.Drawing.Point(93, 30)
        Me.optBoostRefVoltage1.Name = "optBoostRefVoltage1"
        Me.optBoostRefVoltage1.NumOfBits = 0
        Me.optBoostRefVoltage1.PartFamilyList = Nothing
        Me.optBoostRefVoltage1.PartModule = Nothing
        Me.optBoostRefVoltage1.Register = CType(0, Long)
        Me.optBoostRefVoltage1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefVoltage1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostRefVoltage1.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefVoltage1.StartingBit = 0
        Me.optBoostRefVoltage1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefVoltage1.TabIndex = 13
        Me.optBoostRefVoltage1.TabStop = True
        Me.optBoostRefVoltage1.Tag = "100"
        Me.optBoostRefVoltage1.Text = "1"
        Me.optBoostRefVoltage1.UseVisualStyleBackColor = True
        '
        'optBoostRefVoltage3
        '
        Me.optBoostRefVoltage3.AutoSize = True
        Me.optBoostRefVoltage3.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefVoltage3.HiddenInGUI = False
        Me.optBoostRefVoltage3.SettingIndex = 0
        Me.optBoostRefVoltage3.Location = New System.Drawing.Point(263, 30)
        Me.optBoostRefVoltage3.Name = "optBoostRefVoltage3"
        Me.optBoostRefVoltage3.NumOfBits = 0
        Me.optBoostRefVoltage3.PartFamilyList = Nothing
        Me.optBoostRefVoltage3.PartModule = Nothing
        Me.optBoostRefVoltage3.Register = CType(0, Long)
        Me.optBoostRefVoltage3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefVoltage3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostRefVoltage3.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefVoltage3.StartingBit = 0
        Me.optBoostRefVoltage3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefVoltage3.TabIndex = 12
        Me.optBoostRefVoltage3.TabStop = True
        Me.optBoostRefVoltage3.Tag = "200"
        Me.optBoostRefVoltage3.Text = "3"
        Me.optBoostRefVoltage3.UseVisualStyleBackColor = True
        '
        'optBoostRefVoltage0
        '
        Me.optBoostRefVoltage0.AutoSize = True
        Me.optBoostRefVoltage0.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefVoltage0.HiddenInGUI = False
        Me.optBoostRefVoltage0.SettingIndex = 0
        Me.optBoostRefVoltage0.Location = New System.Drawing.Point(8, 30)
        Me.optBoostRefVoltage0.Name = "optBoostRefVoltage0"
        Me.optBoostRefVoltage0.NumOfBits = 0
        Me.optBoostRefVoltage0.PartFamilyList = Nothing
        Me.optBoostRefVoltage0.PartModule = Nothing
        Me.optBoostRefVoltage0.Register = CType(0, Long)
        Me.optBoostRefVoltage0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefVoltage0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostRefVoltage0.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefVoltage0.StartingBit = 0
        Me.optBoostRefVoltage0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefVoltage0.TabIndex = 11
        Me.optBoostRefVoltage0.TabStop = True
        Me.optBoostRefVoltage0.Tag = "100"
        Me.optBoostRefVoltage0.Text = "0"
        Me.optBoostRefVoltage0.UseVisualStyleBackColor = True
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.LightCyan
        Me.Label190.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label190.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(3, 3)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(317, 24)
        Me.Label190.TabIndex = 8
        Me.Label190.Text = "pnlBoostRefVoltage"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBoostRefVoltage2
        '
        Me.optBoostRefVoltage2.AutoSize = True
        Me.optBoostRefVoltage2.ForeColor = System.Drawing.Color.Blue
        Me.optBoostRefVoltage2.HiddenInGUI = False
        Me.optBoostRefVoltage2.SettingIndex = 0
        Me.optBoostRefVoltage2.Location = New System.Drawing.Point(178, 30)
        Me.optBoostRefVoltage2.Name = "optBoostRefVoltage2"
        Me.optBoostRefVoltage2.NumOfBits = 0
        Me.optBoostRefVoltage2.PartFamilyList = Nothing
        Me.optBoostRefVoltage2.PartModule = Nothing
        Me.optBoostRefVoltage2.Register = CType(0, Long)
        Me.optBoostRefVoltage2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostRefVoltage2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostRefVoltage2.Size = New System.Drawing.Size(32, 17)
        Me.optBoostRefVoltage2.StartingBit = 0
        Me.optBoostRefVoltage2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostRefVoltage2.TabIndex = 0
        Me.optBoostRefVoltage2.TabStop = True
        Me.optBoostRefVoltage2.Tag = "200"
        Me.optBoostRefVoltage2.Text = "2"
        Me.optBoostRefVoltage2.UseVisualStyleBackColor = True
        '
        'pnlDCDTimeoutDelay
        '
        Me.pnlDCDTimeoutDelay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDCDTimeoutDelay.Controls.Add(Me.optDCDTimeoutDelay0)
        Me.pnlDCDTimeoutDelay.Controls.Add(Me.Label68)
        Me.pnlDCDTimeoutDelay.Controls.Add(Me.optDCDTimeoutDelay1)
        Me.pnlDCDTimeoutDelay.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDCDTimeoutDelay.HiddenInGUI = False
        Me.pnlDCDTimeoutDelay.Location = New System.Drawing.Point(14, 442)
        Me.pnlDCDTimeoutDelay.Name = "pnlDCDTimeoutDelay"
        Me.pnlDCDTimeoutDelay.NumOfBits = 0
        Me.pnlDCDTimeoutDelay.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDCDTimeoutDelay.PartFamilyList = Nothing
        Me.pnlDCDTimeoutDelay.PartModule = Nothing
        Me.pnlDCDTimeoutDelay.Register = CType(0, Long)
        Me.pnlDCDTimeoutDelay.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDCDTimeoutDelay.SettingIndex = 0
        Me.pnlDCDTimeoutDelay.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDCDTimeoutDelay.Size = New System.Drawing.Size(185, 67)
        Me.pnlDCDTimeoutDelay.StartingBit = 0
        Me.pnlDCDTimeoutDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDCDTimeoutDelay.TabIndex = 196
        '
        'optDCDTimeoutDelay0
        '
        Me.optDCDTimeoutDelay0.AutoSize = True
        Me.optDCDTimeoutDelay0.ForeColor = System.Drawing.Color.Blue
        Me.optDCDTimeoutDelay0.HiddenInGUI = False
        Me.optDCDTimeoutDelay0.SettingIndex = 0
        Me.optDCDTimeoutDelay0.Location = New System.Drawing.Point(9, 36)
        Me.optDCDTimeoutDelay0.Name = "optDCDTimeoutDelay0"
        Me.optDCDTimeoutDelay0.NumOfBits = 0
        Me.optDCDTimeoutDelay0.PartFamilyList = Nothing
        Me.optDCDTimeoutDelay0.PartModule = Nothing
        Me.optDCDTimeoutDelay0.Register = CType(0, Long)
        Me.optDCDTimeoutDelay0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCDTimeoutDelay0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCDTimeoutDelay0.Size = New System.Drawing.Size(32, 17)
        Me.optDCDTimeoutDelay0.StartingBit = 0
        Me.optDCDTimeoutDelay0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCDTimeoutDelay0.TabIndex = 11
        Me.optDCDTimeoutDelay0.TabStop = True
        Me.optDCDTimeoutDelay0.Tag = "100"
        Me.optDCDTimeoutDelay0.Text = "0"
        Me.optDCDTimeoutDelay0.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.LightCyan
        Me.Label68.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label68.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(3, 3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(177, 24)
        Me.Label68.TabIndex = 8
        Me.Label68.Text = "DCD Timeout Delay"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCDTimeoutDelay1
        '
        Me.optDCDTimeoutDelay1.AutoSize = True
        Me.optDCDTimeoutDelay1.ForeColor = System.Drawing.Color.Blue
        Me.optDCDTimeoutDelay1.HiddenInGUI = False
        Me.optDCDTimeoutDelay1.SettingIndex = 0
        Me.optDCDTimeoutDelay1.Location = New System.Drawing.Point(107, 32)
        Me.optDCDTimeoutDelay1.Name = "optDCDTimeoutDelay1"
        Me.optDCDTimeoutDelay1.NumOfBits = 0
        Me.optDCDTimeoutDelay1.PartFamilyList = Nothing
        Me.optDCDTimeoutDelay1.PartModule = Nothing
        Me.optDCDTimeoutDelay1.Register = CType(0, Long)
        Me.optDCDTimeoutDelay1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCDTimeoutDelay1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCDTimeoutDelay1.Size = New System.Drawing.Size(32, 17)
        Me.optDCDTimeoutDelay1.StartingBit = 0
        Me.optDCDTimeoutDelay1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCDTimeoutDelay1.TabIndex = 0
        Me.optDCDTimeoutDelay1.TabStop = True
        Me.optDCDTimeoutDelay1.Tag = "200"
        Me.optDCDTimeoutDelay1.Text = "1"
        Me.optDCDTimeoutDelay1.UseVisualStyleBackColor = True
        '
        'pnlOCDISEL
        '
        Me.pnlOCDISEL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOCDISEL.Controls.Add(Me.optOCDISEL0)
        Me.pnlOCDISEL.Controls.Add(Me.Label131)
        Me.pnlOCDISEL.Controls.Add(Me.optOCDISEL1)
        Me.pnlOCDISEL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOCDISEL.HiddenInGUI = False
        Me.pnlOCDISEL.Location = New System.Drawing.Point(465, 67)
        Me.pnlOCDISEL.Name = "pnlOCDISEL"
        Me.pnlOCDISEL.NumOfBits = 0
        Me.pnlOCDISEL.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlOCDISEL.PartFamilyList = Nothing
        Me.pnlOCDISEL.PartModule = Nothing
        Me.pnlOCDISEL.Register = CType(0, Long)
        Me.pnlOCDISEL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlOCDISEL.SettingIndex = 0
        Me.pnlOCDISEL.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlOCDISEL.Size = New System.Drawing.Size(306, 66)
        Me.pnlOCDISEL.StartingBit = 0
        Me.pnlOCDISEL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlOCDISEL.TabIndex = 176
        '
        'optOCDISEL0
        '
        Me.optOCDISEL0.AutoSize = True
        Me.optOCDISEL0.ForeColor = System.Drawing.Color.Blue
        Me.optOCDISEL0.HiddenInGUI = False
        Me.optOCDISEL0.SettingIndex = 0
        Me.optOCDISEL0.Location = New System.Drawing.Point(7, 32)
        Me.optOCDISEL0.Name = "optOCDISEL0"
        Me.optOCDISEL0.NumOfBits = 0
        Me.optOCDISEL0.PartFamilyList = Nothing
        Me.optOCDISEL0.PartModule = Nothing
        Me.optOCDISEL0.Register = CType(0, Long)
        Me.optOCDISEL0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOCDISEL0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOCDISEL0.Size = New System.Drawing.Size(32, 17)
        Me.optOCDISEL0.StartingBit = 0
        Me.optOCDISEL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOCDISEL0.TabIndex = 11
        Me.optOCDISEL0.TabStop = True
        Me.optOCDISEL0.Tag = "100"
        Me.optOCDISEL0.Text = "0"
        Me.optOCDISEL0.UseVisualStyleBackColor = True
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.LightCyan
        Me.Label131.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label131.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Blue
        Me.Label131.Location = New System.Drawing.Point(3, 3)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(298, 24)
        Me.Label131.TabIndex = 8
        Me.Label131.Text = "Other Charger ICL"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optOCDISEL1
        '
        Me.optOCDISEL1.AutoSize = True
        Me.optOCDISEL1.ForeColor = System.Drawing.Color.Blue
        Me.optOCDISEL1.HiddenInGUI = False
        Me.optOCDISEL1.SettingIndex = 0
        Me.optOCDISEL1.Location = New System.Drawing.Point(109, 32)
        Me.optOCDISEL1.Name = "optOCDISEL1"
        Me.optOCDISEL1.NumOfBits = 0
        Me.optOCDISEL1.PartFamilyList = Nothing
        Me.optOCDISEL1.PartModule = Nothing
        Me.optOCDISEL1.Register = CType(0, Long)
        Me.optOCDISEL1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOCDISEL1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOCDISEL1.Size = New System.Drawing.Size(32, 17)
        Me.optOCDISEL1.StartingBit = 0
        Me.optOCDISEL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOCDISEL1.TabIndex = 0
        Me.optOCDISEL1.TabStop = True
        Me.optOCDISEL1.Tag = "200"
        Me.optOCDISEL1.Text = "1"
        Me.optOCDISEL1.UseVisualStyleBackColor = True
        '
        'chkAutoSourceDetectEnabled
        '
        Me.chkAutoSourceDetectEnabled.AutoSize = True
        Me.chkAutoSourceDetectEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoSourceDetectEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkAutoSourceDetectEnabled.HiddenInGUI = False
        Me.chkAutoSourceDetectEnabled.SettingIndex = 0
        Me.chkAutoSourceDetectEnabled.InversePolarity = False
        Me.chkAutoSourceDetectEnabled.Location = New System.Drawing.Point(465, 21)
        Me.chkAutoSourceDetectEnabled.Name = "chkAutoSourceDetectEnabled"
        Me.chkAutoSourceDetectEnabled.NumOfBits = 0
        Me.chkAutoSourceDetectEnabled.PartFamilyList = Nothing
        Me.chkAutoSourceDetectEnabled.PartModule = Nothing
        Me.chkAutoSourceDetectEnabled.Register = CType(0, Long)
        Me.chkAutoSourceDetectEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAutoSourceDetectEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkAutoSourceDetectEnabled.Size = New System.Drawing.Size(264, 17)
        Me.chkAutoSourceDetectEnabled.StartingBit = 0
        Me.chkAutoSourceDetectEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAutoSourceDetectEnabled.TabIndex = 192
        Me.chkAutoSourceDetectEnabled.Text = "Auto Power Source Detect Enable (APSD)"
        Me.chkAutoSourceDetectEnabled.UseVisualStyleBackColor = True
        '
        'pnlSDPSuspend
        '
        Me.pnlSDPSuspend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSDPSuspend.Controls.Add(Me.optSDPSuspend0)
        Me.pnlSDPSuspend.Controls.Add(Me.Label186)
        Me.pnlSDPSuspend.Controls.Add(Me.optSDPSuspend1)
        Me.pnlSDPSuspend.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSDPSuspend.HiddenInGUI = False
        Me.pnlSDPSuspend.Location = New System.Drawing.Point(465, 150)
        Me.pnlSDPSuspend.Name = "pnlSDPSuspend"
        Me.pnlSDPSuspend.NumOfBits = 0
        Me.pnlSDPSuspend.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSDPSuspend.PartFamilyList = Nothing
        Me.pnlSDPSuspend.PartModule = Nothing
        Me.pnlSDPSuspend.Register = CType(0, Long)
        Me.pnlSDPSuspend.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSDPSuspend.SettingIndex = 0
        Me.pnlSDPSuspend.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSDPSuspend.Size = New System.Drawing.Size(306, 66)
        Me.pnlSDPSuspend.StartingBit = 0
        Me.pnlSDPSuspend.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSDPSuspend.TabIndex = 191
        '
        'optSDPSuspend0
        '
        Me.optSDPSuspend0.AutoSize = True
        Me.optSDPSuspend0.ForeColor = System.Drawing.Color.Blue
        Me.optSDPSuspend0.HiddenInGUI = False
        Me.optSDPSuspend0.SettingIndex = 0
        Me.optSDPSuspend0.Location = New System.Drawing.Point(7, 36)
        Me.optSDPSuspend0.Name = "optSDPSuspend0"
        Me.optSDPSuspend0.NumOfBits = 0
        Me.optSDPSuspend0.PartFamilyList = Nothing
        Me.optSDPSuspend0.PartModule = Nothing
        Me.optSDPSuspend0.Register = CType(0, Long)
        Me.optSDPSuspend0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSDPSuspend0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSDPSuspend0.Size = New System.Drawing.Size(32, 17)
        Me.optSDPSuspend0.StartingBit = 0
        Me.optSDPSuspend0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSDPSuspend0.TabIndex = 11
        Me.optSDPSuspend0.TabStop = True
        Me.optSDPSuspend0.Tag = "100"
        Me.optSDPSuspend0.Text = "0"
        Me.optSDPSuspend0.UseVisualStyleBackColor = True
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.LightCyan
        Me.Label186.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label186.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Blue
        Me.Label186.Location = New System.Drawing.Point(3, 3)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(298, 24)
        Me.Label186.TabIndex = 8
        Me.Label186.Text = "SDP Detection Operation"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSDPSuspend1
        '
        Me.optSDPSuspend1.AutoSize = True
        Me.optSDPSuspend1.ForeColor = System.Drawing.Color.Blue
        Me.optSDPSuspend1.HiddenInGUI = False
        Me.optSDPSuspend1.SettingIndex = 0
        Me.optSDPSuspend1.Location = New System.Drawing.Point(109, 36)
        Me.optSDPSuspend1.Name = "optSDPSuspend1"
        Me.optSDPSuspend1.NumOfBits = 0
        Me.optSDPSuspend1.PartFamilyList = Nothing
        Me.optSDPSuspend1.PartModule = Nothing
        Me.optSDPSuspend1.Register = CType(0, Long)
        Me.optSDPSuspend1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSDPSuspend1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSDPSuspend1.Size = New System.Drawing.Size(32, 17)
        Me.optSDPSuspend1.StartingBit = 0
        Me.optSDPSuspend1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSDPSuspend1.TabIndex = 0
        Me.optSDPSuspend1.TabStop = True
        Me.optSDPSuspend1.Tag = "200"
        Me.optSDPSuspend1.Text = "1"
        Me.optSDPSuspend1.UseVisualStyleBackColor = True
        '
        'tabSysOperation
        '
        Me.tabSysOperation.Controls.Add(Me.chkTBIT_IMP_EN)
        Me.tabSysOperation.Controls.Add(Me.lblSwitcherFreq)
        Me.tabSysOperation.Controls.Add(Me.lblLowBatteryThreshold)
        Me.tabSysOperation.Controls.Add(Me.Panel9)
        Me.tabSysOperation.Controls.Add(Me.cboSwitcherFreq)
        Me.tabSysOperation.Controls.Add(Me.cboLowBatteryThreshold)
        Me.tabSysOperation.Location = New System.Drawing.Point(4, 44)
        Me.tabSysOperation.Name = "tabSysOperation"
        Me.tabSysOperation.Size = New System.Drawing.Size(788, 518)
        Me.tabSysOperation.TabIndex = 22
        Me.tabSysOperation.Text = "System Operation"
        Me.tabSysOperation.UseVisualStyleBackColor = True
        '
        'chkTBIT_IMP_EN
        '
        Me.chkTBIT_IMP_EN.AutoSize = True
        Me.chkTBIT_IMP_EN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTBIT_IMP_EN.ForeColor = System.Drawing.Color.Blue
        Me.chkTBIT_IMP_EN.HiddenInGUI = False
        Me.chkTBIT_IMP_EN.SettingIndex = 0
        Me.chkTBIT_IMP_EN.InversePolarity = False
        Me.chkTBIT_IMP_EN.Location = New System.Drawing.Point(451, 196)
        Me.chkTBIT_IMP_EN.Name = "chkTBIT_IMP_EN"
        Me.chkTBIT_IMP_EN.NumOfBits = 0
        Me.chkTBIT_IMP_EN.PartFamilyList = Nothing
        Me.chkTBIT_IMP_EN.PartModule = Nothing
        Me.chkTBIT_IMP_EN.Register = CType(0, Long)
        Me.chkTBIT_IMP_EN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTBIT_IMP_EN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTBIT_IMP_EN.Size = New System.Drawing.Size(103, 17)
        Me.chkTBIT_IMP_EN.StartingBit = 0
        Me.chkTBIT_IMP_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTBIT_IMP_EN.TabIndex = 231
        Me.chkTBIT_IMP_EN.Text = "TBIT_IMP_EN"
        Me.chkTBIT_IMP_EN.UseVisualStyleBackColor = True
        '
        'lblSwitcherFreq
        '
        Me.lblSwitcherFreq.AutoSize = True
        Me.lblSwitcherFreq.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwitcherFreq.ForeColor = System.Drawing.Color.Blue
        Me.lblSwitcherFreq.Location = New System.Drawing.Point(94, 454)
        Me.lblSwitcherFreq.Name = "lblSwitcherFreq"
        Me.lblSwitcherFreq.Size = New System.Drawing.Size(81, 13)
        Me.lblSwitcherFreq.TabIndex = 235
        Me.lblSwitcherFreq.Text = "SwitcherFreq"
        '
        'lblLowBatteryThreshold
        '
        Me.lblLowBatteryThreshold.AutoSize = True
        Me.lblLowBatteryThreshold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowBatteryThreshold.ForeColor = System.Drawing.Color.Blue
        Me.lblLowBatteryThreshold.Location = New System.Drawing.Point(26, 414)
        Me.lblLowBatteryThreshold.Name = "lblLowBatteryThreshold"
        Me.lblLowBatteryThreshold.Size = New System.Drawing.Size(135, 13)
        Me.lblLowBatteryThreshold.TabIndex = 211
        Me.lblLowBatteryThreshold.Text = "Low Battery Threshold"
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.pnlSYSOKLDOFunctionEnabled)
        Me.Panel9.Controls.Add(Me.pnlSysOptions)
        Me.Panel9.Controls.Add(Me.Label71)
        Me.Panel9.Controls.Add(Me.pnlSysOKINOKPolarity)
        Me.Panel9.Controls.Add(Me.pnlSYSOKDCINSelect)
        Me.Panel9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.Location = New System.Drawing.Point(17, 14)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel9.Size = New System.Drawing.Size(421, 382)
        Me.Panel9.TabIndex = 204
        '
        'pnlSYSOKLDOFunctionEnabled
        '
        Me.pnlSYSOKLDOFunctionEnabled.Controls.Add(Me.optSYSOKLDOFunctionEnabled0)
        Me.pnlSYSOKLDOFunctionEnabled.Controls.Add(Me.Label46)
        Me.pnlSYSOKLDOFunctionEnabled.Controls.Add(Me.optSYSOKLDOFunctionEnabled1)
        Me.pnlSYSOKLDOFunctionEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSYSOKLDOFunctionEnabled.HiddenInGUI = False
        Me.pnlSYSOKLDOFunctionEnabled.Location = New System.Drawing.Point(3, 313)
        Me.pnlSYSOKLDOFunctionEnabled.Name = "pnlSYSOKLDOFunctionEnabled"
        Me.pnlSYSOKLDOFunctionEnabled.NumOfBits = 0
    End Sub

End Class
