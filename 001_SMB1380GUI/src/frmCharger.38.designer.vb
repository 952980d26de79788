Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart46()
        TabPage10.Controls.Add(Label309)
        TabPage10.Controls.Add(Label310)
        TabPage10.Controls.Add(Panel395)
        TabPage10.Controls.Add(Label312)
        TabPage10.Controls.Add(Panel397)
        TabPage10.Controls.Add(Panel382)
        TabPage10.Controls.Add(Label297)
        TabPage10.Controls.Add(Panel383)
        TabPage10.Controls.Add(Label298)
        TabPage10.Controls.Add(Panel384)
        TabPage10.Controls.Add(Label299)
        TabPage10.Controls.Add(Panel385)
        TabPage10.Controls.Add(Label300)
        TabPage10.Controls.Add(Panel386)
        TabPage10.Controls.Add(Label301)
        TabPage10.Controls.Add(Label302)
        TabPage10.Controls.Add(Panel387)
        TabPage10.Controls.Add(Label303)
        TabPage10.Controls.Add(Panel388)
        TabPage10.Controls.Add(Label304)
        TabPage10.Controls.Add(Panel389)
        TabPage10.Controls.Add(Panel374)
        TabPage10.Controls.Add(Label289)
        TabPage10.Controls.Add(Panel375)
        TabPage10.Controls.Add(Label290)
        TabPage10.Controls.Add(Panel376)
        TabPage10.Controls.Add(Label291)
        TabPage10.Controls.Add(Panel377)
        TabPage10.Controls.Add(Label292)
        TabPage10.Controls.Add(Panel378)
        TabPage10.Controls.Add(Label293)
        TabPage10.Controls.Add(Label294)
        TabPage10.Controls.Add(Panel379)
        TabPage10.Controls.Add(Label295)
        TabPage10.Controls.Add(Panel380)
        TabPage10.Controls.Add(Label296)
        TabPage10.Controls.Add(Panel381)
        TabPage10.Controls.Add(Panel366)
        TabPage10.Controls.Add(Label281)
        TabPage10.Controls.Add(Panel367)
        TabPage10.Controls.Add(Label282)
        TabPage10.Controls.Add(Panel368)
        TabPage10.Controls.Add(Label283)
        TabPage10.Controls.Add(Panel369)
        TabPage10.Controls.Add(Label284)
        TabPage10.Controls.Add(Panel370)
        TabPage10.Controls.Add(Label285)
        TabPage10.Controls.Add(Label286)
        TabPage10.Controls.Add(Panel371)
        TabPage10.Controls.Add(Label287)
        TabPage10.Controls.Add(Panel372)
        TabPage10.Controls.Add(Panel358)
        TabPage10.Controls.Add(Label273)
        TabPage10.Controls.Add(Panel359)
        TabPage10.Controls.Add(Label274)
        TabPage10.Controls.Add(Panel360)
        TabPage10.Controls.Add(Label275)
        TabPage10.Controls.Add(Panel361)
        TabPage10.Controls.Add(Label276)
        TabPage10.Controls.Add(Panel362)
        TabPage10.Controls.Add(Label277)
        TabPage10.Controls.Add(Label278)
        TabPage10.Controls.Add(Panel363)
        TabPage10.Controls.Add(Label279)
        TabPage10.Controls.Add(Panel364)
        TabPage10.Controls.Add(Label280)
        TabPage10.Controls.Add(Panel365)
        TabPage10.Location = New System.Drawing.Point(4, 22)
        TabPage10.Name = "TabPage10"
        TabPage10.Padding = New System.Windows.Forms.Padding(3)
        TabPage10.Size = New System.Drawing.Size(767, 433)
        TabPage10.TabIndex = 2
        TabPage10.Text = "USB Input Control Status"
        TabPage10.UseVisualStyleBackColor = True
        '
        'Panel422
        '
        Panel422.Controls.Add(ShapeContainer401)
        Panel422.Location = New System.Drawing.Point(721, 390)
        Panel422.Name = "Panel422"
        Panel422.Size = New System.Drawing.Size(31, 14)
        Panel422.TabIndex = 390
        '
        'ShapeContainer401
        '
        ShapeContainer401.Location = New System.Drawing.Point(0, 0)
        ShapeContainer401.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer401.Name = "ShapeContainer401"
        ShapeContainer401.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCCOUT_OUT_HIZ})
        ShapeContainer401.Size = New System.Drawing.Size(31, 14)
        ShapeContainer401.TabIndex = 0
        ShapeContainer401.TabStop = False
        '
        'ovlCCOUT_OUT_HIZ
        '
        Me.ovlCCOUT_OUT_HIZ.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlCCOUT_OUT_HIZ.BackColor = System.Drawing.Color.Transparent
        Me.ovlCCOUT_OUT_HIZ.FalseColor = System.Drawing.Color.Empty
        Me.ovlCCOUT_OUT_HIZ.FillColor = System.Drawing.Color.White
        Me.ovlCCOUT_OUT_HIZ.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCCOUT_OUT_HIZ.HiddenInGUI = False
        Me.ovlCCOUT_OUT_HIZ.SettingIndex = 0
        Me.ovlCCOUT_OUT_HIZ.Location = New System.Drawing.Point(10, 2)
        Me.ovlCCOUT_OUT_HIZ.Name = "ovlCCOUT_OUT_HIZ"
        Me.ovlCCOUT_OUT_HIZ.NumOfBits = 0
        Me.ovlCCOUT_OUT_HIZ.PartFamilyList = Nothing
        Me.ovlCCOUT_OUT_HIZ.PartModule = Nothing
        Me.ovlCCOUT_OUT_HIZ.Register = CType(0, Long)
        Me.ovlCCOUT_OUT_HIZ.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCCOUT_OUT_HIZ.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlCCOUT_OUT_HIZ.Size = New System.Drawing.Size(10, 10)
        Me.ovlCCOUT_OUT_HIZ.StartingBit = 0
        Me.ovlCCOUT_OUT_HIZ.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCCOUT_OUT_HIZ.TrueColor = System.Drawing.Color.Empty
        '
        'Label337
        '
        Label337.Anchor = System.Windows.Forms.AnchorStyles.None
        Label337.AutoSize = True
        Label337.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label337.ForeColor = System.Drawing.Color.Maroon
        Label337.Location = New System.Drawing.Point(522, 390)
        Label337.Name = "Label337"
        Label337.Size = New System.Drawing.Size(108, 13)
        Label337.TabIndex = 389
        Label337.Text = "CCOUT_OUT_HIZ"
        Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel423
        '
        Panel423.Controls.Add(ShapeContainer402)
        Panel423.Location = New System.Drawing.Point(721, 375)
        Panel423.Name = "Panel423"
        Panel423.Size = New System.Drawing.Size(31, 14)
        Panel423.TabIndex = 388
        '
        'ShapeContainer402
        '
        ShapeContainer402.Location = New System.Drawing.Point(0, 0)
        ShapeContainer402.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer402.Name = "ShapeContainer402"
        ShapeContainer402.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCCOUT_OUT})
        ShapeContainer402.Size = New System.Drawing.Size(31, 14)
        ShapeContainer402.TabIndex = 0
        ShapeContainer402.TabStop = False
        '
        'ovlCCOUT_OUT
        '
        Me.ovlCCOUT_OUT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlCCOUT_OUT.BackColor = System.Drawing.Color.Transparent
        Me.ovlCCOUT_OUT.FalseColor = System.Drawing.Color.Empty
        Me.ovlCCOUT_OUT.FillColor = System.Drawing.Color.White
        Me.ovlCCOUT_OUT.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCCOUT_OUT.HiddenInGUI = False
        Me.ovlCCOUT_OUT.SettingIndex = 0
        Me.ovlCCOUT_OUT.Location = New System.Drawing.Point(10, 2)
        Me.ovlCCOUT_OUT.Name = "ovlCCOUT_OUT"
        Me.ovlCCOUT_OUT.NumOfBits = 0
        Me.ovlCCOUT_OUT.PartFamilyList = Nothing
        Me.ovlCCOUT_OUT.PartModule = Nothing
        Me.ovlCCOUT_OUT.Register = CType(0, Long)
        Me.ovlCCOUT_OUT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCCOUT_OUT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlCCOUT_OUT.Size = New System.Drawing.Size(10, 10)
        Me.ovlCCOUT_OUT.StartingBit = 0
        Me.ovlCCOUT_OUT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCCOUT_OUT.TrueColor = System.Drawing.Color.Empty
        '
        'Label338
        '
        Label338.Anchor = System.Windows.Forms.AnchorStyles.None
        Label338.AutoSize = True
        Label338.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label338.ForeColor = System.Drawing.Color.Maroon
        Label338.Location = New System.Drawing.Point(522, 374)
        Label338.Name = "Label338"
        Label338.Size = New System.Drawing.Size(168, 13)
        Label338.TabIndex = 387
        Label338.Text = "CC Pin Orientation Indicator"
        Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel424
        '
        Panel424.Controls.Add(ShapeContainer403)
        Panel424.Location = New System.Drawing.Point(721, 359)
        Panel424.Name = "Panel424"
        Panel424.Size = New System.Drawing.Size(31, 14)
        Panel424.TabIndex = 386
        '
        'ShapeContainer403
        '
        ShapeContainer403.Location = New System.Drawing.Point(0, 0)
        ShapeContainer403.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer403.Name = "ShapeContainer403"
        ShapeContainer403.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_VCONN_OVERCURR_STATUS})
        ShapeContainer403.Size = New System.Drawing.Size(31, 14)
        ShapeContainer403.TabIndex = 0
        ShapeContainer403.TabStop = False
        '
        'ovlTYPEC_VCONN_OVERCURR_STATUS
        '
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.SettingIndex = 0
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.Name = "ovlTYPEC_VCONN_OVERCURR_STATUS"
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.NumOfBits = 0
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.PartModule = Nothing
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.Register = CType(0, Long)
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.StartingBit = 0
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_VCONN_OVERCURR_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label339
        '
        Label339.Anchor = System.Windows.Forms.AnchorStyles.None
        Label339.AutoSize = True
        Label339.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label339.ForeColor = System.Drawing.Color.Maroon
        Label339.Location = New System.Drawing.Point(522, 358)
        Label339.Name = "Label339"
        Label339.Size = New System.Drawing.Size(177, 13)
        Label339.TabIndex = 385
        Label339.Text = "VCONN Overcurrent Detected"
        Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel425
        '
        Panel425.Controls.Add(ShapeContainer404)
        Panel425.Location = New System.Drawing.Point(721, 343)
        Panel425.Name = "Panel425"
        Panel425.Size = New System.Drawing.Size(31, 14)
        Panel425.TabIndex = 384
        '
        'ShapeContainer404
        '
        ShapeContainer404.Location = New System.Drawing.Point(0, 0)
        ShapeContainer404.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer404.Name = "ShapeContainer404"
        ShapeContainer404.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS})
        ShapeContainer404.Size = New System.Drawing.Size(31, 14)
        ShapeContainer404.TabIndex = 0
        ShapeContainer404.TabStop = False
        '
        'ovlTYPEC_UFP_AUDIO_ADAPT_STATUS
        '
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.SettingIndex = 0
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.Name = "ovlTYPEC_UFP_AUDIO_ADAPT_STATUS"
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.NumOfBits = 0
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.PartModule = Nothing
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.Register = CType(0, Long)
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.StartingBit = 0
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_UFP_AUDIO_ADAPT_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label340
        '
        Label340.Anchor = System.Windows.Forms.AnchorStyles.None
        Label340.AutoSize = True
        Label340.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label340.ForeColor = System.Drawing.Color.Maroon
        Label340.Location = New System.Drawing.Point(522, 343)
        Label340.Name = "Label340"
        Label340.Size = New System.Drawing.Size(218, 13)
        Label340.TabIndex = 383
        Label340.Text = "Audio Adapter Detected In UFP Mode"
        Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel426
        '
        Panel426.Controls.Add(ShapeContainer405)
        Panel426.Location = New System.Drawing.Point(721, 327)
        Panel426.Name = "Panel426"
        Panel426.Size = New System.Drawing.Size(31, 14)
        Panel426.TabIndex = 382
        '
        'ShapeContainer405
        '
        ShapeContainer405.Location = New System.Drawing.Point(0, 0)
        ShapeContainer405.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer405.Name = "ShapeContainer405"
        ShapeContainer405.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_DEBOUNCE_DONE_STATUS})
        ShapeContainer405.Size = New System.Drawing.Size(31, 14)
        ShapeContainer405.TabIndex = 0
        ShapeContainer405.TabStop = False
        '
        'ovlTYPEC_DEBOUNCE_DONE_STATUS
        '
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.SettingIndex = 0
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.Name = "ovlTYPEC_DEBOUNCE_DONE_STATUS"
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.NumOfBits = 0
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.PartModule = Nothing
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.Register = CType(0, Long)
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.StartingBit = 0
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_DEBOUNCE_DONE_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label341
        '
        Label341.Anchor = System.Windows.Forms.AnchorStyles.None
        Label341.AutoSize = True
        Label341.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label341.ForeColor = System.Drawing.Color.Maroon
        Label341.Location = New System.Drawing.Point(522, 327)
        Label341.Name = "Label341"
        Label341.Size = New System.Drawing.Size(238, 13)
        Label341.TabIndex = 381
        Label341.Text = "CC1/CC2 TCC (120ms) Debounce Done"
        Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label342
        '
        Label342.Anchor = System.Windows.Forms.AnchorStyles.None
        Label342.AutoSize = True
        Label342.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label342.ForeColor = System.Drawing.Color.Maroon
        Label342.Location = New System.Drawing.Point(522, 311)
        Label342.Name = "Label342"
        Label342.Size = New System.Drawing.Size(202, 13)
        Label342.TabIndex = 379
        Label342.Text = "VBUS Does Not Go High In 275ms"
        Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel427
        '
        Panel427.Controls.Add(ShapeContainer406)
        Panel427.Location = New System.Drawing.Point(721, 311)
        Panel427.Name = "Panel427"
        Panel427.Size = New System.Drawing.Size(31, 14)
        Panel427.TabIndex = 380
        '
        'ShapeContainer406
        '
        ShapeContainer406.Location = New System.Drawing.Point(0, 0)
        ShapeContainer406.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer406.Name = "ShapeContainer406"
        ShapeContainer406.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_VBUS_ERROR_STATUS})
        ShapeContainer406.Size = New System.Drawing.Size(31, 14)
        ShapeContainer406.TabIndex = 0
        ShapeContainer406.TabStop = False
        '
        'ovlTYPEC_VBUS_ERROR_STATUS
        '
        Me.ovlTYPEC_VBUS_ERROR_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_VBUS_ERROR_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_VBUS_ERROR_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_VBUS_ERROR_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_VBUS_ERROR_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_VBUS_ERROR_STATUS.SettingIndex = 0
        Me.ovlTYPEC_VBUS_ERROR_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_VBUS_ERROR_STATUS.Name = "ovlTYPEC_VBUS_ERROR_STATUS"
        Me.ovlTYPEC_VBUS_ERROR_STATUS.NumOfBits = 0
        Me.ovlTYPEC_VBUS_ERROR_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_VBUS_ERROR_STATUS.PartModule = Nothing
        Me.ovlTYPEC_VBUS_ERROR_STATUS.Register = CType(0, Long)
        Me.ovlTYPEC_VBUS_ERROR_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPEC_VBUS_ERROR_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_VBUS_ERROR_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_VBUS_ERROR_STATUS.StartingBit = 0
        Me.ovlTYPEC_VBUS_ERROR_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_VBUS_ERROR_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Label343
        '
        Label343.Anchor = System.Windows.Forms.AnchorStyles.None
        Label343.AutoSize = True
        Label343.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label343.ForeColor = System.Drawing.Color.Maroon
        Label343.Location = New System.Drawing.Point(522, 280)
        Label343.Name = "Label343"
        Label343.Size = New System.Drawing.Size(89, 13)
        Label343.TabIndex = 377
        Label343.Text = "UFP/DFP Mode"
        Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel428
        '
        Panel428.Controls.Add(ShapeContainer407)
        Panel428.Location = New System.Drawing.Point(721, 279)
        Panel428.Name = "Panel428"
        Panel428.Size = New System.Drawing.Size(31, 14)
        Panel428.TabIndex = 378
        '
        'ShapeContainer407
        '
        ShapeContainer407.Location = New System.Drawing.Point(0, 0)
        ShapeContainer407.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer407.Name = "ShapeContainer407"
        ShapeContainer407.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUFP_DFP_MODE})
        ShapeContainer407.Size = New System.Drawing.Size(31, 14)
        ShapeContainer407.TabIndex = 0
        ShapeContainer407.TabStop = False
        '
        'ovlUFP_DFP_MODE
        '
        Me.ovlUFP_DFP_MODE.BackColor = System.Drawing.Color.Transparent
        Me.ovlUFP_DFP_MODE.FalseColor = System.Drawing.Color.Empty
        Me.ovlUFP_DFP_MODE.FillColor = System.Drawing.Color.White
        Me.ovlUFP_DFP_MODE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUFP_DFP_MODE.HiddenInGUI = False
        Me.ovlUFP_DFP_MODE.SettingIndex = 0
        Me.ovlUFP_DFP_MODE.Location = New System.Drawing.Point(10, 2)
        Me.ovlUFP_DFP_MODE.Name = "ovlUFP_DFP_MODE"
        Me.ovlUFP_DFP_MODE.NumOfBits = 0
        Me.ovlUFP_DFP_MODE.PartFamilyList = Nothing
        Me.ovlUFP_DFP_MODE.PartModule = Nothing
        Me.ovlUFP_DFP_MODE.Register = CType(0, Long)
        Me.ovlUFP_DFP_MODE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUFP_DFP_MODE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUFP_DFP_MODE.Size = New System.Drawing.Size(10, 10)
        Me.ovlUFP_DFP_MODE.StartingBit = 0
        Me.ovlUFP_DFP_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUFP_DFP_MODE.TrueColor = System.Drawing.Color.Empty
        '
        'Label344
        '
        Label344.Anchor = System.Windows.Forms.AnchorStyles.None
        Label344.AutoSize = True
        Label344.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label344.ForeColor = System.Drawing.Color.Maroon
        Label344.Location = New System.Drawing.Point(522, 295)
        Label344.Name = "Label344"
        Label344.Size = New System.Drawing.Size(76, 13)
        Label344.TabIndex = 375
        Label344.Text = "USBIN > 1V"
        Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel429
        '
        Panel429.Controls.Add(ShapeContainer408)
        Panel429.Location = New System.Drawing.Point(721, 295)
        Panel429.Name = "Panel429"
        Panel429.Size = New System.Drawing.Size(31, 14)
        Panel429.TabIndex = 376
        '
        'ShapeContainer408
        '
        ShapeContainer408.Location = New System.Drawing.Point(0, 0)
        ShapeContainer408.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer408.Name = "ShapeContainer408"
        ShapeContainer408.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_VBUS_STATUS})
        ShapeContainer408.Size = New System.Drawing.Size(31, 14)
        ShapeContainer408.TabIndex = 0
        ShapeContainer408.TabStop = False
        '
        'ovlTYPEC_VBUS_STATUS
        '
        Me.ovlTYPEC_VBUS_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_VBUS_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_VBUS_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_VBUS_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_VBUS_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_VBUS_STATUS.SettingIndex = 0
        Me.ovlTYPEC_VBUS_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_VBUS_STATUS.Name = "ovlTYPEC_VBUS_STATUS"
        Me.ovlTYPEC_VBUS_STATUS.NumOfBits = 0
        Me.ovlTYPEC_VBUS_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_VBUS_STATUS.PartModule = Nothing
        Me.ovlTYPEC_VBUS_STATUS.Register = CType(0, Long)
        Me.ovlTYPEC_VBUS_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPEC_VBUS_STATUS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_VBUS_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_VBUS_STATUS.StartingBit = 0
        Me.ovlTYPEC_VBUS_STATUS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_VBUS_STATUS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel414
        '
        Panel414.Controls.Add(ShapeContainer393)
        Panel414.Location = New System.Drawing.Point(721, 253)
        Panel414.Name = "Panel414"
        Panel414.Size = New System.Drawing.Size(31, 14)
        Panel414.TabIndex = 374
        '
        'ShapeContainer393
        '
        ShapeContainer393.Location = New System.Drawing.Point(0, 0)
        ShapeContainer393.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer393.Name = "ShapeContainer393"
        ShapeContainer393.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlU_USB_FLOAT2})
        ShapeContainer393.Size = New System.Drawing.Size(31, 14)
        ShapeContainer393.TabIndex = 0
        ShapeContainer393.TabStop = False
        '
        'ovlU_USB_FLOAT2
        '
        Me.ovlU_USB_FLOAT2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlU_USB_FLOAT2.BackColor = System.Drawing.Color.Transparent
        Me.ovlU_USB_FLOAT2.FalseColor = System.Drawing.Color.Empty
        Me.ovlU_USB_FLOAT2.FillColor = System.Drawing.Color.White
        Me.ovlU_USB_FLOAT2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlU_USB_FLOAT2.HiddenInGUI = False
        Me.ovlU_USB_FLOAT2.SettingIndex = 0
        Me.ovlU_USB_FLOAT2.Location = New System.Drawing.Point(10, 2)
        Me.ovlU_USB_FLOAT2.Name = "ovlU_USB_FLOAT2"
        Me.ovlU_USB_FLOAT2.NumOfBits = 0
        Me.ovlU_USB_FLOAT2.PartFamilyList = Nothing
        Me.ovlU_USB_FLOAT2.PartModule = Nothing
        Me.ovlU_USB_FLOAT2.Register = CType(0, Long)
        Me.ovlU_USB_FLOAT2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlU_USB_FLOAT2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlU_USB_FLOAT2.Size = New System.Drawing.Size(10, 10)
        Me.ovlU_USB_FLOAT2.StartingBit = 0
        Me.ovlU_USB_FLOAT2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlU_USB_FLOAT2.TrueColor = System.Drawing.Color.Empty
        '
        'Label329
        '
        Label329.Anchor = System.Windows.Forms.AnchorStyles.None
        Label329.AutoSize = True
        Label329.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label329.ForeColor = System.Drawing.Color.Maroon
        Label329.Location = New System.Drawing.Point(522, 253)
        Label329.Name = "Label329"
        Label329.Size = New System.Drawing.Size(149, 13)
        Label329.TabIndex = 373
        Label329.Text = "More Than 777K On CC1"
        Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel415
        '
        Panel415.Controls.Add(ShapeContainer394)
        Panel415.Location = New System.Drawing.Point(721, 238)
        Panel415.Name = "Panel415"
        Panel415.Size = New System.Drawing.Size(31, 14)
        Panel415.TabIndex = 372
        '
        'ShapeContainer394
        '
        ShapeContainer394.Location = New System.Drawing.Point(0, 0)
        ShapeContainer394.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer394.Name = "ShapeContainer394"
        ShapeContainer394.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlU_USB_FMB2})
        ShapeContainer394.Size = New System.Drawing.Size(31, 14)
        ShapeContainer394.TabIndex = 0
        ShapeContainer394.TabStop = False
        '
        'ovlU_USB_FMB2
        '
        Me.ovlU_USB_FMB2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlU_USB_FMB2.BackColor = System.Drawing.Color.Transparent
        Me.ovlU_USB_FMB2.FalseColor = System.Drawing.Color.Empty
        Me.ovlU_USB_FMB2.FillColor = System.Drawing.Color.White
        Me.ovlU_USB_FMB2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlU_USB_FMB2.HiddenInGUI = False
        Me.ovlU_USB_FMB2.SettingIndex = 0
        Me.ovlU_USB_FMB2.Location = New System.Drawing.Point(10, 2)
        Me.ovlU_USB_FMB2.Name = "ovlU_USB_FMB2"
        Me.ovlU_USB_FMB2.NumOfBits = 0
        Me.ovlU_USB_FMB2.PartFamilyList = Nothing
        Me.ovlU_USB_FMB2.PartModule = Nothing
        Me.ovlU_USB_FMB2.Register = CType(0, Long)
        Me.ovlU_USB_FMB2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlU_USB_FMB2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlU_USB_FMB2.Size = New System.Drawing.Size(10, 10)
        Me.ovlU_USB_FMB2.StartingBit = 0
        Me.ovlU_USB_FMB2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlU_USB_FMB2.TrueColor = System.Drawing.Color.Empty
        '
        'Label330
        '
        Label330.Anchor = System.Windows.Forms.AnchorStyles.None
        Label330.AutoSize = True
        Label330.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label330.ForeColor = System.Drawing.Color.Maroon
        Label330.Location = New System.Drawing.Point(522, 237)
        Label330.Name = "Label330"
        Label330.Size = New System.Drawing.Size(93, 13)
        Label330.TabIndex = 371
        Label330.Text = "Factory Mode 2"
        Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel416
        '
        Panel416.Controls.Add(ShapeContainer395)
        Panel416.Location = New System.Drawing.Point(721, 222)
        Panel416.Name = "Panel416"
        Panel416.Size = New System.Drawing.Size(31, 14)
        Panel416.TabIndex = 370
        '
        'ShapeContainer395
        '
        ShapeContainer395.Location = New System.Drawing.Point(0, 0)
        ShapeContainer395.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer395.Name = "ShapeContainer395"
        ShapeContainer395.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlU_USB_FLOAT1})
        ShapeContainer395.Size = New System.Drawing.Size(31, 14)
        ShapeContainer395.TabIndex = 0
        ShapeContainer395.TabStop = False
        '
        'ovlU_USB_FLOAT1
        '
        Me.ovlU_USB_FLOAT1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlU_USB_FLOAT1.BackColor = System.Drawing.Color.Transparent
        Me.ovlU_USB_FLOAT1.FalseColor = System.Drawing.Color.Empty
        Me.ovlU_USB_FLOAT1.FillColor = System.Drawing.Color.White
        Me.ovlU_USB_FLOAT1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlU_USB_FLOAT1.HiddenInGUI = False
        Me.ovlU_USB_FLOAT1.SettingIndex = 0
        Me.ovlU_USB_FLOAT1.Location = New System.Drawing.Point(10, 2)
        Me.ovlU_USB_FLOAT1.Name = "ovlU_USB_FLOAT1"
        Me.ovlU_USB_FLOAT1.NumOfBits = 0
        Me.ovlU_USB_FLOAT1.PartFamilyList = Nothing
        Me.ovlU_USB_FLOAT1.PartModule = Nothing
        Me.ovlU_USB_FLOAT1.Register = CType(0, Long)
        Me.ovlU_USB_FLOAT1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlU_USB_FLOAT1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlU_USB_FLOAT1.Size = New System.Drawing.Size(10, 10)
        Me.ovlU_USB_FLOAT1.StartingBit = 0
        Me.ovlU_USB_FLOAT1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlU_USB_FLOAT1.TrueColor = System.Drawing.Color.Empty
        '
        'Label331
        '
        Label331.Anchor = System.Windows.Forms.AnchorStyles.None
        Label331.AutoSize = True
        Label331.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label331.ForeColor = System.Drawing.Color.Maroon
        Label331.Location = New System.Drawing.Point(522, 221)
        Label331.Name = "Label331"
        Label331.Size = New System.Drawing.Size(112, 13)
        Label331.TabIndex = 369
        Label331.Text = "210k-238l On CC1"
        Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel417
        '
        Panel417.Controls.Add(ShapeContainer396)
        Panel417.Location = New System.Drawing.Point(721, 206)
        Panel417.Name = "Panel417"
        Panel417.Size = New System.Drawing.Size(31, 14)
        Panel417.TabIndex = 368
        '
        'ShapeContainer396
        '
        ShapeContainer396.Location = New System.Drawing.Point(0, 0)
        ShapeContainer396.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer396.Name = "ShapeContainer396"
        ShapeContainer396.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlU_USB_FMB1})
        ShapeContainer396.Size = New System.Drawing.Size(31, 14)
        ShapeContainer396.TabIndex = 0
        ShapeContainer396.TabStop = False
        '
        'ovlU_USB_FMB1
        '
        Me.ovlU_USB_FMB1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlU_USB_FMB1.BackColor = System.Drawing.Color.Transparent
        Me.ovlU_USB_FMB1.FalseColor = System.Drawing.Color.Empty
        Me.ovlU_USB_FMB1.FillColor = System.Drawing.Color.White
        Me.ovlU_USB_FMB1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlU_USB_FMB1.HiddenInGUI = False
        Me.ovlU_USB_FMB1.SettingIndex = 0
        Me.ovlU_USB_FMB1.Location = New System.Drawing.Point(10, 2)
        Me.ovlU_USB_FMB1.Name = "ovlU_USB_FMB1"
        Me.ovlU_USB_FMB1.NumOfBits = 0
        Me.ovlU_USB_FMB1.PartFamilyList = Nothing
        Me.ovlU_USB_FMB1.PartModule = Nothing
        Me.ovlU_USB_FMB1.Register = CType(0, Long)
        Me.ovlU_USB_FMB1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlU_USB_FMB1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlU_USB_FMB1.Size = New System.Drawing.Size(10, 10)
        Me.ovlU_USB_FMB1.StartingBit = 0
        Me.ovlU_USB_FMB1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlU_USB_FMB1.TrueColor = System.Drawing.Color.Empty
        '
        'Label332
        '
        Label332.Anchor = System.Windows.Forms.AnchorStyles.None
        Label332.AutoSize = True
        Label332.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label332.ForeColor = System.Drawing.Color.Maroon
        Label332.Location = New System.Drawing.Point(522, 206)
        Label332.Name = "Label332"
        Label332.Size = New System.Drawing.Size(93, 13)
        Label332.TabIndex = 367
        Label332.Text = "Factory Mode 1"
        Label332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel418
        '
        Panel418.Controls.Add(ShapeContainer397)
        Panel418.Location = New System.Drawing.Point(721, 190)
        Panel418.Name = "Panel418"
        Panel418.Size = New System.Drawing.Size(31, 14)
        Panel418.TabIndex = 366
        '
        'ShapeContainer397
        '
        ShapeContainer397.Location = New System.Drawing.Point(0, 0)
        ShapeContainer397.Margin = New System.Windows.Forms.Padding(0)
        ShapeContainer397.Name = "ShapeContainer397"
        ShapeContainer397.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlU_USB_GROUND})
        ShapeContainer397.Size = New System.Drawing.Size(31, 14)
        ShapeContainer397.TabIndex = 0
        ShapeContainer397.TabStop = False
        '
        'ovlU_USB_GROUND
        '
        Me.ovlU_USB_GROUND.BackColor = System.Drawing.Color.Transparent
        Me.ovlU_USB_GROUND.FalseColor = System.Drawing.Color.Empty
        Me.ovlU_USB_GROUND.FillColor = System.Drawing.Color.White
        Me.ovlU_USB_GROUND.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlU_USB_GROUND.HiddenInGUI = False
        Me.ovlU_USB_GROUND.SettingIndex = 0
        Me.ovlU_USB_GROUND.Location = New System.Drawing.Point(10, 2)
        Me.ovlU_USB_GROUND.Name = "ovlU_USB_GROUND"
        Me.ovlU_USB_GROUND.NumOfBits = 0
        Me.ovlU_USB_GROUND.PartFamilyList = Nothing
        Me.ovlU_USB_GROUND.PartModule = Nothing
        Me.ovlU_USB_GROUND.Register = CType(0, Long)
        Me.ovlU_USB_GROUND.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlU_USB_GROUND.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlU_USB_GROUND.Size = New System.Drawing.Size(10, 10)
        Me.ovlU_USB_GROUND.StartingBit = 0
        Me.ovlU_USB_GROUND.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlU_USB_GROUND.TrueColor = System.Drawing.Color.Empty
        '
        'Label333
        '
        Label333.Anchor = System.Windows.Forms.AnchorStyles.None
        Label333.AutoSize = True
        Label333.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
