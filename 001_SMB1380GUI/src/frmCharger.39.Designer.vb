Partial Class frmCharger
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart47()
        Me.Label333.ForeColor = System.Drawing.Color.Maroon
        Me.Label333.Location = New System.Drawing.Point(522, 190)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(217, 13)
        Me.Label333.TabIndex = 365
        Me.Label333.Text = "Ground On CC1 When VBUS Present"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label334
        '
        Me.Label334.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.Maroon
        Me.Label334.Location = New System.Drawing.Point(522, 174)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(198, 13)
        Me.Label334.TabIndex = 363
        Me.Label334.Text = "Float On CC1 When VBUS Absent"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel419
        '
        Me.Panel419.Controls.Add(Me.ShapeContainer398)
        Me.Panel419.Location = New System.Drawing.Point(721, 174)
        Me.Panel419.Name = "Panel419"
        Me.Panel419.Size = New System.Drawing.Size(31, 14)
        Me.Panel419.TabIndex = 364
        '
        'ShapeContainer398
        '
        Me.ShapeContainer398.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer398.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer398.Name = "ShapeContainer398"
        Me.ShapeContainer398.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlU_USB_FLOAT_NOVBUS})
        Me.ShapeContainer398.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer398.TabIndex = 0
        Me.ShapeContainer398.TabStop = False
        '
        'ovlU_USB_FLOAT_NOVBUS
        '
        Me.ovlU_USB_FLOAT_NOVBUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlU_USB_FLOAT_NOVBUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlU_USB_FLOAT_NOVBUS.FillColor = System.Drawing.Color.White
        Me.ovlU_USB_FLOAT_NOVBUS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlU_USB_FLOAT_NOVBUS.HiddenInGUI = False
        Me.ovlU_USB_FLOAT_NOVBUS.SettingIndex = 0
        Me.ovlU_USB_FLOAT_NOVBUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlU_USB_FLOAT_NOVBUS.Name = "ovlU_USB_FLOAT_NOVBUS"
        Me.ovlU_USB_FLOAT_NOVBUS.NumOfBits = 0
        Me.ovlU_USB_FLOAT_NOVBUS.PartFamilyList = Nothing
        Me.ovlU_USB_FLOAT_NOVBUS.PartModule = Nothing
        Me.ovlU_USB_FLOAT_NOVBUS.Register = 0
        Me.ovlU_USB_FLOAT_NOVBUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlU_USB_FLOAT_NOVBUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlU_USB_FLOAT_NOVBUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlU_USB_FLOAT_NOVBUS.StartingBit = 0
        Me.ovlU_USB_FLOAT_NOVBUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlU_USB_FLOAT_NOVBUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label335
        '
        Me.Label335.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label335.AutoSize = True
        Me.Label335.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label335.ForeColor = System.Drawing.Color.Maroon
        Me.Label335.Location = New System.Drawing.Point(522, 143)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(106, 13)
        Me.Label335.TabIndex = 361
        Me.Label335.Text = "Bandgap Enabled"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel420
        '
        Me.Panel420.Controls.Add(Me.ShapeContainer399)
        Me.Panel420.Location = New System.Drawing.Point(721, 142)
        Me.Panel420.Name = "Panel420"
        Me.Panel420.Size = New System.Drawing.Size(31, 14)
        Me.Panel420.TabIndex = 362
        '
        'ShapeContainer399
        '
        Me.ShapeContainer399.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer399.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer399.Name = "ShapeContainer399"
        Me.ShapeContainer399.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_BANDGAP})
        Me.ShapeContainer399.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer399.TabIndex = 0
        Me.ShapeContainer399.TabStop = False
        '
        'ovlENABLE_BANDGAP
        '
        Me.ovlENABLE_BANDGAP.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_BANDGAP.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_BANDGAP.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_BANDGAP.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlENABLE_BANDGAP.HiddenInGUI = False
        Me.ovlENABLE_BANDGAP.SettingIndex = 0
        Me.ovlENABLE_BANDGAP.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_BANDGAP.Name = "ovlENABLE_BANDGAP"
        Me.ovlENABLE_BANDGAP.NumOfBits = 0
        Me.ovlENABLE_BANDGAP.PartFamilyList = Nothing
        Me.ovlENABLE_BANDGAP.PartModule = Nothing
        Me.ovlENABLE_BANDGAP.Register = 0
        Me.ovlENABLE_BANDGAP.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_BANDGAP.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_BANDGAP.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_BANDGAP.StartingBit = 0
        Me.ovlENABLE_BANDGAP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_BANDGAP.TrueColor = System.Drawing.Color.Empty
        '
        'Label336
        '
        Me.Label336.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label336.AutoSize = True
        Me.Label336.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.Maroon
        Me.Label336.Location = New System.Drawing.Point(522, 158)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(213, 13)
        Me.Label336.TabIndex = 359
        Me.Label336.Text = "Ground On CC1 When VBUS Absent"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel421
        '
        Me.Panel421.Controls.Add(Me.ShapeContainer400)
        Me.Panel421.Location = New System.Drawing.Point(721, 158)
        Me.Panel421.Name = "Panel421"
        Me.Panel421.Size = New System.Drawing.Size(31, 14)
        Me.Panel421.TabIndex = 360
        '
        'ShapeContainer400
        '
        Me.ShapeContainer400.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer400.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer400.Name = "ShapeContainer400"
        Me.ShapeContainer400.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlU_USB_GROUND_NOVBUS})
        Me.ShapeContainer400.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer400.TabIndex = 0
        Me.ShapeContainer400.TabStop = False
        '
        'ovlU_USB_GROUND_NOVBUS
        '
        Me.ovlU_USB_GROUND_NOVBUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlU_USB_GROUND_NOVBUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlU_USB_GROUND_NOVBUS.FillColor = System.Drawing.Color.White
        Me.ovlU_USB_GROUND_NOVBUS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlU_USB_GROUND_NOVBUS.HiddenInGUI = False
        Me.ovlU_USB_GROUND_NOVBUS.SettingIndex = 0
        Me.ovlU_USB_GROUND_NOVBUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlU_USB_GROUND_NOVBUS.Name = "ovlU_USB_GROUND_NOVBUS"
        Me.ovlU_USB_GROUND_NOVBUS.NumOfBits = 0
        Me.ovlU_USB_GROUND_NOVBUS.PartFamilyList = Nothing
        Me.ovlU_USB_GROUND_NOVBUS.PartModule = Nothing
        Me.ovlU_USB_GROUND_NOVBUS.Register = 0
        Me.ovlU_USB_GROUND_NOVBUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlU_USB_GROUND_NOVBUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlU_USB_GROUND_NOVBUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlU_USB_GROUND_NOVBUS.StartingBit = 0
        Me.ovlU_USB_GROUND_NOVBUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlU_USB_GROUND_NOVBUS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel406
        '
        Me.Panel406.Controls.Add(Me.ShapeContainer385)
        Me.Panel406.Location = New System.Drawing.Point(477, 390)
        Me.Panel406.Name = "Panel406"
        Me.Panel406.Size = New System.Drawing.Size(31, 14)
        Me.Panel406.TabIndex = 358
        '
        'ShapeContainer385
        '
        Me.ShapeContainer385.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer385.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer385.Name = "ShapeContainer385"
        Me.ShapeContainer385.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_OPEN_OPEN})
        Me.ShapeContainer385.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer385.TabIndex = 0
        Me.ShapeContainer385.TabStop = False
        '
        'ovlUFP_TYPEC_OPEN_OPEN
        '
        Me.ovlUFP_TYPEC_OPEN_OPEN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUFP_TYPEC_OPEN_OPEN.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_OPEN_OPEN.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_OPEN_OPEN.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_OPEN_OPEN.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_OPEN_OPEN.HiddenInGUI = False
        Me.ovlUFP_TYPEC_OPEN_OPEN.SettingIndex = 0
        Me.ovlUFP_TYPEC_OPEN_OPEN.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_OPEN_OPEN.Name = "ovlUFP_TYPEC_OPEN_OPEN"
        Me.ovlUFP_TYPEC_OPEN_OPEN.NumOfBits = 0
        Me.ovlUFP_TYPEC_OPEN_OPEN.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_OPEN_OPEN.PartModule = Nothing
        Me.ovlUFP_TYPEC_OPEN_OPEN.Register = 0
        Me.ovlUFP_TYPEC_OPEN_OPEN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_OPEN_OPEN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_OPEN_OPEN.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_OPEN_OPEN.StartingBit = 0
        Me.ovlUFP_TYPEC_OPEN_OPEN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_OPEN_OPEN.TrueColor = System.Drawing.Color.Empty
        '
        'Label321
        '
        Me.Label321.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.Maroon
        Me.Label321.Location = New System.Drawing.Point(278, 389)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(107, 13)
        Me.Label321.TabIndex = 357
        Me.Label321.Text = "Type-C UFP Open"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel407
        '
        Me.Panel407.Controls.Add(Me.ShapeContainer386)
        Me.Panel407.Location = New System.Drawing.Point(477, 375)
        Me.Panel407.Name = "Panel407"
        Me.Panel407.Size = New System.Drawing.Size(31, 14)
        Me.Panel407.TabIndex = 356
        '
        'ShapeContainer386
        '
        Me.ShapeContainer386.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer386.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer386.Name = "ShapeContainer386"
        Me.ShapeContainer386.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_FMB_619K})
        Me.ShapeContainer386.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer386.TabIndex = 0
        Me.ShapeContainer386.TabStop = False
        '
        'ovlUFP_TYPEC_FMB_619K
        '
        Me.ovlUFP_TYPEC_FMB_619K.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUFP_TYPEC_FMB_619K.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_FMB_619K.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_FMB_619K.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_FMB_619K.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_FMB_619K.HiddenInGUI = False
        Me.ovlUFP_TYPEC_FMB_619K.SettingIndex = 0
        Me.ovlUFP_TYPEC_FMB_619K.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_FMB_619K.Name = "ovlUFP_TYPEC_FMB_619K"
        Me.ovlUFP_TYPEC_FMB_619K.NumOfBits = 0
        Me.ovlUFP_TYPEC_FMB_619K.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_FMB_619K.PartModule = Nothing
        Me.ovlUFP_TYPEC_FMB_619K.Register = 0
        Me.ovlUFP_TYPEC_FMB_619K.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_FMB_619K.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_FMB_619K.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_FMB_619K.StartingBit = 0
        Me.ovlUFP_TYPEC_FMB_619K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_FMB_619K.TrueColor = System.Drawing.Color.Empty
        '
        'Label322
        '
        Me.Label322.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.Maroon
        Me.Label322.Location = New System.Drawing.Point(278, 373)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(195, 13)
        Me.Label322.TabIndex = 355
        Me.Label322.Text = "Type-C UFP Factory Mode (619K)"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel408
        '
        Me.Panel408.Controls.Add(Me.ShapeContainer387)
        Me.Panel408.Location = New System.Drawing.Point(477, 359)
        Me.Panel408.Name = "Panel408"
        Me.Panel408.Size = New System.Drawing.Size(31, 14)
        Me.Panel408.TabIndex = 354
        '
        'ShapeContainer387
        '
        Me.ShapeContainer387.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer387.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer387.Name = "ShapeContainer387"
        Me.ShapeContainer387.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_FMB_523K})
        Me.ShapeContainer387.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer387.TabIndex = 0
        Me.ShapeContainer387.TabStop = False
        '
        'ovlUFP_TYPEC_FMB_523K
        '
        Me.ovlUFP_TYPEC_FMB_523K.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUFP_TYPEC_FMB_523K.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_FMB_523K.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_FMB_523K.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_FMB_523K.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_FMB_523K.HiddenInGUI = False
        Me.ovlUFP_TYPEC_FMB_523K.SettingIndex = 0
        Me.ovlUFP_TYPEC_FMB_523K.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_FMB_523K.Name = "ovlUFP_TYPEC_FMB_523K"
        Me.ovlUFP_TYPEC_FMB_523K.NumOfBits = 0
        Me.ovlUFP_TYPEC_FMB_523K.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_FMB_523K.PartModule = Nothing
        Me.ovlUFP_TYPEC_FMB_523K.Register = 0
        Me.ovlUFP_TYPEC_FMB_523K.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_FMB_523K.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_FMB_523K.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_FMB_523K.StartingBit = 0
        Me.ovlUFP_TYPEC_FMB_523K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_FMB_523K.TrueColor = System.Drawing.Color.Empty
        '
        'Label323
        '
        Me.Label323.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label323.AutoSize = True
        Me.Label323.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Maroon
        Me.Label323.Location = New System.Drawing.Point(278, 357)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(195, 13)
        Me.Label323.TabIndex = 353
        Me.Label323.Text = "Type-C UFP Factory Mode (523K)"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel409
        '
        Me.Panel409.Controls.Add(Me.ShapeContainer388)
        Me.Panel409.Location = New System.Drawing.Point(477, 343)
        Me.Panel409.Name = "Panel409"
        Me.Panel409.Size = New System.Drawing.Size(31, 14)
        Me.Panel409.TabIndex = 352
        '
        'ShapeContainer388
        '
        Me.ShapeContainer388.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer388.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer388.Name = "ShapeContainer388"
        Me.ShapeContainer388.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_FMB_301K})
        Me.ShapeContainer388.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer388.TabIndex = 0
        Me.ShapeContainer388.TabStop = False
        '
        'ovlUFP_TYPEC_FMB_301K
        '
        Me.ovlUFP_TYPEC_FMB_301K.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUFP_TYPEC_FMB_301K.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_FMB_301K.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_FMB_301K.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_FMB_301K.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_FMB_301K.HiddenInGUI = False
        Me.ovlUFP_TYPEC_FMB_301K.SettingIndex = 0
        Me.ovlUFP_TYPEC_FMB_301K.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_FMB_301K.Name = "ovlUFP_TYPEC_FMB_301K"
        Me.ovlUFP_TYPEC_FMB_301K.NumOfBits = 0
        Me.ovlUFP_TYPEC_FMB_301K.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_FMB_301K.PartModule = Nothing
        Me.ovlUFP_TYPEC_FMB_301K.Register = 0
        Me.ovlUFP_TYPEC_FMB_301K.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_FMB_301K.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_FMB_301K.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_FMB_301K.StartingBit = 0
        Me.ovlUFP_TYPEC_FMB_301K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_FMB_301K.TrueColor = System.Drawing.Color.Empty
        '
        'Label324
        '
        Me.Label324.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.Maroon
        Me.Label324.Location = New System.Drawing.Point(278, 342)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(195, 13)
        Me.Label324.TabIndex = 351
        Me.Label324.Text = "Type-C UFP Factory Mode (301K)"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel410
        '
        Me.Panel410.Controls.Add(Me.ShapeContainer389)
        Me.Panel410.Location = New System.Drawing.Point(477, 327)
        Me.Panel410.Name = "Panel410"
        Me.Panel410.Size = New System.Drawing.Size(31, 14)
        Me.Panel410.TabIndex = 350
        '
        'ShapeContainer389
        '
        Me.ShapeContainer389.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer389.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer389.Name = "ShapeContainer389"
        Me.ShapeContainer389.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_FMB_255K})
        Me.ShapeContainer389.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer389.TabIndex = 0
        Me.ShapeContainer389.TabStop = False
        '
        'ovlUFP_TYPEC_FMB_255K
        '
        Me.ovlUFP_TYPEC_FMB_255K.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_FMB_255K.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_FMB_255K.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_FMB_255K.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_FMB_255K.HiddenInGUI = False
        Me.ovlUFP_TYPEC_FMB_255K.SettingIndex = 0
        Me.ovlUFP_TYPEC_FMB_255K.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_FMB_255K.Name = "ovlUFP_TYPEC_FMB_255K"
        Me.ovlUFP_TYPEC_FMB_255K.NumOfBits = 0
        Me.ovlUFP_TYPEC_FMB_255K.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_FMB_255K.PartModule = Nothing
        Me.ovlUFP_TYPEC_FMB_255K.Register = 0
        Me.ovlUFP_TYPEC_FMB_255K.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_FMB_255K.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_FMB_255K.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_FMB_255K.StartingBit = 0
        Me.ovlUFP_TYPEC_FMB_255K.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_FMB_255K.TrueColor = System.Drawing.Color.Empty
        '
        'Label325
        '
        Me.Label325.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.Maroon
        Me.Label325.Location = New System.Drawing.Point(278, 326)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(195, 13)
        Me.Label325.TabIndex = 349
        Me.Label325.Text = "Type-C UFP Factory Mode (255K)"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label326
        '
        Me.Label326.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.Maroon
        Me.Label326.Location = New System.Drawing.Point(278, 310)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(157, 13)
        Me.Label326.TabIndex = 347
        Me.Label326.Text = "TYPE-C  vRd-High Current"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel411
        '
        Me.Panel411.Controls.Add(Me.ShapeContainer390)
        Me.Panel411.Location = New System.Drawing.Point(477, 311)
        Me.Panel411.Name = "Panel411"
        Me.Panel411.Size = New System.Drawing.Size(31, 14)
        Me.Panel411.TabIndex = 348
        '
        'ShapeContainer390
        '
        Me.ShapeContainer390.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer390.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer390.Name = "ShapeContainer390"
        Me.ShapeContainer390.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_RD3P0})
        Me.ShapeContainer390.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer390.TabIndex = 0
        Me.ShapeContainer390.TabStop = False
        '
        'ovlUFP_TYPEC_RD3P0
        '
        Me.ovlUFP_TYPEC_RD3P0.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_RD3P0.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_RD3P0.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_RD3P0.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_RD3P0.HiddenInGUI = False
        Me.ovlUFP_TYPEC_RD3P0.SettingIndex = 0
        Me.ovlUFP_TYPEC_RD3P0.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_RD3P0.Name = "ovlUFP_TYPEC_RD3P0"
        Me.ovlUFP_TYPEC_RD3P0.NumOfBits = 0
        Me.ovlUFP_TYPEC_RD3P0.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_RD3P0.PartModule = Nothing
        Me.ovlUFP_TYPEC_RD3P0.Register = 0
        Me.ovlUFP_TYPEC_RD3P0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_RD3P0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_RD3P0.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_RD3P0.StartingBit = 0
        Me.ovlUFP_TYPEC_RD3P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_RD3P0.TrueColor = System.Drawing.Color.Empty
        '
        'Label327
        '
        Me.Label327.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.Maroon
        Me.Label327.Location = New System.Drawing.Point(278, 279)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(101, 13)
        Me.Label327.TabIndex = 345
        Me.Label327.Text = "Type-C VRD-Std"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel412
        '
        Me.Panel412.Controls.Add(Me.ShapeContainer391)
        Me.Panel412.Location = New System.Drawing.Point(477, 279)
        Me.Panel412.Name = "Panel412"
        Me.Panel412.Size = New System.Drawing.Size(31, 14)
        Me.Panel412.TabIndex = 346
        '
        'ShapeContainer391
        '
        Me.ShapeContainer391.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer391.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer391.Name = "ShapeContainer391"
        Me.ShapeContainer391.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_RDSTD})
        Me.ShapeContainer391.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer391.TabIndex = 0
        Me.ShapeContainer391.TabStop = False
        '
        'ovlUFP_TYPEC_RDSTD
        '
        Me.ovlUFP_TYPEC_RDSTD.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_RDSTD.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_RDSTD.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_RDSTD.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_RDSTD.HiddenInGUI = False
        Me.ovlUFP_TYPEC_RDSTD.SettingIndex = 0
        Me.ovlUFP_TYPEC_RDSTD.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_RDSTD.Name = "ovlUFP_TYPEC_RDSTD"
        Me.ovlUFP_TYPEC_RDSTD.NumOfBits = 0
        Me.ovlUFP_TYPEC_RDSTD.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_RDSTD.PartModule = Nothing
        Me.ovlUFP_TYPEC_RDSTD.Register = 0
        Me.ovlUFP_TYPEC_RDSTD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_RDSTD.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_RDSTD.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_RDSTD.StartingBit = 0
        Me.ovlUFP_TYPEC_RDSTD.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_RDSTD.TrueColor = System.Drawing.Color.Empty
        '
        'Label328
        '
        Me.Label328.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.Maroon
        Me.Label328.Location = New System.Drawing.Point(278, 294)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(172, 13)
        Me.Label328.TabIndex = 343
        Me.Label328.Text = "TYPE-C vRd-Medium Current"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel413
        '
        Me.Panel413.Controls.Add(Me.ShapeContainer392)
        Me.Panel413.Location = New System.Drawing.Point(477, 295)
        Me.Panel413.Name = "Panel413"
        Me.Panel413.Size = New System.Drawing.Size(31, 14)
        Me.Panel413.TabIndex = 344
        '
        'ShapeContainer392
        '
        Me.ShapeContainer392.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer392.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer392.Name = "ShapeContainer392"
        Me.ShapeContainer392.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_TYPEC_RD1P5})
        Me.ShapeContainer392.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer392.TabIndex = 0
        Me.ShapeContainer392.TabStop = False
        '
        'ovlUFP_TYPEC_RD1P5
        '
        Me.ovlUFP_TYPEC_RD1P5.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_TYPEC_RD1P5.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_TYPEC_RD1P5.FillColor = System.Drawing.Color.White
        Me.ovlUFP_TYPEC_RD1P5.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUFP_TYPEC_RD1P5.HiddenInGUI = False
        Me.ovlUFP_TYPEC_RD1P5.SettingIndex = 0
        Me.ovlUFP_TYPEC_RD1P5.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_TYPEC_RD1P5.Name = "ovlUFP_TYPEC_RD1P5"
        Me.ovlUFP_TYPEC_RD1P5.NumOfBits = 0
        Me.ovlUFP_TYPEC_RD1P5.PartFamilyList = Nothing
        Me.ovlUFP_TYPEC_RD1P5.PartModule = Nothing
        Me.ovlUFP_TYPEC_RD1P5.Register = 0
        Me.ovlUFP_TYPEC_RD1P5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_TYPEC_RD1P5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_TYPEC_RD1P5.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_TYPEC_RD1P5.StartingBit = 0
        Me.ovlUFP_TYPEC_RD1P5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_TYPEC_RD1P5.TrueColor = System.Drawing.Color.Empty
        '
        'Label318
        '
        Me.Label318.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.Maroon
        Me.Label318.Location = New System.Drawing.Point(278, 173)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(208, 13)
        Me.Label318.TabIndex = 331
        Me.Label318.Text = "Indication Of Quick Charge Voltage"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel403
        '
        Me.Panel403.Controls.Add(Me.ShapeContainer382)
        Me.Panel403.Location = New System.Drawing.Point(477, 174)
        Me.Panel403.Name = "Panel403"
        Me.Panel403.Size = New System.Drawing.Size(31, 14)
        Me.Panel403.TabIndex = 332
        '
        'ShapeContainer382
        '
        Me.ShapeContainer382.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer382.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer382.Name = "ShapeContainer382"
        Me.ShapeContainer382.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_PULSE_COUNT})
        Me.ShapeContainer382.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer382.TabIndex = 0
        Me.ShapeContainer382.TabStop = False
        '
        'ovlQC_PULSE_COUNT
        '
        Me.ovlQC_PULSE_COUNT.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_PULSE_COUNT.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_PULSE_COUNT.FillColor = System.Drawing.Color.White
        Me.ovlQC_PULSE_COUNT.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlQC_PULSE_COUNT.HiddenInGUI = False
        Me.ovlQC_PULSE_COUNT.SettingIndex = 0
        Me.ovlQC_PULSE_COUNT.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_PULSE_COUNT.Name = "ovlQC_PULSE_COUNT"
        Me.ovlQC_PULSE_COUNT.NumOfBits = 0
        Me.ovlQC_PULSE_COUNT.PartFamilyList = Nothing
        Me.ovlQC_PULSE_COUNT.PartModule = Nothing
        Me.ovlQC_PULSE_COUNT.Register = 0
        Me.ovlQC_PULSE_COUNT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_PULSE_COUNT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlQC_PULSE_COUNT.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_PULSE_COUNT.StartingBit = 0
        Me.ovlQC_PULSE_COUNT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_PULSE_COUNT.TrueColor = System.Drawing.Color.Empty
        '
        'Label319
        '
        Me.Label319.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.Maroon
        Me.Label319.Location = New System.Drawing.Point(278, 142)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(181, 13)
        Me.Label319.TabIndex = 329
        Me.Label319.Text = "QC_PULSE_COUNT_STATUS_7"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel404
        '
        Me.Panel404.Controls.Add(Me.ShapeContainer383)
        Me.Panel404.Location = New System.Drawing.Point(477, 142)
        Me.Panel404.Name = "Panel404"
        Me.Panel404.Size = New System.Drawing.Size(31, 14)
        Me.Panel404.TabIndex = 330
        '
        'ShapeContainer383
        '
        Me.ShapeContainer383.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer383.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer383.Name = "ShapeContainer383"
        Me.ShapeContainer383.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_PULSE_COUNT_STATUS_7})
        Me.ShapeContainer383.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer383.TabIndex = 0
        Me.ShapeContainer383.TabStop = False
        '
        'ovlQC_PULSE_COUNT_STATUS_7
        '
        Me.ovlQC_PULSE_COUNT_STATUS_7.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_PULSE_COUNT_STATUS_7.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_PULSE_COUNT_STATUS_7.FillColor = System.Drawing.Color.White
        Me.ovlQC_PULSE_COUNT_STATUS_7.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlQC_PULSE_COUNT_STATUS_7.HiddenInGUI = False
        Me.ovlQC_PULSE_COUNT_STATUS_7.SettingIndex = 0
        Me.ovlQC_PULSE_COUNT_STATUS_7.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_PULSE_COUNT_STATUS_7.Name = "ovlQC_PULSE_COUNT_STATUS_7"
        Me.ovlQC_PULSE_COUNT_STATUS_7.NumOfBits = 0
        Me.ovlQC_PULSE_COUNT_STATUS_7.PartFamilyList = Nothing
        Me.ovlQC_PULSE_COUNT_STATUS_7.PartModule = Nothing
        Me.ovlQC_PULSE_COUNT_STATUS_7.Register = 0
        Me.ovlQC_PULSE_COUNT_STATUS_7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_PULSE_COUNT_STATUS_7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlQC_PULSE_COUNT_STATUS_7.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_PULSE_COUNT_STATUS_7.StartingBit = 0
        Me.ovlQC_PULSE_COUNT_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_PULSE_COUNT_STATUS_7.TrueColor = System.Drawing.Color.Empty
        '
        'Label320
        '
        Me.Label320.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.Maroon
        Me.Label320.Location = New System.Drawing.Point(278, 157)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(181, 13)
        Me.Label320.TabIndex = 327
        Me.Label320.Text = "QC_PULSE_COUNT_STATUS_6"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel405
        '
        Me.Panel405.Controls.Add(Me.ShapeContainer384)
        Me.Panel405.Location = New System.Drawing.Point(477, 158)
        Me.Panel405.Name = "Panel405"
        Me.Panel405.Size = New System.Drawing.Size(31, 14)
        Me.Panel405.TabIndex = 328
        '
        'ShapeContainer384
        '
        Me.ShapeContainer384.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer384.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer384.Name = "ShapeContainer384"
        Me.ShapeContainer384.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlQC_PULSE_COUNT_STATUS_6})
        Me.ShapeContainer384.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer384.TabIndex = 0
        Me.ShapeContainer384.TabStop = False
        '
        'ovlQC_PULSE_COUNT_STATUS_6
        '
        Me.ovlQC_PULSE_COUNT_STATUS_6.BackColor = System.Drawing.Color.Transparent
        Me.ovlQC_PULSE_COUNT_STATUS_6.FalseColor = System.Drawing.Color.Empty
        Me.ovlQC_PULSE_COUNT_STATUS_6.FillColor = System.Drawing.Color.White
        Me.ovlQC_PULSE_COUNT_STATUS_6.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlQC_PULSE_COUNT_STATUS_6.HiddenInGUI = False
        Me.ovlQC_PULSE_COUNT_STATUS_6.SettingIndex = 0
        Me.ovlQC_PULSE_COUNT_STATUS_6.Location = New System.Drawing.Point(10, 2)
        Me.ovlQC_PULSE_COUNT_STATUS_6.Name = "ovlQC_PULSE_COUNT_STATUS_6"
        Me.ovlQC_PULSE_COUNT_STATUS_6.NumOfBits = 0
        Me.ovlQC_PULSE_COUNT_STATUS_6.PartFamilyList = Nothing
        Me.ovlQC_PULSE_COUNT_STATUS_6.PartModule = Nothing
        Me.ovlQC_PULSE_COUNT_STATUS_6.Register = 0
        Me.ovlQC_PULSE_COUNT_STATUS_6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlQC_PULSE_COUNT_STATUS_6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlQC_PULSE_COUNT_STATUS_6.Size = New System.Drawing.Size(10, 10)
        Me.ovlQC_PULSE_COUNT_STATUS_6.StartingBit = 0
        Me.ovlQC_PULSE_COUNT_STATUS_6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlQC_PULSE_COUNT_STATUS_6.TrueColor = System.Drawing.Color.Empty
        '
        'Panel390
        '
        Me.Panel390.Controls.Add(Me.ShapeContainer369)
        Me.Panel390.Location = New System.Drawing.Point(721, 118)
        Me.Panel390.Name = "Panel390"
        Me.Panel390.Size = New System.Drawing.Size(31, 14)
        Me.Panel390.TabIndex = 326
        '
        'ShapeContainer369
        '
        Me.ShapeContainer369.Location = New System.Drawing.Point(0, 0)
    End Sub

#End Region

End Class
