Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart41()
        '
        'ovlFORCE_ZERO_CHARGE_CURRENT
        '
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.Size = New System.Drawing.Size(10, 10)
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.StartingBit = 0
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.TrueColor = System.Drawing.Color.Empty
        '
        'Label221
        '
        Me.Label221.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.Maroon
        Me.Label221.Location = New System.Drawing.Point(265, 16)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(151, 13)
        Me.Label221.TabIndex = 201
        Me.Label221.Text = "Valid Input Power Source"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel328
        '
        Me.Panel328.Controls.Add(Me.ShapeContainer307)
        Me.Panel328.Location = New System.Drawing.Point(481, 15)
        Me.Panel328.Name = "Panel328"
        Me.Panel328.Size = New System.Drawing.Size(31, 14)
        Me.Panel328.TabIndex = 202
        '
        'ShapeContainer307
        '
        Me.ShapeContainer307.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer307.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer307.Name = "ShapeContainer307"
        Me.ShapeContainer307.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVALID_INPUT_POWER_SOURCE1})
        Me.ShapeContainer307.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer307.TabIndex = 0
        Me.ShapeContainer307.TabStop = False
        '
        'ovlVALID_INPUT_POWER_SOURCE1
        '
        Me.ovlVALID_INPUT_POWER_SOURCE1.BackColor = System.Drawing.Color.Transparent
        Me.ovlVALID_INPUT_POWER_SOURCE1.FalseColor = System.Drawing.Color.Empty
        Me.ovlVALID_INPUT_POWER_SOURCE1.FillColor = System.Drawing.Color.White
        Me.ovlVALID_INPUT_POWER_SOURCE1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVALID_INPUT_POWER_SOURCE1.HiddenInGUI = False
        Me.ovlVALID_INPUT_POWER_SOURCE1.SettingIndex = 0
        Me.ovlVALID_INPUT_POWER_SOURCE1.Location = New System.Drawing.Point(10, 2)
        Me.ovlVALID_INPUT_POWER_SOURCE1.Name = "ovlVALID_INPUT_POWER_SOURCE1"
        Me.ovlVALID_INPUT_POWER_SOURCE1.NumOfBits = 0
        Me.ovlVALID_INPUT_POWER_SOURCE1.PartFamilyList = Nothing
        Me.ovlVALID_INPUT_POWER_SOURCE1.PartModule = Nothing
        Me.ovlVALID_INPUT_POWER_SOURCE1.Register = CType(0, Long)
        Me.ovlVALID_INPUT_POWER_SOURCE1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVALID_INPUT_POWER_SOURCE1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlVALID_INPUT_POWER_SOURCE1.Size = New System.Drawing.Size(10, 10)
        Me.ovlVALID_INPUT_POWER_SOURCE1.StartingBit = 0
        Me.ovlVALID_INPUT_POWER_SOURCE1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVALID_INPUT_POWER_SOURCE1.TrueColor = System.Drawing.Color.Empty
        '
        'Label222
        '
        Me.Label222.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Maroon
        Me.Label222.Location = New System.Drawing.Point(265, 31)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(105, 13)
        Me.Label222.TabIndex = 199
        Me.Label222.Text = "Disable Charging"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel329
        '
        Me.Panel329.Controls.Add(Me.ShapeContainer308)
        Me.Panel329.Location = New System.Drawing.Point(481, 31)
        Me.Panel329.Name = "Panel329"
        Me.Panel329.Size = New System.Drawing.Size(31, 14)
        Me.Panel329.TabIndex = 200
        '
        'ShapeContainer308
        '
        Me.ShapeContainer308.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer308.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer308.Name = "ShapeContainer308"
        Me.ShapeContainer308.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDISABLE_CHARGING})
        Me.ShapeContainer308.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer308.TabIndex = 0
        Me.ShapeContainer308.TabStop = False
        '
        'ovlDISABLE_CHARGING
        '
        Me.ovlDISABLE_CHARGING.BackColor = System.Drawing.Color.Transparent
        Me.ovlDISABLE_CHARGING.FalseColor = System.Drawing.Color.Empty
        Me.ovlDISABLE_CHARGING.FillColor = System.Drawing.Color.White
        Me.ovlDISABLE_CHARGING.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDISABLE_CHARGING.HiddenInGUI = False
        Me.ovlDISABLE_CHARGING.SettingIndex = 0
        Me.ovlDISABLE_CHARGING.Location = New System.Drawing.Point(10, 2)
        Me.ovlDISABLE_CHARGING.Name = "ovlDISABLE_CHARGING"
        Me.ovlDISABLE_CHARGING.NumOfBits = 0
        Me.ovlDISABLE_CHARGING.PartFamilyList = Nothing
        Me.ovlDISABLE_CHARGING.PartModule = Nothing
        Me.ovlDISABLE_CHARGING.Register = CType(0, Long)
        Me.ovlDISABLE_CHARGING.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDISABLE_CHARGING.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDISABLE_CHARGING.Size = New System.Drawing.Size(10, 10)
        Me.ovlDISABLE_CHARGING.StartingBit = 0
        Me.ovlDISABLE_CHARGING.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDISABLE_CHARGING.TrueColor = System.Drawing.Color.Empty
        '
        'Panel316
        '
        Me.Panel316.Controls.Add(Me.ShapeContainer295)
        Me.Panel316.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel316.Location = New System.Drawing.Point(180, 322)
        Me.Panel316.Name = "Panel316"
        Me.Panel316.Size = New System.Drawing.Size(31, 14)
        Me.Panel316.TabIndex = 196
        '
        'ShapeContainer295
        '
        Me.ShapeContainer295.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer295.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer295.Name = "ShapeContainer295"
        Me.ShapeContainer295.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlJeitaColdHardLimit})
        Me.ShapeContainer295.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer295.TabIndex = 0
        Me.ShapeContainer295.TabStop = False
        '
        'ovlJeitaColdHardLimit
        '
        Me.ovlJeitaColdHardLimit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlJeitaColdHardLimit.BackColor = System.Drawing.Color.Transparent
        Me.ovlJeitaColdHardLimit.FalseColor = System.Drawing.Color.Empty
        Me.ovlJeitaColdHardLimit.FillColor = System.Drawing.Color.White
        Me.ovlJeitaColdHardLimit.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlJeitaColdHardLimit.HiddenInGUI = False
        Me.ovlJeitaColdHardLimit.SettingIndex = 0
        Me.ovlJeitaColdHardLimit.Location = New System.Drawing.Point(10, 2)
        Me.ovlJeitaColdHardLimit.Name = "ovlJeitaColdHardLimit"
        Me.ovlJeitaColdHardLimit.NumOfBits = 0
        Me.ovlJeitaColdHardLimit.PartFamilyList = Nothing
        Me.ovlJeitaColdHardLimit.PartModule = Nothing
        Me.ovlJeitaColdHardLimit.Register = CType(0, Long)
        Me.ovlJeitaColdHardLimit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlJeitaColdHardLimit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlJeitaColdHardLimit.Size = New System.Drawing.Size(10, 10)
        Me.ovlJeitaColdHardLimit.StartingBit = 0
        Me.ovlJeitaColdHardLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlJeitaColdHardLimit.TrueColor = System.Drawing.Color.Empty
        '
        'Label184
        '
        Me.Label184.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Maroon
        Me.Label184.Location = New System.Drawing.Point(11, 321)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(125, 13)
        Me.Label184.TabIndex = 195
        Me.Label184.Text = "Jeita Cold Hard Limit"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel317
        '
        Me.Panel317.Controls.Add(Me.ShapeContainer296)
        Me.Panel317.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel317.Location = New System.Drawing.Point(180, 306)
        Me.Panel317.Name = "Panel317"
        Me.Panel317.Size = New System.Drawing.Size(31, 14)
        Me.Panel317.TabIndex = 194
        '
        'ShapeContainer296
        '
        Me.ShapeContainer296.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer296.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer296.Name = "ShapeContainer296"
        Me.ShapeContainer296.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlJeitaHotHardLimit})
        Me.ShapeContainer296.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer296.TabIndex = 0
        Me.ShapeContainer296.TabStop = False
        '
        'ovlJeitaHotHardLimit
        '
        Me.ovlJeitaHotHardLimit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlJeitaHotHardLimit.BackColor = System.Drawing.Color.Transparent
        Me.ovlJeitaHotHardLimit.FalseColor = System.Drawing.Color.Empty
        Me.ovlJeitaHotHardLimit.FillColor = System.Drawing.Color.White
        Me.ovlJeitaHotHardLimit.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlJeitaHotHardLimit.HiddenInGUI = False
        Me.ovlJeitaHotHardLimit.SettingIndex = 0
        Me.ovlJeitaHotHardLimit.Location = New System.Drawing.Point(10, 2)
        Me.ovlJeitaHotHardLimit.Name = "ovlJeitaHotHardLimit"
        Me.ovlJeitaHotHardLimit.NumOfBits = 0
        Me.ovlJeitaHotHardLimit.PartFamilyList = Nothing
        Me.ovlJeitaHotHardLimit.PartModule = Nothing
        Me.ovlJeitaHotHardLimit.Register = CType(0, Long)
        Me.ovlJeitaHotHardLimit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlJeitaHotHardLimit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlJeitaHotHardLimit.Size = New System.Drawing.Size(10, 10)
        Me.ovlJeitaHotHardLimit.StartingBit = 0
        Me.ovlJeitaHotHardLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlJeitaHotHardLimit.TrueColor = System.Drawing.Color.Empty
        '
        'Label202
        '
        Me.Label202.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Maroon
        Me.Label202.Location = New System.Drawing.Point(11, 305)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(118, 13)
        Me.Label202.TabIndex = 193
        Me.Label202.Text = "Jeita Hot Hard Limit"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label87
        '
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Maroon
        Me.Label87.Location = New System.Drawing.Point(11, 379)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(27, 13)
        Me.Label87.TabIndex = 181
        Me.Label87.Text = "PIN"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel318
        '
        Me.Panel318.Controls.Add(Me.ShapeContainer297)
        Me.Panel318.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel318.Location = New System.Drawing.Point(180, 290)
        Me.Panel318.Name = "Panel318"
        Me.Panel318.Size = New System.Drawing.Size(31, 14)
        Me.Panel318.TabIndex = 192
        '
        'ShapeContainer297
        '
        Me.ShapeContainer297.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer297.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer297.Name = "ShapeContainer297"
        Me.ShapeContainer297.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlJeitaColdSoftLimit})
        Me.ShapeContainer297.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer297.TabIndex = 0
        Me.ShapeContainer297.TabStop = False
        '
        'ovlJeitaColdSoftLimit
        '
        Me.ovlJeitaColdSoftLimit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlJeitaColdSoftLimit.BackColor = System.Drawing.Color.Transparent
        Me.ovlJeitaColdSoftLimit.FalseColor = System.Drawing.Color.Empty
        Me.ovlJeitaColdSoftLimit.FillColor = System.Drawing.Color.White
        Me.ovlJeitaColdSoftLimit.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlJeitaColdSoftLimit.HiddenInGUI = False
        Me.ovlJeitaColdSoftLimit.SettingIndex = 0
        Me.ovlJeitaColdSoftLimit.Location = New System.Drawing.Point(10, 2)
        Me.ovlJeitaColdSoftLimit.Name = "ovlJeitaColdSoftLimit"
        Me.ovlJeitaColdSoftLimit.NumOfBits = 0
        Me.ovlJeitaColdSoftLimit.PartFamilyList = Nothing
        Me.ovlJeitaColdSoftLimit.PartModule = Nothing
        Me.ovlJeitaColdSoftLimit.Register = CType(0, Long)
        Me.ovlJeitaColdSoftLimit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlJeitaColdSoftLimit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlJeitaColdSoftLimit.Size = New System.Drawing.Size(10, 10)
        Me.ovlJeitaColdSoftLimit.StartingBit = 0
        Me.ovlJeitaColdSoftLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlJeitaColdSoftLimit.TrueColor = System.Drawing.Color.Empty
        '
        'Panel303
        '
        Me.Panel303.Controls.Add(Me.ShapeContainer284)
        Me.Panel303.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel303.Location = New System.Drawing.Point(180, 378)
        Me.Panel303.Name = "Panel303"
        Me.Panel303.Size = New System.Drawing.Size(31, 14)
        Me.Panel303.TabIndex = 182
        '
        'ShapeContainer284
        '
        Me.ShapeContainer284.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer284.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer284.Name = "ShapeContainer284"
        Me.ShapeContainer284.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlPin})
        Me.ShapeContainer284.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer284.TabIndex = 0
        Me.ShapeContainer284.TabStop = False
        '
        'ovlPin
        '
        Me.ovlPin.BackColor = System.Drawing.Color.Transparent
        Me.ovlPin.FalseColor = System.Drawing.Color.Empty
        Me.ovlPin.FillColor = System.Drawing.Color.White
        Me.ovlPin.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlPin.HiddenInGUI = False
        Me.ovlPin.SettingIndex = 0
        Me.ovlPin.Location = New System.Drawing.Point(10, 2)
        Me.ovlPin.Name = "ovlPin"
        Me.ovlPin.NumOfBits = 0
        Me.ovlPin.PartFamilyList = Nothing
        Me.ovlPin.PartModule = Nothing
        Me.ovlPin.Register = CType(0, Long)
        Me.ovlPin.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlPin.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlPin.Size = New System.Drawing.Size(10, 10)
        Me.ovlPin.StartingBit = 0
        Me.ovlPin.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlPin.TrueColor = System.Drawing.Color.Empty
        '
        'Label203
        '
        Me.Label203.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Maroon
        Me.Label203.Location = New System.Drawing.Point(11, 290)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(121, 13)
        Me.Label203.TabIndex = 191
        Me.Label203.Text = "Jeita Cold Soft Limit"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel319
        '
        Me.Panel319.Controls.Add(Me.ShapeContainer298)
        Me.Panel319.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel319.Location = New System.Drawing.Point(180, 274)
        Me.Panel319.Name = "Panel319"
        Me.Panel319.Size = New System.Drawing.Size(31, 14)
        Me.Panel319.TabIndex = 190
        '
        'ShapeContainer298
        '
        Me.ShapeContainer298.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer298.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer298.Name = "ShapeContainer298"
        Me.ShapeContainer298.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlJeitaHotSoftLimit})
        Me.ShapeContainer298.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer298.TabIndex = 0
        Me.ShapeContainer298.TabStop = False
        '
        'ovlJeitaHotSoftLimit
        '
        Me.ovlJeitaHotSoftLimit.BackColor = System.Drawing.Color.Transparent
        Me.ovlJeitaHotSoftLimit.FalseColor = System.Drawing.Color.Empty
        Me.ovlJeitaHotSoftLimit.FillColor = System.Drawing.Color.White
        Me.ovlJeitaHotSoftLimit.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlJeitaHotSoftLimit.HiddenInGUI = False
        Me.ovlJeitaHotSoftLimit.SettingIndex = 0
        Me.ovlJeitaHotSoftLimit.Location = New System.Drawing.Point(10, 2)
        Me.ovlJeitaHotSoftLimit.Name = "ovlJeitaHotSoftLimit"
        Me.ovlJeitaHotSoftLimit.NumOfBits = 0
        Me.ovlJeitaHotSoftLimit.PartFamilyList = Nothing
        Me.ovlJeitaHotSoftLimit.PartModule = Nothing
        Me.ovlJeitaHotSoftLimit.Register = CType(0, Long)
        Me.ovlJeitaHotSoftLimit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlJeitaHotSoftLimit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlJeitaHotSoftLimit.Size = New System.Drawing.Size(10, 10)
        Me.ovlJeitaHotSoftLimit.StartingBit = 0
        Me.ovlJeitaHotSoftLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlJeitaHotSoftLimit.TrueColor = System.Drawing.Color.Empty
        '
        'Label205
        '
        Me.Label205.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Maroon
        Me.Label205.Location = New System.Drawing.Point(11, 274)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(114, 13)
        Me.Label205.TabIndex = 189
        Me.Label205.Text = "Jeita Hot Soft Limit"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label213
        '
        Me.Label213.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Maroon
        Me.Label213.Location = New System.Drawing.Point(11, 250)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(147, 13)
        Me.Label213.TabIndex = 187
        Me.Label213.Text = "Battery Terminal Missing"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel320
        '
        Me.Panel320.Controls.Add(Me.ShapeContainer299)
        Me.Panel320.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel320.Location = New System.Drawing.Point(180, 250)
        Me.Panel320.Name = "Panel320"
        Me.Panel320.Size = New System.Drawing.Size(31, 14)
        Me.Panel320.TabIndex = 188
        '
        'ShapeContainer299
        '
        Me.ShapeContainer299.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer299.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer299.Name = "ShapeContainer299"
        Me.ShapeContainer299.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBatteryTermMissing})
        Me.ShapeContainer299.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer299.TabIndex = 0
        Me.ShapeContainer299.TabStop = False
        '
        'ovlBatteryTermMissing
        '
        Me.ovlBatteryTermMissing.BackColor = System.Drawing.Color.Transparent
        Me.ovlBatteryTermMissing.FalseColor = System.Drawing.Color.Empty
        Me.ovlBatteryTermMissing.FillColor = System.Drawing.Color.White
        Me.ovlBatteryTermMissing.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBatteryTermMissing.HiddenInGUI = False
        Me.ovlBatteryTermMissing.SettingIndex = 0
        Me.ovlBatteryTermMissing.Location = New System.Drawing.Point(10, 2)
        Me.ovlBatteryTermMissing.Name = "ovlBatteryTermMissing"
        Me.ovlBatteryTermMissing.NumOfBits = 0
        Me.ovlBatteryTermMissing.PartFamilyList = Nothing
        Me.ovlBatteryTermMissing.PartModule = Nothing
        Me.ovlBatteryTermMissing.Register = CType(0, Long)
        Me.ovlBatteryTermMissing.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBatteryTermMissing.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBatteryTermMissing.Size = New System.Drawing.Size(10, 10)
        Me.ovlBatteryTermMissing.StartingBit = 0
        Me.ovlBatteryTermMissing.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBatteryTermMissing.TrueColor = System.Drawing.Color.Empty
        '
        'Label214
        '
        Me.Label214.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Maroon
        Me.Label214.Location = New System.Drawing.Point(11, 219)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(128, 13)
        Me.Label214.TabIndex = 185
        Me.Label214.Text = "Safety Timer Expired"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel321
        '
        Me.Panel321.Controls.Add(Me.ShapeContainer300)
        Me.Panel321.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel321.Location = New System.Drawing.Point(180, 218)
        Me.Panel321.Name = "Panel321"
        Me.Panel321.Size = New System.Drawing.Size(31, 14)
        Me.Panel321.TabIndex = 186
        '
        'ShapeContainer300
        '
        Me.ShapeContainer300.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer300.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer300.Name = "ShapeContainer300"
        Me.ShapeContainer300.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSafetyTimeExpired})
        Me.ShapeContainer300.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer300.TabIndex = 0
        Me.ShapeContainer300.TabStop = False
        '
        'ovlSafetyTimeExpired
        '
        Me.ovlSafetyTimeExpired.BackColor = System.Drawing.Color.Transparent
        Me.ovlSafetyTimeExpired.FalseColor = System.Drawing.Color.Empty
        Me.ovlSafetyTimeExpired.FillColor = System.Drawing.Color.White
        Me.ovlSafetyTimeExpired.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSafetyTimeExpired.HiddenInGUI = False
        Me.ovlSafetyTimeExpired.SettingIndex = 0
        Me.ovlSafetyTimeExpired.Location = New System.Drawing.Point(10, 2)
        Me.ovlSafetyTimeExpired.Name = "ovlSafetyTimeExpired"
        Me.ovlSafetyTimeExpired.NumOfBits = 0
        Me.ovlSafetyTimeExpired.PartFamilyList = Nothing
        Me.ovlSafetyTimeExpired.PartModule = Nothing
        Me.ovlSafetyTimeExpired.Register = CType(0, Long)
        Me.ovlSafetyTimeExpired.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSafetyTimeExpired.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSafetyTimeExpired.Size = New System.Drawing.Size(10, 10)
        Me.ovlSafetyTimeExpired.StartingBit = 0
        Me.ovlSafetyTimeExpired.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSafetyTimeExpired.TrueColor = System.Drawing.Color.Empty
        '
        'Label215
        '
        Me.Label215.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Maroon
        Me.Label215.Location = New System.Drawing.Point(11, 234)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(70, 13)
        Me.Label215.TabIndex = 183
        Me.Label215.Text = "Battery OV"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel322
        '
        Me.Panel322.Controls.Add(Me.ShapeContainer301)
        Me.Panel322.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel322.Location = New System.Drawing.Point(180, 234)
        Me.Panel322.Name = "Panel322"
        Me.Panel322.Size = New System.Drawing.Size(31, 14)
        Me.Panel322.TabIndex = 184
        '
        'ShapeContainer301
        '
        Me.ShapeContainer301.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer301.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer301.Name = "ShapeContainer301"
        Me.ShapeContainer301.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBatteryOV})
        Me.ShapeContainer301.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer301.TabIndex = 0
        Me.ShapeContainer301.TabStop = False
        '
        'ovlBatteryOV
        '
        Me.ovlBatteryOV.BackColor = System.Drawing.Color.Transparent
        Me.ovlBatteryOV.FalseColor = System.Drawing.Color.Empty
        Me.ovlBatteryOV.FillColor = System.Drawing.Color.White
        Me.ovlBatteryOV.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBatteryOV.HiddenInGUI = False
        Me.ovlBatteryOV.SettingIndex = 0
        Me.ovlBatteryOV.Location = New System.Drawing.Point(10, 2)
        Me.ovlBatteryOV.Name = "ovlBatteryOV"
        Me.ovlBatteryOV.NumOfBits = 0
        Me.ovlBatteryOV.PartFamilyList = Nothing
        Me.ovlBatteryOV.PartModule = Nothing
        Me.ovlBatteryOV.Register = CType(0, Long)
        Me.ovlBatteryOV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBatteryOV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBatteryOV.Size = New System.Drawing.Size(10, 10)
        Me.ovlBatteryOV.StartingBit = 0
        Me.ovlBatteryOV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBatteryOV.TrueColor = System.Drawing.Color.Empty
        '
        'pnlStatus1
        '
        Me.pnlStatus1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStatus1.Controls.Add(Me.Panel315)
        Me.pnlStatus1.Controls.Add(Me.Label126)
        Me.pnlStatus1.Controls.Add(Me.lbl126)
        Me.pnlStatus1.Controls.Add(Me.Panel314)
        Me.pnlStatus1.Controls.Add(Me.Label90)
        Me.pnlStatus1.Controls.Add(Me.Panel36)
        Me.pnlStatus1.Controls.Add(Me.Label76)
        Me.pnlStatus1.Controls.Add(Me.lblChargingStatus)
        Me.pnlStatus1.Controls.Add(Me.lblStep_Charging_Status)
        Me.pnlStatus1.Controls.Add(Me.Panel33)
        Me.pnlStatus1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlStatus1.Location = New System.Drawing.Point(11, 15)
        Me.pnlStatus1.Name = "pnlStatus1"
        Me.pnlStatus1.Size = New System.Drawing.Size(245, 171)
        Me.pnlStatus1.TabIndex = 151
        '
        'Panel315
        '
        Me.Panel315.Controls.Add(Me.ShapeContainer294)
        Me.Panel315.Location = New System.Drawing.Point(207, 123)
        Me.Panel315.Name = "Panel315"
        Me.Panel315.Size = New System.Drawing.Size(31, 14)
        Me.Panel315.TabIndex = 198
        '
        'ShapeContainer294
        '
        Me.ShapeContainer294.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer294.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer294.Name = "ShapeContainer294"
        Me.ShapeContainer294.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlInput_Current_Limited})
        Me.ShapeContainer294.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer294.TabIndex = 0
        Me.ShapeContainer294.TabStop = False
        '
        'ovlInput_Current_Limited
        '
        Me.ovlInput_Current_Limited.BackColor = System.Drawing.Color.Transparent
        Me.ovlInput_Current_Limited.FalseColor = System.Drawing.Color.Empty
        Me.ovlInput_Current_Limited.FillColor = System.Drawing.Color.White
        Me.ovlInput_Current_Limited.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlInput_Current_Limited.HiddenInGUI = False
        Me.ovlInput_Current_Limited.SettingIndex = 0
        Me.ovlInput_Current_Limited.Location = New System.Drawing.Point(10, 2)
        Me.ovlInput_Current_Limited.Name = "ovlInput_Current_Limited"
        Me.ovlInput_Current_Limited.NumOfBits = 0
        Me.ovlInput_Current_Limited.PartFamilyList = Nothing
        Me.ovlInput_Current_Limited.PartModule = Nothing
        Me.ovlInput_Current_Limited.Register = CType(0, Long)
        Me.ovlInput_Current_Limited.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlInput_Current_Limited.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlInput_Current_Limited.Size = New System.Drawing.Size(10, 10)
        Me.ovlInput_Current_Limited.StartingBit = 0
        Me.ovlInput_Current_Limited.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlInput_Current_Limited.TrueColor = System.Drawing.Color.Empty
        '
        'Label126
        '
        Me.Label126.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label126.AutoSize = True
        Me.Label126.ForeColor = System.Drawing.Color.Maroon
        Me.Label126.Location = New System.Drawing.Point(3, 123)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(130, 13)
        Me.Label126.TabIndex = 197
        Me.Label126.Text = "Input Current Limited"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl126
        '
        Me.lbl126.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbl126.AutoSize = True
        Me.lbl126.ForeColor = System.Drawing.Color.Maroon
        Me.lbl126.Location = New System.Drawing.Point(3, 42)
        Me.lbl126.Name = "lbl126"
        Me.lbl126.Size = New System.Drawing.Size(195, 13)
        Me.lbl126.TabIndex = 185
        Me.lbl126.Text = "Charge Current Soft Termination"
        Me.lbl126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel314
        '
        Me.Panel314.Controls.Add(Me.ShapeContainer293)
        Me.Panel314.Location = New System.Drawing.Point(207, 41)
        Me.Panel314.Name = "Panel314"
        Me.Panel314.Size = New System.Drawing.Size(31, 14)
        Me.Panel314.TabIndex = 186
        '
        'ShapeContainer293
        '
        Me.ShapeContainer293.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer293.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer293.Name = "ShapeContainer293"
        Me.ShapeContainer293.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCC_Soft_Terminate})
        Me.ShapeContainer293.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer293.TabIndex = 0
        Me.ShapeContainer293.TabStop = False
        '
        'ovlCC_Soft_Terminate
        '
        Me.ovlCC_Soft_Terminate.BackColor = System.Drawing.Color.Transparent
        Me.ovlCC_Soft_Terminate.FalseColor = System.Drawing.Color.Empty
        Me.ovlCC_Soft_Terminate.FillColor = System.Drawing.Color.White
        Me.ovlCC_Soft_Terminate.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCC_Soft_Terminate.HiddenInGUI = False
        Me.ovlCC_Soft_Terminate.SettingIndex = 0
        Me.ovlCC_Soft_Terminate.Location = New System.Drawing.Point(10, 2)
        Me.ovlCC_Soft_Terminate.Name = "ovlCC_Soft_Terminate"
        Me.ovlCC_Soft_Terminate.NumOfBits = 0
        Me.ovlCC_Soft_Terminate.PartFamilyList = Nothing
        Me.ovlCC_Soft_Terminate.PartModule = Nothing
        Me.ovlCC_Soft_Terminate.Register = CType(0, Long)
        Me.ovlCC_Soft_Terminate.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCC_Soft_Terminate.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlCC_Soft_Terminate.Size = New System.Drawing.Size(10, 10)
        Me.ovlCC_Soft_Terminate.StartingBit = 0
        Me.ovlCC_Soft_Terminate.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCC_Soft_Terminate.TrueColor = System.Drawing.Color.Empty
        '
        'Label90
        '
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.Color.Maroon
        Me.Label90.Location = New System.Drawing.Point(3, 24)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(191, 13)
        Me.Label90.TabIndex = 183
        Me.Label90.Text = "Battery Ref Voltage Initial Ramp"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.ShapeContainer81)
        Me.Panel36.Location = New System.Drawing.Point(207, 23)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(31, 14)
        Me.Panel36.TabIndex = 184
        '
        'ShapeContainer81
        '
        Me.ShapeContainer81.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer81.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer81.Name = "ShapeContainer81"
        Me.ShapeContainer81.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBVR_Initial_Ramp})
        Me.ShapeContainer81.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer81.TabIndex = 0
        Me.ShapeContainer81.TabStop = False
        '
        'ovlBVR_Initial_Ramp
        '
        Me.ovlBVR_Initial_Ramp.BackColor = System.Drawing.Color.Transparent
        Me.ovlBVR_Initial_Ramp.FalseColor = System.Drawing.Color.Empty
        Me.ovlBVR_Initial_Ramp.FillColor = System.Drawing.Color.White
        Me.ovlBVR_Initial_Ramp.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBVR_Initial_Ramp.HiddenInGUI = False
        Me.ovlBVR_Initial_Ramp.SettingIndex = 0
        Me.ovlBVR_Initial_Ramp.Location = New System.Drawing.Point(10, 2)
        Me.ovlBVR_Initial_Ramp.Name = "ovlBVR_Initial_Ramp"
        Me.ovlBVR_Initial_Ramp.NumOfBits = 0
        Me.ovlBVR_Initial_Ramp.PartFamilyList = Nothing
        Me.ovlBVR_Initial_Ramp.PartModule = Nothing
        Me.ovlBVR_Initial_Ramp.Register = CType(0, Long)
        Me.ovlBVR_Initial_Ramp.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBVR_Initial_Ramp.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBVR_Initial_Ramp.Size = New System.Drawing.Size(10, 10)
        Me.ovlBVR_Initial_Ramp.StartingBit = 0
        Me.ovlBVR_Initial_Ramp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBVR_Initial_Ramp.TrueColor = System.Drawing.Color.Empty
        '
        'Label76
        '
        Me.Label76.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label76.AutoSize = True
        Me.Label76.ForeColor = System.Drawing.Color.Maroon
        Me.Label76.Location = New System.Drawing.Point(3, 3)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(108, 13)
        Me.Label76.TabIndex = 126
        Me.Label76.Text = "Charging Enabled"
        '
        'lblChargingStatus
        '
        Me.lblChargingStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblChargingStatus.AutoSize = True
        Me.lblChargingStatus.ForeColor = System.Drawing.Color.Maroon
        Me.lblChargingStatus.HiddenInGUI = False
        Me.lblChargingStatus.SettingIndex = 0
        Me.lblChargingStatus.Location = New System.Drawing.Point(3, 61)
        Me.lblChargingStatus.Name = "lblChargingStatus"
        Me.lblChargingStatus.NumOfBits = 0
        Me.lblChargingStatus.NumOfElements = 0
        Me.lblChargingStatus.PartFamilyList = Nothing
        Me.lblChargingStatus.PartModule = Nothing
        Me.lblChargingStatus.Register = CType(0, Long)
        Me.lblChargingStatus.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblChargingStatus.SettingType = clsBadgerMain.SettingType.Configuration
        Me.lblChargingStatus.Size = New System.Drawing.Size(108, 13)
        Me.lblChargingStatus.StartingBit = 0
        Me.lblChargingStatus.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.lblChargingStatus.TabIndex = 138
        Me.lblChargingStatus.Text = "Charging Status: "
        '
        'lblStep_Charging_Status
        '
        Me.lblStep_Charging_Status.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStep_Charging_Status.AutoSize = True
        Me.lblStep_Charging_Status.ForeColor = System.Drawing.Color.Maroon
        Me.lblStep_Charging_Status.HiddenInGUI = False
        Me.lblStep_Charging_Status.SettingIndex = 0
        Me.lblStep_Charging_Status.Location = New System.Drawing.Point(3, 82)
        Me.lblStep_Charging_Status.Name = "lblStep_Charging_Status"
        Me.lblStep_Charging_Status.NumOfBits = 0
        Me.lblStep_Charging_Status.NumOfElements = 0
        Me.lblStep_Charging_Status.PartFamilyList = Nothing
        Me.lblStep_Charging_Status.PartModule = Nothing
        Me.lblStep_Charging_Status.Register = CType(0, Long)
        Me.lblStep_Charging_Status.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblStep_Charging_Status.SettingType = clsBadgerMain.SettingType.Configuration
        Me.lblStep_Charging_Status.Size = New System.Drawing.Size(129, 13)
        Me.lblStep_Charging_Status.StartingBit = 0
    End Sub
End Class
