Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart49()
        '
        'ovlQC_CHANGE_STATUS_6
        '
        Me.ovlQC_CHANGE_STATUS_6.Name = "ovlQC_CHANGE_STATUS_6"
        Me.ovlQC_CHANGE_STATUS_6.NumOfBits = 0
        Me.ovlQC_CHANGE_STATUS_6.PartFamilyList = Nothing
        Me.ovlQC_CHANGE_STATUS_6.PartModule = Nothing
        Me.ovlQC_CHANGE_STATUS_6.Register = CType(0, Long)
        Me.ovlQC_CHANGE_STATUS_6.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_CHANGE_STATUS_6.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_CHANGE_STATUS_6.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_CHANGE_STATUS_6.StartingBit = 0
        Me.ovlQC_CHANGE_STATUS_6.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_CHANGE_STATUS_6.TrueColor = System.Drawing.Color.Empty
        '
        'Panel374
        '
        Me.Panel374.Controls.Add(Me.ShapeContainer353)
        Me.Panel374.Location = New System.Drawing.Point(220, 390)
        Me.Panel374.Name = "Panel374"
        Me.Panel374.Size = New System.Drawing.Size(31, 14)
        Me.Panel374.TabIndex = 294
        '
        'ShapeContainer353
        '
        Me.ShapeContainer353.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer353.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer353.Name = "ShapeContainer353"
        Me.ShapeContainer353.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSDP_CHARGER})
        Me.ShapeContainer353.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer353.TabIndex = 0
        Me.ShapeContainer353.TabStop = False
        '
        'ovlSDP_CHARGER
        '
        Me.ovlSDP_CHARGER.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlSDP_CHARGER.BackColor = System.Drawing.Color.Transparent
        Me.ovlSDP_CHARGER.FalseColor = System.Drawing.Color.Empty
        Me.ovlSDP_CHARGER.FillColor = System.Drawing.Color.White
        Me.ovlSDP_CHARGER.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSDP_CHARGER.HiddenInGUI = False
        Me.ovlSDP_CHARGER.SettingIndex = 0
        Me.ovlSDP_CHARGER.Location = New System.Drawing.Point(10, 2)
        Me.ovlSDP_CHARGER.Name = "ovlSDP_CHARGER"
        Me.ovlSDP_CHARGER.NumOfBits = 0
        Me.ovlSDP_CHARGER.PartFamilyList = Nothing
        Me.ovlSDP_CHARGER.PartModule = Nothing
        Me.ovlSDP_CHARGER.Register = CType(0, Long)
        Me.ovlSDP_CHARGER.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSDP_CHARGER.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlSDP_CHARGER.Size = New System.Drawing.Size(10, 10)
        Me.ovlSDP_CHARGER.StartingBit = 0
        Me.ovlSDP_CHARGER.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSDP_CHARGER.TrueColor = System.Drawing.Color.Empty
        '
        'Label289
        '
        Me.Label289.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.Maroon
        Me.Label289.Location = New System.Drawing.Point(21, 390)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(137, 13)
        Me.Label289.TabIndex = 293
        Me.Label289.Text = "SDP Charger Detected"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel375
        '
        Me.Panel375.Controls.Add(Me.ShapeContainer354)
        Me.Panel375.Location = New System.Drawing.Point(220, 375)
        Me.Panel375.Name = "Panel375"
        Me.Panel375.Size = New System.Drawing.Size(31, 14)
        Me.Panel375.TabIndex = 292
        '
        'ShapeContainer354
        '
        Me.ShapeContainer354.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer354.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer354.Name = "ShapeContainer354"
        Me.ShapeContainer354.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlOCP_CHARGER})
        Me.ShapeContainer354.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer354.TabIndex = 0
        Me.ShapeContainer354.TabStop = False
        '
        'ovlOCP_CHARGER
        '
        Me.ovlOCP_CHARGER.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlOCP_CHARGER.BackColor = System.Drawing.Color.Transparent
        Me.ovlOCP_CHARGER.FalseColor = System.Drawing.Color.Empty
        Me.ovlOCP_CHARGER.FillColor = System.Drawing.Color.White
        Me.ovlOCP_CHARGER.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlOCP_CHARGER.HiddenInGUI = False
        Me.ovlOCP_CHARGER.SettingIndex = 0
        Me.ovlOCP_CHARGER.Location = New System.Drawing.Point(10, 2)
        Me.ovlOCP_CHARGER.Name = "ovlOCP_CHARGER"
        Me.ovlOCP_CHARGER.NumOfBits = 0
        Me.ovlOCP_CHARGER.PartFamilyList = Nothing
        Me.ovlOCP_CHARGER.PartModule = Nothing
        Me.ovlOCP_CHARGER.Register = CType(0, Long)
        Me.ovlOCP_CHARGER.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlOCP_CHARGER.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlOCP_CHARGER.Size = New System.Drawing.Size(10, 10)
        Me.ovlOCP_CHARGER.StartingBit = 0
        Me.ovlOCP_CHARGER.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlOCP_CHARGER.TrueColor = System.Drawing.Color.Empty
        '
        'Label290
        '
        Me.Label290.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.Maroon
        Me.Label290.Location = New System.Drawing.Point(21, 374)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(138, 13)
        Me.Label290.TabIndex = 291
        Me.Label290.Text = "OCP Charger Detected"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel376
        '
        Me.Panel376.Controls.Add(Me.ShapeContainer355)
        Me.Panel376.Location = New System.Drawing.Point(220, 359)
        Me.Panel376.Name = "Panel376"
        Me.Panel376.Size = New System.Drawing.Size(31, 14)
        Me.Panel376.TabIndex = 290
        '
        'ShapeContainer355
        '
        Me.ShapeContainer355.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer355.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer355.Name = "ShapeContainer355"
        Me.ShapeContainer355.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCDP_CHARGER})
        Me.ShapeContainer355.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer355.TabIndex = 0
        Me.ShapeContainer355.TabStop = False
        '
        'ovlCDP_CHARGER
        '
        Me.ovlCDP_CHARGER.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlCDP_CHARGER.BackColor = System.Drawing.Color.Transparent
        Me.ovlCDP_CHARGER.FalseColor = System.Drawing.Color.Empty
        Me.ovlCDP_CHARGER.FillColor = System.Drawing.Color.White
        Me.ovlCDP_CHARGER.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCDP_CHARGER.HiddenInGUI = False
        Me.ovlCDP_CHARGER.SettingIndex = 0
        Me.ovlCDP_CHARGER.Location = New System.Drawing.Point(10, 2)
        Me.ovlCDP_CHARGER.Name = "ovlCDP_CHARGER"
        Me.ovlCDP_CHARGER.NumOfBits = 0
        Me.ovlCDP_CHARGER.PartFamilyList = Nothing
        Me.ovlCDP_CHARGER.PartModule = Nothing
        Me.ovlCDP_CHARGER.Register = CType(0, Long)
        Me.ovlCDP_CHARGER.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCDP_CHARGER.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlCDP_CHARGER.Size = New System.Drawing.Size(10, 10)
        Me.ovlCDP_CHARGER.StartingBit = 0
        Me.ovlCDP_CHARGER.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCDP_CHARGER.TrueColor = System.Drawing.Color.Empty
        '
        'Label291
        '
        Me.Label291.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.Maroon
        Me.Label291.Location = New System.Drawing.Point(21, 358)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(138, 13)
        Me.Label291.TabIndex = 289
        Me.Label291.Text = "CDP Charger Detected"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel377
        '
        Me.Panel377.Controls.Add(Me.ShapeContainer356)
        Me.Panel377.Location = New System.Drawing.Point(220, 343)
        Me.Panel377.Name = "Panel377"
        Me.Panel377.Size = New System.Drawing.Size(31, 14)
        Me.Panel377.TabIndex = 288
        '
        'ShapeContainer356
        '
        Me.ShapeContainer356.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer356.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer356.Name = "ShapeContainer356"
        Me.ShapeContainer356.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCP_CHARGER})
        Me.ShapeContainer356.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer356.TabIndex = 0
        Me.ShapeContainer356.TabStop = False
        '
        'ovlDCP_CHARGER
        '
        Me.ovlDCP_CHARGER.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDCP_CHARGER.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCP_CHARGER.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCP_CHARGER.FillColor = System.Drawing.Color.White
        Me.ovlDCP_CHARGER.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCP_CHARGER.HiddenInGUI = False
        Me.ovlDCP_CHARGER.SettingIndex = 0
        Me.ovlDCP_CHARGER.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCP_CHARGER.Name = "ovlDCP_CHARGER"
        Me.ovlDCP_CHARGER.NumOfBits = 0
        Me.ovlDCP_CHARGER.PartFamilyList = Nothing
        Me.ovlDCP_CHARGER.PartModule = Nothing
        Me.ovlDCP_CHARGER.Register = CType(0, Long)
        Me.ovlDCP_CHARGER.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCP_CHARGER.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCP_CHARGER.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCP_CHARGER.StartingBit = 0
        Me.ovlDCP_CHARGER.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCP_CHARGER.TrueColor = System.Drawing.Color.Empty
        '
        'Label292
        '
        Me.Label292.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.Maroon
        Me.Label292.Location = New System.Drawing.Point(21, 343)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(138, 13)
        Me.Label292.TabIndex = 287
        Me.Label292.Text = "DCP Charger Detected"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel378
        '
        Me.Panel378.Controls.Add(Me.ShapeContainer357)
        Me.Panel378.Location = New System.Drawing.Point(220, 327)
        Me.Panel378.Name = "Panel378"
        Me.Panel378.Size = New System.Drawing.Size(31, 14)
        Me.Panel378.TabIndex = 286
        '
        'ShapeContainer357
        '
        Me.ShapeContainer357.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer357.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer357.Name = "ShapeContainer357"
        Me.ShapeContainer357.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlFLOAT_CHARGER})
        Me.ShapeContainer357.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer357.TabIndex = 0
        Me.ShapeContainer357.TabStop = False
        '
        'ovlFLOAT_CHARGER
        '
        Me.ovlFLOAT_CHARGER.BackColor = System.Drawing.Color.Transparent
        Me.ovlFLOAT_CHARGER.FalseColor = System.Drawing.Color.Empty
        Me.ovlFLOAT_CHARGER.FillColor = System.Drawing.Color.White
        Me.ovlFLOAT_CHARGER.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlFLOAT_CHARGER.HiddenInGUI = False
        Me.ovlFLOAT_CHARGER.SettingIndex = 0
        Me.ovlFLOAT_CHARGER.Location = New System.Drawing.Point(10, 2)
        Me.ovlFLOAT_CHARGER.Name = "ovlFLOAT_CHARGER"
        Me.ovlFLOAT_CHARGER.NumOfBits = 0
        Me.ovlFLOAT_CHARGER.PartFamilyList = Nothing
        Me.ovlFLOAT_CHARGER.PartModule = Nothing
        Me.ovlFLOAT_CHARGER.Register = CType(0, Long)
        Me.ovlFLOAT_CHARGER.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlFLOAT_CHARGER.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlFLOAT_CHARGER.Size = New System.Drawing.Size(10, 10)
        Me.ovlFLOAT_CHARGER.StartingBit = 0
        Me.ovlFLOAT_CHARGER.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlFLOAT_CHARGER.TrueColor = System.Drawing.Color.Empty
        '
        'Label293
        '
        Me.Label293.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.Maroon
        Me.Label293.Location = New System.Drawing.Point(21, 327)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(198, 13)
        Me.Label293.TabIndex = 285
        Me.Label293.Text = "D+/D- Floating Charger Detected"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label294
        '
        Me.Label294.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.Maroon
        Me.Label294.Location = New System.Drawing.Point(21, 311)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(213, 13)
        Me.Label294.TabIndex = 283
        Me.Label294.Text = "Quick Charge 2.0 Charger Detected"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel379
        '
        Me.Panel379.Controls.Add(Me.ShapeContainer358)
        Me.Panel379.Location = New System.Drawing.Point(220, 311)
        Me.Panel379.Name = "Panel379"
        Me.Panel379.Size = New System.Drawing.Size(31, 14)
        Me.Panel379.TabIndex = 284
        '
        'ShapeContainer358
        '
        Me.ShapeContainer358.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer358.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer358.Name = "ShapeContainer358"
        Me.ShapeContainer358.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_2P0})
        Me.ShapeContainer358.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer358.TabIndex = 0
        Me.ShapeContainer358.TabStop = False
        '
        'ovlQC_2P0
        '
        Me.ovlQC_2P0.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_2P0.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_2P0.FillColor = System.Drawing.Color.White
        Me.ovlQC_2P0.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_2P0.HiddenInGUI = False
        Me.ovlQC_2P0.SettingIndex = 0
        Me.ovlQC_2P0.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_2P0.Name = "ovlQC_2P0"
        Me.ovlQC_2P0.NumOfBits = 0
        Me.ovlQC_2P0.PartFamilyList = Nothing
        Me.ovlQC_2P0.PartModule = Nothing
        Me.ovlQC_2P0.Register = CType(0, Long)
        Me.ovlQC_2P0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_2P0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_2P0.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_2P0.StartingBit = 0
        Me.ovlQC_2P0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_2P0.TrueColor = System.Drawing.Color.Empty
        '
        'Label295
        '
        Me.Label295.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.Maroon
        Me.Label295.Location = New System.Drawing.Point(21, 280)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(133, 13)
        Me.Label295.TabIndex = 281
        Me.Label295.Text = "ICL Override In Effect"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel380
        '
        Me.Panel380.Controls.Add(Me.ShapeContainer359)
        Me.Panel380.Location = New System.Drawing.Point(220, 279)
        Me.Panel380.Name = "Panel380"
        Me.Panel380.Size = New System.Drawing.Size(31, 14)
        Me.Panel380.TabIndex = 282
        '
        'ShapeContainer359
        '
        Me.ShapeContainer359.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer359.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer359.Name = "ShapeContainer359"
        Me.ShapeContainer359.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlICL_OVERRIDE_LATCH})
        Me.ShapeContainer359.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer359.TabIndex = 0
        Me.ShapeContainer359.TabStop = False
        '
        'ovlICL_OVERRIDE_LATCH
        '
        Me.ovlICL_OVERRIDE_LATCH.BackColor = System.Drawing.Color.Transparent
        Me.ovlICL_OVERRIDE_LATCH.FalseColor = System.Drawing.Color.Empty
        Me.ovlICL_OVERRIDE_LATCH.FillColor = System.Drawing.Color.White
        Me.ovlICL_OVERRIDE_LATCH.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlICL_OVERRIDE_LATCH.HiddenInGUI = False
        Me.ovlICL_OVERRIDE_LATCH.SettingIndex = 0
        Me.ovlICL_OVERRIDE_LATCH.Location = New System.Drawing.Point(10, 2)
        Me.ovlICL_OVERRIDE_LATCH.Name = "ovlICL_OVERRIDE_LATCH"
        Me.ovlICL_OVERRIDE_LATCH.NumOfBits = 0
        Me.ovlICL_OVERRIDE_LATCH.PartFamilyList = Nothing
        Me.ovlICL_OVERRIDE_LATCH.PartModule = Nothing
        Me.ovlICL_OVERRIDE_LATCH.Register = CType(0, Long)
        Me.ovlICL_OVERRIDE_LATCH.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlICL_OVERRIDE_LATCH.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlICL_OVERRIDE_LATCH.Size = New System.Drawing.Size(10, 10)
        Me.ovlICL_OVERRIDE_LATCH.StartingBit = 0
        Me.ovlICL_OVERRIDE_LATCH.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlICL_OVERRIDE_LATCH.TrueColor = System.Drawing.Color.Empty
        '
        'Label296
        '
        Me.Label296.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.Maroon
        Me.Label296.Location = New System.Drawing.Point(21, 295)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(213, 13)
        Me.Label296.TabIndex = 279
        Me.Label296.Text = "Quick Charge 3.0 Charger Detected"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel381
        '
        Me.Panel381.Controls.Add(Me.ShapeContainer360)
        Me.Panel381.Location = New System.Drawing.Point(220, 295)
        Me.Panel381.Name = "Panel381"
        Me.Panel381.Size = New System.Drawing.Size(31, 14)
        Me.Panel381.TabIndex = 280
        '
        'ShapeContainer360
        '
        Me.ShapeContainer360.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer360.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer360.Name = "ShapeContainer360"
        Me.ShapeContainer360.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_3P0})
        Me.ShapeContainer360.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer360.TabIndex = 0
        Me.ShapeContainer360.TabStop = False
        '
        'ovlQC_3P0
        '
        Me.ovlQC_3P0.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_3P0.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_3P0.FillColor = System.Drawing.Color.White
        Me.ovlQC_3P0.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_3P0.HiddenInGUI = False
        Me.ovlQC_3P0.SettingIndex = 0
        Me.ovlQC_3P0.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_3P0.Name = "ovlQC_3P0"
        Me.ovlQC_3P0.NumOfBits = 0
        Me.ovlQC_3P0.PartFamilyList = Nothing
        Me.ovlQC_3P0.PartModule = Nothing
        Me.ovlQC_3P0.Register = CType(0, Long)
        Me.ovlQC_3P0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_3P0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_3P0.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_3P0.StartingBit = 0
        Me.ovlQC_3P0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_3P0.TrueColor = System.Drawing.Color.Empty
        '
        'Panel366
        '
        Me.Panel366.Controls.Add(Me.ShapeContainer345)
        Me.Panel366.Location = New System.Drawing.Point(220, 253)
        Me.Panel366.Name = "Panel366"
        Me.Panel366.Size = New System.Drawing.Size(31, 14)
        Me.Panel366.TabIndex = 278
        '
        'ShapeContainer345
        '
        Me.ShapeContainer345.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer345.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer345.Name = "ShapeContainer345"
        Me.ShapeContainer345.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAPSD_DTC_STATUS_DONE})
        Me.ShapeContainer345.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer345.TabIndex = 0
        Me.ShapeContainer345.TabStop = False
        '
        'ovlAPSD_DTC_STATUS_DONE
        '
        Me.ovlAPSD_DTC_STATUS_DONE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlAPSD_DTC_STATUS_DONE.BackColor = System.Drawing.Color.Transparent
        Me.ovlAPSD_DTC_STATUS_DONE.FalseColor = System.Drawing.Color.Empty
        Me.ovlAPSD_DTC_STATUS_DONE.FillColor = System.Drawing.Color.White
        Me.ovlAPSD_DTC_STATUS_DONE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlAPSD_DTC_STATUS_DONE.HiddenInGUI = False
        Me.ovlAPSD_DTC_STATUS_DONE.SettingIndex = 0
        Me.ovlAPSD_DTC_STATUS_DONE.Location = New System.Drawing.Point(10, 2)
        Me.ovlAPSD_DTC_STATUS_DONE.Name = "ovlAPSD_DTC_STATUS_DONE"
        Me.ovlAPSD_DTC_STATUS_DONE.NumOfBits = 0
        Me.ovlAPSD_DTC_STATUS_DONE.PartFamilyList = Nothing
        Me.ovlAPSD_DTC_STATUS_DONE.PartModule = Nothing
        Me.ovlAPSD_DTC_STATUS_DONE.Register = CType(0, Long)
        Me.ovlAPSD_DTC_STATUS_DONE.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlAPSD_DTC_STATUS_DONE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlAPSD_DTC_STATUS_DONE.Size = New System.Drawing.Size(10, 10)
        Me.ovlAPSD_DTC_STATUS_DONE.StartingBit = 0
        Me.ovlAPSD_DTC_STATUS_DONE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAPSD_DTC_STATUS_DONE.TrueColor = System.Drawing.Color.Empty
        '
        'Label281
        '
        Me.Label281.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.Maroon
        Me.Label281.Location = New System.Drawing.Point(21, 253)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(131, 13)
        Me.Label281.TabIndex = 277
        Me.Label281.Text = "APSD Detection Done"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel367
        '
        Me.Panel367.Controls.Add(Me.ShapeContainer346)
        Me.Panel367.Location = New System.Drawing.Point(220, 238)
        Me.Panel367.Name = "Panel367"
        Me.Panel367.Size = New System.Drawing.Size(31, 14)
        Me.Panel367.TabIndex = 276
        '
        'ShapeContainer346
        '
        Me.ShapeContainer346.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer346.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer346.Name = "ShapeContainer346"
        Me.ShapeContainer346.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_CHARGER})
        Me.ShapeContainer346.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer346.TabIndex = 0
        Me.ShapeContainer346.TabStop = False
        '
        'ovlQC_CHARGER
        '
        Me.ovlQC_CHARGER.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlQC_CHARGER.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_CHARGER.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_CHARGER.FillColor = System.Drawing.Color.White
        Me.ovlQC_CHARGER.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_CHARGER.HiddenInGUI = False
        Me.ovlQC_CHARGER.SettingIndex = 0
        Me.ovlQC_CHARGER.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_CHARGER.Name = "ovlQC_CHARGER"
        Me.ovlQC_CHARGER.NumOfBits = 0
        Me.ovlQC_CHARGER.PartFamilyList = Nothing
        Me.ovlQC_CHARGER.PartModule = Nothing
        Me.ovlQC_CHARGER.Register = CType(0, Long)
        Me.ovlQC_CHARGER.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_CHARGER.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_CHARGER.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_CHARGER.StartingBit = 0
        Me.ovlQC_CHARGER.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_CHARGER.TrueColor = System.Drawing.Color.Empty
        '
        'Label282
        '
        Me.Label282.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.Maroon
        Me.Label282.Location = New System.Drawing.Point(21, 237)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(177, 13)
        Me.Label282.TabIndex = 275
        Me.Label282.Text = "Quick Charge Detection Done"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel368
        '
        Me.Panel368.Controls.Add(Me.ShapeContainer347)
        Me.Panel368.Location = New System.Drawing.Point(220, 222)
        Me.Panel368.Name = "Panel368"
        Me.Panel368.Size = New System.Drawing.Size(31, 14)
        Me.Panel368.TabIndex = 274
        '
        'ShapeContainer347
        '
        Me.ShapeContainer347.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer347.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer347.Name = "ShapeContainer347"
        Me.ShapeContainer347.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_AUTH_DONE_STATUS})
        Me.ShapeContainer347.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer347.TabIndex = 0
        Me.ShapeContainer347.TabStop = False
        '
        'ovlQC_AUTH_DONE_STATUS
        '
        Me.ovlQC_AUTH_DONE_STATUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlQC_AUTH_DONE_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_AUTH_DONE_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_AUTH_DONE_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlQC_AUTH_DONE_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_AUTH_DONE_STATUS.HiddenInGUI = False
        Me.ovlQC_AUTH_DONE_STATUS.SettingIndex = 0
        Me.ovlQC_AUTH_DONE_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_AUTH_DONE_STATUS.Name = "ovlQC_AUTH_DONE_STATUS"
        Me.ovlQC_AUTH_DONE_STATUS.NumOfBits = 0
        Me.ovlQC_AUTH_DONE_STATUS.PartFamilyList = Nothing
        Me.ovlQC_AUTH_DONE_STATUS.PartModule = Nothing
        Me.ovlQC_AUTH_DONE_STATUS.Register = CType(0, Long)
        Me.ovlQC_AUTH_DONE_STATUS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_AUTH_DONE_STATUS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_AUTH_DONE_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_AUTH_DONE_STATUS.StartingBit = 0
        Me.ovlQC_AUTH_DONE_STATUS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_AUTH_DONE_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label283
        '
        Me.Label283.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.Maroon
        Me.Label283.Location = New System.Drawing.Point(21, 221)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(203, 13)
        Me.Label283.TabIndex = 273
        Me.Label283.Text = "QC Authentication Algorithm Done"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel369
        '
        Me.Panel369.Controls.Add(Me.ShapeContainer348)
        Me.Panel369.Location = New System.Drawing.Point(220, 206)
        Me.Panel369.Name = "Panel369"
        Me.Panel369.Size = New System.Drawing.Size(31, 14)
        Me.Panel369.TabIndex = 272
        '
        'ShapeContainer348
        '
        Me.ShapeContainer348.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer348.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer348.Name = "ShapeContainer348"
        Me.ShapeContainer348.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVADP_CHANGE_DONE_AFTER_AUTH})
        Me.ShapeContainer348.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer348.TabIndex = 0
        Me.ShapeContainer348.TabStop = False
        '
        'ovlVADP_CHANGE_DONE_AFTER_AUTH
        '
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.BackColor = System.Drawing.Color.Transparent
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.FalseColor = System.Drawing.Color.Empty
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.FillColor = System.Drawing.Color.White
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.HiddenInGUI = False
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.SettingIndex = 0
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.Location = New System.Drawing.Point(10, 2)
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.Name = "ovlVADP_CHANGE_DONE_AFTER_AUTH"
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.NumOfBits = 0
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.PartFamilyList = Nothing
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.PartModule = Nothing
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.Register = CType(0, Long)
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.Size = New System.Drawing.Size(10, 10)
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.StartingBit = 0
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVADP_CHANGE_DONE_AFTER_AUTH.TrueColor = System.Drawing.Color.Empty
        '
        'Label284
        '
        Me.Label284.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Maroon
        Me.Label284.Location = New System.Drawing.Point(21, 206)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(185, 13)
        Me.Label284.TabIndex = 271
        Me.Label284.Text = "Adaptive Voltage Change Done"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel370
        '
        Me.Panel370.Controls.Add(Me.ShapeContainer349)
        Me.Panel370.Location = New System.Drawing.Point(220, 190)
        Me.Panel370.Name = "Panel370"
        Me.Panel370.Size = New System.Drawing.Size(31, 14)
        Me.Panel370.TabIndex = 270
        '
        'ShapeContainer349
        '
        Me.ShapeContainer349.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer349.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer349.Name = "ShapeContainer349"
        Me.ShapeContainer349.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENUMERATION_DONE})
        Me.ShapeContainer349.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer349.TabIndex = 0
        Me.ShapeContainer349.TabStop = False
        '
        'ovlENUMERATION_DONE
        '
        Me.ovlENUMERATION_DONE.BackColor = System.Drawing.Color.Transparent
        Me.ovlENUMERATION_DONE.FalseColor = System.Drawing.Color.Empty
        Me.ovlENUMERATION_DONE.FillColor = System.Drawing.Color.White
        Me.ovlENUMERATION_DONE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENUMERATION_DONE.HiddenInGUI = False
        Me.ovlENUMERATION_DONE.SettingIndex = 0
        Me.ovlENUMERATION_DONE.Location = New System.Drawing.Point(10, 2)
        Me.ovlENUMERATION_DONE.Name = "ovlENUMERATION_DONE"
        Me.ovlENUMERATION_DONE.NumOfBits = 0
        Me.ovlENUMERATION_DONE.PartFamilyList = Nothing
        Me.ovlENUMERATION_DONE.PartModule = Nothing
        Me.ovlENUMERATION_DONE.Register = CType(0, Long)
        Me.ovlENUMERATION_DONE.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENUMERATION_DONE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENUMERATION_DONE.Size = New System.Drawing.Size(10, 10)
        Me.ovlENUMERATION_DONE.StartingBit = 0
        Me.ovlENUMERATION_DONE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENUMERATION_DONE.TrueColor = System.Drawing.Color.Empty
        '
        'Label285
        '
        Me.Label285.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Maroon
        Me.Label285.Location = New System.Drawing.Point(21, 190)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(141, 13)
        Me.Label285.TabIndex = 269
        Me.Label285.Text = "SDP Enumeration Done"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label286
        '
        Me.Label286.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.Maroon
        Me.Label286.Location = New System.Drawing.Point(21, 174)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(122, 13)
        Me.Label286.TabIndex = 267
        Me.Label286.Text = "Slow Plugin Timeout"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel371
        '
        Me.Panel371.Controls.Add(Me.ShapeContainer350)
        Me.Panel371.Location = New System.Drawing.Point(220, 174)
        Me.Panel371.Name = "Panel371"
        Me.Panel371.Size = New System.Drawing.Size(31, 14)
        Me.Panel371.TabIndex = 268
        '
        'ShapeContainer350
        '
        Me.ShapeContainer350.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer350.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer350.Name = "ShapeContainer350"
        Me.ShapeContainer350.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSLOW_PLUGIN_TIMEOUT})
        Me.ShapeContainer350.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer350.TabIndex = 0
        Me.ShapeContainer350.TabStop = False
        '
        'ovlSLOW_PLUGIN_TIMEOUT
        '
        Me.ovlSLOW_PLUGIN_TIMEOUT.BackColor = System.Drawing.Color.Transparent
        Me.ovlSLOW_PLUGIN_TIMEOUT.FalseColor = System.Drawing.Color.Empty
        Me.ovlSLOW_PLUGIN_TIMEOUT.FillColor = System.Drawing.Color.White
        Me.ovlSLOW_PLUGIN_TIMEOUT.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSLOW_PLUGIN_TIMEOUT.HiddenInGUI = False
        Me.ovlSLOW_PLUGIN_TIMEOUT.SettingIndex = 0
        Me.ovlSLOW_PLUGIN_TIMEOUT.Location = New System.Drawing.Point(10, 2)
        Me.ovlSLOW_PLUGIN_TIMEOUT.Name = "ovlSLOW_PLUGIN_TIMEOUT"
        Me.ovlSLOW_PLUGIN_TIMEOUT.NumOfBits = 0
        Me.ovlSLOW_PLUGIN_TIMEOUT.PartFamilyList = Nothing
        Me.ovlSLOW_PLUGIN_TIMEOUT.PartModule = Nothing
        Me.ovlSLOW_PLUGIN_TIMEOUT.Register = CType(0, Long)
        Me.ovlSLOW_PLUGIN_TIMEOUT.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSLOW_PLUGIN_TIMEOUT.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlSLOW_PLUGIN_TIMEOUT.Size = New System.Drawing.Size(10, 10)
        Me.ovlSLOW_PLUGIN_TIMEOUT.StartingBit = 0
        Me.ovlSLOW_PLUGIN_TIMEOUT.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSLOW_PLUGIN_TIMEOUT.TrueColor = System.Drawing.Color.Empty
        '
        'Label287
        '
        Me.Label287.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Maroon
        Me.Label287.Location = New System.Drawing.Point(21, 143)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(104, 13)
        Me.Label287.TabIndex = 265
        Me.Label287.Text = "APSD_STATUS_7"
    End Sub

End Class
