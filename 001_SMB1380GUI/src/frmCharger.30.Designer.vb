Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart37()
        Panel59.Controls.Add(Me.ShapeContainer30)
        Me.Panel59.Location = New System.Drawing.Point(273, 235)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(18, 12)
        Me.Panel59.TabIndex = 122
        'ShapeContainer30
        Me.ShapeContainer30.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer30.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer30.Name = "ShapeContainer30"
        Me.ShapeContainer30.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_TERMINAL_MISSING_RT_STS})
        Me.ShapeContainer30.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer30.TabIndex = 0
        Me.ShapeContainer30.TabStop = False
        'ovlBAT_TERMINAL_MISSING_RT_STS
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.HiddenInGUI = False
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.SettingIndex = 0
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.Name = "ovlBAT_TERMINAL_MISSING_RT_STS"
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.NumOfBits = 0
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.PartFamilyList = Nothing
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.PartModule = Nothing
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.Register = CType(0, Long)
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.StartingBit = 0
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_TERMINAL_MISSING_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel81
        Me.Panel81.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel81.Controls.Add(Me.ShapeContainer52)
        Me.Panel81.Location = New System.Drawing.Point(273, 634)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(18, 12)
        Me.Panel81.TabIndex = 128
        'ShapeContainer52
        Me.ShapeContainer52.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer52.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer52.Name = "ShapeContainer52"
        Me.ShapeContainer52.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTEMPERATURE_CHANGE_RT_STS})
        Me.ShapeContainer52.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer52.TabIndex = 0
        Me.ShapeContainer52.TabStop = False
        'ovlTEMPERATURE_CHANGE_RT_STS
        Me.ovlTEMPERATURE_CHANGE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlTEMPERATURE_CHANGE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTEMPERATURE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTEMPERATURE_CHANGE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlTEMPERATURE_CHANGE_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTEMPERATURE_CHANGE_RT_STS.HiddenInGUI = False
        Me.ovlTEMPERATURE_CHANGE_RT_STS.SettingIndex = 0
        Me.ovlTEMPERATURE_CHANGE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlTEMPERATURE_CHANGE_RT_STS.Name = "ovlTEMPERATURE_CHANGE_RT_STS"
        Me.ovlTEMPERATURE_CHANGE_RT_STS.NumOfBits = 0
        Me.ovlTEMPERATURE_CHANGE_RT_STS.PartFamilyList = Nothing
        Me.ovlTEMPERATURE_CHANGE_RT_STS.PartModule = Nothing
        Me.ovlTEMPERATURE_CHANGE_RT_STS.Register = CType(0, Long)
        Me.ovlTEMPERATURE_CHANGE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTEMPERATURE_CHANGE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTEMPERATURE_CHANGE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlTEMPERATURE_CHANGE_RT_STS.StartingBit = 0
        Me.ovlTEMPERATURE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTEMPERATURE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel70
        Me.Panel70.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel70.Controls.Add(Me.ShapeContainer41)
        Me.Panel70.Location = New System.Drawing.Point(273, 508)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(18, 12)
        Me.Panel70.TabIndex = 125
        'ShapeContainer41
        Me.ShapeContainer41.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer41.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer41.Name = "ShapeContainer41"
        Me.ShapeContainer41.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_OV_RT_STS})
        Me.ShapeContainer41.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer41.TabIndex = 0
        Me.ShapeContainer41.TabStop = False
        'ovlUSBIN_OV_RT_STS
        Me.ovlUSBIN_OV_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_OV_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_OV_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_OV_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_OV_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_OV_RT_STS.HiddenInGUI = False
        Me.ovlUSBIN_OV_RT_STS.SettingIndex = 0
        Me.ovlUSBIN_OV_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_OV_RT_STS.Name = "ovlUSBIN_OV_RT_STS"
        Me.ovlUSBIN_OV_RT_STS.NumOfBits = 0
        Me.ovlUSBIN_OV_RT_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_OV_RT_STS.PartModule = Nothing
        Me.ovlUSBIN_OV_RT_STS.Register = CType(0, Long)
        Me.ovlUSBIN_OV_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_OV_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_OV_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_OV_RT_STS.StartingBit = 0
        Me.ovlUSBIN_OV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_OV_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel82
        Me.Panel82.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel82.Controls.Add(Me.ShapeContainer53)
        Me.Panel82.Location = New System.Drawing.Point(273, 613)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(18, 12)
        Me.Panel82.TabIndex = 129
        'ShapeContainer53
        Me.ShapeContainer53.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer53.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer53.Name = "ShapeContainer53"
        Me.ShapeContainer53.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSWITCHER_POWER_OK_RT_STS})
        Me.ShapeContainer53.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer53.TabIndex = 0
        Me.ShapeContainer53.TabStop = False
        'ovlSWITCHER_POWER_OK_RT_STS
        Me.ovlSWITCHER_POWER_OK_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlSWITCHER_POWER_OK_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWITCHER_POWER_OK_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWITCHER_POWER_OK_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlSWITCHER_POWER_OK_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWITCHER_POWER_OK_RT_STS.HiddenInGUI = False
        Me.ovlSWITCHER_POWER_OK_RT_STS.SettingIndex = 0
        Me.ovlSWITCHER_POWER_OK_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSWITCHER_POWER_OK_RT_STS.Name = "ovlSWITCHER_POWER_OK_RT_STS"
        Me.ovlSWITCHER_POWER_OK_RT_STS.NumOfBits = 0
        Me.ovlSWITCHER_POWER_OK_RT_STS.PartFamilyList = Nothing
        Me.ovlSWITCHER_POWER_OK_RT_STS.PartModule = Nothing
        Me.ovlSWITCHER_POWER_OK_RT_STS.Register = CType(0, Long)
        Me.ovlSWITCHER_POWER_OK_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWITCHER_POWER_OK_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWITCHER_POWER_OK_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSWITCHER_POWER_OK_RT_STS.StartingBit = 0
        Me.ovlSWITCHER_POWER_OK_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWITCHER_POWER_OK_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel1
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.ShapeContainer12)
        Me.Panel1.Location = New System.Drawing.Point(273, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(18, 12)
        Me.Panel1.TabIndex = 114
        'ShapeContainer12
        Me.ShapeContainer12.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer12.Name = "ShapeContainer12"
        Me.ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS})
        Me.ShapeContainer12.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer12.TabIndex = 0
        Me.ShapeContainer12.TabStop = False
        'ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.HiddenInGUI = False
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.SettingIndex = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.Name = "ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS"
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.NumOfBits = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.PartFamilyList = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.PartModule = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.Register = CType(0, Long)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.StartingBit = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel71
        Me.Panel71.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel71.Controls.Add(Me.ShapeContainer42)
        Me.Panel71.Location = New System.Drawing.Point(273, 487)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(18, 12)
        Me.Panel71.TabIndex = 126
        'ShapeContainer42
        Me.ShapeContainer42.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer42.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer42.Name = "ShapeContainer42"
        Me.ShapeContainer42.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_COLLAPSE_RT_STS})
        Me.ShapeContainer42.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer42.TabIndex = 0
        Me.ShapeContainer42.TabStop = False
        'ovlDCIN_COLLAPSE_RT_STS
        Me.ovlDCIN_COLLAPSE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_COLLAPSE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_COLLAPSE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_COLLAPSE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_COLLAPSE_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_COLLAPSE_RT_STS.HiddenInGUI = False
        Me.ovlDCIN_COLLAPSE_RT_STS.SettingIndex = 0
        Me.ovlDCIN_COLLAPSE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_COLLAPSE_RT_STS.Name = "ovlDCIN_COLLAPSE_RT_STS"
        Me.ovlDCIN_COLLAPSE_RT_STS.NumOfBits = 0
        Me.ovlDCIN_COLLAPSE_RT_STS.PartFamilyList = Nothing
        Me.ovlDCIN_COLLAPSE_RT_STS.PartModule = Nothing
        Me.ovlDCIN_COLLAPSE_RT_STS.Register = CType(0, Long)
        Me.ovlDCIN_COLLAPSE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_COLLAPSE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_COLLAPSE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_COLLAPSE_RT_STS.StartingBit = 0
        Me.ovlDCIN_COLLAPSE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_COLLAPSE_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel2
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel2.Controls.Add(Me.ShapeContainer13)
        Me.Panel2.Location = New System.Drawing.Point(273, 193)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(18, 12)
        Me.Panel2.TabIndex = 115
        'ShapeContainer13
        Me.ShapeContainer13.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer13.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer13.Name = "ShapeContainer13"
        Me.ShapeContainer13.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCHGR_ERROR_RT_STS})
        Me.ShapeContainer13.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer13.TabIndex = 0
        Me.ShapeContainer13.TabStop = False
        'ovlCHGR_ERROR_RT_STS
        Me.ovlCHGR_ERROR_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlCHGR_ERROR_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlCHGR_ERROR_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlCHGR_ERROR_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlCHGR_ERROR_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCHGR_ERROR_RT_STS.HiddenInGUI = False
        Me.ovlCHGR_ERROR_RT_STS.SettingIndex = 0
        Me.ovlCHGR_ERROR_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlCHGR_ERROR_RT_STS.Name = "ovlCHGR_ERROR_RT_STS"
        Me.ovlCHGR_ERROR_RT_STS.NumOfBits = 0
        Me.ovlCHGR_ERROR_RT_STS.PartFamilyList = Nothing
        Me.ovlCHGR_ERROR_RT_STS.PartModule = Nothing
        Me.ovlCHGR_ERROR_RT_STS.Register = CType(0, Long)
        Me.ovlCHGR_ERROR_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCHGR_ERROR_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlCHGR_ERROR_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlCHGR_ERROR_RT_STS.StartingBit = 0
        Me.ovlCHGR_ERROR_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCHGR_ERROR_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel72
        Me.Panel72.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel72.Controls.Add(Me.ShapeContainer43)
        Me.Panel72.Location = New System.Drawing.Point(273, 466)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(18, 12)
        Me.Panel72.TabIndex = 127
        'ShapeContainer43
        Me.ShapeContainer43.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer43.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer43.Name = "ShapeContainer43"
        Me.ShapeContainer43.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_LT_3P6V_RT_STS})
        Me.ShapeContainer43.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer43.TabIndex = 0
        Me.ShapeContainer43.TabStop = False
        'ovlDCIN_LT_3P6V_RT_STS
        Me.ovlDCIN_LT_3P6V_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_LT_3P6V_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_LT_3P6V_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_LT_3P6V_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_LT_3P6V_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_LT_3P6V_RT_STS.HiddenInGUI = False
        Me.ovlDCIN_LT_3P6V_RT_STS.SettingIndex = 0
        Me.ovlDCIN_LT_3P6V_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_LT_3P6V_RT_STS.Name = "ovlDCIN_LT_3P6V_RT_STS"
        Me.ovlDCIN_LT_3P6V_RT_STS.NumOfBits = 0
        Me.ovlDCIN_LT_3P6V_RT_STS.PartFamilyList = Nothing
        Me.ovlDCIN_LT_3P6V_RT_STS.PartModule = Nothing
        Me.ovlDCIN_LT_3P6V_RT_STS.Register = CType(0, Long)
        Me.ovlDCIN_LT_3P6V_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_LT_3P6V_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_LT_3P6V_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_LT_3P6V_RT_STS.StartingBit = 0
        Me.ovlDCIN_LT_3P6V_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_LT_3P6V_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel24
        Me.Panel24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel24.Controls.Add(Me.ShapeContainer14)
        Me.Panel24.Location = New System.Drawing.Point(273, 172)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(18, 12)
        Me.Panel24.TabIndex = 116
        'ShapeContainer14
        Me.ShapeContainer14.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer14.Name = "ShapeContainer14"
        Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_TEMP_RT_STS})
        Me.ShapeContainer14.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer14.TabIndex = 0
        Me.ShapeContainer14.TabStop = False
        'ovlBAT_TEMP_RT_STS
        Me.ovlBAT_TEMP_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_TEMP_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_TEMP_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_TEMP_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_TEMP_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_TEMP_RT_STS.HiddenInGUI = False
        Me.ovlBAT_TEMP_RT_STS.SettingIndex = 0
        Me.ovlBAT_TEMP_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_TEMP_RT_STS.Name = "ovlBAT_TEMP_RT_STS"
        Me.ovlBAT_TEMP_RT_STS.NumOfBits = 0
        Me.ovlBAT_TEMP_RT_STS.PartFamilyList = Nothing
        Me.ovlBAT_TEMP_RT_STS.PartModule = Nothing
        Me.ovlBAT_TEMP_RT_STS.Register = CType(0, Long)
        Me.ovlBAT_TEMP_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_TEMP_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_TEMP_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_TEMP_RT_STS.StartingBit = 0
        Me.ovlBAT_TEMP_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_TEMP_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel27
        Me.Panel27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel27.Controls.Add(Me.ShapeContainer25)
        Me.Panel27.Location = New System.Drawing.Point(273, 151)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(18, 12)
        Me.Panel27.TabIndex = 117
        'ShapeContainer25
        Me.ShapeContainer25.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer25.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer25.Name = "ShapeContainer25"
        Me.ShapeContainer25.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_OCP_RT_STS})
        Me.ShapeContainer25.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer25.TabIndex = 0
        Me.ShapeContainer25.TabStop = False
        'ovlBAT_OCP_RT_STS
        Me.ovlBAT_OCP_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_OCP_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_OCP_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_OCP_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_OCP_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_OCP_RT_STS.HiddenInGUI = False
        Me.ovlBAT_OCP_RT_STS.SettingIndex = 0
        Me.ovlBAT_OCP_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_OCP_RT_STS.Name = "ovlBAT_OCP_RT_STS"
        Me.ovlBAT_OCP_RT_STS.NumOfBits = 0
        Me.ovlBAT_OCP_RT_STS.PartFamilyList = Nothing
        Me.ovlBAT_OCP_RT_STS.PartModule = Nothing
        Me.ovlBAT_OCP_RT_STS.Register = CType(0, Long)
        Me.ovlBAT_OCP_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_OCP_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_OCP_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_OCP_RT_STS.StartingBit = 0
        Me.ovlBAT_OCP_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_OCP_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel74
        Me.Panel74.Anchor = System.Windows.Forms.AnchorStyles.Top
        Panel74.Controls.Add(Me.ShapeContainer45)
        Me.Panel74.Location = New System.Drawing.Point(273, 424)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(18, 12)
        Me.Panel74.TabIndex = 129
        'ShapeContainer45
        Me.ShapeContainer45.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer45.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer45.Name = "ShapeContainer45"
        Me.ShapeContainer45.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_ICL_CHANGE_RT_STS})
        Me.ShapeContainer45.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer45.TabIndex = 0
        Me.ShapeContainer45.TabStop = False
        'ovlDCIN_ICL_CHANGE_RT_STS
        Me.ovlDCIN_ICL_CHANGE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_ICL_CHANGE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_ICL_CHANGE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_ICL_CHANGE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_ICL_CHANGE_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_ICL_CHANGE_RT_STS.HiddenInGUI = False
        Me.ovlDCIN_ICL_CHANGE_RT_STS.SettingIndex = 0
        Me.ovlDCIN_ICL_CHANGE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_ICL_CHANGE_RT_STS.Name = "ovlDCIN_ICL_CHANGE_RT_STS"
        Me.ovlDCIN_ICL_CHANGE_RT_STS.NumOfBits = 0
        Me.ovlDCIN_ICL_CHANGE_RT_STS.PartFamilyList = Nothing
        Me.ovlDCIN_ICL_CHANGE_RT_STS.PartModule = Nothing
        Me.ovlDCIN_ICL_CHANGE_RT_STS.Register = CType(0, Long)
        Me.ovlDCIN_ICL_CHANGE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_ICL_CHANGE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_ICL_CHANGE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_ICL_CHANGE_RT_STS.StartingBit = 0
        Me.ovlDCIN_ICL_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_ICL_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel31
        Me.Panel31.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel31.Controls.Add(Me.ShapeContainer26)
        Me.Panel31.Location = New System.Drawing.Point(273, 130)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(18, 12)
        Me.Panel31.TabIndex = 118
        'ShapeContainer26
        Me.ShapeContainer26.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer26.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer26.Name = "ShapeContainer26"
        Me.ShapeContainer26.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTESTMODE_CHANGE_DETECT_RT_STS})
        Me.ShapeContainer26.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer26.TabIndex = 0
        Me.ShapeContainer26.TabStop = False
        'ovlTESTMODE_CHANGE_DETECT_RT_STS
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.HiddenInGUI = False
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.SettingIndex = 0
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.Name = "ovlTESTMODE_CHANGE_DETECT_RT_STS"
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.NumOfBits = 0
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.PartFamilyList = Nothing
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.PartModule = Nothing
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.Register = CType(0, Long)
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.StartingBit = 0
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTESTMODE_CHANGE_DETECT_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel37
        Me.Panel37.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel37.Controls.Add(Me.ShapeContainer27)
        Me.Panel37.Location = New System.Drawing.Point(273, 88)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(18, 12)
        Me.Panel37.TabIndex = 119
        'ShapeContainer27
        Me.ShapeContainer27.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer27.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer27.Name = "ShapeContainer27"
        Me.ShapeContainer27.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCHARGING_STATE_CHANGE_RT_STS})
        Me.ShapeContainer27.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer27.TabIndex = 0
        Me.ShapeContainer27.TabStop = False
        'ovlCHARGING_STATE_CHANGE_RT_STS
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.HiddenInGUI = False
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.SettingIndex = 0
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.Name = "ovlCHARGING_STATE_CHANGE_RT_STS"
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.NumOfBits = 0
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.PartFamilyList = Nothing
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.PartModule = Nothing
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.Register = CType(0, Long)
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.StartingBit = 0
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCHARGING_STATE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel38
        Me.Panel38.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel38.Controls.Add(Me.ShapeContainer28)
        Me.Panel38.Location = New System.Drawing.Point(273, 67)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(18, 12)
        Me.Panel38.TabIndex = 120
        'ShapeContainer28
        Me.ShapeContainer28.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer28.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer28.Name = "ShapeContainer28"
        Me.ShapeContainer28.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS})
        Me.ShapeContainer28.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer28.TabIndex = 0
        Me.ShapeContainer28.TabStop = False
        'ovlSTEP_CHARGING_STATE_CHANGE_RT_STS
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.HiddenInGUI = False
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.SettingIndex = 0
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.Name = "ovlSTEP_CHARGING_STATE_CHANGE_RT_STS"
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.NumOfBits = 0
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.PartFamilyList = Nothing
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.PartModule = Nothing
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.Register = CType(0, Long)
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.StartingBit = 0
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSTEP_CHARGING_STATE_CHANGE_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Panel40
        Me.Panel40.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel40.Controls.Add(Me.ShapeContainer29)
        Me.Panel40.Location = New System.Drawing.Point(273, 46)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(18, 12)
        Me.Panel40.TabIndex = 121
        'ShapeContainer29
        Me.ShapeContainer29.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer29.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer29.Name = "ShapeContainer29"
        Me.ShapeContainer29.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS})
        Me.ShapeContainer29.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer29.TabIndex = 0
        Me.ShapeContainer29.TabStop = False
        'ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.HiddenInGUI = False
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.SettingIndex = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.Name = "ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS"
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.NumOfBits = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.PartFamilyList = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.PartModule = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.Register = CType(0, Long)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.StartingBit = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_FAIL_RT_STS.TrueColor = System.Drawing.Color.Empty
        'Label20
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(231, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Real Time Status"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label104
        Me.Label104.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Maroon
        Me.Label104.Location = New System.Drawing.Point(4, 172)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(64, 13)
        Me.Label104.TabIndex = 16
        Me.Label104.Text = "BAT Temp"
        'Label103
        Me.Label103.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Maroon
        Me.Label103.Location = New System.Drawing.Point(4, 193)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(87, 13)
        Me.Label103.TabIndex = 15
        Me.Label103.Text = "Charger Error"
        'Label102
        Me.Label102.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Maroon
        Me.Label102.Location = New System.Drawing.Point(4, 151)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(58, 13)
        Me.Label102.TabIndex = 14
        Me.Label102.Text = "BAT OCP"
        'Label101
        Me.Label101.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Maroon
        Me.Label101.Location = New System.Drawing.Point(4, 130)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(153, 13)
        Me.Label101.TabIndex = 13
        Me.Label101.Text = "Test Mode Change Detect"
        'Label100
        Me.Label100.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Maroon
        Me.Label100.Location = New System.Drawing.Point(4, 88)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(141, 13)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "Charging State Change"
        'Label99
        Me.Label99.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Maroon
        Me.Label99.Location = New System.Drawing.Point(4, 67)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(171, 13)
        Me.Label99.TabIndex = 11
        Me.Label99.Text = "Step Charging State Change"
        'Label98
        Me.Label98.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Maroon

    End Sub

End Class
