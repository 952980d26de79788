Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.   
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart51()
        Label43.Text = "Non-compliant Type-A to Type-C Legacy Cable Detected"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel41.Controls.Add(Me.ShapeContainer15)
        Panel41.Location = New System.Drawing.Point(486, 97)
        Panel41.Name = "Panel41"
        Panel41.Size = New System.Drawing.Size(31, 14)
        Panel41.TabIndex = 280
        Me.ShapeContainer15.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer15.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer15.Name = "ShapeContainer15"
        Me.ShapeContainer15.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPEC_LEGACY_CABLE_STATUS})
        Me.ShapeContainer15.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer15.TabIndex = 0
        Me.ShapeContainer15.TabStop = False
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.FillColor = System.Drawing.Color.White
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.HiddenInGUI = False
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.SettingIndex = 0
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.Location = New System.Drawing.Point(10, 2)
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.Name = "ovlTYPEC_LEGACY_CABLE_STATUS"
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.NumOfBits = 0
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.PartFamilyList = Nothing
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.PartModule = Nothing
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.Register = CType(0, Long)
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.Size = New System.Drawing.Size(10, 10)
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.StartingBit = 0
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPEC_LEGACY_CABLE_STATUS.TrueColor = System.Drawing.Color.Empty
        Label44.Anchor = System.Windows.Forms.AnchorStyles.None
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = System.Drawing.Color.Maroon
        Label44.Location = New System.Drawing.Point(30, 96)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(243, 13)
        Label44.TabIndex = 279
        Label44.Text = "Type-A to Type-C Legacy Cable Detected"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel42.Controls.Add(Me.ShapeContainer16)
        Panel42.Location = New System.Drawing.Point(486, 81)
        Panel42.Name = "Panel42"
        Panel42.Size = New System.Drawing.Size(31, 14)
        Panel42.TabIndex = 278
        Me.ShapeContainer16.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer16.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer16.Name = "ShapeContainer16"
        Me.ShapeContainer16.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTIMER_STAGE_2})
        Me.ShapeContainer16.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer16.TabIndex = 0
        Me.ShapeContainer16.TabStop = False
        Me.ovlTIMER_STAGE_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTIMER_STAGE_2.BackColor = System.Drawing.Color.Transparent
        Me.ovlTIMER_STAGE_2.FalseColor = System.Drawing.Color.Empty
        Me.ovlTIMER_STAGE_2.FillColor = System.Drawing.Color.White
        Me.ovlTIMER_STAGE_2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTIMER_STAGE_2.HiddenInGUI = False
        Me.ovlTIMER_STAGE_2.SettingIndex = 0
        Me.ovlTIMER_STAGE_2.Location = New System.Drawing.Point(10, 2)
        Me.ovlTIMER_STAGE_2.Name = "ovlTIMER_STAGE_2"
        Me.ovlTIMER_STAGE_2.NumOfBits = 0
        Me.ovlTIMER_STAGE_2.PartFamilyList = Nothing
        Me.ovlTIMER_STAGE_2.PartModule = Nothing
        Me.ovlTIMER_STAGE_2.Register = CType(0, Long)
        Me.ovlTIMER_STAGE_2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTIMER_STAGE_2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTIMER_STAGE_2.Size = New System.Drawing.Size(10, 10)
        Me.ovlTIMER_STAGE_2.StartingBit = 0
        Me.ovlTIMER_STAGE_2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTIMER_STAGE_2.TrueColor = System.Drawing.Color.Empty
        Label45.Anchor = System.Windows.Forms.AnchorStyles.None
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.Color.Maroon
        Label45.Location = New System.Drawing.Point(30, 81)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(196, 13)
        Label45.TabIndex = 277
        Label45.Text = "TCC Debounce Timer Stage bit 1"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel43.Controls.Add(Me.ShapeContainer17)
        Panel43.Location = New System.Drawing.Point(486, 65)
        Panel43.Name = "Panel43"
        Panel43.Size = New System.Drawing.Size(31, 14)
        Panel43.TabIndex = 276
        Me.ShapeContainer17.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer17.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer17.Name = "ShapeContainer17"
        Me.ShapeContainer17.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTRY_SINK_FAILED})
        Me.ShapeContainer17.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer17.TabIndex = 0
        Me.ShapeContainer17.TabStop = False
        Me.ovlTRY_SINK_FAILED.BackColor = System.Drawing.Color.Transparent
        Me.ovlTRY_SINK_FAILED.FalseColor = System.Drawing.Color.Empty
        Me.ovlTRY_SINK_FAILED.FillColor = System.Drawing.Color.White
        Me.ovlTRY_SINK_FAILED.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTRY_SINK_FAILED.HiddenInGUI = False
        Me.ovlTRY_SINK_FAILED.SettingIndex = 0
        Me.ovlTRY_SINK_FAILED.Location = New System.Drawing.Point(10, 2)
        Me.ovlTRY_SINK_FAILED.Name = "ovlTRY_SINK_FAILED"
        Me.ovlTRY_SINK_FAILED.NumOfBits = 0
        Me.ovlTRY_SINK_FAILED.PartFamilyList = Nothing
        Me.ovlTRY_SINK_FAILED.PartModule = Nothing
        Me.ovlTRY_SINK_FAILED.Register = CType(0, Long)
        Me.ovlTRY_SINK_FAILED.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTRY_SINK_FAILED.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTRY_SINK_FAILED.Size = New System.Drawing.Size(10, 10)
        Me.ovlTRY_SINK_FAILED.StartingBit = 0
        Me.ovlTRY_SINK_FAILED.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTRY_SINK_FAILED.TrueColor = System.Drawing.Color.Empty
        Label66.Anchor = System.Windows.Forms.AnchorStyles.None
        Label66.AutoSize = True
        Label66.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label66.ForeColor = System.Drawing.Color.Maroon
        Label66.Location = New System.Drawing.Point(30, 65)
        Label66.Name = "Label66"
        Label66.Size = New System.Drawing.Size(234, 13)
        Label66.TabIndex = 275
        Label66.Text = "No SRC Detected During TRY.SNK State"
        Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label81.Anchor = System.Windows.Forms.AnchorStyles.None
        Label81.AutoSize = True
        Label81.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label81.ForeColor = System.Drawing.Color.Maroon
        Label81.Location = New System.Drawing.Point(30, 49)
        Label81.Name = "Label81"
        Label81.Size = New System.Drawing.Size(234, 13)
        Label81.TabIndex = 273
        Label81.Text = "No SNK Detected During TRY.SRC State"
        Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel44.Controls.Add(Me.ShapeContainer18)
        Panel44.Location = New System.Drawing.Point(486, 49)
        Panel44.Name = "Panel44"
        Panel44.Size = New System.Drawing.Size(31, 14)
        Panel44.TabIndex = 274
        Me.ShapeContainer18.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer18.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer18.Name = "ShapeContainer18"
        Me.ShapeContainer18.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTRY_SOURCE_FAILED})
        Me.ShapeContainer18.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer18.TabIndex = 0
        Me.ShapeContainer18.TabStop = False
        Me.ovlTRY_SOURCE_FAILED.BackColor = System.Drawing.Color.Transparent
        Me.ovlTRY_SOURCE_FAILED.FalseColor = System.Drawing.Color.Empty
        Me.ovlTRY_SOURCE_FAILED.FillColor = System.Drawing.Color.White
        Me.ovlTRY_SOURCE_FAILED.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTRY_SOURCE_FAILED.HiddenInGUI = False
        Me.ovlTRY_SOURCE_FAILED.SettingIndex = 0
        Me.ovlTRY_SOURCE_FAILED.Location = New System.Drawing.Point(10, 2)
        Me.ovlTRY_SOURCE_FAILED.Name = "ovlTRY_SOURCE_FAILED"
        Me.ovlTRY_SOURCE_FAILED.NumOfBits = 0
        Me.ovlTRY_SOURCE_FAILED.PartFamilyList = Nothing
        Me.ovlTRY_SOURCE_FAILED.PartModule = Nothing
        Me.ovlTRY_SOURCE_FAILED.Register = CType(0, Long)
        Me.ovlTRY_SOURCE_FAILED.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTRY_SOURCE_FAILED.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTRY_SOURCE_FAILED.Size = New System.Drawing.Size(10, 10)
        Me.ovlTRY_SOURCE_FAILED.StartingBit = 0
        Me.ovlTRY_SOURCE_FAILED.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTRY_SOURCE_FAILED.TrueColor = System.Drawing.Color.Empty
        Label86.Anchor = System.Windows.Forms.AnchorStyles.None
        Label86.AutoSize = True
        Label86.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label86.ForeColor = System.Drawing.Color.Maroon
        Label86.Location = New System.Drawing.Point(30, 18)
        Label86.Name = "Label86"
        Label86.Size = New System.Drawing.Size(203, 13)
        Label86.TabIndex = 271
        Label86.Text = "HVDCP Detection Timeout Expired"
        Label86.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel46.Controls.Add(Me.ShapeContainer19)
        Panel46.Location = New System.Drawing.Point(486, 17)
        Panel46.Name = "Panel46"
        Panel46.Size = New System.Drawing.Size(31, 14)
        Panel46.TabIndex = 272
        Me.ShapeContainer19.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer19.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer19.Name = "ShapeContainer19"
        Me.ShapeContainer19.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlHVDCPCheckTimeout})
        Me.ShapeContainer19.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer19.TabIndex = 0
        Me.ShapeContainer19.TabStop = False
        Me.ovlHVDCPCheckTimeout.BackColor = System.Drawing.Color.Transparent
        Me.ovlHVDCPCheckTimeout.FalseColor = System.Drawing.Color.Empty
        Me.ovlHVDCPCheckTimeout.FillColor = System.Drawing.Color.White
        Me.ovlHVDCPCheckTimeout.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlHVDCPCheckTimeout.HiddenInGUI = False
        Me.ovlHVDCPCheckTimeout.SettingIndex = 0
        Me.ovlHVDCPCheckTimeout.Location = New System.Drawing.Point(10, 2)
        Me.ovlHVDCPCheckTimeout.Name = "ovlHVDCPCheckTimeout"
        Me.ovlHVDCPCheckTimeout.NumOfBits = 0
        Me.ovlHVDCPCheckTimeout.PartFamilyList = Nothing
        Me.ovlHVDCPCheckTimeout.PartModule = Nothing
        Me.ovlHVDCPCheckTimeout.Register = CType(0, Long)
        Me.ovlHVDCPCheckTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlHVDCPCheckTimeout.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlHVDCPCheckTimeout.Size = New System.Drawing.Size(10, 10)
        Me.ovlHVDCPCheckTimeout.StartingBit = 0
        Me.ovlHVDCPCheckTimeout.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlHVDCPCheckTimeout.TrueColor = System.Drawing.Color.Empty
        Label139.Anchor = System.Windows.Forms.AnchorStyles.None
        Label139.AutoSize = True
        Label139.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label139.ForeColor = System.Drawing.Color.Maroon
        Label139.Location = New System.Drawing.Point(30, 33)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(207, 13)
        Label139.TabIndex = 269
        Label139.Text = "DFP mode - RA/OPEN on CC1/CC2"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Panel47.Controls.Add(Me.ShapeContainer20)
        Panel47.Location = New System.Drawing.Point(486, 33)
        Panel47.Name = "Panel47"
        Panel47.Size = New System.Drawing.Size(31, 14)
        Panel47.TabIndex = 270
        Me.ShapeContainer20.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer20.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer20.Name = "ShapeContainer20"
        Me.ShapeContainer20.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDFPRAOpen})
        Me.ShapeContainer20.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer20.TabIndex = 0
        Me.ShapeContainer20.TabStop = False
        Me.ovlDFPRAOpen.BackColor = System.Drawing.Color.Transparent
        Me.ovlDFPRAOpen.FalseColor = System.Drawing.Color.Empty
        Me.ovlDFPRAOpen.FillColor = System.Drawing.Color.White
        Me.ovlDFPRAOpen.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDFPRAOpen.HiddenInGUI = False
        Me.ovlDFPRAOpen.SettingIndex = 0
        Me.ovlDFPRAOpen.Location = New System.Drawing.Point(10, 2)
        Me.ovlDFPRAOpen.Name = "ovlDFPRAOpen"
        Me.ovlDFPRAOpen.NumOfBits = 0
        Me.ovlDFPRAOpen.PartFamilyList = Nothing
        Me.ovlDFPRAOpen.PartModule = Nothing
        Me.ovlDFPRAOpen.Register = CType(0, Long)
        Me.ovlDFPRAOpen.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDFPRAOpen.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDFPRAOpen.Size = New System.Drawing.Size(10, 10)
        Me.ovlDFPRAOpen.StartingBit = 0
        Me.ovlDFPRAOpen.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDFPRAOpen.TrueColor = System.Drawing.Color.Empty
        cmdDisableVolatileWrites.ForeColor = System.Drawing.Color.Maroon
        cmdDisableVolatileWrites.Location = New System.Drawing.Point(632, 516)
        cmdDisableVolatileWrites.Name = "cmdDisableVolatileWrites"
        cmdDisableVolatileWrites.Size = New System.Drawing.Size(152, 28)
        cmdDisableVolatileWrites.TabIndex = 105
        cmdDisableVolatileWrites.Text = "Disable Volatile Writes"
        cmdDisableVolatileWrites.UseVisualStyleBackColor = True
        cmdDisableVolatileWrites.Visible = False
        tabTrim.Controls.Add(Me.grpTestModes)
        tabTrim.Location = New System.Drawing.Point(4, 44)
        tabTrim.Name = "tabTrim"
        tabTrim.Size = New System.Drawing.Size(788, 518)
        tabTrim.TabIndex = 17
        tabTrim.Text = "Test Modes"
        tabTrim.UseVisualStyleBackColor = True
        grpTestModes.Controls.Add(Me.GroupBox1)
        grpTestModes.Controls.Add(Me.lblTMStatus)
        grpTestModes.Controls.Add(Me.cmdTMReadStatus)
        grpTestModes.Controls.Add(Me.cmdTMRoute)
        grpTestModes.Controls.Add(Me.cboTMSignalAnalogInput)
        grpTestModes.Controls.Add(Me.Label9)
        grpTestModes.Location = New System.Drawing.Point(11, 3)
        grpTestModes.Name = "grpTestModes"
        grpTestModes.Size = New System.Drawing.Size(765, 503)
        grpTestModes.TabIndex = 0
        grpTestModes.TabStop = False
        GroupBox1.Controls.Add(Me.cmdDTESTtoPin)
        GroupBox1.Controls.Add(Me.Panel25)
        GroupBox1.Controls.Add(Me.Panel23)
        GroupBox1.Controls.Add(Me.Panel20)
        GroupBox1.Controls.Add(Me.Panel8)
        GroupBox1.Location = New System.Drawing.Point(11, 129)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(421, 332)
        GroupBox1.TabIndex = 5
        GroupBox1.TabStop = False
        GroupBox1.Text = "DTEST Output to Pin Selection"
        cmdDTESTtoPin.Location = New System.Drawing.Point(152, 288)
        cmdDTESTtoPin.Name = "cmdDTESTtoPin"
        cmdDTESTtoPin.Size = New System.Drawing.Size(151, 23)
        cmdDTESTtoPin.TabIndex = 4
        cmdDTESTtoPin.Text = "Route DTEST to Pin"
        cmdDTESTtoPin.UseVisualStyleBackColor = True
        Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel25.Controls.Add(Me.optCHGLED4)
        Panel25.Controls.Add(Me.optCHGLED2)
        Panel25.Controls.Add(Me.optCHGLED3)
        Panel25.Controls.Add(Me.optCHGLED1)
        Panel25.Location = New System.Drawing.Point(233, 157)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(169, 115)
        Panel25.TabIndex = 3
        optCHGLED4.AutoSize = True
        optCHGLED4.Location = New System.Drawing.Point(15, 85)
        optCHGLED4.Name = "optCHGLED4"
        optCHGLED4.Size = New System.Drawing.Size(147, 17)
        optCHGLED4.TabIndex = 3
        optCHGLED4.Text = "DTEST4 on CHG_LED"
        optCHGLED4.UseVisualStyleBackColor = True
        optCHGLED2.AutoSize = True
        optCHGLED2.Location = New System.Drawing.Point(15, 39)
        optCHGLED2.Name = "optCHGLED2"
        optCHGLED2.Size = New System.Drawing.Size(147, 17)
        optCHGLED2.TabIndex = 1
        optCHGLED2.Text = "DTEST2 on CHG_LED"
        optCHGLED2.UseVisualStyleBackColor = True
        optCHGLED3.AutoSize = True
        optCHGLED3.Location = New System.Drawing.Point(15, 62)
        optCHGLED3.Name = "optCHGLED3"
        optCHGLED3.Size = New System.Drawing.Size(147, 17)
        optCHGLED3.TabIndex = 2
        optCHGLED3.Text = "DTEST3 on CHG_LED"
        optCHGLED3.UseVisualStyleBackColor = True
        optCHGLED1.AutoSize = True
        optCHGLED1.Checked = True
        optCHGLED1.Location = New System.Drawing.Point(15, 16)
        optCHGLED1.Name = "optCHGLED1"
        optCHGLED1.Size = New System.Drawing.Size(147, 17)
        optCHGLED1.TabIndex = 0
        optCHGLED1.TabStop = True
        optCHGLED1.Text = "DTEST1 on CHG_LED"
        optCHGLED1.UseVisualStyleBackColor = True
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(Me.optWIPWRRSTN4)
        Panel23.Controls.Add(Me.optWIPWRRSTN2)
        Panel23.Controls.Add(Me.optWIPWRRSTN3)
        Panel23.Controls.Add(Me.optWIPWRRSTN1)
        Panel23.Location = New System.Drawing.Point(14, 157)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(199, 115)
        Panel23.TabIndex = 2
        optWIPWRRSTN4.AutoSize = True
        optWIPWRRSTN4.Location = New System.Drawing.Point(15, 85)
        optWIPWRRSTN4.Name = "optWIPWRRSTN4"
        optWIPWRRSTN4.Size = New System.Drawing.Size(179, 17)
        optWIPWRRSTN4.TabIndex = 3
        optWIPWRRSTN4.Text = "DTEST4 on WIPWR_RST_N"
        optWIPWRRSTN4.UseVisualStyleBackColor = True
        optWIPWRRSTN2.AutoSize = True
        optWIPWRRSTN2.Location = New System.Drawing.Point(15, 39)
        optWIPWRRSTN2.Name = "optWIPWRRSTN2"
        optWIPWRRSTN2.Size = New System.Drawing.Size(179, 17)
        optWIPWRRSTN2.TabIndex = 1
        optWIPWRRSTN2.Text = "DTEST2 on WIPWR_RST_N"
        optWIPWRRSTN2.UseVisualStyleBackColor = True
        optWIPWRRSTN3.AutoSize = True
        optWIPWRRSTN3.Location = New System.Drawing.Point(15, 62)
        optWIPWRRSTN3.Name = "optWIPWRRSTN3"
        optWIPWRRSTN3.Size = New System.Drawing.Size(179, 17)
        optWIPWRRSTN3.TabIndex = 2
        optWIPWRRSTN3.Text = "DTEST3 on WIPWR_RST_N"
        optWIPWRRSTN3.UseVisualStyleBackColor = True
        optWIPWRRSTN1.AutoSize = True
        optWIPWRRSTN1.Checked = True
        optWIPWRRSTN1.Location = New System.Drawing.Point(15, 16)
        optWIPWRRSTN1.Name = "optWIPWRRSTN1"
        optWIPWRRSTN1.Size = New System.Drawing.Size(179, 17)
        optWIPWRRSTN1.TabIndex = 0
        optWIPWRRSTN1.TabStop = True
        optWIPWRRSTN1.Text = "DTEST1 on WIPWR_RST_N"
        optWIPWRRSTN1.UseVisualStyleBackColor = True
        Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel20.Controls.Add(Me.optBATOCP4)
        Panel20.Controls.Add(Me.optBATOCP2)
        Panel20.Controls.Add(Me.optBATOCP3)
        Panel20.Controls.Add(Me.optBATOCP1)
        Panel20.Location = New System.Drawing.Point(233, 29)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(169, 115)
        Panel20.TabIndex = 1
        optBATOCP4.AutoSize = True
        optBATOCP4.Location = New System.Drawing.Point(15, 85)
        optBATOCP4.Name = "optBATOCP4"
        optBATOCP4.Size = New System.Drawing.Size(146, 17)
        optBATOCP4.TabIndex = 3
        optBATOCP4.Text = "DTEST4 on BAT_OCP"
        optBATOCP4.UseVisualStyleBackColor = True
        optBATOCP2.AutoSize = True
        optBATOCP2.Location = New System.Drawing.Point(15, 39)
        optBATOCP2.Name = "optBATOCP2"
        optBATOCP2.Size = New System.Drawing.Size(146, 17)
        optBATOCP2.TabIndex = 1
        optBATOCP2.Text = "DTEST2 on BAT_OCP"
        optBATOCP2.UseVisualStyleBackColor = True
        optBATOCP3.AutoSize = True
        optBATOCP3.Location = New System.Drawing.Point(15, 62)
        optBATOCP3.Name = "optBATOCP3"
        optBATOCP3.Size = New System.Drawing.Size(146, 17)
        optBATOCP3.TabIndex = 2
        optBATOCP3.Text = "DTEST3 on BAT_OCP"
        optBATOCP3.UseVisualStyleBackColor = True
        optBATOCP1.AutoSize = True
        optBATOCP1.Checked = True
        optBATOCP1.Location = New System.Drawing.Point(15, 16)
        optBATOCP1.Name = "optBATOCP1"
        optBATOCP1.Size = New System.Drawing.Size(146, 17)
        optBATOCP1.TabIndex = 0
        optBATOCP1.TabStop = True
        optBATOCP1.Text = "DTEST1 on BAT_OCP"
        optBATOCP1.UseVisualStyleBackColor = True
        Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel8.Controls.Add(Me.optUSBPHYON4)
        Panel8.Controls.Add(Me.optUSBPHYON2)
        Panel8.Controls.Add(Me.optUSBPHYON3)
        Panel8.Controls.Add(Me.optUSBPHYON1)
        Panel8.Location = New System.Drawing.Point(14, 29)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(199, 115)
        Panel8.TabIndex = 0
        optUSBPHYON4.AutoSize = True
        optUSBPHYON4.Location = New System.Drawing.Point(15, 85)
        optUSBPHYON4.Name = "optUSBPHYON4"
        optUSBPHYON4.Size = New System.Drawing.Size(162, 17)
        optUSBPHYON4.TabIndex = 3
        optUSBPHYON4.Text = "DTEST4 on USBPHY_ON"
        optUSBPHYON4.UseVisualStyleBackColor = True
        optUSBPHYON2.AutoSize = True
        optUSBPHYON2.Location = New System.Drawing.Point(15, 39)
        optUSBPHYON2.Name = "optUSBPHYON2"
        optUSBPHYON2.Size = New System.Drawing.Size(162, 17)
        optUSBPHYON2.TabIndex = 1
        optUSBPHYON2.Text = "DTEST2 on USBPHY_ON"
        optUSBPHYON2.UseVisualStyleBackColor = True
        optUSBPHYON3.AutoSize = True
        optUSBPHYON3.Location = New System.Drawing.Point(15, 62)
        optUSBPHYON3.Name = "optUSBPHYON3"
        optUSBPHYON3.Size = New System.Drawing.Size(162, 17)
        optUSBPHYON3.TabIndex = 2
        optUSBPHYON3.Text = "DTEST3 on USBPHY_ON"
        optUSBPHYON3.UseVisualStyleBackColor = True
        optUSBPHYON1.AutoSize = True
        optUSBPHYON1.Checked = True
        optUSBPHYON1.Location = New System.Drawing.Point(15, 16)
        optUSBPHYON1.Name = "optUSBPHYON1"
        optUSBPHYON1.Size = New System.Drawing.Size(162, 17)
        optUSBPHYON1.TabIndex = 0
        optUSBPHYON1.TabStop = True
        optUSBPHYON1.Text = "DTEST1 on USBPHY_ON"
        optUSBPHYON1.UseVisualStyleBackColor = True
        lblTMStatus.AutoSize = True
        lblTMStatus.Location = New System.Drawing.Point(172, 73)
        lblTMStatus.Name = "lblTMStatus"
        lblTMStatus.Size = New System.Drawing.Size(52, 13)
        lblTMStatus.TabIndex = 4
        lblTMStatus.Text = "Status: "
        cmdTMReadStatus.Location = New System.Drawing.Point(25, 67)
        cmdTMReadStatus.Name = "cmdTMReadStatus"
        cmdTMReadStatus.Size = New System.Drawing.Size(126, 25)
        cmdTMReadStatus.TabIndex = 3
        cmdTMReadStatus.Text = "Read Status"
        cmdTMReadStatus.UseVisualStyleBackColor = True
        cmdTMRoute.Location = New System.Drawing.Point(349, 25)
        cmdTMRoute.Name = "cmdTMRoute"
        cmdTMRoute.Size = New System.Drawing.Size(134, 23)
        cmdTMRoute.TabIndex = 2
        cmdTMRoute.Text = "Route to DTEST "
        cmdTMRoute.UseVisualStyleBackColor = True
        cboTMSignalAnalogInput.FormattingEnabled = True
        cboTMSignalAnalogInput.Location = New System.Drawing.Point(112, 27)
        cboTMSignalAnalogInput.Name = "cboTMSignalAnalogInput"
        cboTMSignalAnalogInput.Size = New System.Drawing.Size(231, 21)
        cboTMSignalAnalogInput.TabIndex = 1
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(22, 30)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(81, 13)
        Label9.TabIndex = 0
        Label9.Text = "Select Signal"
        tabCommands.BackColor = System.Drawing.Color.White
        tabCommands.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        tabCommands.Controls.Add(Me.grpCommand)
        tabCommands.Location = New System.Drawing.Point(4, 44)
        tabCommands.Name = "tabCommands"
        tabCommands.Size = New System.Drawing.Size(788, 518)
        tabCommands.TabIndex = 3
        tabCommands.Text = "Commands"
        tabCommands.UseVisualStyleBackColor = True
        grpCommand.BackColor = System.Drawing.Color.White
        grpCommand.Controls.Add(Me.pnlCommand5)
        grpCommand.Controls.Add(Me.pnlCommand4)
        grpCommand.Controls.Add(Me.pnlCommand3)
        grpCommand.Controls.Add(Me.Panel21)
        grpCommand.Controls.Add(Me.pnlCommand1)
        grpCommand.Dock = System.Windows.Forms.DockStyle.Fill
        grpCommand.Location = New System.Drawing.Point(0, 0)
        grpCommand.Name = "grpCommand"
        grpCommand.Size = New System.Drawing.Size(784, 514)
        grpCommand.TabIndex = 20
        grpCommand.TabStop = False
        pnlCommand5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlCommand5.Controls.Add(Me.txtSoCLSB)
        pnlCommand5.Controls.Add(Me.Label11)
        pnlCommand5.Controls.Add(Me.cmd1040)
        pnlCommand5.Controls.Add(Me.lblSTEP_CHG_SOC_VBATT_V)
        pnlCommand5.Controls.Add(Me.cboSTEP_CHG_SOC_VBATT_V)
        pnlCommand5.Controls.Add(Me.chkSTEP_CHG_SOC_VBATT_V_UPDATE)
        pnlCommand5.Controls.Add(Me.cmd1041)
        pnlCommand5.Location = New System.Drawing.Point(410, 352)
        pnlCommand5.Name = "pnlCommand5"
        pnlCommand5.Size = New System.Drawing.Size(363, 152)
        pnlCommand5.TabIndex = 38
        txtSoCLSB.DecimalPlaces = 3
        txtSoCLSB.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        txtSoCLSB.Location = New System.Drawing.Point(187, 88)
        txtSoCLSB.Name = "txtSoCLSB"
        txtSoCLSB.Size = New System.Drawing.Size(66, 21)
        txtSoCLSB.TabIndex = 222
        txtSoCLSB.Value = New Decimal(New Integer() {392, 0, 0, 196608})
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Black
        Label11.Location = New System.Drawing.Point(106, 90)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(69, 13)
        Label11.TabIndex = 221
        Label11.Text = "SoC% LSB"
        cmd1040.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmd1040.Location = New System.Drawing.Point(259, 45)
        cmd1040.Name = "cmd1040"
        cmd1040.Size = New System.Drawing.Size(96, 23)
        cmd1040.TabIndex = 218
        cmd1040.Text = "Send Command"
        cmd1040.UseVisualStyleBackColor = True
        lblSTEP_CHG_SOC_VBATT_V.AutoSize = True
        lblSTEP_CHG_SOC_VBATT_V.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSTEP_CHG_SOC_VBATT_V.ForeColor = System.Drawing.Color.Black
        lblSTEP_CHG_SOC_VBATT_V.Location = New System.Drawing.Point(3, 49)
        lblSTEP_CHG_SOC_VBATT_V.Name = "lblSTEP_CHG_SOC_VBATT_V"
        lblSTEP_CHG_SOC_VBATT_V.Size = New System.Drawing.Size(161, 13)
        lblSTEP_CHG_SOC_VBATT_V.TabIndex = 217
        lblSTEP_CHG_SOC_VBATT_V.Text = "STEP_CHG_SOC_VBATT_V"
        cboSTEP_CHG_SOC_VBATT_V.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboSTEP_CHG_SOC_VBATT_V.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboSTEP_CHG_SOC_VBATT_V.ForeColor = System.Drawing.Color.Blue
        cboSTEP_CHG_SOC_VBATT_V.FormattingEnabled = True
        cboSTEP_CHG_SOC_VBATT_V.HiddenInGUI = False
        cboSTEP_CHG_SOC_VBATT_V.SettingIndex = 0
        cboSTEP_CHG_SOC_VBATT_V.Location = New System.Drawing.Point(167, 47)
        cboSTEP_CHG_SOC_VBATT_V.Name = "cboSTEP_CHG_SOC_VBATT_V"
        cboSTEP_CHG_SOC_VBATT_V.NumOfBits = 0
        cboSTEP_CHG_SOC_VBATT_V.PartFamilyList = Nothing
        cboSTEP_CHG_SOC_VBATT_V.PartModule = Nothing
        cboSTEP_CHG_SOC_VBATT_V.Register = CType(0, Long)
        cboSTEP_CHG_SOC_VBATT_V.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        cboSTEP_CHG_SOC_VBATT_V.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        cboSTEP_CHG_SOC_VBATT_V.Size = New System.Drawing.Size(86, 21)
        cboSTEP_CHG_SOC_VBATT_V.StartingBit = 0
        cboSTEP_CHG_SOC_VBATT_V.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        cboSTEP_CHG_SOC_VBATT_V.TabIndex = 216
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.AutoSize = True
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.HiddenInGUI = False
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.SettingIndex = 0
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.InversePolarity = False
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.Location = New System.Drawing.Point(7, 17)
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.Name = "chkSTEP_CHG_SOC_VBATT_V_UPDATE"
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.NumOfBits = 0
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.PartFamilyList = Nothing
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.PartModule = Nothing
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.Register = CType(0, Long)
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.Size = New System.Drawing.Size(158, 17)
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.StartingBit = 0
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.TabIndex = 25
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.Text = "Force HVDCP 2.0 Mode"
        chkSTEP_CHG_SOC_VBATT_V_UPDATE.UseVisualStyleBackColor = True
        cmd1041.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmd1041.Location = New System.Drawing.Point(259, 13)
        cmd1041.Name = "cmd1041"
        cmd1041.Size = New System.Drawing.Size(96, 23)
        cmd1041.TabIndex = 34
        cmd1041.Text = "Send Command"
        cmd1041.UseVisualStyleBackColor = True
        pnlCommand4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlCommand4.Controls.Add(Me.cmd1440)
        pnlCommand4.Controls.Add(Me.chkCommandSetShutdownLatch)
        pnlCommand4.Controls.Add(Me.chkCommandWirelessChargingDisabled)
        pnlCommand4.Controls.Add(Me.chkCommandClearShutdownLatch)
        pnlCommand4.Controls.Add(Me.chkCommandDCINCmdSD)
        pnlCommand4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pnlCommand4.Location = New System.Drawing.Point(410, 195)
        pnlCommand4.Name = "pnlCommand4"
        pnlCommand4.Size = New System.Drawing.Size(363, 147)
        pnlCommand4.TabIndex = 37
        cmd1440.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmd1440.Location = New System.Drawing.Point(41, 101)
        cmd1440.Name = "cmd1440"
        cmd1440.Size = New System.Drawing.Size(119, 23)
        cmd1440.TabIndex = 35
        cmd1440.Text = "Send Command"
        cmd1440.UseVisualStyleBackColor = True
        chkCommandSetShutdownLatch.AutoSize = True
        chkCommandSetShutdownLatch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkCommandSetShutdownLatch.HiddenInGUI = False
        chkCommandSetShutdownLatch.SettingIndex = 0
        chkCommandSetShutdownLatch.InversePolarity = False
        chkCommandSetShutdownLatch.Location = New System.Drawing.Point(18, 78)
        chkCommandSetShutdownLatch.Name = "chkCommandSetShutdownLatch"
        chkCommandSetShutdownLatch.NumOfBits = 0
        chkCommandSetShutdownLatch.PartFamilyList = Nothing
        chkCommandSetShutdownLatch.PartModule = Nothing
        chkCommandSetShutdownLatch.Register = CType(0, Long)
        chkCommandSetShutdownLatch.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkCommandSetShutdownLatch.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        chkCommandSetShutdownLatch.Size = New System.Drawing.Size(210, 17)
        chkCommandSetShutdownLatch.StartingBit = 0
        chkCommandSetShutdownLatch.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        chkCommandSetShutdownLatch.TabIndex = 15
        chkCommandSetShutdownLatch.Text = "chkCommandSetShutdownLatch"
        chkCommandSetShutdownLatch.UseVisualStyleBackColor = True
        chkCommandWirelessChargingDisabled.AutoSize = True
        chkCommandWirelessChargingDisabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkCommandWirelessChargingDisabled.HiddenInGUI = False
        chkCommandWirelessChargingDisabled.SettingIndex = 0
        chkCommandWirelessChargingDisabled.InversePolarity = False
        chkCommandWirelessChargingDisabled.Location = New System.Drawing.Point(18, 12)
        chkCommandWirelessChargingDisabled.Name = "chkCommandWirelessChargingDisabled"
        chkCommandWirelessChargingDisabled.NumOfBits = 0
        chkCommandWirelessChargingDisabled.PartFamilyList = Nothing
        chkCommandWirelessChargingDisabled.PartModule = Nothing
        chkCommandWirelessChargingDisabled.Register = CType(0, Long)
        chkCommandWirelessChargingDisabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkCommandWirelessChargingDisabled.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        chkCommandWirelessChargingDisabled.Size = New System.Drawing.Size(253, 17)
        chkCommandWirelessChargingDisabled.StartingBit = 0
        chkCommandWirelessChargingDisabled.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        chkCommandWirelessChargingDisabled.TabIndex = 2
        chkCommandWirelessChargingDisabled.Text = "Wireless Charging Disabled (more text)"
        chkCommandWirelessChargingDisabled.UseVisualStyleBackColor = True
        chkCommandClearShutdownLatch.AutoSize = True
        chkCommandClearShutdownLatch.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkCommandClearShutdownLatch.HiddenInGUI = False
        chkCommandClearShutdownLatch.SettingIndex = 0
        chkCommandClearShutdownLatch.InversePolarity = False
    End Sub

End Class
