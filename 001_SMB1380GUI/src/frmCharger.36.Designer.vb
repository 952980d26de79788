Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart44()
        '
        'ovlDCIN_WIPWR_OV_DG
        '
        Me.ovlDCIN_WIPWR_OV_DG.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_WIPWR_OV_DG.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_WIPWR_OV_DG.StartingBit = 0
        Me.ovlDCIN_WIPWR_OV_DG.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_WIPWR_OV_DG.TrueColor = System.Drawing.Color.Empty
        '
        'Label178
        '
        Me.Label178.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Maroon
        Me.Label178.Location = New System.Drawing.Point(274, 193)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(81, 13)
        Me.Label178.TabIndex = 301
        Me.Label178.Text = "DCIN > 6.5V"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label350
        '
        Me.Label350.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label350.AutoSize = True
        Me.Label350.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Maroon
        Me.Label350.Location = New System.Drawing.Point(274, 177)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(131, 13)
        Me.Label350.TabIndex = 299
        Me.Label350.Text = "ovlWIPWR_STATUS_5"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel431
        '
        Me.Panel431.Controls.Add(Me.ShapeContainer409)
        Me.Panel431.Location = New System.Drawing.Point(476, 178)
        Me.Panel431.Name = "Panel431"
        Me.Panel431.Size = New System.Drawing.Size(31, 14)
        Me.Panel431.TabIndex = 300
        '
        'ShapeContainer409
        '
        Me.ShapeContainer409.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer409.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer409.Name = "ShapeContainer409"
        Me.ShapeContainer409.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlWIPWR_STATUS_5})
        Me.ShapeContainer409.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer409.TabIndex = 0
        Me.ShapeContainer409.TabStop = False
        '
        'ovlWIPWR_STATUS_5
        '
        Me.ovlWIPWR_STATUS_5.BackColor = System.Drawing.Color.Transparent
        Me.ovlWIPWR_STATUS_5.FalseColor = System.Drawing.Color.Empty
        Me.ovlWIPWR_STATUS_5.FillColor = System.Drawing.Color.White
        Me.ovlWIPWR_STATUS_5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlWIPWR_STATUS_5.HiddenInGUI = False
        Me.ovlWIPWR_STATUS_5.SettingIndex = 0
        Me.ovlWIPWR_STATUS_5.Location = New System.Drawing.Point(10, 2)
        Me.ovlWIPWR_STATUS_5.Name = "ovlWIPWR_STATUS_5"
        Me.ovlWIPWR_STATUS_5.NumOfBits = 0
        Me.ovlWIPWR_STATUS_5.PartFamilyList = Nothing
        Me.ovlWIPWR_STATUS_5.PartModule = Nothing
        Me.ovlWIPWR_STATUS_5.Register = CType(0, Long)
        Me.ovlWIPWR_STATUS_5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlWIPWR_STATUS_5.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlWIPWR_STATUS_5.Size = New System.Drawing.Size(10, 10)
        Me.ovlWIPWR_STATUS_5.StartingBit = 0
        Me.ovlWIPWR_STATUS_5.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlWIPWR_STATUS_5.TrueColor = System.Drawing.Color.Empty
        '
        'Label351
        '
        Me.Label351.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.ForeColor = System.Drawing.Color.Maroon
        Me.Label351.Location = New System.Drawing.Point(274, 146)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(131, 13)
        Me.Label351.TabIndex = 297
        Me.Label351.Text = "ovlWIPWR_STATUS_7"
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel432
        '
        Me.Panel432.Controls.Add(Me.ShapeContainer410)
        Me.Panel432.Location = New System.Drawing.Point(476, 146)
        Me.Panel432.Name = "Panel432"
        Me.Panel432.Size = New System.Drawing.Size(31, 14)
        Me.Panel432.TabIndex = 298
        '
        'ShapeContainer410
        '
        Me.ShapeContainer410.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer410.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer410.Name = "ShapeContainer410"
        Me.ShapeContainer410.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlWIPWR_STATUS_7})
        Me.ShapeContainer410.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer410.TabIndex = 0
        Me.ShapeContainer410.TabStop = False
        '
        'ovlWIPWR_STATUS_7
        '
        Me.ovlWIPWR_STATUS_7.BackColor = System.Drawing.Color.Transparent
        Me.ovlWIPWR_STATUS_7.FalseColor = System.Drawing.Color.Empty
        Me.ovlWIPWR_STATUS_7.FillColor = System.Drawing.Color.White
        Me.ovlWIPWR_STATUS_7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlWIPWR_STATUS_7.HiddenInGUI = False
        Me.ovlWIPWR_STATUS_7.SettingIndex = 0
        Me.ovlWIPWR_STATUS_7.Location = New System.Drawing.Point(10, 2)
        Me.ovlWIPWR_STATUS_7.Name = "ovlWIPWR_STATUS_7"
        Me.ovlWIPWR_STATUS_7.NumOfBits = 0
        Me.ovlWIPWR_STATUS_7.PartFamilyList = Nothing
        Me.ovlWIPWR_STATUS_7.PartModule = Nothing
        Me.ovlWIPWR_STATUS_7.Register = CType(0, Long)
        Me.ovlWIPWR_STATUS_7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlWIPWR_STATUS_7.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlWIPWR_STATUS_7.Size = New System.Drawing.Size(10, 10)
        Me.ovlWIPWR_STATUS_7.StartingBit = 0
        Me.ovlWIPWR_STATUS_7.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlWIPWR_STATUS_7.TrueColor = System.Drawing.Color.Empty
        '
        'Label352
        '
        Me.Label352.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.Maroon
        Me.Label352.Location = New System.Drawing.Point(274, 161)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(131, 13)
        Me.Label352.TabIndex = 295
        Me.Label352.Text = "ovlWIPWR_STATUS_6"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel433
        '
        Me.Panel433.Controls.Add(Me.ShapeContainer411)
        Me.Panel433.Location = New System.Drawing.Point(476, 162)
        Me.Panel433.Name = "Panel433"
        Me.Panel433.Size = New System.Drawing.Size(31, 14)
        Me.Panel433.TabIndex = 296
        '
        'ShapeContainer411
        '
        Me.ShapeContainer411.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer411.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer411.Name = "ShapeContainer411"
        Me.ShapeContainer411.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlWIPWR_STATUS_6})
        Me.ShapeContainer411.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer411.TabIndex = 0
        Me.ShapeContainer411.TabStop = False
        '
        'ovlWIPWR_STATUS_6
        '
        Me.ovlWIPWR_STATUS_6.BackColor = System.Drawing.Color.Transparent
        Me.ovlWIPWR_STATUS_6.FalseColor = System.Drawing.Color.Empty
        Me.ovlWIPWR_STATUS_6.FillColor = System.Drawing.Color.White
        Me.ovlWIPWR_STATUS_6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlWIPWR_STATUS_6.HiddenInGUI = False
        Me.ovlWIPWR_STATUS_6.SettingIndex = 0
        Me.ovlWIPWR_STATUS_6.Location = New System.Drawing.Point(10, 2)
        Me.ovlWIPWR_STATUS_6.Name = "ovlWIPWR_STATUS_6"
        Me.ovlWIPWR_STATUS_6.NumOfBits = 0
        Me.ovlWIPWR_STATUS_6.PartFamilyList = Nothing
        Me.ovlWIPWR_STATUS_6.PartModule = Nothing
        Me.ovlWIPWR_STATUS_6.Register = CType(0, Long)
        Me.ovlWIPWR_STATUS_6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlWIPWR_STATUS_6.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlWIPWR_STATUS_6.Size = New System.Drawing.Size(10, 10)
        Me.ovlWIPWR_STATUS_6.StartingBit = 0
        Me.ovlWIPWR_STATUS_6.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlWIPWR_STATUS_6.TrueColor = System.Drawing.Color.Empty
        '
        'Panel434
        '
        Me.Panel434.Controls.Add(Me.ShapeContainer412)
        Me.Panel434.Location = New System.Drawing.Point(476, 122)
        Me.Panel434.Name = "Panel434"
        Me.Panel434.Size = New System.Drawing.Size(31, 14)
        Me.Panel434.TabIndex = 294
        '
        'ShapeContainer412
        '
        Me.ShapeContainer412.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer412.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer412.Name = "ShapeContainer412"
        Me.ShapeContainer412.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_5V})
        Me.ShapeContainer412.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer412.TabIndex = 0
        Me.ShapeContainer412.TabStop = False
        '
        'ovlDCIN_5V
        '
        Me.ovlDCIN_5V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDCIN_5V.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_5V.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_5V.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_5V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_5V.HiddenInGUI = False
        Me.ovlDCIN_5V.SettingIndex = 0
        Me.ovlDCIN_5V.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_5V.Name = "ovlDCIN_5V"
        Me.ovlDCIN_5V.NumOfBits = 0
        Me.ovlDCIN_5V.PartFamilyList = Nothing
        Me.ovlDCIN_5V.PartModule = Nothing
        Me.ovlDCIN_5V.Register = CType(0, Long)
        Me.ovlDCIN_5V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_5V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_5V.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_5V.StartingBit = 0
        Me.ovlDCIN_5V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_5V.TrueColor = System.Drawing.Color.Empty
        '
        'Label353
        '
        Me.Label353.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.Maroon
        Me.Label353.Location = New System.Drawing.Point(274, 121)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(128, 13)
        Me.Label353.TabIndex = 293
        Me.Label353.Text = "5V Charger Detected"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel435
        '
        Me.Panel435.Controls.Add(Me.ShapeContainer413)
        Me.Panel435.Location = New System.Drawing.Point(476, 107)
        Me.Panel435.Name = "Panel435"
        Me.Panel435.Size = New System.Drawing.Size(31, 14)
        Me.Panel435.TabIndex = 292
        '
        'ShapeContainer413
        '
        Me.ShapeContainer413.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer413.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer413.Name = "ShapeContainer413"
        Me.ShapeContainer413.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_5V_TO_9V})
        Me.ShapeContainer413.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer413.TabIndex = 0
        Me.ShapeContainer413.TabStop = False
        '
        'ovlDCIN_5V_TO_9V
        '
        Me.ovlDCIN_5V_TO_9V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDCIN_5V_TO_9V.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_5V_TO_9V.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_5V_TO_9V.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_5V_TO_9V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_5V_TO_9V.HiddenInGUI = False
        Me.ovlDCIN_5V_TO_9V.SettingIndex = 0
        Me.ovlDCIN_5V_TO_9V.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_5V_TO_9V.Name = "ovlDCIN_5V_TO_9V"
        Me.ovlDCIN_5V_TO_9V.NumOfBits = 0
        Me.ovlDCIN_5V_TO_9V.PartFamilyList = Nothing
        Me.ovlDCIN_5V_TO_9V.PartModule = Nothing
        Me.ovlDCIN_5V_TO_9V.Register = CType(0, Long)
        Me.ovlDCIN_5V_TO_9V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_5V_TO_9V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_5V_TO_9V.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_5V_TO_9V.StartingBit = 0
        Me.ovlDCIN_5V_TO_9V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_5V_TO_9V.TrueColor = System.Drawing.Color.Empty
        '
        'Label354
        '
        Me.Label354.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.Maroon
        Me.Label354.Location = New System.Drawing.Point(274, 105)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(162, 13)
        Me.Label354.TabIndex = 291
        Me.Label354.Text = "5V to 9V Charger Detected"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel436
        '
        Me.Panel436.Controls.Add(Me.ShapeContainer414)
        Me.Panel436.Location = New System.Drawing.Point(476, 91)
        Me.Panel436.Name = "Panel436"
        Me.Panel436.Size = New System.Drawing.Size(31, 14)
        Me.Panel436.TabIndex = 290
        '
        'ShapeContainer414
        '
        Me.ShapeContainer414.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer414.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer414.Name = "ShapeContainer414"
        Me.ShapeContainer414.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_5V_TO_12V})
        Me.ShapeContainer414.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer414.TabIndex = 0
        Me.ShapeContainer414.TabStop = False
        '
        'ovlDCIN_5V_TO_12V
        '
        Me.ovlDCIN_5V_TO_12V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDCIN_5V_TO_12V.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_5V_TO_12V.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_5V_TO_12V.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_5V_TO_12V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_5V_TO_12V.HiddenInGUI = False
        Me.ovlDCIN_5V_TO_12V.SettingIndex = 0
        Me.ovlDCIN_5V_TO_12V.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_5V_TO_12V.Name = "ovlDCIN_5V_TO_12V"
        Me.ovlDCIN_5V_TO_12V.NumOfBits = 0
        Me.ovlDCIN_5V_TO_12V.PartFamilyList = Nothing
        Me.ovlDCIN_5V_TO_12V.PartModule = Nothing
        Me.ovlDCIN_5V_TO_12V.Register = CType(0, Long)
        Me.ovlDCIN_5V_TO_12V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_5V_TO_12V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_5V_TO_12V.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_5V_TO_12V.StartingBit = 0
        Me.ovlDCIN_5V_TO_12V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_5V_TO_12V.TrueColor = System.Drawing.Color.Empty
        '
        'Label355
        '
        Me.Label355.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.Maroon
        Me.Label355.Location = New System.Drawing.Point(274, 89)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(169, 13)
        Me.Label355.TabIndex = 289
        Me.Label355.Text = "5V to 12V Charger Detected"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel437
        '
        Me.Panel437.Controls.Add(Me.ShapeContainer415)
        Me.Panel437.Location = New System.Drawing.Point(476, 75)
        Me.Panel437.Name = "Panel437"
        Me.Panel437.Size = New System.Drawing.Size(31, 14)
        Me.Panel437.TabIndex = 288
        '
        'ShapeContainer415
        '
        Me.ShapeContainer415.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer415.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer415.Name = "ShapeContainer415"
        Me.ShapeContainer415.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_9V})
        Me.ShapeContainer415.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer415.TabIndex = 0
        Me.ShapeContainer415.TabStop = False
        '
        'ovlDCIN_9V
        '
        Me.ovlDCIN_9V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDCIN_9V.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_9V.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_9V.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_9V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_9V.HiddenInGUI = False
        Me.ovlDCIN_9V.SettingIndex = 0
        Me.ovlDCIN_9V.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_9V.Name = "ovlDCIN_9V"
        Me.ovlDCIN_9V.NumOfBits = 0
        Me.ovlDCIN_9V.PartFamilyList = Nothing
        Me.ovlDCIN_9V.PartModule = Nothing
        Me.ovlDCIN_9V.Register = CType(0, Long)
        Me.ovlDCIN_9V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_9V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_9V.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_9V.StartingBit = 0
        Me.ovlDCIN_9V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_9V.TrueColor = System.Drawing.Color.Empty
        '
        'Label356
        '
        Me.Label356.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.Maroon
        Me.Label356.Location = New System.Drawing.Point(274, 74)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(128, 13)
        Me.Label356.TabIndex = 287
        Me.Label356.Text = "9V Charger Detected"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel438
        '
        Me.Panel438.Controls.Add(Me.ShapeContainer416)
        Me.Panel438.Location = New System.Drawing.Point(476, 59)
        Me.Panel438.Name = "Panel438"
        Me.Panel438.Size = New System.Drawing.Size(31, 14)
        Me.Panel438.TabIndex = 286
        '
        'ShapeContainer416
        '
        Me.ShapeContainer416.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer416.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer416.Name = "ShapeContainer416"
        Me.ShapeContainer416.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_9V_TO_12V})
        Me.ShapeContainer416.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer416.TabIndex = 0
        Me.ShapeContainer416.TabStop = False
        '
        'ovlDCIN_9V_TO_12V
        '
        Me.ovlDCIN_9V_TO_12V.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_9V_TO_12V.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_9V_TO_12V.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_9V_TO_12V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_9V_TO_12V.HiddenInGUI = False
        Me.ovlDCIN_9V_TO_12V.SettingIndex = 0
        Me.ovlDCIN_9V_TO_12V.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_9V_TO_12V.Name = "ovlDCIN_9V_TO_12V"
        Me.ovlDCIN_9V_TO_12V.NumOfBits = 0
        Me.ovlDCIN_9V_TO_12V.PartFamilyList = Nothing
        Me.ovlDCIN_9V_TO_12V.PartModule = Nothing
        Me.ovlDCIN_9V_TO_12V.Register = CType(0, Long)
        Me.ovlDCIN_9V_TO_12V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_9V_TO_12V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_9V_TO_12V.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_9V_TO_12V.StartingBit = 0
        Me.ovlDCIN_9V_TO_12V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_9V_TO_12V.TrueColor = System.Drawing.Color.Empty
        '
        'Label357
        '
        Me.Label357.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.Maroon
        Me.Label357.Location = New System.Drawing.Point(274, 58)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(169, 13)
        Me.Label357.TabIndex = 285
        Me.Label357.Text = "9V to 12V Charger Detected"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label358
        '
        Me.Label358.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.Maroon
        Me.Label358.Location = New System.Drawing.Point(274, 42)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(135, 13)
        Me.Label358.TabIndex = 283
        Me.Label358.Text = "12V Charger Detected"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel439
        '
        Me.Panel439.Controls.Add(Me.ShapeContainer417)
        Me.Panel439.Location = New System.Drawing.Point(476, 43)
        Me.Panel439.Name = "Panel439"
        Me.Panel439.Size = New System.Drawing.Size(31, 14)
        Me.Panel439.TabIndex = 284
        '
        'ShapeContainer417
        '
        Me.ShapeContainer417.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer417.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer417.Name = "ShapeContainer417"
        Me.ShapeContainer417.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_12V})
        Me.ShapeContainer417.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer417.TabIndex = 0
        Me.ShapeContainer417.TabStop = False
        '
        'ovlDCIN_12V
        '
        Me.ovlDCIN_12V.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_12V.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_12V.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_12V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_12V.HiddenInGUI = False
        Me.ovlDCIN_12V.SettingIndex = 0
        Me.ovlDCIN_12V.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_12V.Name = "ovlDCIN_12V"
        Me.ovlDCIN_12V.NumOfBits = 0
        Me.ovlDCIN_12V.PartFamilyList = Nothing
        Me.ovlDCIN_12V.PartModule = Nothing
        Me.ovlDCIN_12V.Register = CType(0, Long)
        Me.ovlDCIN_12V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_12V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_12V.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_12V.StartingBit = 0
        Me.ovlDCIN_12V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_12V.TrueColor = System.Drawing.Color.Empty
        '
        'Label359
        '
        Me.Label359.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Maroon
        Me.Label359.Location = New System.Drawing.Point(274, 11)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(162, 13)
        Me.Label359.TabIndex = 281
        Me.Label359.Text = "ovlDCIN_INPUT_STATUS_7"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel440
        '
        Me.Panel440.Controls.Add(Me.ShapeContainer418)
        Me.Panel440.Location = New System.Drawing.Point(476, 11)
        Me.Panel440.Name = "Panel440"
        Me.Panel440.Size = New System.Drawing.Size(31, 14)
        Me.Panel440.TabIndex = 282
        '
        'ShapeContainer418
        '
        Me.ShapeContainer418.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer418.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer418.Name = "ShapeContainer418"
        Me.ShapeContainer418.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_INPUT_STATUS_7})
        Me.ShapeContainer418.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer418.TabIndex = 0
        Me.ShapeContainer418.TabStop = False
        '
        'ovlDCIN_INPUT_STATUS_7
        '
        Me.ovlDCIN_INPUT_STATUS_7.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_INPUT_STATUS_7.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_INPUT_STATUS_7.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_INPUT_STATUS_7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_INPUT_STATUS_7.HiddenInGUI = False
        Me.ovlDCIN_INPUT_STATUS_7.SettingIndex = 0
        Me.ovlDCIN_INPUT_STATUS_7.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_INPUT_STATUS_7.Name = "ovlDCIN_INPUT_STATUS_7"
        Me.ovlDCIN_INPUT_STATUS_7.NumOfBits = 0
        Me.ovlDCIN_INPUT_STATUS_7.PartFamilyList = Nothing
        Me.ovlDCIN_INPUT_STATUS_7.PartModule = Nothing
        Me.ovlDCIN_INPUT_STATUS_7.Register = CType(0, Long)
        Me.ovlDCIN_INPUT_STATUS_7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_INPUT_STATUS_7.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_INPUT_STATUS_7.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_INPUT_STATUS_7.StartingBit = 0
        Me.ovlDCIN_INPUT_STATUS_7.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_INPUT_STATUS_7.TrueColor = System.Drawing.Color.Empty
        '
        'Label360
        '
        Me.Label360.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Maroon
        Me.Label360.Location = New System.Drawing.Point(274, 26)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(162, 13)
        Me.Label360.TabIndex = 279
        Me.Label360.Text = "ovlDCIN_INPUT_STATUS_6"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel441
        '
        Me.Panel441.Controls.Add(Me.ShapeContainer419)
        Me.Panel441.Location = New System.Drawing.Point(476, 27)
        Me.Panel441.Name = "Panel441"
        Me.Panel441.Size = New System.Drawing.Size(31, 14)
        Me.Panel441.TabIndex = 280
        '
        'ShapeContainer419
        '
        Me.ShapeContainer419.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer419.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer419.Name = "ShapeContainer419"
        Me.ShapeContainer419.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_INPUT_STATUS_6})
        Me.ShapeContainer419.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer419.TabIndex = 0
        Me.ShapeContainer419.TabStop = False
        '
        'ovlDCIN_INPUT_STATUS_6
        '
        Me.ovlDCIN_INPUT_STATUS_6.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_INPUT_STATUS_6.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_INPUT_STATUS_6.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_INPUT_STATUS_6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_INPUT_STATUS_6.HiddenInGUI = False
        Me.ovlDCIN_INPUT_STATUS_6.SettingIndex = 0
        Me.ovlDCIN_INPUT_STATUS_6.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_INPUT_STATUS_6.Name = "ovlDCIN_INPUT_STATUS_6"
        Me.ovlDCIN_INPUT_STATUS_6.NumOfBits = 0
        Me.ovlDCIN_INPUT_STATUS_6.PartFamilyList = Nothing
        Me.ovlDCIN_INPUT_STATUS_6.PartModule = Nothing
        Me.ovlDCIN_INPUT_STATUS_6.Register = CType(0, Long)
        Me.ovlDCIN_INPUT_STATUS_6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_INPUT_STATUS_6.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_INPUT_STATUS_6.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_INPUT_STATUS_6.StartingBit = 0
        Me.ovlDCIN_INPUT_STATUS_6.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_INPUT_STATUS_6.TrueColor = System.Drawing.Color.Empty
        '
        'Label261
        '
        Me.Label261.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Maroon
        Me.Label261.Location = New System.Drawing.Point(13, 382)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(126, 13)
        Me.Label261.TabIndex = 233
        Me.Label261.Text = "Boost Softstart Done"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel353
        '
        Me.Panel353.Controls.Add(Me.ShapeContainer332)
        Me.Panel353.Location = New System.Drawing.Point(224, 381)
        Me.Panel353.Name = "Panel353"
        Me.Panel353.Size = New System.Drawing.Size(31, 14)
        Me.Panel353.TabIndex = 234
        '
        'ShapeContainer332
        '
        Me.ShapeContainer332.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer332.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer332.Name = "ShapeContainer332"
        Me.ShapeContainer332.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBOOST_SOFTSTART_DONE})
        Me.ShapeContainer332.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer332.TabIndex = 0
        Me.ShapeContainer332.TabStop = False
        '
        'ovlBOOST_SOFTSTART_DONE
        '
        Me.ovlBOOST_SOFTSTART_DONE.BackColor = System.Drawing.Color.Transparent
        Me.ovlBOOST_SOFTSTART_DONE.FalseColor = System.Drawing.Color.Empty
        Me.ovlBOOST_SOFTSTART_DONE.FillColor = System.Drawing.Color.White
        Me.ovlBOOST_SOFTSTART_DONE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBOOST_SOFTSTART_DONE.HiddenInGUI = False
        Me.ovlBOOST_SOFTSTART_DONE.SettingIndex = 0
        Me.ovlBOOST_SOFTSTART_DONE.Location = New System.Drawing.Point(10, 2)
        Me.ovlBOOST_SOFTSTART_DONE.Name = "ovlBOOST_SOFTSTART_DONE"
        Me.ovlBOOST_SOFTSTART_DONE.NumOfBits = 0
        Me.ovlBOOST_SOFTSTART_DONE.PartFamilyList = Nothing
        Me.ovlBOOST_SOFTSTART_DONE.PartModule = Nothing
        Me.ovlBOOST_SOFTSTART_DONE.Register = CType(0, Long)
        Me.ovlBOOST_SOFTSTART_DONE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBOOST_SOFTSTART_DONE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlBOOST_SOFTSTART_DONE.Size = New System.Drawing.Size(10, 10)
        Me.ovlBOOST_SOFTSTART_DONE.StartingBit = 0
        Me.ovlBOOST_SOFTSTART_DONE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBOOST_SOFTSTART_DONE.TrueColor = System.Drawing.Color.Empty
        '
        'Label259
        '
        Me.Label259.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.Maroon
        Me.Label259.Location = New System.Drawing.Point(13, 304)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(148, 13)
        Me.Label259.TabIndex = 231
        Me.Label259.Text = "Micro USB Mode Enabled"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label260
        '
        Me.Label260.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.Maroon
        Me.Label260.Location = New System.Drawing.Point(13, 319)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(95, 13)
        Me.Label260.TabIndex = 229
        Me.Label260.Text = "UFP DFP Mode1"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel351
        '
        Me.Panel351.Controls.Add(Me.ShapeContainer330)
        Me.Panel351.Location = New System.Drawing.Point(224, 319)
        Me.Panel351.Name = "Panel351"
        Me.Panel351.Size = New System.Drawing.Size(31, 14)
        Me.Panel351.TabIndex = 230
        '
        'ShapeContainer330
        '
        Me.ShapeContainer330.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer330.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer330.Name = "ShapeContainer330"
        Me.ShapeContainer330.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_DFP_MODE1})
        Me.ShapeContainer330.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer330.TabIndex = 0
        Me.ShapeContainer330.TabStop = False
        '
        'ovlUFP_DFP_MODE1
        '
        Me.ovlUFP_DFP_MODE1.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_DFP_MODE1.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_DFP_MODE1.FillColor = System.Drawing.Color.White
        Me.ovlUFP_DFP_MODE1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUFP_DFP_MODE1.HiddenInGUI = False
        Me.ovlUFP_DFP_MODE1.SettingIndex = 0
        Me.ovlUFP_DFP_MODE1.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_DFP_MODE1.Name = "ovlUFP_DFP_MODE1"
        Me.ovlUFP_DFP_MODE1.NumOfBits = 0
        Me.ovlUFP_DFP_MODE1.PartFamilyList = Nothing
        Me.ovlUFP_DFP_MODE1.PartModule = Nothing
        Me.ovlUFP_DFP_MODE1.Register = CType(0, Long)
        Me.ovlUFP_DFP_MODE1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_DFP_MODE1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_DFP_MODE1.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_DFP_MODE1.StartingBit = 0
        Me.ovlUFP_DFP_MODE1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_DFP_MODE1.TrueColor = System.Drawing.Color.Empty
        '
        'Panel352
        '
        Me.Panel352.Controls.Add(Me.ShapeContainer331)
        Me.Panel352.Location = New System.Drawing.Point(224, 303)
        Me.Panel352.Name = "Panel352"
        Me.Panel352.Size = New System.Drawing.Size(31, 14)
        Me.Panel352.TabIndex = 232
        '
        'ShapeContainer331
        '
        Me.ShapeContainer331.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer331.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer331.Name = "ShapeContainer331"
        Me.ShapeContainer331.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlEN_MICRO_USB_MODE})
        Me.ShapeContainer331.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer331.TabIndex = 0
        Me.ShapeContainer331.TabStop = False
        '
        'ovlEN_MICRO_USB_MODE
        '
        Me.ovlEN_MICRO_USB_MODE.BackColor = System.Drawing.Color.Transparent
        Me.ovlEN_MICRO_USB_MODE.FalseColor = System.Drawing.Color.Empty
        Me.ovlEN_MICRO_USB_MODE.FillColor = System.Drawing.Color.White
        Me.ovlEN_MICRO_USB_MODE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEN_MICRO_USB_MODE.HiddenInGUI = False
        Me.ovlEN_MICRO_USB_MODE.SettingIndex = 0
        Me.ovlEN_MICRO_USB_MODE.Location = New System.Drawing.Point(10, 2)
        Me.ovlEN_MICRO_USB_MODE.Name = "ovlEN_MICRO_USB_MODE"
        Me.ovlEN_MICRO_USB_MODE.NumOfBits = 0
        Me.ovlEN_MICRO_USB_MODE.PartFamilyList = Nothing
        Me.ovlEN_MICRO_USB_MODE.PartModule = Nothing
        Me.ovlEN_MICRO_USB_MODE.Register = CType(0, Long)
        Me.ovlEN_MICRO_USB_MODE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEN_MICRO_USB_MODE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlEN_MICRO_USB_MODE.Size = New System.Drawing.Size(10, 10)
        Me.ovlEN_MICRO_USB_MODE.StartingBit = 0
        Me.ovlEN_MICRO_USB_MODE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEN_MICRO_USB_MODE.TrueColor = System.Drawing.Color.Empty
        '
        'Label257
        '
        Me.Label257.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Maroon
        Me.Label257.Location = New System.Drawing.Point(13, 270)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(109, 13)
        Me.Label257.TabIndex = 227
        Me.Label257.Text = "RD CC_0 Enabled"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label258
        '
        Me.Label258.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
