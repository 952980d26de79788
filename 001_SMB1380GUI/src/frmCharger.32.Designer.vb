Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart39()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTHERM_CMP})
        Me.ShapeContainer1.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'ovlTHERM_CMP
        '
        Me.ovlTHERM_CMP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTHERM_CMP.BackColor = System.Drawing.Color.Transparent
        Me.ovlTHERM_CMP.FalseColor = System.Drawing.Color.Empty
        Me.ovlTHERM_CMP.FillColor = System.Drawing.Color.White
        Me.ovlTHERM_CMP.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTHERM_CMP.HiddenInGUI = False
        Me.ovlTHERM_CMP.SettingIndex = 0
        Me.ovlTHERM_CMP.Location = New System.Drawing.Point(10, 2)
        Me.ovlTHERM_CMP.Name = "ovlTHERM_CMP"
        Me.ovlTHERM_CMP.NumOfBits = 0
        Me.ovlTHERM_CMP.PartFamilyList = Nothing
        Me.ovlTHERM_CMP.PartModule = Nothing
        Me.ovlTHERM_CMP.Register = CType(0, Long)
        Me.ovlTHERM_CMP.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTHERM_CMP.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTHERM_CMP.Size = New System.Drawing.Size(10, 10)
        Me.ovlTHERM_CMP.StartingBit = 0
        Me.ovlTHERM_CMP.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTHERM_CMP.TrueColor = System.Drawing.Color.Empty
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Maroon
        Me.Label63.Location = New System.Drawing.Point(519, 125)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(214, 13)
        Me.Label63.TabIndex = 262
        Me.Label63.Text = "Batt Missing Detected Via Therm Pin"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.ShapeContainer6)
        Me.Panel16.Location = New System.Drawing.Point(730, 110)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(31, 14)
        Me.Panel16.TabIndex = 261
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_ID_BMISS_CMP})
        Me.ShapeContainer6.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer6.TabIndex = 0
        Me.ShapeContainer6.TabStop = False
        '
        'ovlBAT_ID_BMISS_CMP
        '
        Me.ovlBAT_ID_BMISS_CMP.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlBAT_ID_BMISS_CMP.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_ID_BMISS_CMP.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_ID_BMISS_CMP.FillColor = System.Drawing.Color.White
        Me.ovlBAT_ID_BMISS_CMP.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_ID_BMISS_CMP.HiddenInGUI = False
        Me.ovlBAT_ID_BMISS_CMP.SettingIndex = 0
        Me.ovlBAT_ID_BMISS_CMP.Location = New System.Drawing.Point(10, 2)
        Me.ovlBAT_ID_BMISS_CMP.Name = "ovlBAT_ID_BMISS_CMP"
        Me.ovlBAT_ID_BMISS_CMP.NumOfBits = 0
        Me.ovlBAT_ID_BMISS_CMP.PartFamilyList = Nothing
        Me.ovlBAT_ID_BMISS_CMP.PartModule = Nothing
        Me.ovlBAT_ID_BMISS_CMP.Register = CType(0, Long)
        Me.ovlBAT_ID_BMISS_CMP.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_ID_BMISS_CMP.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_ID_BMISS_CMP.Size = New System.Drawing.Size(10, 10)
        Me.ovlBAT_ID_BMISS_CMP.StartingBit = 0
        Me.ovlBAT_ID_BMISS_CMP.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_ID_BMISS_CMP.TrueColor = System.Drawing.Color.Empty
        '
        'Label75
        '
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Maroon
        Me.Label75.Location = New System.Drawing.Point(519, 109)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(191, 13)
        Me.Label75.TabIndex = 260
        Me.Label75.Text = "Batt Missing Detected Via ID Pin"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.ShapeContainer7)
        Me.Panel17.Location = New System.Drawing.Point(730, 94)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(31, 14)
        Me.Panel17.TabIndex = 259
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlPRE_TERM})
        Me.ShapeContainer7.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer7.TabIndex = 0
        Me.ShapeContainer7.TabStop = False
        '
        'ovlPRE_TERM
        '
        Me.ovlPRE_TERM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlPRE_TERM.BackColor = System.Drawing.Color.Transparent
        Me.ovlPRE_TERM.FalseColor = System.Drawing.Color.Empty
        Me.ovlPRE_TERM.FillColor = System.Drawing.Color.White
        Me.ovlPRE_TERM.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlPRE_TERM.HiddenInGUI = False
        Me.ovlPRE_TERM.SettingIndex = 0
        Me.ovlPRE_TERM.Location = New System.Drawing.Point(10, 2)
        Me.ovlPRE_TERM.Name = "ovlPRE_TERM"
        Me.ovlPRE_TERM.NumOfBits = 0
        Me.ovlPRE_TERM.PartFamilyList = Nothing
        Me.ovlPRE_TERM.PartModule = Nothing
        Me.ovlPRE_TERM.Register = CType(0, Long)
        Me.ovlPRE_TERM.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlPRE_TERM.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlPRE_TERM.Size = New System.Drawing.Size(10, 10)
        Me.ovlPRE_TERM.StartingBit = 0
        Me.ovlPRE_TERM.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlPRE_TERM.TrueColor = System.Drawing.Color.Empty
        '
        'Label88
        '
        Me.Label88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Maroon
        Me.Label88.Location = New System.Drawing.Point(519, 93)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(211, 13)
        Me.Label88.TabIndex = 258
        Me.Label88.Text = "Charge Current < Termination Curr"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.ShapeContainer8)
        Me.Panel18.Location = New System.Drawing.Point(730, 78)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(31, 14)
        Me.Panel18.TabIndex = 257
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlPRE_OVRV})
        Me.ShapeContainer8.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer8.TabIndex = 0
        Me.ShapeContainer8.TabStop = False
        '
        'ovlPRE_OVRV
        '
        Me.ovlPRE_OVRV.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlPRE_OVRV.BackColor = System.Drawing.Color.Transparent
        Me.ovlPRE_OVRV.FalseColor = System.Drawing.Color.Empty
        Me.ovlPRE_OVRV.FillColor = System.Drawing.Color.White
        Me.ovlPRE_OVRV.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlPRE_OVRV.HiddenInGUI = False
        Me.ovlPRE_OVRV.SettingIndex = 0
        Me.ovlPRE_OVRV.Location = New System.Drawing.Point(10, 2)
        Me.ovlPRE_OVRV.Name = "ovlPRE_OVRV"
        Me.ovlPRE_OVRV.NumOfBits = 0
        Me.ovlPRE_OVRV.PartFamilyList = Nothing
        Me.ovlPRE_OVRV.PartModule = Nothing
        Me.ovlPRE_OVRV.Register = CType(0, Long)
        Me.ovlPRE_OVRV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlPRE_OVRV.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlPRE_OVRV.Size = New System.Drawing.Size(10, 10)
        Me.ovlPRE_OVRV.StartingBit = 0
        Me.ovlPRE_OVRV.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlPRE_OVRV.TrueColor = System.Drawing.Color.Empty
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Maroon
        Me.Label89.Location = New System.Drawing.Point(519, 78)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(193, 13)
        Me.Label89.TabIndex = 256
        Me.Label89.Text = "Battery Voltage > (FV + 100mV)"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.ShapeContainer9)
        Me.Panel28.Location = New System.Drawing.Point(730, 62)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(31, 14)
        Me.Panel28.TabIndex = 255
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlPRE_INHIBIT})
        Me.ShapeContainer9.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer9.TabIndex = 0
        Me.ShapeContainer9.TabStop = False
        '
        'ovlPRE_INHIBIT
        '
        Me.ovlPRE_INHIBIT.BackColor = System.Drawing.Color.Transparent
        Me.ovlPRE_INHIBIT.FalseColor = System.Drawing.Color.Empty
        Me.ovlPRE_INHIBIT.FillColor = System.Drawing.Color.White
        Me.ovlPRE_INHIBIT.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlPRE_INHIBIT.HiddenInGUI = False
        Me.ovlPRE_INHIBIT.SettingIndex = 0
        Me.ovlPRE_INHIBIT.Location = New System.Drawing.Point(10, 2)
        Me.ovlPRE_INHIBIT.Name = "ovlPRE_INHIBIT"
        Me.ovlPRE_INHIBIT.NumOfBits = 0
        Me.ovlPRE_INHIBIT.PartFamilyList = Nothing
        Me.ovlPRE_INHIBIT.PartModule = Nothing
        Me.ovlPRE_INHIBIT.Register = CType(0, Long)
        Me.ovlPRE_INHIBIT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlPRE_INHIBIT.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlPRE_INHIBIT.Size = New System.Drawing.Size(10, 10)
        Me.ovlPRE_INHIBIT.StartingBit = 0
        Me.ovlPRE_INHIBIT.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlPRE_INHIBIT.TrueColor = System.Drawing.Color.Empty
        '
        'Label181
        '
        Me.Label181.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Maroon
        Me.Label181.Location = New System.Drawing.Point(519, 62)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(166, 13)
        Me.Label181.TabIndex = 254
        Me.Label181.Text = "Battery Voltage > Inhibit Th"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label239
        '
        Me.Label239.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Maroon
        Me.Label239.Location = New System.Drawing.Point(519, 46)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(184, 13)
        Me.Label239.TabIndex = 252
        Me.Label239.Text = "Battery Voltage < Recharge Th"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.ShapeContainer10)
        Me.Panel29.Location = New System.Drawing.Point(730, 46)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(31, 14)
        Me.Panel29.TabIndex = 253
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlPRE_RCHG})
        Me.ShapeContainer10.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer10.TabIndex = 0
        Me.ShapeContainer10.TabStop = False
        '
        'ovlPRE_RCHG
        '
        Me.ovlPRE_RCHG.BackColor = System.Drawing.Color.Transparent
        Me.ovlPRE_RCHG.FalseColor = System.Drawing.Color.Empty
        Me.ovlPRE_RCHG.FillColor = System.Drawing.Color.White
        Me.ovlPRE_RCHG.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlPRE_RCHG.HiddenInGUI = False
        Me.ovlPRE_RCHG.SettingIndex = 0
        Me.ovlPRE_RCHG.Location = New System.Drawing.Point(10, 2)
        Me.ovlPRE_RCHG.Name = "ovlPRE_RCHG"
        Me.ovlPRE_RCHG.NumOfBits = 0
        Me.ovlPRE_RCHG.PartFamilyList = Nothing
        Me.ovlPRE_RCHG.PartModule = Nothing
        Me.ovlPRE_RCHG.Register = CType(0, Long)
        Me.ovlPRE_RCHG.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlPRE_RCHG.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlPRE_RCHG.Size = New System.Drawing.Size(10, 10)
        Me.ovlPRE_RCHG.StartingBit = 0
        Me.ovlPRE_RCHG.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlPRE_RCHG.TrueColor = System.Drawing.Color.Empty
        '
        'Label240
        '
        Me.Label240.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Maroon
        Me.Label240.Location = New System.Drawing.Point(519, 15)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(199, 13)
        Me.Label240.TabIndex = 250
        Me.Label240.Text = "Battery Voltage > Fast-Charge Th"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label241
        '
        Me.Label241.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.Maroon
        Me.Label241.Location = New System.Drawing.Point(520, 31)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(170, 13)
        Me.Label241.TabIndex = 248
        Me.Label241.Text = "Battery Voltage > Full-On Th"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.ShapeContainer11)
        Me.Panel30.Location = New System.Drawing.Point(730, 14)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(31, 14)
        Me.Panel30.TabIndex = 251
        '
        'ShapeContainer11
        '
        Me.ShapeContainer11.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer11.Name = "ShapeContainer11"
        Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlPRE_FAST})
        Me.ShapeContainer11.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer11.TabIndex = 0
        Me.ShapeContainer11.TabStop = False
        '
        'ovlPRE_FAST
        '
        Me.ovlPRE_FAST.BackColor = System.Drawing.Color.Transparent
        Me.ovlPRE_FAST.FalseColor = System.Drawing.Color.Empty
        Me.ovlPRE_FAST.FillColor = System.Drawing.Color.White
        Me.ovlPRE_FAST.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlPRE_FAST.HiddenInGUI = False
        Me.ovlPRE_FAST.SettingIndex = 0
        Me.ovlPRE_FAST.Location = New System.Drawing.Point(10, 2)
        Me.ovlPRE_FAST.Name = "ovlPRE_FAST"
        Me.ovlPRE_FAST.NumOfBits = 0
        Me.ovlPRE_FAST.PartFamilyList = Nothing
        Me.ovlPRE_FAST.PartModule = Nothing
        Me.ovlPRE_FAST.Register = CType(0, Long)
        Me.ovlPRE_FAST.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlPRE_FAST.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlPRE_FAST.Size = New System.Drawing.Size(10, 10)
        Me.ovlPRE_FAST.StartingBit = 0
        Me.ovlPRE_FAST.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlPRE_FAST.TrueColor = System.Drawing.Color.Empty
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.ShapeContainer79)
        Me.Panel34.Location = New System.Drawing.Point(730, 30)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(31, 14)
        Me.Panel34.TabIndex = 249
        '
        'ShapeContainer79
        '
        Me.ShapeContainer79.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer79.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer79.Name = "ShapeContainer79"
        Me.ShapeContainer79.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlPRE_FULLON})
        Me.ShapeContainer79.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer79.TabIndex = 0
        Me.ShapeContainer79.TabStop = False
        '
        'ovlPRE_FULLON
        '
        Me.ovlPRE_FULLON.BackColor = System.Drawing.Color.Transparent
        Me.ovlPRE_FULLON.FalseColor = System.Drawing.Color.Empty
        Me.ovlPRE_FULLON.FillColor = System.Drawing.Color.White
        Me.ovlPRE_FULLON.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlPRE_FULLON.HiddenInGUI = False
        Me.ovlPRE_FULLON.SettingIndex = 0
        Me.ovlPRE_FULLON.Location = New System.Drawing.Point(10, 2)
        Me.ovlPRE_FULLON.Name = "ovlPRE_FULLON"
        Me.ovlPRE_FULLON.NumOfBits = 0
        Me.ovlPRE_FULLON.PartFamilyList = Nothing
        Me.ovlPRE_FULLON.PartModule = Nothing
        Me.ovlPRE_FULLON.Register = CType(0, Long)
        Me.ovlPRE_FULLON.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlPRE_FULLON.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlPRE_FULLON.Size = New System.Drawing.Size(10, 10)
        Me.ovlPRE_FULLON.StartingBit = 0
        Me.ovlPRE_FULLON.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlPRE_FULLON.TrueColor = System.Drawing.Color.Empty
        '
        'Panel338
        '
        Me.Panel338.Controls.Add(Me.ShapeContainer317)
        Me.Panel338.Location = New System.Drawing.Point(481, 385)
        Me.Panel338.Name = "Panel338"
        Me.Panel338.Size = New System.Drawing.Size(31, 14)
        Me.Panel338.TabIndex = 246
        '
        'ShapeContainer317
        '
        Me.ShapeContainer317.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer317.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer317.Name = "ShapeContainer317"
        Me.ShapeContainer317.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCOLD_SL_ADC})
        Me.ShapeContainer317.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer317.TabIndex = 0
        Me.ShapeContainer317.TabStop = False
        '
        'ovlCOLD_SL_ADC
        '
        Me.ovlCOLD_SL_ADC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlCOLD_SL_ADC.BackColor = System.Drawing.Color.Transparent
        Me.ovlCOLD_SL_ADC.FalseColor = System.Drawing.Color.Empty
        Me.ovlCOLD_SL_ADC.FillColor = System.Drawing.Color.White
        Me.ovlCOLD_SL_ADC.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCOLD_SL_ADC.HiddenInGUI = False
        Me.ovlCOLD_SL_ADC.SettingIndex = 0
        Me.ovlCOLD_SL_ADC.Location = New System.Drawing.Point(10, 2)
        Me.ovlCOLD_SL_ADC.Name = "ovlCOLD_SL_ADC"
        Me.ovlCOLD_SL_ADC.NumOfBits = 0
        Me.ovlCOLD_SL_ADC.PartFamilyList = Nothing
        Me.ovlCOLD_SL_ADC.PartModule = Nothing
        Me.ovlCOLD_SL_ADC.Register = CType(0, Long)
        Me.ovlCOLD_SL_ADC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCOLD_SL_ADC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlCOLD_SL_ADC.Size = New System.Drawing.Size(10, 10)
        Me.ovlCOLD_SL_ADC.StartingBit = 0
        Me.ovlCOLD_SL_ADC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCOLD_SL_ADC.TrueColor = System.Drawing.Color.Empty
        '
        'Label231
        '
        Me.Label231.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.Maroon
        Me.Label231.Location = New System.Drawing.Point(265, 385)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(100, 13)
        Me.Label231.TabIndex = 245
        Me.Label231.Text = "Soft Cold (ADC)"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel339
        '
        Me.Panel339.Controls.Add(Me.ShapeContainer318)
        Me.Panel339.Location = New System.Drawing.Point(481, 370)
        Me.Panel339.Name = "Panel339"
        Me.Panel339.Size = New System.Drawing.Size(31, 14)
        Me.Panel339.TabIndex = 244
        '
        'ShapeContainer318
        '
        Me.ShapeContainer318.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer318.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer318.Name = "ShapeContainer318"
        Me.ShapeContainer318.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlHOT_SL_ADC})
        Me.ShapeContainer318.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer318.TabIndex = 0
        Me.ShapeContainer318.TabStop = False
        '
        'ovlHOT_SL_ADC
        '
        Me.ovlHOT_SL_ADC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlHOT_SL_ADC.BackColor = System.Drawing.Color.Transparent
        Me.ovlHOT_SL_ADC.FalseColor = System.Drawing.Color.Empty
        Me.ovlHOT_SL_ADC.FillColor = System.Drawing.Color.White
        Me.ovlHOT_SL_ADC.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlHOT_SL_ADC.HiddenInGUI = False
        Me.ovlHOT_SL_ADC.SettingIndex = 0
        Me.ovlHOT_SL_ADC.Location = New System.Drawing.Point(10, 2)
        Me.ovlHOT_SL_ADC.Name = "ovlHOT_SL_ADC"
        Me.ovlHOT_SL_ADC.NumOfBits = 0
        Me.ovlHOT_SL_ADC.PartFamilyList = Nothing
        Me.ovlHOT_SL_ADC.PartModule = Nothing
        Me.ovlHOT_SL_ADC.Register = CType(0, Long)
        Me.ovlHOT_SL_ADC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlHOT_SL_ADC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlHOT_SL_ADC.Size = New System.Drawing.Size(10, 10)
        Me.ovlHOT_SL_ADC.StartingBit = 0
        Me.ovlHOT_SL_ADC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlHOT_SL_ADC.TrueColor = System.Drawing.Color.Empty
        '
        'Label232
        '
        Me.Label232.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Maroon
        Me.Label232.Location = New System.Drawing.Point(265, 369)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(93, 13)
        Me.Label232.TabIndex = 243
        Me.Label232.Text = "Soft Hot (ADC)"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel340
        '
        Me.Panel340.Controls.Add(Me.ShapeContainer319)
        Me.Panel340.Location = New System.Drawing.Point(481, 354)
        Me.Panel340.Name = "Panel340"
        Me.Panel340.Size = New System.Drawing.Size(31, 14)
        Me.Panel340.TabIndex = 242
        '
        'ShapeContainer319
        '
        Me.ShapeContainer319.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer319.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer319.Name = "ShapeContainer319"
        Me.ShapeContainer319.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTOO_HOT_ADC})
        Me.ShapeContainer319.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer319.TabIndex = 0
        Me.ShapeContainer319.TabStop = False
        '
        'ovlTOO_HOT_ADC
        '
        Me.ovlTOO_HOT_ADC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTOO_HOT_ADC.BackColor = System.Drawing.Color.Transparent
        Me.ovlTOO_HOT_ADC.FalseColor = System.Drawing.Color.Empty
        Me.ovlTOO_HOT_ADC.FillColor = System.Drawing.Color.White
        Me.ovlTOO_HOT_ADC.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTOO_HOT_ADC.HiddenInGUI = False
        Me.ovlTOO_HOT_ADC.SettingIndex = 0
        Me.ovlTOO_HOT_ADC.Location = New System.Drawing.Point(10, 2)
        Me.ovlTOO_HOT_ADC.Name = "ovlTOO_HOT_ADC"
        Me.ovlTOO_HOT_ADC.NumOfBits = 0
        Me.ovlTOO_HOT_ADC.PartFamilyList = Nothing
        Me.ovlTOO_HOT_ADC.PartModule = Nothing
        Me.ovlTOO_HOT_ADC.Register = CType(0, Long)
        Me.ovlTOO_HOT_ADC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTOO_HOT_ADC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTOO_HOT_ADC.Size = New System.Drawing.Size(10, 10)
        Me.ovlTOO_HOT_ADC.StartingBit = 0
        Me.ovlTOO_HOT_ADC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTOO_HOT_ADC.TrueColor = System.Drawing.Color.Empty
        '
        'Label233
        '
        Me.Label233.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Maroon
        Me.Label233.Location = New System.Drawing.Point(265, 353)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(90, 13)
        Me.Label233.TabIndex = 241
        Me.Label233.Text = "Too Hot (ADC)"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel341
        '
        Me.Panel341.Controls.Add(Me.ShapeContainer320)
        Me.Panel341.Location = New System.Drawing.Point(481, 338)
        Me.Panel341.Name = "Panel341"
        Me.Panel341.Size = New System.Drawing.Size(31, 14)
        Me.Panel341.TabIndex = 240
        '
        'ShapeContainer320
        '
        Me.ShapeContainer320.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer320.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer320.Name = "ShapeContainer320"
        Me.ShapeContainer320.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTOO_COLD_ADC})
        Me.ShapeContainer320.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer320.TabIndex = 0
        Me.ShapeContainer320.TabStop = False
        '
        'ovlTOO_COLD_ADC
        '
        Me.ovlTOO_COLD_ADC.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlTOO_COLD_ADC.BackColor = System.Drawing.Color.Transparent
        Me.ovlTOO_COLD_ADC.FalseColor = System.Drawing.Color.Empty
        Me.ovlTOO_COLD_ADC.FillColor = System.Drawing.Color.White
        Me.ovlTOO_COLD_ADC.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTOO_COLD_ADC.HiddenInGUI = False
        Me.ovlTOO_COLD_ADC.SettingIndex = 0
        Me.ovlTOO_COLD_ADC.Location = New System.Drawing.Point(10, 2)
        Me.ovlTOO_COLD_ADC.Name = "ovlTOO_COLD_ADC"
        Me.ovlTOO_COLD_ADC.NumOfBits = 0
        Me.ovlTOO_COLD_ADC.PartFamilyList = Nothing
        Me.ovlTOO_COLD_ADC.PartModule = Nothing
        Me.ovlTOO_COLD_ADC.Register = CType(0, Long)
        Me.ovlTOO_COLD_ADC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTOO_COLD_ADC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTOO_COLD_ADC.Size = New System.Drawing.Size(10, 10)
        Me.ovlTOO_COLD_ADC.StartingBit = 0
        Me.ovlTOO_COLD_ADC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTOO_COLD_ADC.TrueColor = System.Drawing.Color.Empty
        '
        'Label234
        '
        Me.Label234.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.Maroon
        Me.Label234.Location = New System.Drawing.Point(265, 338)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(97, 13)
        Me.Label234.TabIndex = 239
        Me.Label234.Text = "Too Cold (ADC)"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel342
        '
        Me.Panel342.Controls.Add(Me.ShapeContainer321)
        Me.Panel342.Location = New System.Drawing.Point(481, 322)
        Me.Panel342.Name = "Panel342"
        Me.Panel342.Size = New System.Drawing.Size(31, 14)
        Me.Panel342.TabIndex = 238
        '
        'ShapeContainer321
        '
        Me.ShapeContainer321.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer321.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer321.Name = "ShapeContainer321"
        Me.ShapeContainer321.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_FULLON_MODE})
        Me.ShapeContainer321.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer321.TabIndex = 0
        Me.ShapeContainer321.TabStop = False
        '
        'ovlENABLE_FULLON_MODE
        '
        Me.ovlENABLE_FULLON_MODE.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_FULLON_MODE.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_FULLON_MODE.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_FULLON_MODE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_FULLON_MODE.HiddenInGUI = False
        Me.ovlENABLE_FULLON_MODE.SettingIndex = 0
        Me.ovlENABLE_FULLON_MODE.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_FULLON_MODE.Name = "ovlENABLE_FULLON_MODE"
        Me.ovlENABLE_FULLON_MODE.NumOfBits = 0
        Me.ovlENABLE_FULLON_MODE.PartFamilyList = Nothing
        Me.ovlENABLE_FULLON_MODE.PartModule = Nothing
        Me.ovlENABLE_FULLON_MODE.Register = CType(0, Long)
        Me.ovlENABLE_FULLON_MODE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_FULLON_MODE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_FULLON_MODE.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_FULLON_MODE.StartingBit = 0
        Me.ovlENABLE_FULLON_MODE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_FULLON_MODE.TrueColor = System.Drawing.Color.Empty
        '
        'Label235
        '
        Me.Label235.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.Maroon
        Me.Label235.Location = New System.Drawing.Point(265, 322)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(156, 13)
        Me.Label235.TabIndex = 237
        Me.Label235.Text = "Full On Charge Is Enabled"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label236
        '
        Me.Label236.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Maroon
        Me.Label236.Location = New System.Drawing.Point(265, 306)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(139, 13)
        Me.Label236.TabIndex = 235
        Me.Label236.Text = "Fast Charge Is Enabled"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel343
        '
        Me.Panel343.Controls.Add(Me.ShapeContainer322)
        Me.Panel343.Location = New System.Drawing.Point(481, 306)
        Me.Panel343.Name = "Panel343"
        Me.Panel343.Size = New System.Drawing.Size(31, 14)
        Me.Panel343.TabIndex = 236
        '
        'ShapeContainer322
        '
        Me.ShapeContainer322.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer322.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer322.Name = "ShapeContainer322"
        Me.ShapeContainer322.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_FAST_CHARGING})
        Me.ShapeContainer322.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer322.TabIndex = 0
        Me.ShapeContainer322.TabStop = False
        '
        'ovlENABLE_FAST_CHARGING
        '
        Me.ovlENABLE_FAST_CHARGING.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_FAST_CHARGING.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_FAST_CHARGING.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_FAST_CHARGING.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_FAST_CHARGING.HiddenInGUI = False
        Me.ovlENABLE_FAST_CHARGING.SettingIndex = 0
        Me.ovlENABLE_FAST_CHARGING.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_FAST_CHARGING.Name = "ovlENABLE_FAST_CHARGING"
        Me.ovlENABLE_FAST_CHARGING.NumOfBits = 0
        Me.ovlENABLE_FAST_CHARGING.PartFamilyList = Nothing
        Me.ovlENABLE_FAST_CHARGING.PartModule = Nothing
        Me.ovlENABLE_FAST_CHARGING.Register = CType(0, Long)
        Me.ovlENABLE_FAST_CHARGING.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_FAST_CHARGING.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_FAST_CHARGING.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_FAST_CHARGING.StartingBit = 0
        Me.ovlENABLE_FAST_CHARGING.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_FAST_CHARGING.TrueColor = System.Drawing.Color.Empty
        '
        'Label237
        '
        Me.Label237.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.Maroon
        Me.Label237.Location = New System.Drawing.Point(265, 275)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(139, 13)
        Me.Label237.TabIndex = 233
        Me.Label237.Text = "Trickle Charge Enabled"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel344
        '
        Me.Panel344.Controls.Add(Me.ShapeContainer323)
        Me.Panel344.Location = New System.Drawing.Point(481, 274)
        Me.Panel344.Name = "Panel344"
        Me.Panel344.Size = New System.Drawing.Size(31, 14)
        Me.Panel344.TabIndex = 234
        '
        'ShapeContainer323
        '
        Me.ShapeContainer323.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer323.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer323.Name = "ShapeContainer323"
        Me.ShapeContainer323.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlENABLE_TRICKLE})
        Me.ShapeContainer323.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer323.TabIndex = 0
        Me.ShapeContainer323.TabStop = False
        '
        'ovlENABLE_TRICKLE
        '
        Me.ovlENABLE_TRICKLE.BackColor = System.Drawing.Color.Transparent
        Me.ovlENABLE_TRICKLE.FalseColor = System.Drawing.Color.Empty
        Me.ovlENABLE_TRICKLE.FillColor = System.Drawing.Color.White
        Me.ovlENABLE_TRICKLE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlENABLE_TRICKLE.HiddenInGUI = False
        Me.ovlENABLE_TRICKLE.SettingIndex = 0
        Me.ovlENABLE_TRICKLE.Location = New System.Drawing.Point(10, 2)
        Me.ovlENABLE_TRICKLE.Name = "ovlENABLE_TRICKLE"
        Me.ovlENABLE_TRICKLE.NumOfBits = 0
        Me.ovlENABLE_TRICKLE.PartFamilyList = Nothing
        Me.ovlENABLE_TRICKLE.PartModule = Nothing
        Me.ovlENABLE_TRICKLE.Register = CType(0, Long)
        Me.ovlENABLE_TRICKLE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlENABLE_TRICKLE.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlENABLE_TRICKLE.Size = New System.Drawing.Size(10, 10)
        Me.ovlENABLE_TRICKLE.StartingBit = 0
        Me.ovlENABLE_TRICKLE.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlENABLE_TRICKLE.TrueColor = System.Drawing.Color.Empty

    End Sub
End Class
