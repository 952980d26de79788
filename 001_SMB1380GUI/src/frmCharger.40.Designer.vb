Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart48()
        '
        'ShapeContainer369
        '
        Me.ShapeContainer369.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer369.Name = "ShapeContainer369"
        Me.ShapeContainer369.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDFP_RA_RA})
        Me.ShapeContainer369.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer369.TabIndex = 0
        Me.ShapeContainer369.TabStop = False
        '
        'ovlDFP_RA_RA
        '
        Me.ovlDFP_RA_RA.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDFP_RA_RA.BackColor = System.Drawing.Color.Transparent
        Me.ovlDFP_RA_RA.FalseColor = System.Drawing.Color.Empty
        Me.ovlDFP_RA_RA.FillColor = System.Drawing.Color.White
        Me.ovlDFP_RA_RA.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDFP_RA_RA.HiddenInGUI = False
        Me.ovlDFP_RA_RA.SettingIndex = 0
        Me.ovlDFP_RA_RA.Location = New System.Drawing.Point(10, 2)
        Me.ovlDFP_RA_RA.Name = "ovlDFP_RA_RA"
        Me.ovlDFP_RA_RA.NumOfBits = 0
        Me.ovlDFP_RA_RA.PartFamilyList = Nothing
        Me.ovlDFP_RA_RA.PartModule = Nothing
        Me.ovlDFP_RA_RA.Register = CType(0, Long)
        Me.ovlDFP_RA_RA.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDFP_RA_RA.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDFP_RA_RA.Size = New System.Drawing.Size(10, 10)
        Me.ovlDFP_RA_RA.StartingBit = 0
        Me.ovlDFP_RA_RA.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDFP_RA_RA.TrueColor = System.Drawing.Color.Empty
        '
        'Label305
        '
        Me.Label305.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.Maroon
        Me.Label305.Location = New System.Drawing.Point(522, 118)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(190, 13)
        Me.Label305.TabIndex = 325
        Me.Label305.Text = "DFP Mode - RA/RA on CC1/CC2"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel391
        '
        Me.Panel391.Controls.Add(Me.ShapeContainer370)
        Me.Panel391.Location = New System.Drawing.Point(721, 103)
        Me.Panel391.Name = "Panel391"
        Me.Panel391.Size = New System.Drawing.Size(31, 14)
        Me.Panel391.TabIndex = 324
        '
        'ShapeContainer370
        '
        Me.ShapeContainer370.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer370.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer370.Name = "ShapeContainer370"
        Me.ShapeContainer370.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDFP_RD_RD})
        Me.ShapeContainer370.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer370.TabIndex = 0
        Me.ShapeContainer370.TabStop = False
        '
        'ovlDFP_RD_RD
        '
        Me.ovlDFP_RD_RD.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDFP_RD_RD.BackColor = System.Drawing.Color.Transparent
        Me.ovlDFP_RD_RD.FalseColor = System.Drawing.Color.Empty
        Me.ovlDFP_RD_RD.FillColor = System.Drawing.Color.White
        Me.ovlDFP_RD_RD.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDFP_RD_RD.HiddenInGUI = False
        Me.ovlDFP_RD_RD.SettingIndex = 0
        Me.ovlDFP_RD_RD.Location = New System.Drawing.Point(10, 2)
        Me.ovlDFP_RD_RD.Name = "ovlDFP_RD_RD"
        Me.ovlDFP_RD_RD.NumOfBits = 0
        Me.ovlDFP_RD_RD.PartFamilyList = Nothing
        Me.ovlDFP_RD_RD.PartModule = Nothing
        Me.ovlDFP_RD_RD.Register = CType(0, Long)
        Me.ovlDFP_RD_RD.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDFP_RD_RD.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDFP_RD_RD.Size = New System.Drawing.Size(10, 10)
        Me.ovlDFP_RD_RD.StartingBit = 0
        Me.ovlDFP_RD_RD.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDFP_RD_RD.TrueColor = System.Drawing.Color.Empty
        '
        'Label306
        '
        Me.Label306.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Maroon
        Me.Label306.Location = New System.Drawing.Point(522, 102)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(192, 13)
        Me.Label306.TabIndex = 323
        Me.Label306.Text = "DFP Mode - RD/RD on CC1/CC2"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel392
        '
        Me.Panel392.Controls.Add(Me.ShapeContainer371)
        Me.Panel392.Location = New System.Drawing.Point(721, 87)
        Me.Panel392.Name = "Panel392"
        Me.Panel392.Size = New System.Drawing.Size(31, 14)
        Me.Panel392.TabIndex = 322
        '
        'ShapeContainer371
        '
        Me.ShapeContainer371.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer371.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer371.Name = "ShapeContainer371"
        Me.ShapeContainer371.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDFP_RD_RA_VCONN})
        Me.ShapeContainer371.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer371.TabIndex = 0
        Me.ShapeContainer371.TabStop = False
        '
        'ovlDFP_RD_RA_VCONN
        '
        Me.ovlDFP_RD_RA_VCONN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDFP_RD_RA_VCONN.BackColor = System.Drawing.Color.Transparent
        Me.ovlDFP_RD_RA_VCONN.FalseColor = System.Drawing.Color.Empty
        Me.ovlDFP_RD_RA_VCONN.FillColor = System.Drawing.Color.White
        Me.ovlDFP_RD_RA_VCONN.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDFP_RD_RA_VCONN.HiddenInGUI = False
        Me.ovlDFP_RD_RA_VCONN.SettingIndex = 0
        Me.ovlDFP_RD_RA_VCONN.Location = New System.Drawing.Point(10, 2)
        Me.ovlDFP_RD_RA_VCONN.Name = "ovlDFP_RD_RA_VCONN"
        Me.ovlDFP_RD_RA_VCONN.NumOfBits = 0
        Me.ovlDFP_RD_RA_VCONN.PartFamilyList = Nothing
        Me.ovlDFP_RD_RA_VCONN.PartModule = Nothing
        Me.ovlDFP_RD_RA_VCONN.Register = CType(0, Long)
        Me.ovlDFP_RD_RA_VCONN.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDFP_RD_RA_VCONN.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDFP_RD_RA_VCONN.Size = New System.Drawing.Size(10, 10)
        Me.ovlDFP_RD_RA_VCONN.StartingBit = 0
        Me.ovlDFP_RD_RA_VCONN.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDFP_RD_RA_VCONN.TrueColor = System.Drawing.Color.Empty
        '
        'Label307
        '
        Me.Label307.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.Maroon
        Me.Label307.Location = New System.Drawing.Point(522, 86)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(191, 13)
        Me.Label307.TabIndex = 321
        Me.Label307.Text = "DFP Mode - RD/RA on CC1/CC2"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel393
        '
        Me.Panel393.Controls.Add(Me.ShapeContainer372)
        Me.Panel393.Location = New System.Drawing.Point(721, 71)
        Me.Panel393.Name = "Panel393"
        Me.Panel393.Size = New System.Drawing.Size(31, 14)
        Me.Panel393.TabIndex = 320
        '
        'ShapeContainer372
        '
        Me.ShapeContainer372.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer372.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer372.Name = "ShapeContainer372"
        Me.ShapeContainer372.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDFP_RD_OPEN})
        Me.ShapeContainer372.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer372.TabIndex = 0
        Me.ShapeContainer372.TabStop = False
        '
        'ovlDFP_RD_OPEN
        '
        Me.ovlDFP_RD_OPEN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDFP_RD_OPEN.BackColor = System.Drawing.Color.Transparent
        Me.ovlDFP_RD_OPEN.FalseColor = System.Drawing.Color.Empty
        Me.ovlDFP_RD_OPEN.FillColor = System.Drawing.Color.White
        Me.ovlDFP_RD_OPEN.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDFP_RD_OPEN.HiddenInGUI = False
        Me.ovlDFP_RD_OPEN.SettingIndex = 0
        Me.ovlDFP_RD_OPEN.Location = New System.Drawing.Point(10, 2)
        Me.ovlDFP_RD_OPEN.Name = "ovlDFP_RD_OPEN"
        Me.ovlDFP_RD_OPEN.NumOfBits = 0
        Me.ovlDFP_RD_OPEN.PartFamilyList = Nothing
        Me.ovlDFP_RD_OPEN.PartModule = Nothing
        Me.ovlDFP_RD_OPEN.Register = CType(0, Long)
        Me.ovlDFP_RD_OPEN.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDFP_RD_OPEN.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDFP_RD_OPEN.Size = New System.Drawing.Size(10, 10)
        Me.ovlDFP_RD_OPEN.StartingBit = 0
        Me.ovlDFP_RD_OPEN.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDFP_RD_OPEN.TrueColor = System.Drawing.Color.Empty
        '
        'Label308
        '
        Me.Label308.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.Maroon
        Me.Label308.Location = New System.Drawing.Point(522, 71)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(205, 13)
        Me.Label308.TabIndex = 319
        Me.Label308.Text = "DFP Mode - RD/Open on CC1/CC2"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel394
        '
        Me.Panel394.Controls.Add(Me.ShapeContainer373)
        Me.Panel394.Location = New System.Drawing.Point(721, 55)
        Me.Panel394.Name = "Panel394"
        Me.Panel394.Size = New System.Drawing.Size(31, 14)
        Me.Panel394.TabIndex = 318
        '
        'ShapeContainer373
        '
        Me.ShapeContainer373.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer373.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer373.Name = "ShapeContainer373"
        Me.ShapeContainer373.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEXIT_DFP_MODE})
        Me.ShapeContainer373.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer373.TabIndex = 0
        Me.ShapeContainer373.TabStop = False
        '
        'ovlEXIT_DFP_MODE
        '
        Me.ovlEXIT_DFP_MODE.BackColor = System.Drawing.Color.Transparent
        Me.ovlEXIT_DFP_MODE.FalseColor = System.Drawing.Color.Empty
        Me.ovlEXIT_DFP_MODE.FillColor = System.Drawing.Color.White
        Me.ovlEXIT_DFP_MODE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEXIT_DFP_MODE.HiddenInGUI = False
        Me.ovlEXIT_DFP_MODE.SettingIndex = 0
        Me.ovlEXIT_DFP_MODE.Location = New System.Drawing.Point(10, 2)
        Me.ovlEXIT_DFP_MODE.Name = "ovlEXIT_DFP_MODE"
        Me.ovlEXIT_DFP_MODE.NumOfBits = 0
        Me.ovlEXIT_DFP_MODE.PartFamilyList = Nothing
        Me.ovlEXIT_DFP_MODE.PartModule = Nothing
        Me.ovlEXIT_DFP_MODE.Register = CType(0, Long)
        Me.ovlEXIT_DFP_MODE.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEXIT_DFP_MODE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlEXIT_DFP_MODE.Size = New System.Drawing.Size(10, 10)
        Me.ovlEXIT_DFP_MODE.StartingBit = 0
        Me.ovlEXIT_DFP_MODE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEXIT_DFP_MODE.TrueColor = System.Drawing.Color.Empty
        '
        'Label309
        '
        Me.Label309.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Maroon
        Me.Label309.Location = New System.Drawing.Point(522, 55)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(88, 13)
        Me.Label309.TabIndex = 317
        Me.Label309.Text = "Exit DFP Mode"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label310
        '
        Me.Label310.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.Maroon
        Me.Label310.Location = New System.Drawing.Point(522, 39)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(87, 13)
        Me.Label310.TabIndex = 315
        Me.Label310.Text = "Exit UFP Mode"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel395
        '
        Me.Panel395.Controls.Add(Me.ShapeContainer374)
        Me.Panel395.Location = New System.Drawing.Point(721, 39)
        Me.Panel395.Name = "Panel395"
        Me.Panel395.Size = New System.Drawing.Size(31, 14)
        Me.Panel395.TabIndex = 316
        '
        'ShapeContainer374
        '
        Me.ShapeContainer374.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer374.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer374.Name = "ShapeContainer374"
        Me.ShapeContainer374.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEXIT_UFP_MODE})
        Me.ShapeContainer374.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer374.TabIndex = 0
        Me.ShapeContainer374.TabStop = False
        '
        'ovlEXIT_UFP_MODE
        '
        Me.ovlEXIT_UFP_MODE.BackColor = System.Drawing.Color.Transparent
        Me.ovlEXIT_UFP_MODE.FalseColor = System.Drawing.Color.Empty
        Me.ovlEXIT_UFP_MODE.FillColor = System.Drawing.Color.White
        Me.ovlEXIT_UFP_MODE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEXIT_UFP_MODE.HiddenInGUI = False
        Me.ovlEXIT_UFP_MODE.SettingIndex = 0
        Me.ovlEXIT_UFP_MODE.Location = New System.Drawing.Point(10, 2)
        Me.ovlEXIT_UFP_MODE.Name = "ovlEXIT_UFP_MODE"
        Me.ovlEXIT_UFP_MODE.NumOfBits = 0
        Me.ovlEXIT_UFP_MODE.PartFamilyList = Nothing
        Me.ovlEXIT_UFP_MODE.PartModule = Nothing
        Me.ovlEXIT_UFP_MODE.Register = CType(0, Long)
        Me.ovlEXIT_UFP_MODE.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEXIT_UFP_MODE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlEXIT_UFP_MODE.Size = New System.Drawing.Size(10, 10)
        Me.ovlEXIT_UFP_MODE.StartingBit = 0
        Me.ovlEXIT_UFP_MODE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEXIT_UFP_MODE.TrueColor = System.Drawing.Color.Empty
        '
        'Label312
        '
        Me.Label312.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.Maroon
        Me.Label312.Location = New System.Drawing.Point(522, 23)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(167, 13)
        Me.Label312.TabIndex = 311
        Me.Label312.Text = "TCC Debounce Timer Stage"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel397
        '
        Me.Panel397.Controls.Add(Me.ShapeContainer376)
        Me.Panel397.Location = New System.Drawing.Point(721, 23)
        Me.Panel397.Name = "Panel397"
        Me.Panel397.Size = New System.Drawing.Size(31, 14)
        Me.Panel397.TabIndex = 312
        '
        'ShapeContainer376
        '
        Me.ShapeContainer376.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer376.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer376.Name = "ShapeContainer376"
        Me.ShapeContainer376.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTIMER_STAGE})
        Me.ShapeContainer376.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer376.TabIndex = 0
        Me.ShapeContainer376.TabStop = False
        '
        'ovlTIMER_STAGE
        '
        Me.ovlTIMER_STAGE.BackColor = System.Drawing.Color.Transparent
        Me.ovlTIMER_STAGE.FalseColor = System.Drawing.Color.Empty
        Me.ovlTIMER_STAGE.FillColor = System.Drawing.Color.White
        Me.ovlTIMER_STAGE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTIMER_STAGE.HiddenInGUI = False
        Me.ovlTIMER_STAGE.SettingIndex = 0
        Me.ovlTIMER_STAGE.Location = New System.Drawing.Point(10, 2)
        Me.ovlTIMER_STAGE.Name = "ovlTIMER_STAGE"
        Me.ovlTIMER_STAGE.NumOfBits = 0
        Me.ovlTIMER_STAGE.PartFamilyList = Nothing
        Me.ovlTIMER_STAGE.PartModule = Nothing
        Me.ovlTIMER_STAGE.Register = CType(0, Long)
        Me.ovlTIMER_STAGE.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTIMER_STAGE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTIMER_STAGE.Size = New System.Drawing.Size(10, 10)
        Me.ovlTIMER_STAGE.StartingBit = 0
        Me.ovlTIMER_STAGE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTIMER_STAGE.TrueColor = System.Drawing.Color.Empty
        '
        'Panel382
        '
        Me.Panel382.Controls.Add(Me.ShapeContainer361)
        Me.Panel382.Location = New System.Drawing.Point(477, 118)
        Me.Panel382.Name = "Panel382"
        Me.Panel382.Size = New System.Drawing.Size(31, 14)
        Me.Panel382.TabIndex = 310
        '
        'ShapeContainer361
        '
        Me.ShapeContainer361.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer361.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer361.Name = "ShapeContainer361"
        Me.ShapeContainer361.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_5V})
        Me.ShapeContainer361.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer361.TabIndex = 0
        Me.ShapeContainer361.TabStop = False
        '
        'ovlQC_5V
        '
        Me.ovlQC_5V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlQC_5V.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_5V.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_5V.FillColor = System.Drawing.Color.White
        Me.ovlQC_5V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_5V.HiddenInGUI = False
        Me.ovlQC_5V.SettingIndex = 0
        Me.ovlQC_5V.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_5V.Name = "ovlQC_5V"
        Me.ovlQC_5V.NumOfBits = 0
        Me.ovlQC_5V.PartFamilyList = Nothing
        Me.ovlQC_5V.PartModule = Nothing
        Me.ovlQC_5V.Register = CType(0, Long)
        Me.ovlQC_5V.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_5V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_5V.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_5V.StartingBit = 0
        Me.ovlQC_5V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_5V.TrueColor = System.Drawing.Color.Empty
        '
        'Label297
        '
        Me.Label297.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.Maroon
        Me.Label297.Location = New System.Drawing.Point(278, 117)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(154, 13)
        Me.Label297.TabIndex = 309
        Me.Label297.Text = "Quick Charge In 5V Mode"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel383
        '
        Me.Panel383.Controls.Add(Me.ShapeContainer362)
        Me.Panel383.Location = New System.Drawing.Point(477, 103)
        Me.Panel383.Name = "Panel383"
        Me.Panel383.Size = New System.Drawing.Size(31, 14)
        Me.Panel383.TabIndex = 308
        '
        'ShapeContainer362
        '
        Me.ShapeContainer362.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer362.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer362.Name = "ShapeContainer362"
        Me.ShapeContainer362.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_9V})
        Me.ShapeContainer362.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer362.TabIndex = 0
        Me.ShapeContainer362.TabStop = False
        '
        'ovlQC_9V
        '
        Me.ovlQC_9V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlQC_9V.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_9V.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_9V.FillColor = System.Drawing.Color.White
        Me.ovlQC_9V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_9V.HiddenInGUI = False
        Me.ovlQC_9V.SettingIndex = 0
        Me.ovlQC_9V.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_9V.Name = "ovlQC_9V"
        Me.ovlQC_9V.NumOfBits = 0
        Me.ovlQC_9V.PartFamilyList = Nothing
        Me.ovlQC_9V.PartModule = Nothing
        Me.ovlQC_9V.Register = CType(0, Long)
        Me.ovlQC_9V.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_9V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_9V.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_9V.StartingBit = 0
        Me.ovlQC_9V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_9V.TrueColor = System.Drawing.Color.Empty
        '
        'Label298
        '
        Me.Label298.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.Maroon
        Me.Label298.Location = New System.Drawing.Point(278, 101)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(154, 13)
        Me.Label298.TabIndex = 307
        Me.Label298.Text = "Quick Charge In 9V Mode"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel384
        '
        Me.Panel384.Controls.Add(Me.ShapeContainer363)
        Me.Panel384.Location = New System.Drawing.Point(477, 87)
        Me.Panel384.Name = "Panel384"
        Me.Panel384.Size = New System.Drawing.Size(31, 14)
        Me.Panel384.TabIndex = 306
        '
        'ShapeContainer363
        '
        Me.ShapeContainer363.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer363.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer363.Name = "ShapeContainer363"
        Me.ShapeContainer363.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_12V})
        Me.ShapeContainer363.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer363.TabIndex = 0
        Me.ShapeContainer363.TabStop = False
        '
        'ovlQC_12V
        '
        Me.ovlQC_12V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlQC_12V.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_12V.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_12V.FillColor = System.Drawing.Color.White
        Me.ovlQC_12V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_12V.HiddenInGUI = False
        Me.ovlQC_12V.SettingIndex = 0
        Me.ovlQC_12V.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_12V.Name = "ovlQC_12V"
        Me.ovlQC_12V.NumOfBits = 0
        Me.ovlQC_12V.PartFamilyList = Nothing
        Me.ovlQC_12V.PartModule = Nothing
        Me.ovlQC_12V.Register = CType(0, Long)
        Me.ovlQC_12V.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_12V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_12V.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_12V.StartingBit = 0
        Me.ovlQC_12V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_12V.TrueColor = System.Drawing.Color.Empty
        '
        'Label299
        '
        Me.Label299.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.Maroon
        Me.Label299.Location = New System.Drawing.Point(278, 85)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(161, 13)
        Me.Label299.TabIndex = 305
        Me.Label299.Text = "Quick Charge In 12V Mode"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel385
        '
        Me.Panel385.Controls.Add(Me.ShapeContainer364)
        Me.Panel385.Location = New System.Drawing.Point(477, 71)
        Me.Panel385.Name = "Panel385"
        Me.Panel385.Size = New System.Drawing.Size(31, 14)
        Me.Panel385.TabIndex = 304
        '
        'ShapeContainer364
        '
        Me.ShapeContainer364.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer364.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer364.Name = "ShapeContainer364"
        Me.ShapeContainer364.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_CONTINUOUS})
        Me.ShapeContainer364.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer364.TabIndex = 0
        Me.ShapeContainer364.TabStop = False
        '
        'ovlQC_CONTINUOUS
        '
        Me.ovlQC_CONTINUOUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlQC_CONTINUOUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_CONTINUOUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_CONTINUOUS.FillColor = System.Drawing.Color.White
        Me.ovlQC_CONTINUOUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_CONTINUOUS.HiddenInGUI = False
        Me.ovlQC_CONTINUOUS.SettingIndex = 0
        Me.ovlQC_CONTINUOUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_CONTINUOUS.Name = "ovlQC_CONTINUOUS"
        Me.ovlQC_CONTINUOUS.NumOfBits = 0
        Me.ovlQC_CONTINUOUS.PartFamilyList = Nothing
        Me.ovlQC_CONTINUOUS.PartModule = Nothing
        Me.ovlQC_CONTINUOUS.Register = CType(0, Long)
        Me.ovlQC_CONTINUOUS.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_CONTINUOUS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_CONTINUOUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_CONTINUOUS.StartingBit = 0
        Me.ovlQC_CONTINUOUS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_CONTINUOUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label300
        '
        Me.Label300.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.Maroon
        Me.Label300.Location = New System.Drawing.Point(278, 70)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(203, 13)
        Me.Label300.TabIndex = 303
        Me.Label300.Text = "Quick Charge In Continuous Mode"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel386
        '
        Me.Panel386.Controls.Add(Me.ShapeContainer365)
        Me.Panel386.Location = New System.Drawing.Point(477, 55)
        Me.Panel386.Name = "Panel386"
        Me.Panel386.Size = New System.Drawing.Size(31, 14)
        Me.Panel386.TabIndex = 302
        '
        'ShapeContainer365
        '
        Me.ShapeContainer365.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer365.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer365.Name = "ShapeContainer365"
        Me.ShapeContainer365.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_5V_TO_9V_REASON})
        Me.ShapeContainer365.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer365.TabIndex = 0
        Me.ShapeContainer365.TabStop = False
        '
        'ovlQC_5V_TO_9V_REASON
        '
        Me.ovlQC_5V_TO_9V_REASON.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_5V_TO_9V_REASON.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_5V_TO_9V_REASON.FillColor = System.Drawing.Color.White
        Me.ovlQC_5V_TO_9V_REASON.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_5V_TO_9V_REASON.HiddenInGUI = False
        Me.ovlQC_5V_TO_9V_REASON.SettingIndex = 0
        Me.ovlQC_5V_TO_9V_REASON.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_5V_TO_9V_REASON.Name = "ovlQC_5V_TO_9V_REASON"
        Me.ovlQC_5V_TO_9V_REASON.NumOfBits = 0
        Me.ovlQC_5V_TO_9V_REASON.PartFamilyList = Nothing
        Me.ovlQC_5V_TO_9V_REASON.PartModule = Nothing
        Me.ovlQC_5V_TO_9V_REASON.Register = CType(0, Long)
        Me.ovlQC_5V_TO_9V_REASON.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_5V_TO_9V_REASON.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_5V_TO_9V_REASON.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_5V_TO_9V_REASON.StartingBit = 0
        Me.ovlQC_5V_TO_9V_REASON.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_5V_TO_9V_REASON.TrueColor = System.Drawing.Color.Empty
        '
        'Label301
        '
        Me.Label301.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.Maroon
        Me.Label301.Location = New System.Drawing.Point(278, 54)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(147, 13)
        Me.Label301.TabIndex = 301
        Me.Label301.Text = "QC_5V_TO_9V_REASON"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label302
        '
        Me.Label302.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.Maroon
        Me.Label302.Location = New System.Drawing.Point(278, 38)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(154, 13)
        Me.Label302.TabIndex = 299
        Me.Label302.Text = "QC_9V_TO_12V_REASON"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel387
        '
        Me.Panel387.Controls.Add(Me.ShapeContainer366)
        Me.Panel387.Location = New System.Drawing.Point(477, 39)
        Me.Panel387.Name = "Panel387"
        Me.Panel387.Size = New System.Drawing.Size(31, 14)
        Me.Panel387.TabIndex = 300
        '
        'ShapeContainer366
        '
        Me.ShapeContainer366.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer366.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer366.Name = "ShapeContainer366"
        Me.ShapeContainer366.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_9V_TO_12V_REASON})
        Me.ShapeContainer366.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer366.TabIndex = 0
        Me.ShapeContainer366.TabStop = False
        '
        'ovlQC_9V_TO_12V_REASON
        '
        Me.ovlQC_9V_TO_12V_REASON.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_9V_TO_12V_REASON.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_9V_TO_12V_REASON.FillColor = System.Drawing.Color.White
        Me.ovlQC_9V_TO_12V_REASON.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_9V_TO_12V_REASON.HiddenInGUI = False
        Me.ovlQC_9V_TO_12V_REASON.SettingIndex = 0
        Me.ovlQC_9V_TO_12V_REASON.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_9V_TO_12V_REASON.Name = "ovlQC_9V_TO_12V_REASON"
        Me.ovlQC_9V_TO_12V_REASON.NumOfBits = 0
        Me.ovlQC_9V_TO_12V_REASON.PartFamilyList = Nothing
        Me.ovlQC_9V_TO_12V_REASON.PartModule = Nothing
        Me.ovlQC_9V_TO_12V_REASON.Register = CType(0, Long)
        Me.ovlQC_9V_TO_12V_REASON.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_9V_TO_12V_REASON.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_9V_TO_12V_REASON.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_9V_TO_12V_REASON.StartingBit = 0
        Me.ovlQC_9V_TO_12V_REASON.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_9V_TO_12V_REASON.TrueColor = System.Drawing.Color.Empty
        '
        'Label303
        '
        Me.Label303.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.Maroon
        Me.Label303.Location = New System.Drawing.Point(278, 7)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(146, 13)
        Me.Label303.TabIndex = 297
        Me.Label303.Text = "QC_CHANGE_STATUS_7"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel388
        '
        Me.Panel388.Controls.Add(Me.ShapeContainer367)
        Me.Panel388.Location = New System.Drawing.Point(477, 7)
        Me.Panel388.Name = "Panel388"
        Me.Panel388.Size = New System.Drawing.Size(31, 14)
        Me.Panel388.TabIndex = 298
        '
        'ShapeContainer367
        '
        Me.ShapeContainer367.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer367.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer367.Name = "ShapeContainer367"
        Me.ShapeContainer367.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_CHANGE_STATUS_7})
        Me.ShapeContainer367.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer367.TabIndex = 0
        Me.ShapeContainer367.TabStop = False
        '
        'ovlQC_CHANGE_STATUS_7
        '
        Me.ovlQC_CHANGE_STATUS_7.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_CHANGE_STATUS_7.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_CHANGE_STATUS_7.FillColor = System.Drawing.Color.White
        Me.ovlQC_CHANGE_STATUS_7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_CHANGE_STATUS_7.HiddenInGUI = False
        Me.ovlQC_CHANGE_STATUS_7.SettingIndex = 0
        Me.ovlQC_CHANGE_STATUS_7.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_CHANGE_STATUS_7.Name = "ovlQC_CHANGE_STATUS_7"
        Me.ovlQC_CHANGE_STATUS_7.NumOfBits = 0
        Me.ovlQC_CHANGE_STATUS_7.PartFamilyList = Nothing
        Me.ovlQC_CHANGE_STATUS_7.PartModule = Nothing
        Me.ovlQC_CHANGE_STATUS_7.Register = CType(0, Long)
        Me.ovlQC_CHANGE_STATUS_7.RegisterType = Global.SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_CHANGE_STATUS_7.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlQC_CHANGE_STATUS_7.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_CHANGE_STATUS_7.StartingBit = 0
        Me.ovlQC_CHANGE_STATUS_7.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_CHANGE_STATUS_7.TrueColor = System.Drawing.Color.Empty
        '
        'Label304
        '
        Me.Label304.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.Maroon
        Me.Label304.Location = New System.Drawing.Point(278, 22)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(146, 13)
        Me.Label304.TabIndex = 295
        Me.Label304.Text = "QC_CHANGE_STATUS_6"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel389
        '
        Me.Panel389.Controls.Add(Me.ShapeContainer368)
        Me.Panel389.Location = New System.Drawing.Point(477, 23)
        Me.Panel389.Name = "Panel389"
        Me.Panel389.Size = New System.Drawing.Size(31, 14)
        Me.Panel389.TabIndex = 296
        '
        'ShapeContainer368
        '
        Me.ShapeContainer368.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer368.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer368.Name = "ShapeContainer368"
        Me.ShapeContainer368.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_CHANGE_STATUS_6})
        Me.ShapeContainer368.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer368.TabIndex = 0
        Me.ShapeContainer368.TabStop = False
        '
        'ovlQC_CHANGE_STATUS_6
        '
        Me.ovlQC_CHANGE_STATUS_6.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_CHANGE_STATUS_6.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_CHANGE_STATUS_6.FillColor = System.Drawing.Color.White
        Me.ovlQC_CHANGE_STATUS_6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlQC_CHANGE_STATUS_6.HiddenInGUI = False
        Me.ovlQC_CHANGE_STATUS_6.SettingIndex = 0
        Me.ovlQC_CHANGE_STATUS_6.Location = New System.Drawing.Point(10, 2)
    End Sub

End Class
