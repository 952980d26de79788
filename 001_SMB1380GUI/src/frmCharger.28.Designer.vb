Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart35()

        '
        'ovlINPUT_CURRENT_LIMITING_LATCHED_STS
        '
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.PartModule = Nothing
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.Register = 0
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.StartingBit = 0
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlINPUT_CURRENT_LIMITING_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel113
        '
        Me.Panel113.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel113.Controls.Add(Me.ShapeContainer97)
        Me.Panel113.Location = New System.Drawing.Point(386, 697)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(18, 12)
        Me.Panel113.TabIndex = 128
        '
        'ShapeContainer97
        '
        Me.ShapeContainer97.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer97.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer97.Name = "ShapeContainer97"
        Me.ShapeContainer97.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAICL_DONE_LATCHED_STS})
        Me.ShapeContainer97.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer97.TabIndex = 0
        Me.ShapeContainer97.TabStop = False
        '
        'ovlAICL_DONE_LATCHED_STS
        '
        Me.ovlAICL_DONE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlAICL_DONE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlAICL_DONE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlAICL_DONE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlAICL_DONE_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlAICL_DONE_LATCHED_STS.HiddenInGUI = False
        Me.ovlAICL_DONE_LATCHED_STS.SettingIndex = 0
        Me.ovlAICL_DONE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlAICL_DONE_LATCHED_STS.Name = "ovlAICL_DONE_LATCHED_STS"
        Me.ovlAICL_DONE_LATCHED_STS.NumOfBits = 0
        Me.ovlAICL_DONE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlAICL_DONE_LATCHED_STS.PartModule = Nothing
        Me.ovlAICL_DONE_LATCHED_STS.Register = 0
        Me.ovlAICL_DONE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlAICL_DONE_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlAICL_DONE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlAICL_DONE_LATCHED_STS.StartingBit = 0
        Me.ovlAICL_DONE_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAICL_DONE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel80
        '
        Me.Panel80.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel80.Controls.Add(Me.ShapeContainer51)
        Me.Panel80.Location = New System.Drawing.Point(273, 697)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(18, 12)
        Me.Panel80.TabIndex = 127
        '
        'ShapeContainer51
        '
        Me.ShapeContainer51.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer51.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer51.Name = "ShapeContainer51"
        Me.ShapeContainer51.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAICL_DONE_RT_STS})
        Me.ShapeContainer51.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer51.TabIndex = 0
        Me.ShapeContainer51.TabStop = False
        '
        'ovlAICL_DONE_RT_STS
        '
        Me.ovlAICL_DONE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlAICL_DONE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlAICL_DONE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlAICL_DONE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlAICL_DONE_RT_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlAICL_DONE_RT_STS.HiddenInGUI = False
        Me.ovlAICL_DONE_RT_STS.SettingIndex = 0
        Me.ovlAICL_DONE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlAICL_DONE_RT_STS.Name = "ovlAICL_DONE_RT_STS"
        Me.ovlAICL_DONE_RT_STS.NumOfBits = 0
        Me.ovlAICL_DONE_RT_STS.PartFamilyList = Nothing
        Me.ovlAICL_DONE_RT_STS.PartModule = Nothing
        Me.ovlAICL_DONE_RT_STS.Register = 0
        Me.ovlAICL_DONE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlAICL_DONE_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlAICL_DONE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlAICL_DONE_RT_STS.StartingBit = 0
        Me.ovlAICL_DONE_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAICL_DONE_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label161
        '
        Me.Label161.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Maroon
        Me.Label161.Location = New System.Drawing.Point(4, 697)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(69, 13)
        Me.Label161.TabIndex = 37
        Me.Label161.Text = "AICL Done"
        '
        'Panel78
        '
        Me.Panel78.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel78.Controls.Add(Me.ShapeContainer49)
        Me.Panel78.Location = New System.Drawing.Point(273, 655)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(18, 12)
        Me.Panel78.TabIndex = 125
        '
        'ShapeContainer49
        '
        Me.ShapeContainer49.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer49.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer49.Name = "ShapeContainer49"
        Me.ShapeContainer49.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlINPUT_CURRENT_LIMITING_RT_STS})
        Me.ShapeContainer49.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer49.TabIndex = 0
        Me.ShapeContainer49.TabStop = False
        '
        'ovlINPUT_CURRENT_LIMITING_RT_STS
        '
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.HiddenInGUI = False
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.SettingIndex = 0
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.Name = "ovlINPUT_CURRENT_LIMITING_RT_STS"
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.NumOfBits = 0
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.PartFamilyList = Nothing
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.PartModule = Nothing
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.Register = 0
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.StartingBit = 0
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlINPUT_CURRENT_LIMITING_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel101
        '
        Me.Panel101.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel101.Controls.Add(Me.ShapeContainer77)
        Me.Panel101.Location = New System.Drawing.Point(386, 550)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(18, 12)
        Me.Panel101.TabIndex = 124
        '
        'ShapeContainer77
        '
        Me.ShapeContainer77.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer77.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer77.Name = "ShapeContainer77"
        Me.ShapeContainer77.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_OV_LATCHED_STS})
        Me.ShapeContainer77.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer77.TabIndex = 0
        Me.ShapeContainer77.TabStop = False
        '
        'ovlDCIN_OV_LATCHED_STS
        '
        Me.ovlDCIN_OV_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_OV_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_OV_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_OV_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_OV_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlDCIN_OV_LATCHED_STS.HiddenInGUI = False
        Me.ovlDCIN_OV_LATCHED_STS.SettingIndex = 0
        Me.ovlDCIN_OV_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_OV_LATCHED_STS.Name = "ovlDCIN_OV_LATCHED_STS"
        Me.ovlDCIN_OV_LATCHED_STS.NumOfBits = 0
        Me.ovlDCIN_OV_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlDCIN_OV_LATCHED_STS.PartModule = Nothing
        Me.ovlDCIN_OV_LATCHED_STS.Register = 0
        Me.ovlDCIN_OV_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_OV_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_OV_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_OV_LATCHED_STS.StartingBit = 0
        Me.ovlDCIN_OV_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_OV_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Label163
        '
        Me.Label163.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Maroon
        Me.Label163.Location = New System.Drawing.Point(4, 655)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(133, 13)
        Me.Label163.TabIndex = 39
        Me.Label163.Text = "Input Current Limiting"
        '
        'Panel112
        '
        Me.Panel112.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel112.Controls.Add(Me.ShapeContainer96)
        Me.Panel112.Location = New System.Drawing.Point(386, 676)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(18, 12)
        Me.Panel112.TabIndex = 127
        '
        'ShapeContainer96
        '
        Me.ShapeContainer96.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer96.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer96.Name = "ShapeContainer96"
        Me.ShapeContainer96.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS})
        Me.ShapeContainer96.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer96.TabIndex = 0
        Me.ShapeContainer96.TabStop = False
        '
        'ovlHIGH_DUTY_CYCLE_LATCHED_STS
        '
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.HiddenInGUI = False
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.SettingIndex = 0
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.Name = "ovlHIGH_DUTY_CYCLE_LATCHED_STS"
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.NumOfBits = 0
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.PartModule = Nothing
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.Register = 0
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.StartingBit = 0
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlHIGH_DUTY_CYCLE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel92
        '
        Me.Panel92.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel92.Controls.Add(Me.ShapeContainer67)
        Me.Panel92.Location = New System.Drawing.Point(386, 403)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(18, 12)
        Me.Panel92.TabIndex = 123
        '
        'ShapeContainer67
        '
        Me.ShapeContainer67.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer67.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer67.Name = "ShapeContainer67"
        Me.ShapeContainer67.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_COLLAPSE_LATCHED_STS})
        Me.ShapeContainer67.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer67.TabIndex = 0
        Me.ShapeContainer67.TabStop = False
        '
        'ovlUSBIN_COLLAPSE_LATCHED_STS
        '
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.HiddenInGUI = False
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.SettingIndex = 0
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.Name = "ovlUSBIN_COLLAPSE_LATCHED_STS"
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.NumOfBits = 0
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.PartModule = Nothing
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.Register = 0
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.StartingBit = 0
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_COLLAPSE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel102
        '
        Me.Panel102.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel102.Controls.Add(Me.ShapeContainer86)
        Me.Panel102.Location = New System.Drawing.Point(386, 529)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(18, 12)
        Me.Panel102.TabIndex = 125
        '
        'ShapeContainer86
        '
        Me.ShapeContainer86.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer86.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer86.Name = "ShapeContainer86"
        Me.ShapeContainer86.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_UV_LATCHED_STS})
        Me.ShapeContainer86.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer86.TabIndex = 0
        Me.ShapeContainer86.TabStop = False
        '
        'ovlUSBIN_UV_LATCHED_STS
        '
        Me.ovlUSBIN_UV_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_UV_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_UV_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_UV_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_UV_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUSBIN_UV_LATCHED_STS.HiddenInGUI = False
        Me.ovlUSBIN_UV_LATCHED_STS.SettingIndex = 0
        Me.ovlUSBIN_UV_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_UV_LATCHED_STS.Name = "ovlUSBIN_UV_LATCHED_STS"
        Me.ovlUSBIN_UV_LATCHED_STS.NumOfBits = 0
        Me.ovlUSBIN_UV_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_UV_LATCHED_STS.PartModule = Nothing
        Me.ovlUSBIN_UV_LATCHED_STS.Register = 0
        Me.ovlUSBIN_UV_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_UV_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_UV_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_UV_LATCHED_STS.StartingBit = 0
        Me.ovlUSBIN_UV_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_UV_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel114
        '
        Me.Panel114.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel114.Controls.Add(Me.ShapeContainer98)
        Me.Panel114.Location = New System.Drawing.Point(386, 634)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(18, 12)
        Me.Panel114.TabIndex = 129
        '
        'ShapeContainer98
        '
        Me.ShapeContainer98.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer98.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer98.Name = "ShapeContainer98"
        Me.ShapeContainer98.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTEMPERATURE_CHANGE_LATCHED_STS})
        Me.ShapeContainer98.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer98.TabIndex = 0
        Me.ShapeContainer98.TabStop = False
        '
        'ovlTEMPERATURE_CHANGE_LATCHED_STS
        '
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.HiddenInGUI = False
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.SettingIndex = 0
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.Name = "ovlTEMPERATURE_CHANGE_LATCHED_STS"
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.NumOfBits = 0
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.PartModule = Nothing
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.Register = 0
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.StartingBit = 0
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTEMPERATURE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel91
        '
        Me.Panel91.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel91.BackColor = System.Drawing.Color.Transparent
        Me.Panel91.Controls.Add(Me.ShapeContainer66)
        Me.Panel91.Location = New System.Drawing.Point(386, 256)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(18, 12)
        Me.Panel91.TabIndex = 122
        '
        'ShapeContainer66
        '
        Me.ShapeContainer66.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer66.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer66.Name = "ShapeContainer66"
        Me.ShapeContainer66.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS})
        Me.ShapeContainer66.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer66.TabIndex = 0
        Me.ShapeContainer66.TabStop = False
        '
        'ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS
        '
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.HiddenInGUI = False
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.SettingIndex = 0
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.Name = "ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS"
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.NumOfBits = 0
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.PartModule = Nothing
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.Register = 0
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.StartingBit = 0
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTYPE_C_OR_RID_DETECTION_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel93
        '
        Me.Panel93.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel93.Controls.Add(Me.ShapeContainer68)
        Me.Panel93.Location = New System.Drawing.Point(386, 382)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(18, 12)
        Me.Panel93.TabIndex = 124
        '
        'ShapeContainer68
        '
        Me.ShapeContainer68.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer68.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer68.Name = "ShapeContainer68"
        Me.ShapeContainer68.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_LT_3P6V_LATCHED_STS})
        Me.ShapeContainer68.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer68.TabIndex = 0
        Me.ShapeContainer68.TabStop = False
        '
        'ovlUSBIN_LT_3P6V_LATCHED_STS
        '
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.HiddenInGUI = False
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.SettingIndex = 0
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.Name = "ovlUSBIN_LT_3P6V_LATCHED_STS"
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.NumOfBits = 0
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.PartModule = Nothing
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.Register = 0
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.StartingBit = 0
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_LT_3P6V_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel104
        '
        Me.Panel104.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel104.Controls.Add(Me.ShapeContainer88)
        Me.Panel104.Location = New System.Drawing.Point(386, 487)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(18, 12)
        Me.Panel104.TabIndex = 127
        '
        'ShapeContainer88
        '
        Me.ShapeContainer88.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer88.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer88.Name = "ShapeContainer88"
        Me.ShapeContainer88.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_COLLAPSE_LATCHED_STS})
        Me.ShapeContainer88.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer88.TabIndex = 0
        Me.ShapeContainer88.TabStop = False
        '
        'ovlDCIN_COLLAPSE_LATCHED_STS
        '
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.HiddenInGUI = False
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.SettingIndex = 0
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.Name = "ovlDCIN_COLLAPSE_LATCHED_STS"
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.NumOfBits = 0
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.PartModule = Nothing
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.Register = 0
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.StartingBit = 0
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_COLLAPSE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel84
        '
        Me.Panel84.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel84.Controls.Add(Me.ShapeContainer55)
        Me.Panel84.Location = New System.Drawing.Point(386, 235)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(18, 12)
        Me.Panel84.TabIndex = 123
        '
        'ShapeContainer55
        '
        Me.ShapeContainer55.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer55.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer55.Name = "ShapeContainer55"
        Me.ShapeContainer55.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS})
        Me.ShapeContainer55.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer55.TabIndex = 0
        Me.ShapeContainer55.TabStop = False
        '
        'ovlBAT_TERMINAL_MISSING_LATCHED_STS
        '
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.HiddenInGUI = False
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.SettingIndex = 0
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.Name = "ovlBAT_TERMINAL_MISSING_LATCHED_STS"
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.NumOfBits = 0
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.PartModule = Nothing
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.Register = 0
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.StartingBit = 0
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_TERMINAL_MISSING_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel105
        '
        Me.Panel105.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel105.Controls.Add(Me.ShapeContainer89)
        Me.Panel105.Location = New System.Drawing.Point(386, 466)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(18, 12)
        Me.Panel105.TabIndex = 128
        '
        'ShapeContainer89
        '
        Me.ShapeContainer89.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer89.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer89.Name = "ShapeContainer89"
        Me.ShapeContainer89.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_LT_3P6V_LATCHED_STS})
        Me.ShapeContainer89.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer89.TabIndex = 0
        Me.ShapeContainer89.TabStop = False
        '
        'ovlDCIN_LT_3P6V_LATCHED_STS
        '
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.HiddenInGUI = False
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.SettingIndex = 0
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.Name = "ovlDCIN_LT_3P6V_LATCHED_STS"
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.NumOfBits = 0
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.PartModule = Nothing
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.Register = 0
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.StartingBit = 0
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_LT_3P6V_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel94
        '
        Me.Panel94.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel94.Controls.Add(Me.ShapeContainer69)
        Me.Panel94.Location = New System.Drawing.Point(386, 361)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(18, 12)
        Me.Panel94.TabIndex = 125
        '
        'ShapeContainer69
        '
        Me.ShapeContainer69.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer69.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer69.Name = "ShapeContainer69"
        Me.ShapeContainer69.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_PLUGIN_LATCHED_STS})
        Me.ShapeContainer69.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer69.TabIndex = 0
        Me.ShapeContainer69.TabStop = False
        '
        'ovlUSBIN_PLUGIN_LATCHED_STS
        '
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.HiddenInGUI = False
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.SettingIndex = 0
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.Name = "ovlUSBIN_PLUGIN_LATCHED_STS"
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.NumOfBits = 0
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.PartModule = Nothing
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.Register = 0
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.StartingBit = 0
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_PLUGIN_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel83
        '
        Me.Panel83.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel83.BackColor = System.Drawing.Color.Transparent
        Me.Panel83.Controls.Add(Me.ShapeContainer54)
        Me.Panel83.Location = New System.Drawing.Point(386, 46)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(18, 12)
        Me.Panel83.TabIndex = 122
        '
        'ShapeContainer54
        '
        Me.ShapeContainer54.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer54.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer54.Name = "ShapeContainer54"
        Me.ShapeContainer54.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS})
        Me.ShapeContainer54.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer54.TabIndex = 0
        Me.ShapeContainer54.TabStop = False
        '
        'ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS
        '
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.FillStyle = CType(-1, Microsoft.VisualBasic.PowerPacks.FillStyle)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.HiddenInGUI = False
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.SettingIndex = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.Name = "ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS"
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.NumOfBits = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.PartModule = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.Register = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.StartingBit = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel95
        '
        Me.Panel95.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel95.Controls.Add(Me.ShapeContainer71)
        Me.Panel95.Location = New System.Drawing.Point(386, 340)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(18, 12)
        Me.Panel95.TabIndex = 126
        '
        'ShapeContainer71
        '
        Me.ShapeContainer71.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer71.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer71.Name = "ShapeContainer71"
        Me.ShapeContainer71.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS})
        Me.ShapeContainer71.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer71.TabIndex = 0
        Me.ShapeContainer71.TabStop = False
        '
        'ovlUSBIN_SOURCE_CHANGE_LATCHED_STS
        '
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.FillColor = System.Drawing.Color.White
    End Sub

End Class
