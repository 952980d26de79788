Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart50()
        '
        'Label287
        '
        Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter 
        '
        'Panel372
        '
        Panel372.Controls.Add(Me.ShapeContainer351)
        Panel372.Location = New System.Drawing.Point(220, 142)
        Panel372.Name = "Panel372"
        Panel372.Size = New System.Drawing.Size(31, 14)
        Panel372.TabIndex = 266
        '
        'ShapeContainer351
        '
        Me.ShapeContainer351.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer351.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer351.Name = "ShapeContainer351"
        Me.ShapeContainer351.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAPSD_STATUS_7})
        Me.ShapeContainer351.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer351.TabIndex = 0
        Me.ShapeContainer351.TabStop = False
        '
        'ovlAPSD_STATUS_7
        '
        Me.ovlAPSD_STATUS_7.BackColor = System.Drawing.Color.Transparent
        Me.ovlAPSD_STATUS_7.FalseColor = System.Drawing.Color.Empty
        Me.ovlAPSD_STATUS_7.FillColor = System.Drawing.Color.White
        Me.ovlAPSD_STATUS_7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlAPSD_STATUS_7.HiddenInGUI = False
        Me.ovlAPSD_STATUS_7.SettingIndex = 0
        Me.ovlAPSD_STATUS_7.Location = New System.Drawing.Point(10, 2)
        Me.ovlAPSD_STATUS_7.Name = "ovlAPSD_STATUS_7"
        Me.ovlAPSD_STATUS_7.NumOfBits = 0
        Me.ovlAPSD_STATUS_7.PartFamilyList = Nothing
        Me.ovlAPSD_STATUS_7.PartModule = Nothing
        Me.ovlAPSD_STATUS_7.Register = CType(0,Long)
        Me.ovlAPSD_STATUS_7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlAPSD_STATUS_7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlAPSD_STATUS_7.Size = New System.Drawing.Size(10, 10)
        Me.ovlAPSD_STATUS_7.StartingBit = 0
        Me.ovlAPSD_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAPSD_STATUS_7.TrueColor = System.Drawing.Color.Empty
        '
        'Panel358
        '
        Panel358.Controls.Add(Me.ShapeContainer337)
        Panel358.Location = New System.Drawing.Point(220, 118)
        Panel358.Name = "Panel358"
        Panel358.Size = New System.Drawing.Size(31, 14)
        Panel358.TabIndex = 262
        '
        'ShapeContainer337
        '
        Me.ShapeContainer337.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer337.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer337.Name = "ShapeContainer337"
        Me.ShapeContainer337.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_5V})
        Me.ShapeContainer337.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer337.TabIndex = 0
        Me.ShapeContainer337.TabStop = False
        '
        'ovlUSBIN_5V
        '
        Me.ovlUSBIN_5V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUSBIN_5V.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_5V.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_5V.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_5V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_5V.HiddenInGUI = False
        Me.ovlUSBIN_5V.SettingIndex = 0
        Me.ovlUSBIN_5V.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_5V.Name = "ovlUSBIN_5V"
        Me.ovlUSBIN_5V.NumOfBits = 0
        Me.ovlUSBIN_5V.PartFamilyList = Nothing
        Me.ovlUSBIN_5V.PartModule = Nothing
        Me.ovlUSBIN_5V.Register = CType(0,Long)
        Me.ovlUSBIN_5V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_5V.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_5V.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_5V.StartingBit = 0
        Me.ovlUSBIN_5V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_5V.TrueColor = System.Drawing.Color.Empty
        '
        'Label273
        '
        Label273.Anchor = System.Windows.Forms.AnchorStyles.None
        Label273.AutoSize = true
        Label273.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label273.ForeColor = System.Drawing.Color.Maroon
        Label273.Location = New System.Drawing.Point(21, 118)
        Label273.Name = "Label273"
        Label273.Size = New System.Drawing.Size(128, 13)
        Label273.TabIndex = 261
        Label273.Text = "5V Charger Detected"
        Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel359
        '
        Panel359.Controls.Add(Me.ShapeContainer338)
        Panel359.Location = New System.Drawing.Point(220, 103)
        Panel359.Name = "Panel359"
        Panel359.Size = New System.Drawing.Size(31, 14)
        Panel359.TabIndex = 260
        '
        'ShapeContainer338
        '
        Me.ShapeContainer338.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer338.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer338.Name = "ShapeContainer338"
        Me.ShapeContainer338.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_5V_TO_9V})
        Me.ShapeContainer338.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer338.TabIndex = 0
        Me.ShapeContainer338.TabStop = False
        '
        'ovlUSBIN_5V_TO_9V
        '
        Me.ovlUSBIN_5V_TO_9V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUSBIN_5V_TO_9V.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_5V_TO_9V.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_5V_TO_9V.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_5V_TO_9V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_5V_TO_9V.HiddenInGUI = False
        Me.ovlUSBIN_5V_TO_9V.SettingIndex = 0
        Me.ovlUSBIN_5V_TO_9V.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_5V_TO_9V.Name = "ovlUSBIN_5V_TO_9V"
        Me.ovlUSBIN_5V_TO_9V.NumOfBits = 0
        Me.ovlUSBIN_5V_TO_9V.PartFamilyList = Nothing
        Me.ovlUSBIN_5V_TO_9V.PartModule = Nothing
        Me.ovlUSBIN_5V_TO_9V.Register = CType(0,Long)
        Me.ovlUSBIN_5V_TO_9V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_5V_TO_9V.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_5V_TO_9V.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_5V_TO_9V.StartingBit = 0
        Me.ovlUSBIN_5V_TO_9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_5V_TO_9V.TrueColor = System.Drawing.Color.Empty
        '
        'Label274
        '
        Label274.Anchor = System.Windows.Forms.AnchorStyles.None
        Label274.AutoSize = true
        Label274.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label274.ForeColor = System.Drawing.Color.Maroon
        Label274.Location = New System.Drawing.Point(21, 102)
        Label274.Name = "Label274"
        Label274.Size = New System.Drawing.Size(162, 13)
        Label274.TabIndex = 259
        Label274.Text = "5V to 9V Charger Detected"
        Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel360
        '
        Panel360.Controls.Add(Me.ShapeContainer339)
        Panel360.Location = New System.Drawing.Point(220, 87)
        Panel360.Name = "Panel360"
        Panel360.Size = New System.Drawing.Size(31, 14)
        Panel360.TabIndex = 258
        '
        'ShapeContainer339
        '
        Me.ShapeContainer339.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer339.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer339.Name = "ShapeContainer339"
        Me.ShapeContainer339.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_5V_TO_12V})
        Me.ShapeContainer339.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer339.TabIndex = 0
        Me.ShapeContainer339.TabStop = False
        '
        'ovlUSBIN_5V_TO_12V
        '
        Me.ovlUSBIN_5V_TO_12V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUSBIN_5V_TO_12V.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_5V_TO_12V.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_5V_TO_12V.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_5V_TO_12V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_5V_TO_12V.HiddenInGUI = False
        Me.ovlUSBIN_5V_TO_12V.SettingIndex = 0
        Me.ovlUSBIN_5V_TO_12V.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_5V_TO_12V.Name = "ovlUSBIN_5V_TO_12V"
        Me.ovlUSBIN_5V_TO_12V.NumOfBits = 0
        Me.ovlUSBIN_5V_TO_12V.PartFamilyList = Nothing
        Me.ovlUSBIN_5V_TO_12V.PartModule = Nothing
        Me.ovlUSBIN_5V_TO_12V.Register = CType(0,Long)
        Me.ovlUSBIN_5V_TO_12V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_5V_TO_12V.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_5V_TO_12V.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_5V_TO_12V.StartingBit = 0
        Me.ovlUSBIN_5V_TO_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_5V_TO_12V.TrueColor = System.Drawing.Color.Empty
        '
        'Label275
        '
        Label275.Anchor = System.Windows.Forms.AnchorStyles.None
        Label275.AutoSize = true
        Label275.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label275.ForeColor = System.Drawing.Color.Maroon
        Label275.Location = New System.Drawing.Point(21, 86)
        Label275.Name = "Label275"
        Label275.Size = New System.Drawing.Size(169, 13)
        Label275.TabIndex = 257
        Label275.Text = "5V to 12V Charger Detected"
        Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel361
        '
        Panel361.Controls.Add(Me.ShapeContainer340)
        Panel361.Location = New System.Drawing.Point(220, 71)
        Panel361.Name = "Panel361"
        Panel361.Size = New System.Drawing.Size(31, 14)
        Panel361.TabIndex = 256
        '
        'ShapeContainer340
        '
        Me.ShapeContainer340.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer340.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer340.Name = "ShapeContainer340"
        Me.ShapeContainer340.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_9V})
        Me.ShapeContainer340.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer340.TabIndex = 0
        Me.ShapeContainer340.TabStop = False
        '
        'ovlUSBIN_9V
        '
        Me.ovlUSBIN_9V.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUSBIN_9V.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_9V.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_9V.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_9V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_9V.HiddenInGUI = False
        Me.ovlUSBIN_9V.SettingIndex = 0
        Me.ovlUSBIN_9V.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_9V.Name = "ovlUSBIN_9V"
        Me.ovlUSBIN_9V.NumOfBits = 0
        Me.ovlUSBIN_9V.PartFamilyList = Nothing
        Me.ovlUSBIN_9V.PartModule = Nothing
        Me.ovlUSBIN_9V.Register = CType(0,Long)
        Me.ovlUSBIN_9V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_9V.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_9V.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_9V.StartingBit = 0
        Me.ovlUSBIN_9V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_9V.TrueColor = System.Drawing.Color.Empty
        '
        'Label276
        '
        Label276.Anchor = System.Windows.Forms.AnchorStyles.None
        Label276.AutoSize = true
        Label276.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label276.ForeColor = System.Drawing.Color.Maroon
        Label276.Location = New System.Drawing.Point(21, 71)
        Label276.Name = "Label276"
        Label276.Size = New System.Drawing.Size(128, 13)
        Label276.TabIndex = 255
        Label276.Text = "9V Charger Detected"
        Label276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel362
        '
        Panel362.Controls.Add(Me.ShapeContainer341)
        Panel362.Location = New System.Drawing.Point(220, 55)
        Panel362.Name = "Panel362"
        Panel362.Size = New System.Drawing.Size(31, 14)
        Panel362.TabIndex = 254
        '
        'ShapeContainer341
        '
        Me.ShapeContainer341.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer341.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer341.Name = "ShapeContainer341"
        Me.ShapeContainer341.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_9V_TO_12V})
        Me.ShapeContainer341.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer341.TabIndex = 0
        Me.ShapeContainer341.TabStop = False
        '
        'ovlUSBIN_9V_TO_12V
        '
        Me.ovlUSBIN_9V_TO_12V.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_9V_TO_12V.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_9V_TO_12V.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_9V_TO_12V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_9V_TO_12V.HiddenInGUI = False
        Me.ovlUSBIN_9V_TO_12V.SettingIndex = 0
        Me.ovlUSBIN_9V_TO_12V.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_9V_TO_12V.Name = "ovlUSBIN_9V_TO_12V"
        Me.ovlUSBIN_9V_TO_12V.NumOfBits = 0
        Me.ovlUSBIN_9V_TO_12V.PartFamilyList = Nothing
        Me.ovlUSBIN_9V_TO_12V.PartModule = Nothing
        Me.ovlUSBIN_9V_TO_12V.Register = CType(0,Long)
        Me.ovlUSBIN_9V_TO_12V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_9V_TO_12V.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_9V_TO_12V.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_9V_TO_12V.StartingBit = 0
        Me.ovlUSBIN_9V_TO_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_9V_TO_12V.TrueColor = System.Drawing.Color.Empty
        '
        'Label277
        '
        Label277.Anchor = System.Windows.Forms.AnchorStyles.None
        Label277.AutoSize = true
        Label277.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label277.ForeColor = System.Drawing.Color.Maroon
        Label277.Location = New System.Drawing.Point(21, 55)
        Label277.Name = "Label277"
        Label277.Size = New System.Drawing.Size(169, 13)
        Label277.TabIndex = 253
        Label277.Text = "9V to 12V Charger Detected"
        Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label278
        '
        Label278.Anchor = System.Windows.Forms.AnchorStyles.None
        Label278.AutoSize = true
        Label278.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label278.ForeColor = System.Drawing.Color.Maroon
        Label278.Location = New System.Drawing.Point(21, 39)
        Label278.Name = "Label278"
        Label278.Size = New System.Drawing.Size(135, 13)
        Label278.TabIndex = 251
        Label278.Text = "12V Charger Detected"
        Label278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel363
        '
        Panel363.Controls.Add(Me.ShapeContainer342)
        Panel363.Location = New System.Drawing.Point(220, 39)
        Panel363.Name = "Panel363"
        Panel363.Size = New System.Drawing.Size(31, 14)
        Panel363.TabIndex = 252
        '
        'ShapeContainer342
        '
        Me.ShapeContainer342.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer342.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer342.Name = "ShapeContainer342"
        Me.ShapeContainer342.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_12V})
        Me.ShapeContainer342.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer342.TabIndex = 0
        Me.ShapeContainer342.TabStop = False
        '
        'ovlUSBIN_12V
        '
        Me.ovlUSBIN_12V.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_12V.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_12V.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_12V.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_12V.HiddenInGUI = False
        Me.ovlUSBIN_12V.SettingIndex = 0
        Me.ovlUSBIN_12V.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_12V.Name = "ovlUSBIN_12V"
        Me.ovlUSBIN_12V.NumOfBits = 0
        Me.ovlUSBIN_12V.PartFamilyList = Nothing
        Me.ovlUSBIN_12V.PartModule = Nothing
        Me.ovlUSBIN_12V.Register = CType(0,Long)
        Me.ovlUSBIN_12V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_12V.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_12V.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_12V.StartingBit = 0
        Me.ovlUSBIN_12V.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_12V.TrueColor = System.Drawing.Color.Empty
        '
        'Label279
        '
        Label279.Anchor = System.Windows.Forms.AnchorStyles.None
        Label279.AutoSize = true
        Label279.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label279.ForeColor = System.Drawing.Color.Maroon
        Label279.Location = New System.Drawing.Point(21, 8)
        Label279.Name = "Label279"
        Label279.Size = New System.Drawing.Size(151, 13)
        Label279.TabIndex = 249
        Label279.Text = "USBIN_INPUT_STATUS_7"
        Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel364
        '
        Panel364.Controls.Add(Me.ShapeContainer343)
        Panel364.Location = New System.Drawing.Point(220, 7)
        Panel364.Name = "Panel364"
        Panel364.Size = New System.Drawing.Size(31, 14)
        Panel364.TabIndex = 250
        '
        'ShapeContainer343
        '
        Me.ShapeContainer343.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer343.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer343.Name = "ShapeContainer343"
        Me.ShapeContainer343.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_INPUT_STATUS_7})
        Me.ShapeContainer343.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer343.TabIndex = 0
        Me.ShapeContainer343.TabStop = False
        '
        'ovlUSBIN_INPUT_STATUS_7
        '
        Me.ovlUSBIN_INPUT_STATUS_7.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_INPUT_STATUS_7.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_INPUT_STATUS_7.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_INPUT_STATUS_7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_INPUT_STATUS_7.HiddenInGUI = False
        Me.ovlUSBIN_INPUT_STATUS_7.SettingIndex = 0
        Me.ovlUSBIN_INPUT_STATUS_7.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_INPUT_STATUS_7.Name = "ovlUSBIN_INPUT_STATUS_7"
        Me.ovlUSBIN_INPUT_STATUS_7.NumOfBits = 0
        Me.ovlUSBIN_INPUT_STATUS_7.PartFamilyList = Nothing
        Me.ovlUSBIN_INPUT_STATUS_7.PartModule = Nothing
        Me.ovlUSBIN_INPUT_STATUS_7.Register = CType(0,Long)
        Me.ovlUSBIN_INPUT_STATUS_7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_INPUT_STATUS_7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_INPUT_STATUS_7.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_INPUT_STATUS_7.StartingBit = 0
        Me.ovlUSBIN_INPUT_STATUS_7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_INPUT_STATUS_7.TrueColor = System.Drawing.Color.Empty
        '
        'Label280
        '
        Label280.Anchor = System.Windows.Forms.AnchorStyles.None
        Label280.AutoSize = true
        Label280.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label280.ForeColor = System.Drawing.Color.Maroon
        Label280.Location = New System.Drawing.Point(21, 23)
        Label280.Name = "Label280"
        Label280.Size = New System.Drawing.Size(151, 13)
        Label280.TabIndex = 247
        Label280.Text = "USBIN_INPUT_STATUS_6"
        Label280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel365
        '
        Panel365.Controls.Add(Me.ShapeContainer344)
        Panel365.Location = New System.Drawing.Point(220, 23)
        Panel365.Name = "Panel365"
        Panel365.Size = New System.Drawing.Size(31, 14)
        Panel365.TabIndex = 248
        '
        'ShapeContainer344
        '
        Me.ShapeContainer344.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer344.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer344.Name = "ShapeContainer344"
        Me.ShapeContainer344.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_INPUT_STATUS_6})
        Me.ShapeContainer344.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer344.TabIndex = 0
        Me.ShapeContainer344.TabStop = False
        '
        'ovlUSBIN_INPUT_STATUS_6
        '
        Me.ovlUSBIN_INPUT_STATUS_6.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_INPUT_STATUS_6.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_INPUT_STATUS_6.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_INPUT_STATUS_6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_INPUT_STATUS_6.HiddenInGUI = False
        Me.ovlUSBIN_INPUT_STATUS_6.SettingIndex = 0
        Me.ovlUSBIN_INPUT_STATUS_6.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_INPUT_STATUS_6.Name = "ovlUSBIN_INPUT_STATUS_6"
        Me.ovlUSBIN_INPUT_STATUS_6.NumOfBits = 0
        Me.ovlUSBIN_INPUT_STATUS_6.PartFamilyList = Nothing
        Me.ovlUSBIN_INPUT_STATUS_6.PartModule = Nothing
        Me.ovlUSBIN_INPUT_STATUS_6.Register = CType(0,Long)
        Me.ovlUSBIN_INPUT_STATUS_6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlUSBIN_INPUT_STATUS_6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_INPUT_STATUS_6.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_INPUT_STATUS_6.StartingBit = 0
        Me.ovlUSBIN_INPUT_STATUS_6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_INPUT_STATUS_6.TrueColor = System.Drawing.Color.Empty
        '
        'TabPage17
        '
        TabPage17.Controls.Add(Me.Label201)
        TabPage17.Controls.Add(Me.Panel26)
        TabPage17.Controls.Add(Me.Label204)
        TabPage17.Controls.Add(Me.Panel48)
        TabPage17.Controls.Add(Me.Label34)
        TabPage17.Controls.Add(Me.Panel32)
        TabPage17.Controls.Add(Me.Panel35)
        TabPage17.Controls.Add(Me.Label35)
        TabPage17.Controls.Add(Me.Panel39)
        TabPage17.Controls.Add(Me.Label43)
        TabPage17.Controls.Add(Me.Panel41)
        TabPage17.Controls.Add(Me.Label44)
        TabPage17.Controls.Add(Me.Panel42)
        TabPage17.Controls.Add(Me.Label45)
        TabPage17.Controls.Add(Me.Panel43)
        TabPage17.Controls.Add(Me.Label66)
        TabPage17.Controls.Add(Me.Label81)
        TabPage17.Controls.Add(Me.Panel44)
        TabPage17.Controls.Add(Me.Label86)
        TabPage17.Controls.Add(Me.Panel46)
        TabPage17.Controls.Add(Me.Label139)
        TabPage17.Controls.Add(Me.Panel47)
        TabPage17.Location = New System.Drawing.Point(4, 22)
        TabPage17.Name = "TabPage17"
        TabPage17.Padding = New System.Windows.Forms.Padding(3)
        TabPage17.Size = New System.Drawing.Size(767, 433)
        TabPage17.TabIndex = 4
        TabPage17.Text = "USBIN 2.0"
        TabPage17.UseVisualStyleBackColor = true
        '
        'Label201
        '
        Label201.Anchor = System.Windows.Forms.AnchorStyles.None
        Label201.AutoSize = true
        Label201.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label201.ForeColor = System.Drawing.Color.Maroon
        Label201.Location = New System.Drawing.Point(30, 265)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(57, 13)
        Label201.TabIndex = 289
        Label201.Text = "Buck OC"
        Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Panel26.Controls.Add(Me.ShapeContainer2)
        Panel26.Location = New System.Drawing.Point(486, 264)
        Panel26.Name = "Panel26"
        Panel26.Size = New System.Drawing.Size(31, 14)
        Panel26.TabIndex = 290
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBuckOC})
        Me.ShapeContainer2.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'ovlBuckOC
        '
        Me.ovlBuckOC.BackColor = System.Drawing.Color.Transparent
        Me.ovlBuckOC.FalseColor = System.Drawing.Color.Empty
        Me.ovlBuckOC.FillColor = System.Drawing.Color.White
        Me.ovlBuckOC.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBuckOC.HiddenInGUI = False
        Me.ovlBuckOC.SettingIndex = 0
        Me.ovlBuckOC.Location = New System.Drawing.Point(10, 2)
        Me.ovlBuckOC.Name = "ovlBuckOC"
        Me.ovlBuckOC.NumOfBits = 0
        Me.ovlBuckOC.PartFamilyList = Nothing
        Me.ovlBuckOC.PartModule = Nothing
        Me.ovlBuckOC.Register = CType(0,Long)
        Me.ovlBuckOC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlBuckOC.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBuckOC.Size = New System.Drawing.Size(10, 10)
        Me.ovlBuckOC.StartingBit = 0
        Me.ovlBuckOC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBuckOC.TrueColor = System.Drawing.Color.Empty
        '
        'Label204
        '
        Label204.Anchor = System.Windows.Forms.AnchorStyles.None
        Label204.AutoSize = true
        Label204.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label204.ForeColor = System.Drawing.Color.Maroon
        Label204.Location = New System.Drawing.Point(30, 280)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(109, 13)
        Label204.TabIndex = 287
        Label204.Text = "Therm Reg Active"
        Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel48
        '
        Panel48.Controls.Add(Me.ShapeContainer21)
        Panel48.Location = New System.Drawing.Point(486, 280)
        Panel48.Name = "Panel48"
        Panel48.Size = New System.Drawing.Size(31, 14)
        Panel48.TabIndex = 288
        '
        'ShapeContainer21
        '
        Me.ShapeContainer21.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer21.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer21.Name = "ShapeContainer21"
        Me.ShapeContainer21.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlThermRegActive})
        Me.ShapeContainer21.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer21.TabIndex = 0
        Me.ShapeContainer21.TabStop = False
        '
        'ovlThermRegActive
        '
        Me.ovlThermRegActive.BackColor = System.Drawing.Color.Transparent
        Me.ovlThermRegActive.FalseColor = System.Drawing.Color.Empty
        Me.ovlThermRegActive.FillColor = System.Drawing.Color.White
        Me.ovlThermRegActive.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlThermRegActive.HiddenInGUI = False
        Me.ovlThermRegActive.SettingIndex = 0
        Me.ovlThermRegActive.Location = New System.Drawing.Point(10, 2)
        Me.ovlThermRegActive.Name = "ovlThermRegActive"
        Me.ovlThermRegActive.NumOfBits = 0
        Me.ovlThermRegActive.PartFamilyList = Nothing
        Me.ovlThermRegActive.PartModule = Nothing
        Me.ovlThermRegActive.Register = CType(0,Long)
        Me.ovlThermRegActive.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlThermRegActive.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlThermRegActive.Size = New System.Drawing.Size(10, 10)
        Me.ovlThermRegActive.StartingBit = 0
        Me.ovlThermRegActive.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlThermRegActive.TrueColor = System.Drawing.Color.Empty
        '
        'Label34
        '
        Label34.Anchor = System.Windows.Forms.AnchorStyles.None
        Label34.AutoSize = true
        Label34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label34.ForeColor = System.Drawing.Color.Maroon
        Label34.Location = New System.Drawing.Point(30, 153)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(429, 13)
        Label34.TabIndex = 285
        Label34.Text = "Type-C Detection Block Successfully Locks as DFP Through Try.Sink Mode"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel32
        '
        Panel32.Controls.Add(Me.ShapeContainer3)
        Panel32.Location = New System.Drawing.Point(486, 152)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(31, 14)
        Panel32.TabIndex = 286
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_TRYSINK_DETECT_STATUS})
        Me.ShapeContainer3.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'ovlTYPEC_TRYSINK_DETECT_STATUS
        '
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.SettingIndex = 0
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.Name = "ovlTYPEC_TRYSINK_DETECT_STATUS"
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.NumOfBits = 0
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.PartModule = Nothing
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.Register = CType(0,Long)
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.StartingBit = 0
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_TRYSINK_DETECT_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel35
        '
        Panel35.Controls.Add(Me.ShapeContainer4)
        Panel35.Location = New System.Drawing.Point(486, 128)
        Panel35.Name = "Panel35"
        Panel35.Size = New System.Drawing.Size(31, 14)
        Panel35.TabIndex = 284
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS})
        Me.ShapeContainer4.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer4.TabIndex = 0
        Me.ShapeContainer4.TabStop = False
        '
        'ovlTYPEC_TRYSOURCE_DETECT_STATUS
        '
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.SettingIndex = 0
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.Name = "ovlTYPEC_TRYSOURCE_DETECT_STATUS"
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.NumOfBits = 0
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.PartModule = Nothing
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.Register = CType(0,Long)
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.StartingBit = 0
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_TRYSOURCE_DETECT_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label35
        '
        Label35.Anchor = System.Windows.Forms.AnchorStyles.None
        Label35.AutoSize = true
        Label35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label35.ForeColor = System.Drawing.Color.Maroon
        Label35.Location = New System.Drawing.Point(30, 128)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(444, 13)
        Label35.TabIndex = 283
        Label35.Text = "Type-C Detection Block Successfully Locks as DFP Through Try.Source Mode"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel39
        '
        Panel39.Controls.Add(Me.ShapeContainer5)
        Panel39.Location = New System.Drawing.Point(486, 113)
        Panel39.Name = "Panel39"
        Panel39.Size = New System.Drawing.Size(31, 14)
        Panel39.TabIndex = 282
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS})
        Me.ShapeContainer5.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer5.TabIndex = 0
        Me.ShapeContainer5.TabStop = False
        '
        'ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS
        '
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.SettingIndex = 0
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.Name = "ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS"
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.NumOfBits = 0
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.PartModule = Nothing
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.Register = CType(0,Long)
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.[STATUS]
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.StartingBit = 0
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_NONCOMP_LEGACY_CABLE_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label43
        '
        Label43.Anchor = System.Windows.Forms.AnchorStyles.None
        Label43.AutoSize = true
        Label43.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Label43.ForeColor = System.Drawing.Color.Maroon
        Label43.Location = New System.Drawing.Point(30, 112)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(329, 13)
        Label43.TabIndex = 281
    End Sub

End Class
