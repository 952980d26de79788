Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart34()
        '
        'ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS
        '
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.Name = "ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS"
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.NumOfBits = 0
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.PartModule = Nothing
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.Register = 0L
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.StartingBit = 0
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_THERM_OR_ID_MISSING_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel354
        '
        Me.Panel354.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel354.BackColor = System.Drawing.Color.Transparent
        Me.Panel354.Controls.Add(Me.ShapeContainer333)
        Me.Panel354.Location = New System.Drawing.Point(273, 214)
        Me.Panel354.Name = "Panel354"
        Me.Panel354.Size = New System.Drawing.Size(18, 12)
        Me.Panel354.TabIndex = 123
        '
        'ShapeContainer333
        '
        Me.ShapeContainer333.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer333.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer333.Name = "ShapeContainer333"
        Me.ShapeContainer333.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS})
        Me.ShapeContainer333.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer333.TabIndex = 0
        Me.ShapeContainer333.TabStop = False
        '
        'ovlBAT_THERM_OR_ID_MISSING_RT_STS
        '
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.HiddenInGUI = False
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.SettingIndex = 0
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.Name = "ovlBAT_THERM_OR_ID_MISSING_RT_STS"
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.NumOfBits = 0
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.PartFamilyList = Nothing
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.PartModule = Nothing
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.Register = 0L
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.StartingBit = 0
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_THERM_OR_ID_MISSING_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label271
        '
        Me.Label271.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Maroon
        Me.Label271.Location = New System.Drawing.Point(4, 214)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(125, 13)
        Me.Label271.TabIndex = 18
        Me.Label271.Text = "Therm Or ID Missing"
        '
        'Panel106
        '
        Me.Panel106.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel106.Controls.Add(Me.ShapeContainer90)
        Me.Panel106.Location = New System.Drawing.Point(386, 445)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(18, 12)
        Me.Panel106.TabIndex = 129
        '
        'ShapeContainer90
        '
        Me.ShapeContainer90.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer90.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer90.Name = "ShapeContainer90"
        Me.ShapeContainer90.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDIV2_EN_DG_LATCHED_STS})
        Me.ShapeContainer90.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer90.TabIndex = 0
        Me.ShapeContainer90.TabStop = False
        '
        'ovlDIV2_EN_DG_LATCHED_STS
        '
        Me.ovlDIV2_EN_DG_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDIV2_EN_DG_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDIV2_EN_DG_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDIV2_EN_DG_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlDIV2_EN_DG_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDIV2_EN_DG_LATCHED_STS.HiddenInGUI = False
        Me.ovlDIV2_EN_DG_LATCHED_STS.SettingIndex = 0
        Me.ovlDIV2_EN_DG_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDIV2_EN_DG_LATCHED_STS.Name = "ovlDIV2_EN_DG_LATCHED_STS"
        Me.ovlDIV2_EN_DG_LATCHED_STS.NumOfBits = 0
        Me.ovlDIV2_EN_DG_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlDIV2_EN_DG_LATCHED_STS.PartModule = Nothing
        Me.ovlDIV2_EN_DG_LATCHED_STS.Register = 0L
        Me.ovlDIV2_EN_DG_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDIV2_EN_DG_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDIV2_EN_DG_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDIV2_EN_DG_LATCHED_STS.StartingBit = 0
        Me.ovlDIV2_EN_DG_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDIV2_EN_DG_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel73
        '
        Me.Panel73.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel73.Controls.Add(Me.ShapeContainer44)
        Me.Panel73.Location = New System.Drawing.Point(273, 445)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(18, 12)
        Me.Panel73.TabIndex = 128
        '
        'ShapeContainer44
        '
        Me.ShapeContainer44.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer44.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer44.Name = "ShapeContainer44"
        Me.ShapeContainer44.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDIV2_EN_DG_RT_STS})
        Me.ShapeContainer44.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer44.TabIndex = 0
        Me.ShapeContainer44.TabStop = False
        '
        'ovlDIV2_EN_DG_RT_STS
        '
        Me.ovlDIV2_EN_DG_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDIV2_EN_DG_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDIV2_EN_DG_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDIV2_EN_DG_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlDIV2_EN_DG_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDIV2_EN_DG_RT_STS.HiddenInGUI = False
        Me.ovlDIV2_EN_DG_RT_STS.SettingIndex = 0
        Me.ovlDIV2_EN_DG_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDIV2_EN_DG_RT_STS.Name = "ovlDIV2_EN_DG_RT_STS"
        Me.ovlDIV2_EN_DG_RT_STS.NumOfBits = 0
        Me.ovlDIV2_EN_DG_RT_STS.PartFamilyList = Nothing
        Me.ovlDIV2_EN_DG_RT_STS.PartModule = Nothing
        Me.ovlDIV2_EN_DG_RT_STS.Register = 0L
        Me.ovlDIV2_EN_DG_RT_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDIV2_EN_DG_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDIV2_EN_DG_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDIV2_EN_DG_RT_STS.StartingBit = 0
        Me.ovlDIV2_EN_DG_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDIV2_EN_DG_RT_STS.Tag = ""
        Me.ovlDIV2_EN_DG_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label117
        '
        Me.Label117.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Maroon
        Me.Label117.Location = New System.Drawing.Point(4, 445)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(85, 13)
        Me.Label117.TabIndex = 40
        Me.Label117.Text = "DIV2 Enabled"
        '
        'Panel298
        '
        Me.Panel298.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel298.Controls.Add(Me.ShapeContainer280)
        Me.Panel298.Location = New System.Drawing.Point(386, 802)
        Me.Panel298.Name = "Panel298"
        Me.Panel298.Size = New System.Drawing.Size(18, 12)
        Me.Panel298.TabIndex = 123
        '
        'ShapeContainer280
        '
        Me.ShapeContainer280.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer280.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer280.Name = "ShapeContainer280"
        Me.ShapeContainer280.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlOTG_FAIL_LATCHED_STS})
        Me.ShapeContainer280.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer280.TabIndex = 0
        Me.ShapeContainer280.TabStop = False
        '
        'ovlOTG_FAIL_LATCHED_STS
        '
        Me.ovlOTG_FAIL_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlOTG_FAIL_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlOTG_FAIL_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlOTG_FAIL_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlOTG_FAIL_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlOTG_FAIL_LATCHED_STS.HiddenInGUI = False
        Me.ovlOTG_FAIL_LATCHED_STS.SettingIndex = 0
        Me.ovlOTG_FAIL_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlOTG_FAIL_LATCHED_STS.Name = "ovlOTG_FAIL_LATCHED_STS"
        Me.ovlOTG_FAIL_LATCHED_STS.NumOfBits = 0
        Me.ovlOTG_FAIL_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlOTG_FAIL_LATCHED_STS.PartModule = Nothing
        Me.ovlOTG_FAIL_LATCHED_STS.Register = 0L
        Me.ovlOTG_FAIL_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlOTG_FAIL_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlOTG_FAIL_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlOTG_FAIL_LATCHED_STS.StartingBit = 0
        Me.ovlOTG_FAIL_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlOTG_FAIL_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel297
        '
        Me.Panel297.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel297.BackColor = System.Drawing.Color.Transparent
        Me.Panel297.Controls.Add(Me.ShapeContainer279)
        Me.Panel297.Location = New System.Drawing.Point(386, 739)
        Me.Panel297.Name = "Panel297"
        Me.Panel297.Size = New System.Drawing.Size(18, 12)
        Me.Panel297.TabIndex = 122
        '
        'ShapeContainer279
        '
        Me.ShapeContainer279.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer279.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer279.Name = "ShapeContainer279"
        Me.ShapeContainer279.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlWDOG_BARK_LATCHED_STS})
        Me.ShapeContainer279.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer279.TabIndex = 0
        Me.ShapeContainer279.TabStop = False
        '
        'ovlWDOG_BARK_LATCHED_STS
        '
        Me.ovlWDOG_BARK_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlWDOG_BARK_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlWDOG_BARK_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlWDOG_BARK_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlWDOG_BARK_LATCHED_STS.HiddenInGUI = False
        Me.ovlWDOG_BARK_LATCHED_STS.SettingIndex = 0
        Me.ovlWDOG_BARK_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlWDOG_BARK_LATCHED_STS.Name = "ovlWDOG_BARK_LATCHED_STS"
        Me.ovlWDOG_BARK_LATCHED_STS.NumOfBits = 0
        Me.ovlWDOG_BARK_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlWDOG_BARK_LATCHED_STS.PartModule = Nothing
        Me.ovlWDOG_BARK_LATCHED_STS.Register = 0L
        Me.ovlWDOG_BARK_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlWDOG_BARK_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlWDOG_BARK_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlWDOG_BARK_LATCHED_STS.StartingBit = 0
        Me.ovlWDOG_BARK_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlWDOG_BARK_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel299
        '
        Me.Panel299.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel299.Controls.Add(Me.ShapeContainer281)
        Me.Panel299.Location = New System.Drawing.Point(386, 781)
        Me.Panel299.Name = "Panel299"
        Me.Panel299.Size = New System.Drawing.Size(18, 12)
        Me.Panel299.TabIndex = 124
        '
        'ShapeContainer281
        '
        Me.ShapeContainer281.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer281.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer281.Name = "ShapeContainer281"
        Me.ShapeContainer281.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlOTG_OVERCURRENT_LATCHED_STS})
        Me.ShapeContainer281.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer281.TabIndex = 0
        Me.ShapeContainer281.TabStop = False
        '
        'ovlOTG_OVERCURRENT_LATCHED_STS
        '
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.HiddenInGUI = False
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.SettingIndex = 0
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.Name = "ovlOTG_OVERCURRENT_LATCHED_STS"
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.NumOfBits = 0
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.PartModule = Nothing
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.Register = 0L
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.StartingBit = 0
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlOTG_OVERCURRENT_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel293
        '
        Me.Panel293.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel293.Controls.Add(Me.ShapeContainer275)
        Me.Panel293.Location = New System.Drawing.Point(273, 781)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(18, 12)
        Me.Panel293.TabIndex = 123
        '
        'ShapeContainer275
        '
        Me.ShapeContainer275.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer275.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer275.Name = "ShapeContainer275"
        Me.ShapeContainer275.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlOTG_OVERCURRENT_RT_STS})
        Me.ShapeContainer275.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer275.TabIndex = 0
        Me.ShapeContainer275.TabStop = False
        '
        'ovlOTG_OVERCURRENT_RT_STS
        '
        Me.ovlOTG_OVERCURRENT_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlOTG_OVERCURRENT_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlOTG_OVERCURRENT_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlOTG_OVERCURRENT_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlOTG_OVERCURRENT_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlOTG_OVERCURRENT_RT_STS.HiddenInGUI = False
        Me.ovlOTG_OVERCURRENT_RT_STS.SettingIndex = 0
        Me.ovlOTG_OVERCURRENT_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlOTG_OVERCURRENT_RT_STS.Name = "ovlOTG_OVERCURRENT_RT_STS"
        Me.ovlOTG_OVERCURRENT_RT_STS.NumOfBits = 0
        Me.ovlOTG_OVERCURRENT_RT_STS.PartFamilyList = Nothing
        Me.ovlOTG_OVERCURRENT_RT_STS.PartModule = Nothing
        Me.ovlOTG_OVERCURRENT_RT_STS.Register = 0L
        Me.ovlOTG_OVERCURRENT_RT_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlOTG_OVERCURRENT_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlOTG_OVERCURRENT_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlOTG_OVERCURRENT_RT_STS.StartingBit = 0
        Me.ovlOTG_OVERCURRENT_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlOTG_OVERCURRENT_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel292
        '
        Me.Panel292.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel292.BackColor = System.Drawing.Color.Transparent
        Me.Panel292.Controls.Add(Me.ShapeContainer274)
        Me.Panel292.Location = New System.Drawing.Point(273, 739)
        Me.Panel292.Name = "Panel292"
        Me.Panel292.Size = New System.Drawing.Size(18, 12)
        Me.Panel292.TabIndex = 122
        '
        'ShapeContainer274
        '
        Me.ShapeContainer274.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer274.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer274.Name = "ShapeContainer274"
        Me.ShapeContainer274.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlWDOG_BARK_RT_STS})
        Me.ShapeContainer274.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer274.TabIndex = 0
        Me.ShapeContainer274.TabStop = False
        '
        'ovlWDOG_BARK_RT_STS
        '
        Me.ovlWDOG_BARK_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlWDOG_BARK_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlWDOG_BARK_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlWDOG_BARK_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlWDOG_BARK_RT_STS.HiddenInGUI = False
        Me.ovlWDOG_BARK_RT_STS.SettingIndex = 0
        Me.ovlWDOG_BARK_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlWDOG_BARK_RT_STS.Name = "ovlWDOG_BARK_RT_STS"
        Me.ovlWDOG_BARK_RT_STS.NumOfBits = 0
        Me.ovlWDOG_BARK_RT_STS.PartFamilyList = Nothing
        Me.ovlWDOG_BARK_RT_STS.PartModule = Nothing
        Me.ovlWDOG_BARK_RT_STS.Register = 0L
        Me.ovlWDOG_BARK_RT_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlWDOG_BARK_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlWDOG_BARK_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlWDOG_BARK_RT_STS.StartingBit = 0
        Me.ovlWDOG_BARK_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlWDOG_BARK_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel301
        '
        Me.Panel301.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel301.Controls.Add(Me.ShapeContainer283)
        Me.Panel301.Location = New System.Drawing.Point(386, 760)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(18, 12)
        Me.Panel301.TabIndex = 126
        '
        'ShapeContainer283
        '
        Me.ShapeContainer283.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer283.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer283.Name = "ShapeContainer283"
        Me.ShapeContainer283.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlWDOG_SNARL_LATCHED_STS})
        Me.ShapeContainer283.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer283.TabIndex = 0
        Me.ShapeContainer283.TabStop = False
        '
        'ovlWDOG_SNARL_LATCHED_STS
        '
        Me.ovlWDOG_SNARL_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlWDOG_SNARL_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlWDOG_SNARL_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlWDOG_SNARL_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlWDOG_SNARL_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlWDOG_SNARL_LATCHED_STS.HiddenInGUI = False
        Me.ovlWDOG_SNARL_LATCHED_STS.SettingIndex = 0
        Me.ovlWDOG_SNARL_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlWDOG_SNARL_LATCHED_STS.Name = "ovlWDOG_SNARL_LATCHED_STS"
        Me.ovlWDOG_SNARL_LATCHED_STS.NumOfBits = 0
        Me.ovlWDOG_SNARL_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlWDOG_SNARL_LATCHED_STS.PartModule = Nothing
        Me.ovlWDOG_SNARL_LATCHED_STS.Register = 0L
        Me.ovlWDOG_SNARL_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlWDOG_SNARL_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlWDOG_SNARL_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlWDOG_SNARL_LATCHED_STS.StartingBit = 0
        Me.ovlWDOG_SNARL_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlWDOG_SNARL_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label146
        '
        Me.Label146.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Maroon
        Me.Label146.Location = New System.Drawing.Point(4, 739)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(93, 13)
        Me.Label146.TabIndex = 14
        Me.Label146.Text = "Watchdog Bark"
        '
        'Label125
        '
        Me.Label125.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Maroon
        Me.Label125.Location = New System.Drawing.Point(4, 760)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(96, 13)
        Me.Label125.TabIndex = 15
        Me.Label125.Text = "Watchdog Snarl"
        '
        'Panel296
        '
        Me.Panel296.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel296.Controls.Add(Me.ShapeContainer278)
        Me.Panel296.Location = New System.Drawing.Point(273, 760)
        Me.Panel296.Name = "Panel296"
        Me.Panel296.Size = New System.Drawing.Size(18, 12)
        Me.Panel296.TabIndex = 126
        '
        'ShapeContainer278
        '
        Me.ShapeContainer278.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer278.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer278.Name = "ShapeContainer278"
        Me.ShapeContainer278.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlWDOG_SNARL_RT_STS})
        Me.ShapeContainer278.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer278.TabIndex = 0
        Me.ShapeContainer278.TabStop = False
        '
        'ovlWDOG_SNARL_RT_STS
        '
        Me.ovlWDOG_SNARL_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlWDOG_SNARL_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlWDOG_SNARL_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlWDOG_SNARL_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlWDOG_SNARL_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlWDOG_SNARL_RT_STS.HiddenInGUI = False
        Me.ovlWDOG_SNARL_RT_STS.SettingIndex = 0
        Me.ovlWDOG_SNARL_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlWDOG_SNARL_RT_STS.Name = "ovlWDOG_SNARL_RT_STS"
        Me.ovlWDOG_SNARL_RT_STS.NumOfBits = 0
        Me.ovlWDOG_SNARL_RT_STS.PartFamilyList = Nothing
        Me.ovlWDOG_SNARL_RT_STS.PartModule = Nothing
        Me.ovlWDOG_SNARL_RT_STS.Register = 0L
        Me.ovlWDOG_SNARL_RT_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlWDOG_SNARL_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlWDOG_SNARL_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlWDOG_SNARL_RT_STS.StartingBit = 0
        Me.ovlWDOG_SNARL_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlWDOG_SNARL_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label94
        '
        Me.Label94.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Maroon
        Me.Label94.Location = New System.Drawing.Point(4, 781)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(107, 13)
        Me.Label94.TabIndex = 17
        Me.Label94.Text = "OTG OC Reached"
        '
        'Label93
        '
        Me.Label93.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Maroon
        Me.Label93.Location = New System.Drawing.Point(4, 802)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(54, 13)
        Me.Label93.TabIndex = 18
        Me.Label93.Text = "OTG Fail"
        '
        'Label92
        '
        Me.Label92.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(79, 1)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(68, 12)
        Me.Label92.TabIndex = 163
        Me.Label92.Text = "EN Pol High"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel107
        '
        Me.Panel107.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel107.BackColor = System.Drawing.Color.Transparent
        Me.Panel107.Controls.Add(Me.ShapeContainer91)
        Me.Panel107.Location = New System.Drawing.Point(386, 613)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(18, 12)
        Me.Panel107.TabIndex = 122
        '
        'ShapeContainer91
        '
        Me.ShapeContainer91.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer91.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer91.Name = "ShapeContainer91"
        Me.ShapeContainer91.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWITCHER_POWER_OK_LATCHED_STS})
        Me.ShapeContainer91.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer91.TabIndex = 0
        Me.ShapeContainer91.TabStop = False
        '
        'ovlSWITCHER_POWER_OK_LATCHED_STS
        '
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.HiddenInGUI = False
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.SettingIndex = 0
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.Name = "ovlSWITCHER_POWER_OK_LATCHED_STS"
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.NumOfBits = 0
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.PartModule = Nothing
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.Register = 0L
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.StartingBit = 0
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWITCHER_POWER_OK_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel100
        '
        Me.Panel100.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel100.Controls.Add(Me.ShapeContainer76)
        Me.Panel100.Location = New System.Drawing.Point(386, 571)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(18, 12)
        Me.Panel100.TabIndex = 123
        '
        'ShapeContainer76
        '
        Me.ShapeContainer76.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer76.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer76.Name = "ShapeContainer76"
        Me.ShapeContainer76.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_UV_LATCHED_STS})
        Me.ShapeContainer76.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer76.TabIndex = 0
        Me.ShapeContainer76.TabStop = False
        '
        'ovlDCIN_UV_LATCHED_STS
        '
        Me.ovlDCIN_UV_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_UV_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_UV_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_UV_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_UV_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_UV_LATCHED_STS.HiddenInGUI = False
        Me.ovlDCIN_UV_LATCHED_STS.SettingIndex = 0
        Me.ovlDCIN_UV_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_UV_LATCHED_STS.Name = "ovlDCIN_UV_LATCHED_STS"
        Me.ovlDCIN_UV_LATCHED_STS.NumOfBits = 0
        Me.ovlDCIN_UV_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlDCIN_UV_LATCHED_STS.PartModule = Nothing
        Me.ovlDCIN_UV_LATCHED_STS.Register = 0L
        Me.ovlDCIN_UV_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_UV_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_UV_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_UV_LATCHED_STS.StartingBit = 0
        Me.ovlDCIN_UV_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_UV_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel110
        '
        Me.Panel110.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel110.Controls.Add(Me.ShapeContainer94)
        Me.Panel110.Location = New System.Drawing.Point(386, 718)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(18, 12)
        Me.Panel110.TabIndex = 125
        '
        'ShapeContainer94
        '
        Me.ShapeContainer94.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer94.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer94.Name = "ShapeContainer94"
        Me.ShapeContainer94.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAICL_FAIL_LATCHED_STS})
        Me.ShapeContainer94.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer94.TabIndex = 0
        Me.ShapeContainer94.TabStop = False
        '
        'ovlAICL_FAIL_LATCHED_STS
        '
        Me.ovlAICL_FAIL_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlAICL_FAIL_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlAICL_FAIL_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlAICL_FAIL_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlAICL_FAIL_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlAICL_FAIL_LATCHED_STS.HiddenInGUI = False
        Me.ovlAICL_FAIL_LATCHED_STS.SettingIndex = 0
        Me.ovlAICL_FAIL_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlAICL_FAIL_LATCHED_STS.Name = "ovlAICL_FAIL_LATCHED_STS"
        Me.ovlAICL_FAIL_LATCHED_STS.NumOfBits = 0
        Me.ovlAICL_FAIL_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlAICL_FAIL_LATCHED_STS.PartModule = Nothing
        Me.ovlAICL_FAIL_LATCHED_STS.Register = 0L
        Me.ovlAICL_FAIL_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlAICL_FAIL_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlAICL_FAIL_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlAICL_FAIL_LATCHED_STS.StartingBit = 0
        Me.ovlAICL_FAIL_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAICL_FAIL_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel99
        '
        Me.Panel99.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel99.BackColor = System.Drawing.Color.Transparent
        Me.Panel99.Controls.Add(Me.ShapeContainer75)
        Me.Panel99.Location = New System.Drawing.Point(386, 424)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(18, 12)
        Me.Panel99.TabIndex = 122
        '
        'ShapeContainer75
        '
        Me.ShapeContainer75.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer75.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer75.Name = "ShapeContainer75"
        Me.ShapeContainer75.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_ICL_CHANGE_LATCHED_STS})
        Me.ShapeContainer75.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer75.TabIndex = 0
        Me.ShapeContainer75.TabStop = False
        '
        'ovlDCIN_ICL_CHANGE_LATCHED_STS
        '
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.HiddenInGUI = False
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.SettingIndex = 0
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.Name = "ovlDCIN_ICL_CHANGE_LATCHED_STS"
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.NumOfBits = 0
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.PartModule = Nothing
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.Register = 0L
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.StartingBit = 0
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_ICL_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel111
        '
        Me.Panel111.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel111.Controls.Add(Me.ShapeContainer95)
        Me.Panel111.Location = New System.Drawing.Point(386, 655)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(18, 12)
        Me.Panel111.TabIndex = 126
        '
        'ShapeContainer95
        '
        Me.ShapeContainer95.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer95.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer95.Name = "ShapeContainer95"
        Me.ShapeContainer95.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS})
        Me.ShapeContainer95.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer95.TabIndex = 0
        Me.ShapeContainer95.TabStop = False
        '
        'ovlINPUT_CURRENT_LIMITING_LATCHED_STS
        '
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.HiddenInGUI = False
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.SettingIndex = 0
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.Name = "ovlINPUT_CURRENT_LIMITING_LATCHED_STS"
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.NumOfBits = 0
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.PartFamilyList = Nothing
    End Sub

End Class
