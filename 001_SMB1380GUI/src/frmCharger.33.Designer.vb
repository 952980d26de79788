Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()
        '
        'ovlENABLE_TRICKLE
        '
        Me.ovlENABLE_TRICKLE.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_TRICKLE.StartingBit = 0
        Me.ovlENABLE_TRICKLE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_TRICKLE.TrueColor = System.Drawing.Color.Empty
        '
        'Label238
        '
        Me.Label238.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.Maroon
        Me.Label238.Location = New System.Drawing.Point(265, 290)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(137, 13)
        Me.Label238.TabIndex = 231
        Me.Label238.Text = "Pre-Charge Is Enabled"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel345
        '
        Me.Panel345.Controls.Add(Me.ShapeContainer324)
        Me.Panel345.Location = New System.Drawing.Point(481, 290)
        Me.Panel345.Name = "Panel345"
        Me.Panel345.Size = New System.Drawing.Size(31, 14)
        Me.Panel345.TabIndex = 232
        '
        'ShapeContainer324
        '
        Me.ShapeContainer324.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer324.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer324.Name = "ShapeContainer324"
        Me.ShapeContainer324.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_PRE_CHARGING})
        Me.ShapeContainer324.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer324.TabIndex = 0
        Me.ShapeContainer324.TabStop = False
        '
        'ovlENABLE_PRE_CHARGING
        '
        Me.ovlENABLE_PRE_CHARGING.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_PRE_CHARGING.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_PRE_CHARGING.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_PRE_CHARGING.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_PRE_CHARGING.HiddenInGUI = False
        Me.ovlENABLE_PRE_CHARGING.SettingIndex = 0
        Me.ovlENABLE_PRE_CHARGING.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_PRE_CHARGING.Name = "ovlENABLE_PRE_CHARGING"
        Me.ovlENABLE_PRE_CHARGING.NumOfBits = 0
        Me.ovlENABLE_PRE_CHARGING.PartFamilyList = Nothing
        Me.ovlENABLE_PRE_CHARGING.PartModule = Nothing
        Me.ovlENABLE_PRE_CHARGING.Register = CType(0, Long)
        Me.ovlENABLE_PRE_CHARGING.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_PRE_CHARGING.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_PRE_CHARGING.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_PRE_CHARGING.StartingBit = 0
        Me.ovlENABLE_PRE_CHARGING.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_PRE_CHARGING.TrueColor = System.Drawing.Color.Empty
        '
        'Panel330
        '
        Me.Panel330.Controls.Add(Me.ShapeContainer309)
        Me.Panel330.Location = New System.Drawing.Point(481, 254)
        Me.Panel330.Name = "Panel330"
        Me.Panel330.Size = New System.Drawing.Size(31, 14)
        Me.Panel330.TabIndex = 230
        '
        'ShapeContainer309
        '
        Me.ShapeContainer309.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer309.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer309.Name = "ShapeContainer309"
        Me.ShapeContainer309.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVBATT_LT_2V})
        Me.ShapeContainer309.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer309.TabIndex = 0
        Me.ShapeContainer309.TabStop = False
        '
        'ovlVBATT_LT_2V
        '
        Me.ovlVBATT_LT_2V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlVBATT_LT_2V.BackColor = System.Drawing.Color.Transparent
        Me.ovlVBATT_LT_2V.FalseColor = System.Drawing.Color.Empty
        Me.ovlVBATT_LT_2V.FillColor = System.Drawing.Color.White
        Me.ovlVBATT_LT_2V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVBATT_LT_2V.HiddenInGUI = False
        Me.ovlVBATT_LT_2V.SettingIndex = 0
        Me.ovlVBATT_LT_2V.Location = New System.Drawing.Point(10, 2)
        Me.ovlVBATT_LT_2V.Name = "ovlVBATT_LT_2V"
        Me.ovlVBATT_LT_2V.NumOfBits = 0
        Me.ovlVBATT_LT_2V.PartFamilyList = Nothing
        Me.ovlVBATT_LT_2V.PartModule = Nothing
        Me.ovlVBATT_LT_2V.Register = CType(0, Long)
        Me.ovlVBATT_LT_2V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVBATT_LT_2V.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlVBATT_LT_2V.Size = New System.Drawing.Size(10, 10)
        Me.ovlVBATT_LT_2V.StartingBit = 0
        Me.ovlVBATT_LT_2V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVBATT_LT_2V.TrueColor = System.Drawing.Color.Empty
        '
        'Label223
        '
        Me.Label223.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Maroon
        Me.Label223.Location = New System.Drawing.Point(264, 253)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(81, 13)
        Me.Label223.TabIndex = 229
        Me.Label223.Text = "Battery < 2V"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel331
        '
        Me.Panel331.Controls.Add(Me.ShapeContainer310)
        Me.Panel331.Location = New System.Drawing.Point(481, 239)
        Me.Panel331.Name = "Panel331"
        Me.Panel331.Size = New System.Drawing.Size(31, 14)
        Me.Panel331.TabIndex = 228
        '
        'ShapeContainer310
        '
        Me.ShapeContainer310.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer310.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer310.Name = "ShapeContainer310"
        Me.ShapeContainer310.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBATT_GT_FULL_ON})
        Me.ShapeContainer310.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer310.TabIndex = 0
        Me.ShapeContainer310.TabStop = False
        '
        'ovlBATT_GT_FULL_ON
        '
        Me.ovlBATT_GT_FULL_ON.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlBATT_GT_FULL_ON.BackColor = System.Drawing.Color.Transparent
        Me.ovlBATT_GT_FULL_ON.FalseColor = System.Drawing.Color.Empty
        Me.ovlBATT_GT_FULL_ON.FillColor = System.Drawing.Color.White
        Me.ovlBATT_GT_FULL_ON.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBATT_GT_FULL_ON.HiddenInGUI = False
        Me.ovlBATT_GT_FULL_ON.SettingIndex = 0
        Me.ovlBATT_GT_FULL_ON.Location = New System.Drawing.Point(10, 2)
        Me.ovlBATT_GT_FULL_ON.Name = "ovlBATT_GT_FULL_ON"
        Me.ovlBATT_GT_FULL_ON.NumOfBits = 0
        Me.ovlBATT_GT_FULL_ON.PartFamilyList = Nothing
        Me.ovlBATT_GT_FULL_ON.PartModule = Nothing
        Me.ovlBATT_GT_FULL_ON.Register = CType(0, Long)
        Me.ovlBATT_GT_FULL_ON.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBATT_GT_FULL_ON.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBATT_GT_FULL_ON.Size = New System.Drawing.Size(10, 10)
        Me.ovlBATT_GT_FULL_ON.StartingBit = 0
        Me.ovlBATT_GT_FULL_ON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBATT_GT_FULL_ON.TrueColor = System.Drawing.Color.Empty
        '
        'Label224
        '
        Me.Label224.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Maroon
        Me.Label224.Location = New System.Drawing.Point(264, 237)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(105, 13)
        Me.Label224.TabIndex = 227
        Me.Label224.Text = "Battery > Full On"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel332
        '
        Me.Panel332.Controls.Add(Me.ShapeContainer311)
        Me.Panel332.Location = New System.Drawing.Point(481, 223)
        Me.Panel332.Name = "Panel332"
        Me.Panel332.Size = New System.Drawing.Size(31, 14)
        Me.Panel332.TabIndex = 226
        '
        'ShapeContainer311
        '
        Me.ShapeContainer311.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer311.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer311.Name = "ShapeContainer311"
        Me.ShapeContainer311.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBATT_GT_PRE_TO_FAST})
        Me.ShapeContainer311.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer311.TabIndex = 0
        Me.ShapeContainer311.TabStop = False
        '
        'ovlBATT_GT_PRE_TO_FAST
        '
        Me.ovlBATT_GT_PRE_TO_FAST.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlBATT_GT_PRE_TO_FAST.BackColor = System.Drawing.Color.Transparent
        Me.ovlBATT_GT_PRE_TO_FAST.FalseColor = System.Drawing.Color.Empty
        Me.ovlBATT_GT_PRE_TO_FAST.FillColor = System.Drawing.Color.White
        Me.ovlBATT_GT_PRE_TO_FAST.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBATT_GT_PRE_TO_FAST.HiddenInGUI = False
        Me.ovlBATT_GT_PRE_TO_FAST.SettingIndex = 0
        Me.ovlBATT_GT_PRE_TO_FAST.Location = New System.Drawing.Point(10, 2)
        Me.ovlBATT_GT_PRE_TO_FAST.Name = "ovlBATT_GT_PRE_TO_FAST"
        Me.ovlBATT_GT_PRE_TO_FAST.NumOfBits = 0
        Me.ovlBATT_GT_PRE_TO_FAST.PartFamilyList = Nothing
        Me.ovlBATT_GT_PRE_TO_FAST.PartModule = Nothing
        Me.ovlBATT_GT_PRE_TO_FAST.Register = CType(0, Long)
        Me.ovlBATT_GT_PRE_TO_FAST.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBATT_GT_PRE_TO_FAST.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBATT_GT_PRE_TO_FAST.Size = New System.Drawing.Size(10, 10)
        Me.ovlBATT_GT_PRE_TO_FAST.StartingBit = 0
        Me.ovlBATT_GT_PRE_TO_FAST.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBATT_GT_PRE_TO_FAST.TrueColor = System.Drawing.Color.Empty
        '
        'Label225
        '
        Me.Label225.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Maroon
        Me.Label225.Location = New System.Drawing.Point(264, 221)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(128, 13)
        Me.Label225.TabIndex = 225
        Me.Label225.Text = "Battery > Pre-to-Fast"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel333
        '
        Me.Panel333.Controls.Add(Me.ShapeContainer312)
        Me.Panel333.Location = New System.Drawing.Point(481, 207)
        Me.Panel333.Name = "Panel333"
        Me.Panel333.Size = New System.Drawing.Size(31, 14)
        Me.Panel333.TabIndex = 224
        '
        'ShapeContainer312
        '
        Me.ShapeContainer312.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer312.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer312.Name = "ShapeContainer312"
        Me.ShapeContainer312.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVBATT_GTET_FLOAT_VOLTAGE})
        Me.ShapeContainer312.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer312.TabIndex = 0
        Me.ShapeContainer312.TabStop = False
        '
        'ovlVBATT_GTET_FLOAT_VOLTAGE
        '
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.BackColor = System.Drawing.Color.Transparent
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.FalseColor = System.Drawing.Color.Empty
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.FillColor = System.Drawing.Color.White
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.HiddenInGUI = False
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.SettingIndex = 0
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.Location = New System.Drawing.Point(10, 2)
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.Name = "ovlVBATT_GTET_FLOAT_VOLTAGE"
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.NumOfBits = 0
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.PartFamilyList = Nothing
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.PartModule = Nothing
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.Register = CType(0, Long)
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.Size = New System.Drawing.Size(10, 10)
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.StartingBit = 0
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVBATT_GTET_FLOAT_VOLTAGE.TrueColor = System.Drawing.Color.Empty
        '
        'Label226
        '
        Me.Label226.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.Maroon
        Me.Label226.Location = New System.Drawing.Point(264, 206)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(147, 13)
        Me.Label226.TabIndex = 223
        Me.Label226.Text = "VBATT  >= Float Voltage"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel334
        '
        Me.Panel334.Controls.Add(Me.ShapeContainer313)
        Me.Panel334.Location = New System.Drawing.Point(481, 191)
        Me.Panel334.Name = "Panel334"
        Me.Panel334.Size = New System.Drawing.Size(31, 14)
        Me.Panel334.TabIndex = 222
        '
        'ShapeContainer313
        '
        Me.ShapeContainer313.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer313.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer313.Name = "ShapeContainer313"
        Me.ShapeContainer313.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVBATT_GTET_INHIBIT})
        Me.ShapeContainer313.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer313.TabIndex = 0
        Me.ShapeContainer313.TabStop = False
        '
        'ovlVBATT_GTET_INHIBIT
        '
        Me.ovlVBATT_GTET_INHIBIT.BackColor = System.Drawing.Color.Transparent
        Me.ovlVBATT_GTET_INHIBIT.FalseColor = System.Drawing.Color.Empty
        Me.ovlVBATT_GTET_INHIBIT.FillColor = System.Drawing.Color.White
        Me.ovlVBATT_GTET_INHIBIT.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVBATT_GTET_INHIBIT.HiddenInGUI = False
        Me.ovlVBATT_GTET_INHIBIT.SettingIndex = 0
        Me.ovlVBATT_GTET_INHIBIT.Location = New System.Drawing.Point(10, 2)
        Me.ovlVBATT_GTET_INHIBIT.Name = "ovlVBATT_GTET_INHIBIT"
        Me.ovlVBATT_GTET_INHIBIT.NumOfBits = 0
        Me.ovlVBATT_GTET_INHIBIT.PartFamilyList = Nothing
        Me.ovlVBATT_GTET_INHIBIT.PartModule = Nothing
        Me.ovlVBATT_GTET_INHIBIT.Register = CType(0, Long)
        Me.ovlVBATT_GTET_INHIBIT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVBATT_GTET_INHIBIT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlVBATT_GTET_INHIBIT.Size = New System.Drawing.Size(10, 10)
        Me.ovlVBATT_GTET_INHIBIT.StartingBit = 0
        Me.ovlVBATT_GTET_INHIBIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVBATT_GTET_INHIBIT.TrueColor = System.Drawing.Color.Empty
        '
        'Label227
        '
        Me.Label227.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Maroon
        Me.Label227.Location = New System.Drawing.Point(264, 190)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(106, 13)
        Me.Label227.TabIndex = 221
        Me.Label227.Text = "VBATT >= Inhibit"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label228
        '
        Me.Label228.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Maroon
        Me.Label228.Location = New System.Drawing.Point(264, 174)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(124, 13)
        Me.Label228.TabIndex = 219
        Me.Label228.Text = "VBATT <= Recharge"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel335
        '
        Me.Panel335.Controls.Add(Me.ShapeContainer314)
        Me.Panel335.Location = New System.Drawing.Point(481, 175)
        Me.Panel335.Name = "Panel335"
        Me.Panel335.Size = New System.Drawing.Size(31, 14)
        Me.Panel335.TabIndex = 220
        '
        'ShapeContainer314
        '
        Me.ShapeContainer314.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer314.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer314.Name = "ShapeContainer314"
        Me.ShapeContainer314.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVBATT_LTET_RECHARGE})
        Me.ShapeContainer314.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer314.TabIndex = 0
        Me.ShapeContainer314.TabStop = False
        '
        'ovlVBATT_LTET_RECHARGE
        '
        Me.ovlVBATT_LTET_RECHARGE.BackColor = System.Drawing.Color.Transparent
        Me.ovlVBATT_LTET_RECHARGE.FalseColor = System.Drawing.Color.Empty
        Me.ovlVBATT_LTET_RECHARGE.FillColor = System.Drawing.Color.White
        Me.ovlVBATT_LTET_RECHARGE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVBATT_LTET_RECHARGE.HiddenInGUI = False
        Me.ovlVBATT_LTET_RECHARGE.SettingIndex = 0
        Me.ovlVBATT_LTET_RECHARGE.Location = New System.Drawing.Point(10, 2)
        Me.ovlVBATT_LTET_RECHARGE.Name = "ovlVBATT_LTET_RECHARGE"
        Me.ovlVBATT_LTET_RECHARGE.NumOfBits = 0
        Me.ovlVBATT_LTET_RECHARGE.PartFamilyList = Nothing
        Me.ovlVBATT_LTET_RECHARGE.PartModule = Nothing
        Me.ovlVBATT_LTET_RECHARGE.Register = CType(0, Long)
        Me.ovlVBATT_LTET_RECHARGE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVBATT_LTET_RECHARGE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlVBATT_LTET_RECHARGE.Size = New System.Drawing.Size(10, 10)
        Me.ovlVBATT_LTET_RECHARGE.StartingBit = 0
        Me.ovlVBATT_LTET_RECHARGE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVBATT_LTET_RECHARGE.TrueColor = System.Drawing.Color.Empty
        '
        'Label62
        '
        Me.Label62.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Maroon
        Me.Label62.Location = New System.Drawing.Point(265, 144)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(138, 13)
        Me.Label62.TabIndex = 217
        Me.Label62.Text = "Glitch Filter Battery OV"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Maroon
        Me.Label49.Location = New System.Drawing.Point(265, 159)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(205, 13)
        Me.Label49.TabIndex = 215
        Me.Label49.Text = "Drop In Battery Voltage Reference"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel336
        '
        Me.Panel336.Controls.Add(Me.ShapeContainer315)
        Me.Panel336.Location = New System.Drawing.Point(481, 143)
        Me.Panel336.Name = "Panel336"
        Me.Panel336.Size = New System.Drawing.Size(31, 14)
        Me.Panel336.TabIndex = 218
        '
        'ShapeContainer315
        '
        Me.ShapeContainer315.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer315.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer315.Name = "ShapeContainer315"
        Me.ShapeContainer315.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlGF_BATT_OV})
        Me.ShapeContainer315.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer315.TabIndex = 0
        Me.ShapeContainer315.TabStop = False
        '
        'ovlGF_BATT_OV
        '
        Me.ovlGF_BATT_OV.BackColor = System.Drawing.Color.Transparent
        Me.ovlGF_BATT_OV.FalseColor = System.Drawing.Color.Empty
        Me.ovlGF_BATT_OV.FillColor = System.Drawing.Color.White
        Me.ovlGF_BATT_OV.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlGF_BATT_OV.HiddenInGUI = False
        Me.ovlGF_BATT_OV.SettingIndex = 0
        Me.ovlGF_BATT_OV.Location = New System.Drawing.Point(10, 2)
        Me.ovlGF_BATT_OV.Name = "ovlGF_BATT_OV"
        Me.ovlGF_BATT_OV.NumOfBits = 0
        Me.ovlGF_BATT_OV.PartFamilyList = Nothing
        Me.ovlGF_BATT_OV.PartModule = Nothing
        Me.ovlGF_BATT_OV.Register = CType(0, Long)
        Me.ovlGF_BATT_OV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlGF_BATT_OV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlGF_BATT_OV.Size = New System.Drawing.Size(10, 10)
        Me.ovlGF_BATT_OV.StartingBit = 0
        Me.ovlGF_BATT_OV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlGF_BATT_OV.TrueColor = System.Drawing.Color.Empty
        '
        'Label230
        '
        Me.Label230.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.Maroon
        Me.Label230.Location = New System.Drawing.Point(269, 158)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(205, 13)
        Me.Label230.TabIndex = 215
        Me.Label230.Text = "Drop In Battery Voltage Reference"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel337
        '
        Me.Panel337.Controls.Add(Me.ShapeContainer316)
        Me.Panel337.Location = New System.Drawing.Point(481, 159)
        Me.Panel337.Name = "Panel337"
        Me.Panel337.Size = New System.Drawing.Size(31, 14)
        Me.Panel337.TabIndex = 216
        '
        'ShapeContainer316
        '
        Me.ShapeContainer316.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer316.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer316.Name = "ShapeContainer316"
        Me.ShapeContainer316.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE})
        Me.ShapeContainer316.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer316.TabIndex = 0
        Me.ShapeContainer316.TabStop = False
        '
        'ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE
        '
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.BackColor = System.Drawing.Color.Transparent
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.FalseColor = System.Drawing.Color.Empty
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.FillColor = System.Drawing.Color.White
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.HiddenInGUI = False
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.SettingIndex = 0
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.Location = New System.Drawing.Point(10, 2)
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.Name = "ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE"
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.NumOfBits = 0
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.PartFamilyList = Nothing
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.PartModule = Nothing
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.Register = CType(0, Long)
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.Size = New System.Drawing.Size(10, 10)
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.StartingBit = 0
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDROP_IN_BATTERY_VOLTAGE_REFERENCE.TrueColor = System.Drawing.Color.Empty
        '
        'pnltaperregion
        '
        Me.pnltaperregion.Controls.Add(Me.ShapeContainer302)
        Me.pnltaperregion.Location = New System.Drawing.Point(481, 111)
        Me.pnltaperregion.Name = "pnltaperregion"
        Me.pnltaperregion.Size = New System.Drawing.Size(31, 14)
        Me.pnltaperregion.TabIndex = 212
        '
        'ShapeContainer302
        '
        Me.ShapeContainer302.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer302.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer302.Name = "ShapeContainer302"
        Me.ShapeContainer302.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTAPER_REGION})
        Me.ShapeContainer302.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer302.TabIndex = 0
        Me.ShapeContainer302.TabStop = False
        '
        'ovlTAPER_REGION
        '
        Me.ovlTAPER_REGION.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTAPER_REGION.BackColor = System.Drawing.Color.Transparent
        Me.ovlTAPER_REGION.FalseColor = System.Drawing.Color.Empty
        Me.ovlTAPER_REGION.FillColor = System.Drawing.Color.White
        Me.ovlTAPER_REGION.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTAPER_REGION.HiddenInGUI = False
        Me.ovlTAPER_REGION.SettingIndex = 0
        Me.ovlTAPER_REGION.Location = New System.Drawing.Point(10, 2)
        Me.ovlTAPER_REGION.Name = "ovlTAPER_REGION"
        Me.ovlTAPER_REGION.NumOfBits = 0
        Me.ovlTAPER_REGION.PartFamilyList = Nothing
        Me.ovlTAPER_REGION.PartModule = Nothing
        Me.ovlTAPER_REGION.Register = CType(0, Long)
        Me.ovlTAPER_REGION.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTAPER_REGION.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTAPER_REGION.Size = New System.Drawing.Size(10, 10)
        Me.ovlTAPER_REGION.StartingBit = 0
        Me.ovlTAPER_REGION.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTAPER_REGION.TrueColor = System.Drawing.Color.Empty
        '
        'Label216
        '
        Me.Label216.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Maroon
        Me.Label216.Location = New System.Drawing.Point(265, 110)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(164, 13)
        Me.Label216.TabIndex = 211
        Me.Label216.Text = "Charger Is In Taper Region"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel324
        '
        Me.Panel324.Controls.Add(Me.ShapeContainer303)
        Me.Panel324.Location = New System.Drawing.Point(481, 95)
        Me.Panel324.Name = "Panel324"
        Me.Panel324.Size = New System.Drawing.Size(31, 14)
        Me.Panel324.TabIndex = 210
        '
        'ShapeContainer303
        '
        Me.ShapeContainer303.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer303.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer303.Name = "ShapeContainer303"
        Me.ShapeContainer303.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_TAPER_SENSOR})
        Me.ShapeContainer303.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer303.TabIndex = 0
        Me.ShapeContainer303.TabStop = False
        '
        'ovlENABLE_TAPER_SENSOR
        '
        Me.ovlENABLE_TAPER_SENSOR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlENABLE_TAPER_SENSOR.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_TAPER_SENSOR.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_TAPER_SENSOR.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_TAPER_SENSOR.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_TAPER_SENSOR.HiddenInGUI = False
        Me.ovlENABLE_TAPER_SENSOR.SettingIndex = 0
        Me.ovlENABLE_TAPER_SENSOR.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_TAPER_SENSOR.Name = "ovlENABLE_TAPER_SENSOR"
        Me.ovlENABLE_TAPER_SENSOR.NumOfBits = 0
        Me.ovlENABLE_TAPER_SENSOR.PartFamilyList = Nothing
        Me.ovlENABLE_TAPER_SENSOR.PartModule = Nothing
        Me.ovlENABLE_TAPER_SENSOR.Register = CType(0, Long)
        Me.ovlENABLE_TAPER_SENSOR.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_TAPER_SENSOR.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_TAPER_SENSOR.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_TAPER_SENSOR.StartingBit = 0
        Me.ovlENABLE_TAPER_SENSOR.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_TAPER_SENSOR.TrueColor = System.Drawing.Color.Empty
        '
        'Label217
        '
        Me.Label217.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Maroon
        Me.Label217.Location = New System.Drawing.Point(265, 94)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(138, 13)
        Me.Label217.TabIndex = 209
        Me.Label217.Text = "Taper Sensors Enabled"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel325
        '
        Me.Panel325.Controls.Add(Me.ShapeContainer304)
        Me.Panel325.Location = New System.Drawing.Point(481, 79)
        Me.Panel325.Name = "Panel325"
        Me.Panel325.Size = New System.Drawing.Size(31, 14)
        Me.Panel325.TabIndex = 208
        '
        'ShapeContainer304
        '
        Me.ShapeContainer304.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer304.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer304.Name = "ShapeContainer304"
        Me.ShapeContainer304.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_CHG_SENSORS})
        Me.ShapeContainer304.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer304.TabIndex = 0
        Me.ShapeContainer304.TabStop = False
        '
        'ovlENABLE_CHG_SENSORS
        '
        Me.ovlENABLE_CHG_SENSORS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlENABLE_CHG_SENSORS.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_CHG_SENSORS.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_CHG_SENSORS.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_CHG_SENSORS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_CHG_SENSORS.HiddenInGUI = False
        Me.ovlENABLE_CHG_SENSORS.SettingIndex = 0
        Me.ovlENABLE_CHG_SENSORS.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_CHG_SENSORS.Name = "ovlENABLE_CHG_SENSORS"
        Me.ovlENABLE_CHG_SENSORS.NumOfBits = 0
        Me.ovlENABLE_CHG_SENSORS.PartFamilyList = Nothing
        Me.ovlENABLE_CHG_SENSORS.PartModule = Nothing
        Me.ovlENABLE_CHG_SENSORS.Register = CType(0, Long)
        Me.ovlENABLE_CHG_SENSORS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_CHG_SENSORS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_CHG_SENSORS.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_CHG_SENSORS.StartingBit = 0
        Me.ovlENABLE_CHG_SENSORS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_CHG_SENSORS.TrueColor = System.Drawing.Color.Empty
        '
        'Label218
        '
        Me.Label218.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Maroon
        Me.Label218.Location = New System.Drawing.Point(265, 79)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(148, 13)
        Me.Label218.TabIndex = 207
        Me.Label218.Text = "Charge Sensors Enabled"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel326
        '
        Me.Panel326.Controls.Add(Me.ShapeContainer305)
        Me.Panel326.Location = New System.Drawing.Point(481, 63)
        Me.Panel326.Name = "Panel326"
        Me.Panel326.Size = New System.Drawing.Size(31, 14)
        Me.Panel326.TabIndex = 206
        '
        'ShapeContainer305
        '
        Me.ShapeContainer305.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer305.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer305.Name = "ShapeContainer305"
        Me.ShapeContainer305.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTAPER})
        Me.ShapeContainer305.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer305.TabIndex = 0
        Me.ShapeContainer305.TabStop = False
        '
        'ovlTAPER
        '
        Me.ovlTAPER.BackColor = System.Drawing.Color.Transparent
        Me.ovlTAPER.FalseColor = System.Drawing.Color.Empty
        Me.ovlTAPER.FillColor = System.Drawing.Color.White
        Me.ovlTAPER.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTAPER.HiddenInGUI = False
        Me.ovlTAPER.SettingIndex = 0
        Me.ovlTAPER.Location = New System.Drawing.Point(10, 2)
        Me.ovlTAPER.Name = "ovlTAPER"
        Me.ovlTAPER.NumOfBits = 0
        Me.ovlTAPER.PartFamilyList = Nothing
        Me.ovlTAPER.PartModule = Nothing
        Me.ovlTAPER.Register = CType(0, Long)
        Me.ovlTAPER.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTAPER.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTAPER.Size = New System.Drawing.Size(10, 10)
        Me.ovlTAPER.StartingBit = 0
        Me.ovlTAPER.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTAPER.TrueColor = System.Drawing.Color.Empty
        '
        'Label219
        '
        Me.Label219.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Maroon
        Me.Label219.Location = New System.Drawing.Point(265, 63)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(39, 13)
        Me.Label219.TabIndex = 205
        Me.Label219.Text = "Taper"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label220
        '
        Me.Label220.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Maroon
        Me.Label220.Location = New System.Drawing.Point(265, 47)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(212, 13)
        Me.Label220.TabIndex = 203
        Me.Label220.Text = "Charge Current Ramped Down To 0"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel327
        '
        Me.Panel327.Controls.Add(Me.ShapeContainer306)
        Me.Panel327.Location = New System.Drawing.Point(481, 47)
        Me.Panel327.Name = "Panel327"
        Me.Panel327.Size = New System.Drawing.Size(31, 14)
        Me.Panel327.TabIndex = 204
        '
        'ShapeContainer306
        '
        Me.ShapeContainer306.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer306.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer306.Name = "ShapeContainer306"
        Me.ShapeContainer306.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlFORCE_ZERO_CHARGE_CURRENT})
        Me.ShapeContainer306.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer306.TabIndex = 0
        Me.ShapeContainer306.TabStop = False
        '
        'ovlFORCE_ZERO_CHARGE_CURRENT
        '
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.BackColor = System.Drawing.Color.Transparent
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.FalseColor = System.Drawing.Color.Empty
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.FillColor = System.Drawing.Color.White
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.HiddenInGUI = False
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.SettingIndex = 0
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.Location = New System.Drawing.Point(10, 2)
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.Name = "ovlFORCE_ZERO_CHARGE_CURRENT"
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.NumOfBits = 0
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.PartFamilyList = Nothing
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.PartModule = Nothing
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.Register = CType(0, Long)
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlFORCE_ZERO_CHARGE_CURRENT.SettingType = clsBadgerMain.SettingType.Configuration
    End Sub
End Class
