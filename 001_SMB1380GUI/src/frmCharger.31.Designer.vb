Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart38()
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(4, 46)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(183, 13)
        Me.Label98.TabIndex = 10
        Me.Label98.Text = "Step Charging SoC Update Fail"
        '
        'Label97
        '
        Me.Label97.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Maroon
        Me.Label97.Location = New System.Drawing.Point(4, 25)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(211, 13)
        Me.Label97.TabIndex = 9
        Me.Label97.Text = "Step Charging SoC Update Request"
        '
        'Label95
        '
        Me.Label95.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(351, 1)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(87, 12)
        Me.Label95.TabIndex = 7
        Me.Label95.Text = "Latched Status"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Maroon
        Me.Label105.Location = New System.Drawing.Point(4, 235)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(160, 13)
        Me.Label105.TabIndex = 17
        Me.Label105.Text = "Battery Terminal Removed"
        '
        'Label107
        '
        Me.Label107.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Maroon
        Me.Label107.Location = New System.Drawing.Point(4, 256)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(196, 13)
        Me.Label107.TabIndex = 19
        Me.Label107.Text = "Type-C or RID Detection Change"
        '
        'Label106
        '
        Me.Label106.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Maroon
        Me.Label106.Location = New System.Drawing.Point(4, 277)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(121, 13)
        Me.Label106.TabIndex = 18
        Me.Label106.Text = "Low Battery Voltage"
        '
        'Label108
        '
        Me.Label108.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Maroon
        Me.Label108.Location = New System.Drawing.Point(4, 298)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(70, 13)
        Me.Label108.TabIndex = 20
        Me.Label108.Text = "Battery OV"
        '
        'Label109
        '
        Me.Label109.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Maroon
        Me.Label109.Location = New System.Drawing.Point(4, 319)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(116, 13)
        Me.Label109.TabIndex = 21
        Me.Label109.Text = "USBIN ICL Change"
        '
        'Label110
        '
        Me.Label110.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Maroon
        Me.Label110.Location = New System.Drawing.Point(4, 340)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(136, 13)
        Me.Label110.TabIndex = 22
        Me.Label110.Text = "USBIN Source Change"
        '
        'Label111
        '
        Me.Label111.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Maroon
        Me.Label111.Location = New System.Drawing.Point(4, 361)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(82, 13)
        Me.Label111.TabIndex = 23
        Me.Label111.Text = "USBIN Plugin"
        '
        'Label113
        '
        Me.Label113.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Maroon
        Me.Label113.Location = New System.Drawing.Point(4, 382)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(87, 13)
        Me.Label113.TabIndex = 25
        Me.Label113.Text = "USBIN < 3.6V"
        '
        'Label114
        '
        Me.Label114.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Maroon
        Me.Label114.Location = New System.Drawing.Point(4, 403)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(97, 13)
        Me.Label114.TabIndex = 27
        Me.Label114.Text = "USBIN Collapse"
        '
        'Label115
        '
        Me.Label115.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Maroon
        Me.Label115.Location = New System.Drawing.Point(4, 424)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(110, 13)
        Me.Label115.TabIndex = 26
        Me.Label115.Tag = ""
        Me.Label115.Text = "DCIN ICL Change"
        '
        'Label149
        '
        Me.Label149.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Maroon
        Me.Label149.Location = New System.Drawing.Point(4, 466)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(81, 13)
        Me.Label149.TabIndex = 29
        Me.Label149.Text = "DCIN < 3.6V"
        '
        'Label151
        '
        Me.Label151.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Maroon
        Me.Label151.Location = New System.Drawing.Point(4, 487)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(91, 13)
        Me.Label151.TabIndex = 30
        Me.Label151.Text = "DCIN Collpase"
        '
        'Label152
        '
        Me.Label152.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Maroon
        Me.Label152.Location = New System.Drawing.Point(4, 508)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(118, 13)
        Me.Label152.TabIndex = 31
        Me.Label152.Text = "USBIN Overvoltage"
        '
        'Label153
        '
        Me.Label153.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Maroon
        Me.Label153.Location = New System.Drawing.Point(4, 529)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(124, 13)
        Me.Label153.TabIndex = 32
        Me.Label153.Text = "USBIN Undervoltage"
        '
        'Label157
        '
        Me.Label157.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Maroon
        Me.Label157.Location = New System.Drawing.Point(4, 550)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(112, 13)
        Me.Label157.TabIndex = 33
        Me.Label157.Text = "DCIN Overvoltage"
        '
        'Label158
        '
        Me.Label158.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Maroon
        Me.Label158.Location = New System.Drawing.Point(4, 571)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(118, 13)
        Me.Label158.TabIndex = 35
        Me.Label158.Text = "DCIN Undervoltage"
        '
        'Label159
        '
        Me.Label159.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Maroon
        Me.Label159.Location = New System.Drawing.Point(4, 613)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(116, 13)
        Me.Label159.TabIndex = 34
        Me.Label159.Text = "Switcher Power OK"
        '
        'Label160
        '
        Me.Label160.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Maroon
        Me.Label160.Location = New System.Drawing.Point(4, 634)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(128, 13)
        Me.Label160.TabIndex = 36
        Me.Label160.Text = "Temperature Change"
        '
        'Label162
        '
        Me.Label162.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Maroon
        Me.Label162.Location = New System.Drawing.Point(4, 676)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(99, 13)
        Me.Label162.TabIndex = 38
        Me.Label162.Text = "High Duty Cycle"
        '
        'Label112
        '
        Me.Label112.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Maroon
        Me.Label112.Location = New System.Drawing.Point(4, 718)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(57, 13)
        Me.Label112.TabIndex = 24
        Me.Label112.Text = "AICL Fail"
        '
        'Panel66
        '
        Me.Panel66.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel66.Controls.Add(Me.ShapeContainer37)
        Me.Panel66.Location = New System.Drawing.Point(273, 256)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(18, 12)
        Me.Panel66.TabIndex = 129
        '
        'ShapeContainer37
        '
        Me.ShapeContainer37.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer37.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer37.Name = "ShapeContainer37"
        Me.ShapeContainer37.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS})
        Me.ShapeContainer37.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer37.TabIndex = 0
        Me.ShapeContainer37.TabStop = False
        '
        'ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS
        '
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.HiddenInGUI = False
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.SettingIndex = 0
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.Name = "ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS"
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.NumOfBits = 0
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.PartFamilyList = Nothing
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.PartModule = Nothing
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.Register = CType(0, Long)
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.StartingBit = 0
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel64
        '
        Me.Panel64.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel64.Controls.Add(Me.ShapeContainer35)
        Me.Panel64.Location = New System.Drawing.Point(273, 277)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(18, 12)
        Me.Panel64.TabIndex = 127
        '
        'ShapeContainer35
        '
        Me.ShapeContainer35.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer35.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer35.Name = "ShapeContainer35"
        Me.ShapeContainer35.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_LOW_RT_STS})
        Me.ShapeContainer35.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer35.TabIndex = 0
        Me.ShapeContainer35.TabStop = False
        '
        'ovlBAT_LOW_RT_STS
        '
        Me.ovlBAT_LOW_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_LOW_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_LOW_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_LOW_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_LOW_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_LOW_RT_STS.HiddenInGUI = False
        Me.ovlBAT_LOW_RT_STS.SettingIndex = 0
        Me.ovlBAT_LOW_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_LOW_RT_STS.Name = "ovlBAT_LOW_RT_STS"
        Me.ovlBAT_LOW_RT_STS.NumOfBits = 0
        Me.ovlBAT_LOW_RT_STS.PartFamilyList = Nothing
        Me.ovlBAT_LOW_RT_STS.PartModule = Nothing
        Me.ovlBAT_LOW_RT_STS.Register = CType(0, Long)
        Me.ovlBAT_LOW_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_LOW_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_LOW_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_LOW_RT_STS.StartingBit = 0
        Me.ovlBAT_LOW_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_LOW_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel65
        '
        Me.Panel65.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel65.Controls.Add(Me.ShapeContainer36)
        Me.Panel65.Location = New System.Drawing.Point(273, 298)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(18, 12)
        Me.Panel65.TabIndex = 128
        '
        'ShapeContainer36
        '
        Me.ShapeContainer36.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer36.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer36.Name = "ShapeContainer36"
        Me.ShapeContainer36.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_OV_RT_STS})
        Me.ShapeContainer36.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer36.TabIndex = 0
        Me.ShapeContainer36.TabStop = False
        '
        'ovlBAT_OV_RT_STS
        '
        Me.ovlBAT_OV_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_OV_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_OV_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_OV_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_OV_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_OV_RT_STS.HiddenInGUI = False
        Me.ovlBAT_OV_RT_STS.SettingIndex = 0
        Me.ovlBAT_OV_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_OV_RT_STS.Name = "ovlBAT_OV_RT_STS"
        Me.ovlBAT_OV_RT_STS.NumOfBits = 0
        Me.ovlBAT_OV_RT_STS.PartFamilyList = Nothing
        Me.ovlBAT_OV_RT_STS.PartModule = Nothing
        Me.ovlBAT_OV_RT_STS.Register = CType(0, Long)
        Me.ovlBAT_OV_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_OV_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_OV_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_OV_RT_STS.StartingBit = 0
        Me.ovlBAT_OV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_OV_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel63
        '
        Me.Panel63.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel63.Controls.Add(Me.ShapeContainer34)
        Me.Panel63.Location = New System.Drawing.Point(273, 319)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(18, 12)
        Me.Panel63.TabIndex = 126
        '
        'ShapeContainer34
        '
        Me.ShapeContainer34.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer34.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer34.Name = "ShapeContainer34"
        Me.ShapeContainer34.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_ICL_CHANGE_RT_STS})
        Me.ShapeContainer34.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer34.TabIndex = 0
        Me.ShapeContainer34.TabStop = False
        '
        'ovlUSBIN_ICL_CHANGE_RT_STS
        '
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.HiddenInGUI = False
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.SettingIndex = 0
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.Name = "ovlUSBIN_ICL_CHANGE_RT_STS"
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.NumOfBits = 0
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.PartModule = Nothing
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.Register = CType(0, Long)
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.StartingBit = 0
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_ICL_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel61
        '
        Me.Panel61.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel61.Controls.Add(Me.ShapeContainer32)
        Me.Panel61.Location = New System.Drawing.Point(273, 340)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(18, 12)
        Me.Panel61.TabIndex = 124
        '
        'ShapeContainer32
        '
        Me.ShapeContainer32.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer32.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer32.Name = "ShapeContainer32"
        Me.ShapeContainer32.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_SOURCE_CHANGE_RT_STS})
        Me.ShapeContainer32.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer32.TabIndex = 0
        Me.ShapeContainer32.TabStop = False
        '
        'ovlUSBIN_SOURCE_CHANGE_RT_STS
        '
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.HiddenInGUI = False
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.SettingIndex = 0
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.Name = "ovlUSBIN_SOURCE_CHANGE_RT_STS"
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.NumOfBits = 0
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.PartModule = Nothing
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.Register = CType(0, Long)
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.StartingBit = 0
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_SOURCE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel60
        '
        Me.Panel60.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel60.Controls.Add(Me.ShapeContainer31)
        Me.Panel60.Location = New System.Drawing.Point(273, 361)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(18, 12)
        Me.Panel60.TabIndex = 123
        '
        'ShapeContainer31
        '
        Me.ShapeContainer31.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer31.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer31.Name = "ShapeContainer31"
        Me.ShapeContainer31.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_PLUGIN_RT_STS})
        Me.ShapeContainer31.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer31.TabIndex = 0
        Me.ShapeContainer31.TabStop = False
        '
        'ovlUSBIN_PLUGIN_RT_STS
        '
        Me.ovlUSBIN_PLUGIN_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_PLUGIN_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_PLUGIN_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_PLUGIN_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_PLUGIN_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_PLUGIN_RT_STS.HiddenInGUI = False
        Me.ovlUSBIN_PLUGIN_RT_STS.SettingIndex = 0
        Me.ovlUSBIN_PLUGIN_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_PLUGIN_RT_STS.Name = "ovlUSBIN_PLUGIN_RT_STS"
        Me.ovlUSBIN_PLUGIN_RT_STS.NumOfBits = 0
        Me.ovlUSBIN_PLUGIN_RT_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_PLUGIN_RT_STS.PartModule = Nothing
        Me.ovlUSBIN_PLUGIN_RT_STS.Register = CType(0, Long)
        Me.ovlUSBIN_PLUGIN_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_PLUGIN_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_PLUGIN_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_PLUGIN_RT_STS.StartingBit = 0
        Me.ovlUSBIN_PLUGIN_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_PLUGIN_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel62
        '
        Me.Panel62.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel62.Controls.Add(Me.ShapeContainer33)
        Me.Panel62.Location = New System.Drawing.Point(273, 382)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(18, 12)
        Me.Panel62.TabIndex = 125
        '
        'ShapeContainer33
        '
        Me.ShapeContainer33.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer33.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer33.Name = "ShapeContainer33"
        Me.ShapeContainer33.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_LT_3P6V_RT_STS})
        Me.ShapeContainer33.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer33.TabIndex = 0
        Me.ShapeContainer33.TabStop = False
        '
        'ovlUSBIN_LT_3P6V_RT_STS
        '
        Me.ovlUSBIN_LT_3P6V_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_LT_3P6V_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_LT_3P6V_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_LT_3P6V_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_LT_3P6V_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_LT_3P6V_RT_STS.HiddenInGUI = False
        Me.ovlUSBIN_LT_3P6V_RT_STS.SettingIndex = 0
        Me.ovlUSBIN_LT_3P6V_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_LT_3P6V_RT_STS.Name = "ovlUSBIN_LT_3P6V_RT_STS"
        Me.ovlUSBIN_LT_3P6V_RT_STS.NumOfBits = 0
        Me.ovlUSBIN_LT_3P6V_RT_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_LT_3P6V_RT_STS.PartModule = Nothing
        Me.ovlUSBIN_LT_3P6V_RT_STS.Register = CType(0, Long)
        Me.ovlUSBIN_LT_3P6V_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_LT_3P6V_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_LT_3P6V_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_LT_3P6V_RT_STS.StartingBit = 0
        Me.ovlUSBIN_LT_3P6V_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_LT_3P6V_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(490, 1)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(38, 12)
        Me.Label84.TabIndex = 130
        Me.Label84.Text = "Select"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel294
        '
        Me.Panel294.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel294.Controls.Add(Me.ShapeContainer276)
        Me.Panel294.Location = New System.Drawing.Point(273, 802)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(18, 12)
        Me.Panel294.TabIndex = 124
        '
        'ShapeContainer276
        '
        Me.ShapeContainer276.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer276.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer276.Name = "ShapeContainer276"
        Me.ShapeContainer276.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlOTG_FAIL_RT_STS})
        Me.ShapeContainer276.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer276.TabIndex = 0
        Me.ShapeContainer276.TabStop = False
        '
        'ovlOTG_FAIL_RT_STS
        '
        Me.ovlOTG_FAIL_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlOTG_FAIL_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlOTG_FAIL_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlOTG_FAIL_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlOTG_FAIL_RT_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlOTG_FAIL_RT_STS.HiddenInGUI = False
        Me.ovlOTG_FAIL_RT_STS.SettingIndex = 0
        Me.ovlOTG_FAIL_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlOTG_FAIL_RT_STS.Name = "ovlOTG_FAIL_RT_STS"
        Me.ovlOTG_FAIL_RT_STS.NumOfBits = 0
        Me.ovlOTG_FAIL_RT_STS.PartFamilyList = Nothing
        Me.ovlOTG_FAIL_RT_STS.PartModule = Nothing
        Me.ovlOTG_FAIL_RT_STS.Register = CType(0, Long)
        Me.ovlOTG_FAIL_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlOTG_FAIL_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlOTG_FAIL_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlOTG_FAIL_RT_STS.StartingBit = 0
        Me.ovlOTG_FAIL_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlOTG_FAIL_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel103
        '
        Me.Panel103.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel103.Controls.Add(Me.ShapeContainer87)
        Me.Panel103.Location = New System.Drawing.Point(386, 508)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(18, 12)
        Me.Panel103.TabIndex = 126
        '
        'ShapeContainer87
        '
        Me.ShapeContainer87.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer87.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer87.Name = "ShapeContainer87"
        Me.ShapeContainer87.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_OV_LATCHED_STS})
        Me.ShapeContainer87.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer87.TabIndex = 0
        Me.ShapeContainer87.TabStop = False
        '
        'ovlUSBIN_OV_LATCHED_STS
        '
        Me.ovlUSBIN_OV_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_OV_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_OV_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_OV_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_OV_LATCHED_STS.FillStyle = Global.Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_OV_LATCHED_STS.HiddenInGUI = False
        Me.ovlUSBIN_OV_LATCHED_STS.SettingIndex = 0
        Me.ovlUSBIN_OV_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_OV_LATCHED_STS.Name = "ovlUSBIN_OV_LATCHED_STS"
        Me.ovlUSBIN_OV_LATCHED_STS.NumOfBits = 0
        Me.ovlUSBIN_OV_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_OV_LATCHED_STS.PartModule = Nothing
        Me.ovlUSBIN_OV_LATCHED_STS.Register = CType(0, Long)
        Me.ovlUSBIN_OV_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_OV_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_OV_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_OV_LATCHED_STS.StartingBit = 0
        Me.ovlUSBIN_OV_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_OV_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'cmdSelectAllIRQs
        '
        Me.cmdSelectAllIRQs.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSelectAllIRQs.Location = New System.Drawing.Point(634, 311)
        Me.cmdSelectAllIRQs.Name = "cmdSelectAllIRQs"
        Me.cmdSelectAllIRQs.Size = New System.Drawing.Size(75, 38)
        Me.cmdSelectAllIRQs.TabIndex = 4
        Me.cmdSelectAllIRQs.Text = "Select All"
        Me.cmdSelectAllIRQs.UseVisualStyleBackColor = True
        '
        'cmdEnableIRQActiveHigh
        '
        Me.cmdEnableIRQActiveHigh.Location = New System.Drawing.Point(602, 11)
        Me.cmdEnableIRQActiveHigh.Name = "cmdEnableIRQActiveHigh"
        Me.cmdEnableIRQActiveHigh.Size = New System.Drawing.Size(154, 38)
        Me.cmdEnableIRQActiveHigh.TabIndex = 1
        Me.cmdEnableIRQActiveHigh.Text = "Enable IRQs Active High"
        Me.cmdEnableIRQActiveHigh.UseVisualStyleBackColor = True
        '
        'cmdClearIRQs
        '
        Me.cmdClearIRQs.Location = New System.Drawing.Point(602, 110)
        Me.cmdClearIRQs.Name = "cmdClearIRQs"
        Me.cmdClearIRQs.Size = New System.Drawing.Size(154, 38)
        Me.cmdClearIRQs.TabIndex = 3
        Me.cmdClearIRQs.Text = "Clear IRQs"
        Me.cmdClearIRQs.UseVisualStyleBackColor = True
        '
        'cmdEnableIRQActiveLow
        '
        Me.cmdEnableIRQActiveLow.Location = New System.Drawing.Point(602, 60)
        Me.cmdEnableIRQActiveLow.Name = "cmdEnableIRQActiveLow"
        Me.cmdEnableIRQActiveLow.Size = New System.Drawing.Size(154, 38)
        Me.cmdEnableIRQActiveLow.TabIndex = 2
        Me.cmdEnableIRQActiveLow.Text = "Enable IRQs Active Low"
        Me.cmdEnableIRQActiveLow.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel15)
        Me.TabPage8.Controls.Add(Me.Label63)
        Me.TabPage8.Controls.Add(Me.Panel16)
        Me.TabPage8.Controls.Add(Me.Label75)
        Me.TabPage8.Controls.Add(Me.Panel17)
        Me.TabPage8.Controls.Add(Me.Label88)
        Me.TabPage8.Controls.Add(Me.Panel18)
        Me.TabPage8.Controls.Add(Me.Label89)
        Me.TabPage8.Controls.Add(Me.Panel28)
        Me.TabPage8.Controls.Add(Me.Label181)
        Me.TabPage8.Controls.Add(Me.Label239)
        Me.TabPage8.Controls.Add(Me.Panel29)
        Me.TabPage8.Controls.Add(Me.Label240)
        Me.TabPage8.Controls.Add(Me.Label241)
        Me.TabPage8.Controls.Add(Me.Panel30)
        Me.TabPage8.Controls.Add(Me.Panel34)
        Me.TabPage8.Controls.Add(Me.Panel338)
        Me.TabPage8.Controls.Add(Me.Label231)
        Me.TabPage8.Controls.Add(Me.Panel339)
        Me.TabPage8.Controls.Add(Me.Label232)
        Me.TabPage8.Controls.Add(Me.Panel340)
        Me.TabPage8.Controls.Add(Me.Label233)
        Me.TabPage8.Controls.Add(Me.Panel341)
        Me.TabPage8.Controls.Add(Me.Label234)
        Me.TabPage8.Controls.Add(Me.Panel342)
        Me.TabPage8.Controls.Add(Me.Label235)
        Me.TabPage8.Controls.Add(Me.Label236)
        Me.TabPage8.Controls.Add(Me.Panel343)
        Me.TabPage8.Controls.Add(Me.Label237)
        Me.TabPage8.Controls.Add(Me.Panel344)
        Me.TabPage8.Controls.Add(Me.Label238)
        Me.TabPage8.Controls.Add(Me.Panel345)
        Me.TabPage8.Controls.Add(Me.Panel330)
        Me.TabPage8.Controls.Add(Me.Label223)
        Me.TabPage8.Controls.Add(Me.Panel331)
        Me.TabPage8.Controls.Add(Me.Label224)
        Me.TabPage8.Controls.Add(Me.Panel332)
        Me.TabPage8.Controls.Add(Me.Label225)
        Me.TabPage8.Controls.Add(Me.Panel333)
        Me.TabPage8.Controls.Add(Me.Label226)
        Me.TabPage8.Controls.Add(Me.Panel334)
        Me.TabPage8.Controls.Add(Me.Label227)
        Me.TabPage8.Controls.Add(Me.Label228)
        Me.TabPage8.Controls.Add(Me.Panel335)
        Me.TabPage8.Controls.Add(Me.Label62)
        Me.TabPage8.Controls.Add(Me.Label49)
        Me.TabPage8.Controls.Add(Me.Panel336)
        Me.TabPage8.Controls.Add(Me.Label230)
        Me.TabPage8.Controls.Add(Me.Panel337)
        Me.TabPage8.Controls.Add(Me.pnltaperregion)
        Me.TabPage8.Controls.Add(Me.Label216)
        Me.TabPage8.Controls.Add(Me.Panel324)
        Me.TabPage8.Controls.Add(Me.Label217)
        Me.TabPage8.Controls.Add(Me.Panel325)
        Me.TabPage8.Controls.Add(Me.Label218)
        Me.TabPage8.Controls.Add(Me.Panel326)
        Me.TabPage8.Controls.Add(Me.Label219)
        Me.TabPage8.Controls.Add(Me.Label220)
        Me.TabPage8.Controls.Add(Me.Panel327)
        Me.TabPage8.Controls.Add(Me.Label221)
        Me.TabPage8.Controls.Add(Me.Panel328)
        Me.TabPage8.Controls.Add(Me.Label222)
        Me.TabPage8.Controls.Add(Me.Panel329)
        Me.TabPage8.Controls.Add(Me.Panel316)
        Me.TabPage8.Controls.Add(Me.Label184)
        Me.TabPage8.Controls.Add(Me.Panel317)
        Me.TabPage8.Controls.Add(Me.Label202)
        Me.TabPage8.Controls.Add(Me.Label87)
        Me.TabPage8.Controls.Add(Me.Panel318)
        Me.TabPage8.Controls.Add(Me.Panel303)
        Me.TabPage8.Controls.Add(Me.Label203)
        Me.TabPage8.Controls.Add(Me.Panel319)
        Me.TabPage8.Controls.Add(Me.Label205)
        Me.TabPage8.Controls.Add(Me.Label213)
        Me.TabPage8.Controls.Add(Me.Panel320)
        Me.TabPage8.Controls.Add(Me.Label214)
        Me.TabPage8.Controls.Add(Me.Panel321)
        Me.TabPage8.Controls.Add(Me.Label215)
        Me.TabPage8.Controls.Add(Me.Panel322)
        Me.TabPage8.Controls.Add(Me.pnlStatus1)
        Me.TabPage8.Controls.Add(Me.lblCharge_Current_Post_Jeita)
        Me.TabPage8.Controls.Add(Me.lblFV_Post_Jeita)
        Me.TabPage8.Controls.Add(Me.lblSourceDetectedStatus)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(767, 433)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Charging Status"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.ShapeContainer1)
        Me.Panel15.Location = New System.Drawing.Point(730, 125)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(31, 14)
        Me.Panel15.TabIndex = 263
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
    End Sub
End Class
