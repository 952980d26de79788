Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart45()
        '
        'Label258
        '
        Me.Label258.ForeColor = System.Drawing.Color.Maroon
        Me.Label258.Location = New System.Drawing.Point(13, 285)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(171, 13)
        Me.Label258.TabIndex = 225
        Me.Label258.Text = "VCONN 500ma Current Limit"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel349
        '
        Me.Panel349.Controls.Add(Me.ShapeContainer328)
        Me.Panel349.Location = New System.Drawing.Point(224, 285)
        Me.Panel349.Name = "Panel349"
        Me.Panel349.Size = New System.Drawing.Size(31, 14)
        Me.Panel349.TabIndex = 226
        '
        'ShapeContainer328
        '
        Me.ShapeContainer328.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer328.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer328.Name = "ShapeContainer328"
        Me.ShapeContainer328.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVCONN_ILIM500MA})
        Me.ShapeContainer328.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer328.TabIndex = 0
        Me.ShapeContainer328.TabStop = False
        '
        'ovlVCONN_ILIM500MA
        '
        Me.ovlVCONN_ILIM500MA.BackColor = System.Drawing.Color.Transparent
        Me.ovlVCONN_ILIM500MA.FalseColor = System.Drawing.Color.Empty
        Me.ovlVCONN_ILIM500MA.FillColor = System.Drawing.Color.White
        Me.ovlVCONN_ILIM500MA.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVCONN_ILIM500MA.HiddenInGUI = False
        Me.ovlVCONN_ILIM500MA.SettingIndex = 0
        Me.ovlVCONN_ILIM500MA.Location = New System.Drawing.Point(10, 2)
        Me.ovlVCONN_ILIM500MA.Name = "ovlVCONN_ILIM500MA"
        Me.ovlVCONN_ILIM500MA.NumOfBits = 0
        Me.ovlVCONN_ILIM500MA.PartFamilyList = Nothing
        Me.ovlVCONN_ILIM500MA.PartModule = Nothing
        Me.ovlVCONN_ILIM500MA.Register = CType(0, Long)
        Me.ovlVCONN_ILIM500MA.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVCONN_ILIM500MA.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlVCONN_ILIM500MA.Size = New System.Drawing.Size(10, 10)
        Me.ovlVCONN_ILIM500MA.StartingBit = 0
        Me.ovlVCONN_ILIM500MA.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVCONN_ILIM500MA.TrueColor = System.Drawing.Color.Empty
        '
        'Panel350
        '
        Me.Panel350.Controls.Add(Me.ShapeContainer329)
        Me.Panel350.Location = New System.Drawing.Point(224, 269)
        Me.Panel350.Name = "Panel350"
        Me.Panel350.Size = New System.Drawing.Size(31, 14)
        Me.Panel350.TabIndex = 228
        '
        'ShapeContainer329
        '
        Me.ShapeContainer329.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer329.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer329.Name = "ShapeContainer329"
        Me.ShapeContainer329.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_RD_CC_0})
        Me.ShapeContainer329.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer329.TabIndex = 0
        Me.ShapeContainer329.TabStop = False
        '
        'ovlENABLE_RD_CC_0
        '
        Me.ovlENABLE_RD_CC_0.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_RD_CC_0.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_RD_CC_0.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_RD_CC_0.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_RD_CC_0.HiddenInGUI = False
        Me.ovlENABLE_RD_CC_0.SettingIndex = 0
        Me.ovlENABLE_RD_CC_0.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_RD_CC_0.Name = "ovlENABLE_RD_CC_0"
        Me.ovlENABLE_RD_CC_0.NumOfBits = 0
        Me.ovlENABLE_RD_CC_0.PartFamilyList = Nothing
        Me.ovlENABLE_RD_CC_0.PartModule = Nothing
        Me.ovlENABLE_RD_CC_0.Register = CType(0, Long)
        Me.ovlENABLE_RD_CC_0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_RD_CC_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_RD_CC_0.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_RD_CC_0.StartingBit = 0
        Me.ovlENABLE_RD_CC_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_RD_CC_0.TrueColor = System.Drawing.Color.Empty
        '
        'Label255
        '
        Me.Label255.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Maroon
        Me.Label255.Location = New System.Drawing.Point(13, 222)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(203, 13)
        Me.Label255.TabIndex = 223
        Me.Label255.Text = "Bandgap RID C Detection Enabled"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label256
        '
        Me.Label256.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Maroon
        Me.Label256.Location = New System.Drawing.Point(13, 237)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(109, 13)
        Me.Label256.TabIndex = 221
        Me.Label256.Text = "RD CC_1 Enabled"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel347
        '
        Me.Panel347.Controls.Add(Me.ShapeContainer326)
        Me.Panel347.Location = New System.Drawing.Point(224, 237)
        Me.Panel347.Name = "Panel347"
        Me.Panel347.Size = New System.Drawing.Size(31, 14)
        Me.Panel347.TabIndex = 222
        '
        'ShapeContainer326
        '
        Me.ShapeContainer326.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer326.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer326.Name = "ShapeContainer326"
        Me.ShapeContainer326.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_RD_CC_1})
        Me.ShapeContainer326.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer326.TabIndex = 0
        Me.ShapeContainer326.TabStop = False
        '
        'ovlENABLE_RD_CC_1
        '
        Me.ovlENABLE_RD_CC_1.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_RD_CC_1.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_RD_CC_1.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_RD_CC_1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_RD_CC_1.HiddenInGUI = False
        Me.ovlENABLE_RD_CC_1.SettingIndex = 0
        Me.ovlENABLE_RD_CC_1.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_RD_CC_1.Name = "ovlENABLE_RD_CC_1"
        Me.ovlENABLE_RD_CC_1.NumOfBits = 0
        Me.ovlENABLE_RD_CC_1.PartFamilyList = Nothing
        Me.ovlENABLE_RD_CC_1.PartModule = Nothing
        Me.ovlENABLE_RD_CC_1.Register = CType(0, Long)
        Me.ovlENABLE_RD_CC_1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_RD_CC_1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_RD_CC_1.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_RD_CC_1.StartingBit = 0
        Me.ovlENABLE_RD_CC_1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_RD_CC_1.TrueColor = System.Drawing.Color.Empty
        '
        'Panel348
        '
        Me.Panel348.Controls.Add(Me.ShapeContainer327)
        Me.Panel348.Location = New System.Drawing.Point(224, 221)
        Me.Panel348.Name = "Panel348"
        Me.Panel348.Size = New System.Drawing.Size(31, 14)
        Me.Panel348.TabIndex = 224
        '
        'ShapeContainer327
        '
        Me.ShapeContainer327.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer327.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer327.Name = "ShapeContainer327"
        Me.ShapeContainer327.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEN_BANDGAP_RID_C_DET})
        Me.ShapeContainer327.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer327.TabIndex = 0
        Me.ShapeContainer327.TabStop = False
        '
        'ovlEN_BANDGAP_RID_C_DET
        '
        Me.ovlEN_BANDGAP_RID_C_DET.BackColor = System.Drawing.Color.Transparent
        Me.ovlEN_BANDGAP_RID_C_DET.FalseColor = System.Drawing.Color.Empty
        Me.ovlEN_BANDGAP_RID_C_DET.FillColor = System.Drawing.Color.White
        Me.ovlEN_BANDGAP_RID_C_DET.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEN_BANDGAP_RID_C_DET.HiddenInGUI = False
        Me.ovlEN_BANDGAP_RID_C_DET.SettingIndex = 0
        Me.ovlEN_BANDGAP_RID_C_DET.Location = New System.Drawing.Point(10, 2)
        Me.ovlEN_BANDGAP_RID_C_DET.Name = "ovlEN_BANDGAP_RID_C_DET"
        Me.ovlEN_BANDGAP_RID_C_DET.NumOfBits = 0
        Me.ovlEN_BANDGAP_RID_C_DET.PartFamilyList = Nothing
        Me.ovlEN_BANDGAP_RID_C_DET.PartModule = Nothing
        Me.ovlEN_BANDGAP_RID_C_DET.Register = CType(0, Long)
        Me.ovlEN_BANDGAP_RID_C_DET.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEN_BANDGAP_RID_C_DET.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlEN_BANDGAP_RID_C_DET.Size = New System.Drawing.Size(10, 10)
        Me.ovlEN_BANDGAP_RID_C_DET.StartingBit = 0
        Me.ovlEN_BANDGAP_RID_C_DET.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEN_BANDGAP_RID_C_DET.TrueColor = System.Drawing.Color.Empty
        '
        'Label253
        '
        Me.Label253.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.Maroon
        Me.Label253.Location = New System.Drawing.Point(13, 132)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(171, 13)
        Me.Label253.TabIndex = 219
        Me.Label253.Text = "Crude Sensor CC_0 Enabled"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label254
        '
        Me.Label254.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.Maroon
        Me.Label254.Location = New System.Drawing.Point(13, 180)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(183, 13)
        Me.Label254.TabIndex = 217
        Me.Label254.Text = "180ua Current Source Enabled"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel323
        '
        Me.Panel323.Controls.Add(Me.ShapeContainer288)
        Me.Panel323.Location = New System.Drawing.Point(224, 180)
        Me.Panel323.Name = "Panel323"
        Me.Panel323.Size = New System.Drawing.Size(31, 14)
        Me.Panel323.TabIndex = 218
        '
        'ShapeContainer288
        '
        Me.ShapeContainer288.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer288.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer288.Name = "ShapeContainer288"
        Me.ShapeContainer288.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEN_ISRC_180UA})
        Me.ShapeContainer288.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer288.TabIndex = 0
        Me.ShapeContainer288.TabStop = False
        '
        'ovlEN_ISRC_180UA
        '
        Me.ovlEN_ISRC_180UA.BackColor = System.Drawing.Color.Transparent
        Me.ovlEN_ISRC_180UA.FalseColor = System.Drawing.Color.Empty
        Me.ovlEN_ISRC_180UA.FillColor = System.Drawing.Color.White
        Me.ovlEN_ISRC_180UA.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEN_ISRC_180UA.HiddenInGUI = False
        Me.ovlEN_ISRC_180UA.SettingIndex = 0
        Me.ovlEN_ISRC_180UA.Location = New System.Drawing.Point(10, 2)
        Me.ovlEN_ISRC_180UA.Name = "ovlEN_ISRC_180UA"
        Me.ovlEN_ISRC_180UA.NumOfBits = 0
        Me.ovlEN_ISRC_180UA.PartFamilyList = Nothing
        Me.ovlEN_ISRC_180UA.PartModule = Nothing
        Me.ovlEN_ISRC_180UA.Register = CType(0, Long)
        Me.ovlEN_ISRC_180UA.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEN_ISRC_180UA.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlEN_ISRC_180UA.Size = New System.Drawing.Size(10, 10)
        Me.ovlEN_ISRC_180UA.StartingBit = 0
        Me.ovlEN_ISRC_180UA.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEN_ISRC_180UA.TrueColor = System.Drawing.Color.Empty
        '
        'Panel346
        '
        Me.Panel346.Controls.Add(Me.ShapeContainer325)
        Me.Panel346.Location = New System.Drawing.Point(224, 131)
        Me.Panel346.Name = "Panel346"
        Me.Panel346.Size = New System.Drawing.Size(31, 14)
        Me.Panel346.TabIndex = 220
        '
        'ShapeContainer325
        '
        Me.ShapeContainer325.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer325.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer325.Name = "ShapeContainer325"
        Me.ShapeContainer325.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_CRUDESEN_CC_0})
        Me.ShapeContainer325.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer325.TabIndex = 0
        Me.ShapeContainer325.TabStop = False
        '
        'ovlENABLE_CRUDESEN_CC_0
        '
        Me.ovlENABLE_CRUDESEN_CC_0.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_CRUDESEN_CC_0.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_CRUDESEN_CC_0.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_CRUDESEN_CC_0.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_CRUDESEN_CC_0.HiddenInGUI = False
        Me.ovlENABLE_CRUDESEN_CC_0.SettingIndex = 0
        Me.ovlENABLE_CRUDESEN_CC_0.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_CRUDESEN_CC_0.Name = "ovlENABLE_CRUDESEN_CC_0"
        Me.ovlENABLE_CRUDESEN_CC_0.NumOfBits = 0
        Me.ovlENABLE_CRUDESEN_CC_0.PartFamilyList = Nothing
        Me.ovlENABLE_CRUDESEN_CC_0.PartModule = Nothing
        Me.ovlENABLE_CRUDESEN_CC_0.Register = CType(0, Long)
        Me.ovlENABLE_CRUDESEN_CC_0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_CRUDESEN_CC_0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_CRUDESEN_CC_0.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_CRUDESEN_CC_0.StartingBit = 0
        Me.ovlENABLE_CRUDESEN_CC_0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_CRUDESEN_CC_0.TrueColor = System.Drawing.Color.Empty
        '
        'Label251
        '
        Me.Label251.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Maroon
        Me.Label251.Location = New System.Drawing.Point(13, 93)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(137, 13)
        Me.Label251.TabIndex = 215
        Me.Label251.Text = "CC 1.1 Clamp Enabled"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label252
        '
        Me.Label252.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Maroon
        Me.Label252.Location = New System.Drawing.Point(13, 108)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(171, 13)
        Me.Label252.TabIndex = 213
        Me.Label252.Text = "Crude Sensor CC_1 Enabled"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel300
        '
        Me.Panel300.Controls.Add(Me.ShapeContainer277)
        Me.Panel300.Location = New System.Drawing.Point(224, 108)
        Me.Panel300.Name = "Panel300"
        Me.Panel300.Size = New System.Drawing.Size(31, 14)
        Me.Panel300.TabIndex = 214
        '
        'ShapeContainer277
        '
        Me.ShapeContainer277.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer277.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer277.Name = "ShapeContainer277"
        Me.ShapeContainer277.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_CRUDESEN_CC_1})
        Me.ShapeContainer277.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer277.TabIndex = 0
        Me.ShapeContainer277.TabStop = False
        '
        'ovlENABLE_CRUDESEN_CC_1
        '
        Me.ovlENABLE_CRUDESEN_CC_1.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_CRUDESEN_CC_1.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_CRUDESEN_CC_1.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_CRUDESEN_CC_1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_CRUDESEN_CC_1.HiddenInGUI = False
        Me.ovlENABLE_CRUDESEN_CC_1.SettingIndex = 0
        Me.ovlENABLE_CRUDESEN_CC_1.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_CRUDESEN_CC_1.Name = "ovlENABLE_CRUDESEN_CC_1"
        Me.ovlENABLE_CRUDESEN_CC_1.NumOfBits = 0
        Me.ovlENABLE_CRUDESEN_CC_1.PartFamilyList = Nothing
        Me.ovlENABLE_CRUDESEN_CC_1.PartModule = Nothing
        Me.ovlENABLE_CRUDESEN_CC_1.Register = CType(0, Long)
        Me.ovlENABLE_CRUDESEN_CC_1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_CRUDESEN_CC_1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_CRUDESEN_CC_1.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_CRUDESEN_CC_1.StartingBit = 0
        Me.ovlENABLE_CRUDESEN_CC_1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_CRUDESEN_CC_1.TrueColor = System.Drawing.Color.Empty
        '
        'Panel309
        '
        Me.Panel309.Controls.Add(Me.ShapeContainer282)
        Me.Panel309.Location = New System.Drawing.Point(224, 92)
        Me.Panel309.Name = "Panel309"
        Me.Panel309.Size = New System.Drawing.Size(31, 14)
        Me.Panel309.TabIndex = 216
        '
        'ShapeContainer282
        '
        Me.ShapeContainer282.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer282.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer282.Name = "ShapeContainer282"
        Me.ShapeContainer282.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEN_CC_1P1CLAMP})
        Me.ShapeContainer282.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer282.TabIndex = 0
        Me.ShapeContainer282.TabStop = False
        '
        'ovlEN_CC_1P1CLAMP
        '
        Me.ovlEN_CC_1P1CLAMP.BackColor = System.Drawing.Color.Transparent
        Me.ovlEN_CC_1P1CLAMP.FalseColor = System.Drawing.Color.Empty
        Me.ovlEN_CC_1P1CLAMP.FillColor = System.Drawing.Color.White
        Me.ovlEN_CC_1P1CLAMP.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEN_CC_1P1CLAMP.HiddenInGUI = False
        Me.ovlEN_CC_1P1CLAMP.SettingIndex = 0
        Me.ovlEN_CC_1P1CLAMP.Location = New System.Drawing.Point(10, 2)
        Me.ovlEN_CC_1P1CLAMP.Name = "ovlEN_CC_1P1CLAMP"
        Me.ovlEN_CC_1P1CLAMP.NumOfBits = 0
        Me.ovlEN_CC_1P1CLAMP.PartFamilyList = Nothing
        Me.ovlEN_CC_1P1CLAMP.PartModule = Nothing
        Me.ovlEN_CC_1P1CLAMP.Register = CType(0, Long)
        Me.ovlEN_CC_1P1CLAMP.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEN_CC_1P1CLAMP.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlEN_CC_1P1CLAMP.Size = New System.Drawing.Size(10, 10)
        Me.ovlEN_CC_1P1CLAMP.StartingBit = 0
        Me.ovlEN_CC_1P1CLAMP.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEN_CC_1P1CLAMP.TrueColor = System.Drawing.Color.Empty
        '
        'Label249
        '
        Me.Label249.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Maroon
        Me.Label249.Location = New System.Drawing.Point(13, 12)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(138, 13)
        Me.Label249.TabIndex = 206
        Me.Label249.Text = "RID_CC_CONTROL_23"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label250
        '
        Me.Label250.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.Maroon
        Me.Label250.Location = New System.Drawing.Point(13, 27)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(151, 13)
        Me.Label250.TabIndex = 204
        Me.Label250.Text = "VCONN Softstart Enabled"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel290
        '
        Me.Panel290.Controls.Add(Me.ShapeContainer272)
        Me.Panel290.Location = New System.Drawing.Point(224, 27)
        Me.Panel290.Name = "Panel290"
        Me.Panel290.Size = New System.Drawing.Size(31, 14)
        Me.Panel290.TabIndex = 205
        '
        'ShapeContainer272
        '
        Me.ShapeContainer272.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer272.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer272.Name = "ShapeContainer272"
        Me.ShapeContainer272.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVCONN_SOFTSTART_EN})
        Me.ShapeContainer272.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer272.TabIndex = 0
        Me.ShapeContainer272.TabStop = False
        '
        'ovlVCONN_SOFTSTART_EN
        '
        Me.ovlVCONN_SOFTSTART_EN.BackColor = System.Drawing.Color.Transparent
        Me.ovlVCONN_SOFTSTART_EN.FalseColor = System.Drawing.Color.Empty
        Me.ovlVCONN_SOFTSTART_EN.FillColor = System.Drawing.Color.White
        Me.ovlVCONN_SOFTSTART_EN.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVCONN_SOFTSTART_EN.HiddenInGUI = False
        Me.ovlVCONN_SOFTSTART_EN.SettingIndex = 0
        Me.ovlVCONN_SOFTSTART_EN.Location = New System.Drawing.Point(10, 2)
        Me.ovlVCONN_SOFTSTART_EN.Name = "ovlVCONN_SOFTSTART_EN"
        Me.ovlVCONN_SOFTSTART_EN.NumOfBits = 0
        Me.ovlVCONN_SOFTSTART_EN.PartFamilyList = Nothing
        Me.ovlVCONN_SOFTSTART_EN.PartModule = Nothing
        Me.ovlVCONN_SOFTSTART_EN.Register = CType(0, Long)
        Me.ovlVCONN_SOFTSTART_EN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVCONN_SOFTSTART_EN.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlVCONN_SOFTSTART_EN.Size = New System.Drawing.Size(10, 10)
        Me.ovlVCONN_SOFTSTART_EN.StartingBit = 0
        Me.ovlVCONN_SOFTSTART_EN.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVCONN_SOFTSTART_EN.TrueColor = System.Drawing.Color.Empty
        '
        'Panel295
        '
        Me.Panel295.Controls.Add(Me.ShapeContainer273)
        Me.Panel295.Location = New System.Drawing.Point(224, 11)
        Me.Panel295.Name = "Panel295"
        Me.Panel295.Size = New System.Drawing.Size(31, 14)
        Me.Panel295.TabIndex = 207
        '
        'ShapeContainer273
        '
        Me.ShapeContainer273.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer273.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer273.Name = "ShapeContainer273"
        Me.ShapeContainer273.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlRID_CC_CONTROL_23})
        Me.ShapeContainer273.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer273.TabIndex = 0
        Me.ShapeContainer273.TabStop = False
        '
        'ovlRID_CC_CONTROL_23
        '
        Me.ovlRID_CC_CONTROL_23.BackColor = System.Drawing.Color.Transparent
        Me.ovlRID_CC_CONTROL_23.FalseColor = System.Drawing.Color.Empty
        Me.ovlRID_CC_CONTROL_23.FillColor = System.Drawing.Color.White
        Me.ovlRID_CC_CONTROL_23.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlRID_CC_CONTROL_23.HiddenInGUI = False
        Me.ovlRID_CC_CONTROL_23.SettingIndex = 0
        Me.ovlRID_CC_CONTROL_23.Location = New System.Drawing.Point(10, 2)
        Me.ovlRID_CC_CONTROL_23.Name = "ovlRID_CC_CONTROL_23"
        Me.ovlRID_CC_CONTROL_23.NumOfBits = 0
        Me.ovlRID_CC_CONTROL_23.PartFamilyList = Nothing
        Me.ovlRID_CC_CONTROL_23.PartModule = Nothing
        Me.ovlRID_CC_CONTROL_23.Register = CType(0, Long)
        Me.ovlRID_CC_CONTROL_23.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlRID_CC_CONTROL_23.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlRID_CC_CONTROL_23.Size = New System.Drawing.Size(10, 10)
        Me.ovlRID_CC_CONTROL_23.StartingBit = 0
        Me.ovlRID_CC_CONTROL_23.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlRID_CC_CONTROL_23.TrueColor = System.Drawing.Color.Empty
        '
        'lblICLStatus9V
        '
        Me.lblICLStatus9V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblICLStatus9V.AutoSize = True
        Me.lblICLStatus9V.ForeColor = System.Drawing.Color.Maroon
        Me.lblICLStatus9V.HiddenInGUI = False
        Me.lblICLStatus9V.SettingIndex = 0
        Me.lblICLStatus9V.Location = New System.Drawing.Point(522, 144)
        Me.lblICLStatus9V.Name = "lblICLStatus9V"
        Me.lblICLStatus9V.NumOfBits = 0
        Me.lblICLStatus9V.NumOfElements = 0
        Me.lblICLStatus9V.PartFamilyList = Nothing
        Me.lblICLStatus9V.PartModule = Nothing
        Me.lblICLStatus9V.Register = CType(0, Long)
        Me.lblICLStatus9V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblICLStatus9V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblICLStatus9V.Size = New System.Drawing.Size(86, 13)
        Me.lblICLStatus9V.StartingBit = 0
        Me.lblICLStatus9V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblICLStatus9V.TabIndex = 345
        Me.lblICLStatus9V.Text = "ICL Status 9V"
        '
        'lblICLStatus5V
        '
        Me.lblICLStatus5V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblICLStatus5V.AutoSize = True
        Me.lblICLStatus5V.ForeColor = System.Drawing.Color.Maroon
        Me.lblICLStatus5V.HiddenInGUI = False
        Me.lblICLStatus5V.SettingIndex = 0
        Me.lblICLStatus5V.Location = New System.Drawing.Point(522, 127)
        Me.lblICLStatus5V.Name = "lblICLStatus5V"
        Me.lblICLStatus5V.NumOfBits = 0
        Me.lblICLStatus5V.NumOfElements = 0
        Me.lblICLStatus5V.PartFamilyList = Nothing
        Me.lblICLStatus5V.PartModule = Nothing
        Me.lblICLStatus5V.Register = CType(0, Long)
        Me.lblICLStatus5V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblICLStatus5V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblICLStatus5V.Size = New System.Drawing.Size(86, 13)
        Me.lblICLStatus5V.StartingBit = 0
        Me.lblICLStatus5V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblICLStatus5V.TabIndex = 344
        Me.lblICLStatus5V.Text = "ICL Status 5V"
        '
        'lblICLStatus
        '
        Me.lblICLStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblICLStatus.AutoSize = True
        Me.lblICLStatus.ForeColor = System.Drawing.Color.Maroon
        Me.lblICLStatus.HiddenInGUI = False
        Me.lblICLStatus.SettingIndex = 0
        Me.lblICLStatus.Location = New System.Drawing.Point(522, 110)
        Me.lblICLStatus.Name = "lblICLStatus"
        Me.lblICLStatus.NumOfBits = 0
        Me.lblICLStatus.NumOfElements = 0
        Me.lblICLStatus.PartFamilyList = Nothing
        Me.lblICLStatus.PartModule = Nothing
        Me.lblICLStatus.Register = CType(0, Long)
        Me.lblICLStatus.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblICLStatus.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblICLStatus.Size = New System.Drawing.Size(67, 13)
        Me.lblICLStatus.StartingBit = 0
        Me.lblICLStatus.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblICLStatus.TabIndex = 343
        Me.lblICLStatus.Text = "ICL Status"
        '
        'lblOTG_STATE
        '
        Me.lblOTG_STATE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblOTG_STATE.AutoSize = True
        Me.lblOTG_STATE.ForeColor = System.Drawing.Color.Maroon
        Me.lblOTG_STATE.HiddenInGUI = False
        Me.lblOTG_STATE.SettingIndex = 0
        Me.lblOTG_STATE.Location = New System.Drawing.Point(13, 404)
        Me.lblOTG_STATE.Name = "lblOTG_STATE"
        Me.lblOTG_STATE.NumOfBits = 0
        Me.lblOTG_STATE.NumOfElements = 0
        Me.lblOTG_STATE.PartFamilyList = Nothing
        Me.lblOTG_STATE.PartModule = Nothing
        Me.lblOTG_STATE.Register = CType(0, Long)
        Me.lblOTG_STATE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblOTG_STATE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblOTG_STATE.Size = New System.Drawing.Size(66, 13)
        Me.lblOTG_STATE.StartingBit = 0
        Me.lblOTG_STATE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblOTG_STATE.TabIndex = 235
        Me.lblOTG_STATE.Text = "OTG State"
        '
        'lblVREF_SEL_RIDCC_SENSOR
        '
        Me.lblVREF_SEL_RIDCC_SENSOR.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblVREF_SEL_RIDCC_SENSOR.AutoSize = True
        Me.lblVREF_SEL_RIDCC_SENSOR.ForeColor = System.Drawing.Color.Maroon
        Me.lblVREF_SEL_RIDCC_SENSOR.HiddenInGUI = False
        Me.lblVREF_SEL_RIDCC_SENSOR.SettingIndex = 0
        Me.lblVREF_SEL_RIDCC_SENSOR.Location = New System.Drawing.Point(13, 365)
        Me.lblVREF_SEL_RIDCC_SENSOR.Name = "lblVREF_SEL_RIDCC_SENSOR"
        Me.lblVREF_SEL_RIDCC_SENSOR.NumOfBits = 0
        Me.lblVREF_SEL_RIDCC_SENSOR.NumOfElements = 0
        Me.lblVREF_SEL_RIDCC_SENSOR.PartFamilyList = Nothing
        Me.lblVREF_SEL_RIDCC_SENSOR.PartModule = Nothing
        Me.lblVREF_SEL_RIDCC_SENSOR.Register = CType(0, Long)
        Me.lblVREF_SEL_RIDCC_SENSOR.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblVREF_SEL_RIDCC_SENSOR.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblVREF_SEL_RIDCC_SENSOR.Size = New System.Drawing.Size(167, 13)
        Me.lblVREF_SEL_RIDCC_SENSOR.StartingBit = 0
        Me.lblVREF_SEL_RIDCC_SENSOR.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblVREF_SEL_RIDCC_SENSOR.TabIndex = 212
        Me.lblVREF_SEL_RIDCC_SENSOR.Text = "VREF RID CC Sensor Select"
        '
        'lblVCONN_EN_CC
        '
        Me.lblVCONN_EN_CC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblVCONN_EN_CC.AutoSize = True
        Me.lblVCONN_EN_CC.ForeColor = System.Drawing.Color.Maroon
        Me.lblVCONN_EN_CC.HiddenInGUI = False
        Me.lblVCONN_EN_CC.SettingIndex = 0
        Me.lblVCONN_EN_CC.Location = New System.Drawing.Point(13, 345)
        Me.lblVCONN_EN_CC.Name = "lblVCONN_EN_CC"
        Me.lblVCONN_EN_CC.NumOfBits = 0
        Me.lblVCONN_EN_CC.NumOfElements = 0
        Me.lblVCONN_EN_CC.PartFamilyList = Nothing
        Me.lblVCONN_EN_CC.PartModule = Nothing
        Me.lblVCONN_EN_CC.Register = CType(0, Long)
        Me.lblVCONN_EN_CC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblVCONN_EN_CC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblVCONN_EN_CC.Size = New System.Drawing.Size(113, 13)
        Me.lblVCONN_EN_CC.StartingBit = 0
        Me.lblVCONN_EN_CC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblVCONN_EN_CC.TabIndex = 211
        Me.lblVCONN_EN_CC.Text = "VCONN Enable CC"
        '
        'lblENABLE_CURRENTSOURCE_CC
        '
        Me.lblENABLE_CURRENTSOURCE_CC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblENABLE_CURRENTSOURCE_CC.AutoSize = True
        Me.lblENABLE_CURRENTSOURCE_CC.ForeColor = System.Drawing.Color.Maroon
        Me.lblENABLE_CURRENTSOURCE_CC.HiddenInGUI = False
        Me.lblENABLE_CURRENTSOURCE_CC.SettingIndex = 0
        Me.lblENABLE_CURRENTSOURCE_CC.Location = New System.Drawing.Point(13, 203)
        Me.lblENABLE_CURRENTSOURCE_CC.Name = "lblENABLE_CURRENTSOURCE_CC"
        Me.lblENABLE_CURRENTSOURCE_CC.NumOfBits = 0
        Me.lblENABLE_CURRENTSOURCE_CC.NumOfElements = 0
        Me.lblENABLE_CURRENTSOURCE_CC.PartFamilyList = Nothing
        Me.lblENABLE_CURRENTSOURCE_CC.PartModule = Nothing
        Me.lblENABLE_CURRENTSOURCE_CC.Register = CType(0, Long)
        Me.lblENABLE_CURRENTSOURCE_CC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblENABLE_CURRENTSOURCE_CC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblENABLE_CURRENTSOURCE_CC.Size = New System.Drawing.Size(166, 13)
        Me.lblENABLE_CURRENTSOURCE_CC.StartingBit = 0
        Me.lblENABLE_CURRENTSOURCE_CC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblENABLE_CURRENTSOURCE_CC.TabIndex = 210
        Me.lblENABLE_CURRENTSOURCE_CC.Text = "CC Current Source Enabled"
        '
        'lblEN_FMB_2P5UA_CC
        '
        Me.lblEN_FMB_2P5UA_CC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblEN_FMB_2P5UA_CC.AutoSize = True
        Me.lblEN_FMB_2P5UA_CC.ForeColor = System.Drawing.Color.Maroon
        Me.lblEN_FMB_2P5UA_CC.HiddenInGUI = False
        Me.lblEN_FMB_2P5UA_CC.SettingIndex = 0
        Me.lblEN_FMB_2P5UA_CC.Location = New System.Drawing.Point(13, 156)
        Me.lblEN_FMB_2P5UA_CC.Name = "lblEN_FMB_2P5UA_CC"
        Me.lblEN_FMB_2P5UA_CC.NumOfBits = 0
        Me.lblEN_FMB_2P5UA_CC.NumOfElements = 0
        Me.lblEN_FMB_2P5UA_CC.PartFamilyList = Nothing
        Me.lblEN_FMB_2P5UA_CC.PartModule = Nothing
        Me.lblEN_FMB_2P5UA_CC.Register = CType(0, Long)
        Me.lblEN_FMB_2P5UA_CC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblEN_FMB_2P5UA_CC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblEN_FMB_2P5UA_CC.Size = New System.Drawing.Size(137, 13)
        Me.lblEN_FMB_2P5UA_CC.StartingBit = 0
        Me.lblEN_FMB_2P5UA_CC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblEN_FMB_2P5UA_CC.TabIndex = 209
        Me.lblEN_FMB_2P5UA_CC.Text = "FMP 2.5uA CC Enabled"
        '
        'lblCONNECT_RIDCC_SENSOR_TO_CC
        '
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.AutoSize = True
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.ForeColor = System.Drawing.Color.Maroon
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.HiddenInGUI = False
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.SettingIndex = 0
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.Location = New System.Drawing.Point(13, 71)
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.Name = "lblCONNECT_RIDCC_SENSOR_TO_CC"
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.NumOfBits = 0
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.NumOfElements = 0
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.PartFamilyList = Nothing
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.PartModule = Nothing
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.Register = CType(0, Long)
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.Size = New System.Drawing.Size(163, 13)
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.StartingBit = 0
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.TabIndex = 208
        Me.lblCONNECT_RIDCC_SENSOR_TO_CC.Text = "RID CC Sensor Connection"
        '
        'lblVCONN_SFTST_CFG
        '
        Me.lblVCONN_SFTST_CFG.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblVCONN_SFTST_CFG.AutoSize = True
        Me.lblVCONN_SFTST_CFG.ForeColor = System.Drawing.Color.Maroon
        Me.lblVCONN_SFTST_CFG.HiddenInGUI = False
        Me.lblVCONN_SFTST_CFG.SettingIndex = 0
        Me.lblVCONN_SFTST_CFG.Location = New System.Drawing.Point(13, 51)
        Me.lblVCONN_SFTST_CFG.Name = "lblVCONN_SFTST_CFG"
        Me.lblVCONN_SFTST_CFG.NumOfBits = 0
        Me.lblVCONN_SFTST_CFG.NumOfElements = 0
        Me.lblVCONN_SFTST_CFG.PartFamilyList = Nothing
        Me.lblVCONN_SFTST_CFG.PartModule = Nothing
        Me.lblVCONN_SFTST_CFG.Register = CType(0, Long)
        Me.lblVCONN_SFTST_CFG.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblVCONN_SFTST_CFG.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.lblVCONN_SFTST_CFG.Size = New System.Drawing.Size(143, 13)
        Me.lblVCONN_SFTST_CFG.StartingBit = 0
        Me.lblVCONN_SFTST_CFG.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.lblVCONN_SFTST_CFG.TabIndex = 203
        Me.lblVCONN_SFTST_CFG.Text = "VCONN Softstart Config"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Panel422)
        Me.TabPage10.Controls.Add(Me.Label337)
        Me.TabPage10.Controls.Add(Me.Panel423)
        Me.TabPage10.Controls.Add(Me.Label338)
        Me.TabPage10.Controls.Add(Me.Panel424)
        Me.TabPage10.Controls.Add(Me.Label339)
        Me.TabPage10.Controls.Add(Me.Panel425)
        Me.TabPage10.Controls.Add(Me.Label340)
        Me.TabPage10.Controls.Add(Me.Panel426)
        Me.TabPage10.Controls.Add(Me.Label341)
        Me.TabPage10.Controls.Add(Me.Label342)
        Me.TabPage10.Controls.Add(Me.Panel427)
        Me.TabPage10.Controls.Add(Me.Label343)
        Me.TabPage10.Controls.Add(Me.Panel428)
        Me.TabPage10.Controls.Add(Me.Label344)
        Me.TabPage10.Controls.Add(Me.Panel429)
        Me.TabPage10.Controls.Add(Me.Panel414)
        Me.TabPage10.Controls.Add(Me.Label329)
        Me.TabPage10.Controls.Add(Me.Panel415)
        Me.TabPage10.Controls.Add(Me.Label330)
        Me.TabPage10.Controls.Add(Me.Panel416)
        Me.TabPage10.Controls.Add(Me.Label331)
        Me.TabPage10.Controls.Add(Me.Panel417)
        Me.TabPage10.Controls.Add(Me.Label332)
        Me.TabPage10.Controls.Add(Me.Panel418)
        Me.TabPage10.Controls.Add(Me.Label333)
        Me.TabPage10.Controls.Add(Me.Label334)
        Me.TabPage10.Controls.Add(Me.Panel419)
        Me.TabPage10.Controls.Add(Me.Label335)
        Me.TabPage10.Controls.Add(Me.Panel420)
        Me.TabPage10.Controls.Add(Me.Label336)
        Me.TabPage10.Controls.Add(Me.Panel421)
        Me.TabPage10.Controls.Add(Me.Panel406)
        Me.TabPage10.Controls.Add(Me.Label321)
        Me.TabPage10.Controls.Add(Me.Panel407)
        Me.TabPage10.Controls.Add(Me.Label322)
        Me.TabPage10.Controls.Add(Me.Panel408)
        Me.TabPage10.Controls.Add(Me.Label323)
        Me.TabPage10.Controls.Add(Me.Panel409)
        Me.TabPage10.Controls.Add(Me.Label324)
        Me.TabPage10.Controls.Add(Me.Panel410)
        Me.TabPage10.Controls.Add(Me.Label325)
        Me.TabPage10.Controls.Add(Me.Label326)
        Me.TabPage10.Controls.Add(Me.Panel411)
        Me.TabPage10.Controls.Add(Me.Label327)
        Me.TabPage10.Controls.Add(Me.Panel412)
        Me.TabPage10.Controls.Add(Me.Label328)
        Me.TabPage10.Controls.Add(Me.Panel413)
        Me.TabPage10.Controls.Add(Me.Label318)
        Me.TabPage10.Controls.Add(Me.Panel403)
        Me.TabPage10.Controls.Add(Me.Label319)
        Me.TabPage10.Controls.Add(Me.Panel404)
        Me.TabPage10.Controls.Add(Me.Label320)
        Me.TabPage10.Controls.Add(Me.Panel405)
        Me.TabPage10.Controls.Add(Me.Panel390)
        Me.TabPage10.Controls.Add(Me.Label305)
        Me.TabPage10.Controls.Add(Me.Panel391)
        Me.TabPage10.Controls.Add(Me.Label306)
        Me.TabPage10.Controls.Add(Me.Panel392)
        Me.TabPage10.Controls.Add(Me.Label307)
        Me.TabPage10.Controls.Add(Me.Panel393)
        Me.TabPage10.Controls.Add(Me.Label308)
        Me.TabPage10.Controls.Add(Me.Panel394)
    End Sub

End Class
