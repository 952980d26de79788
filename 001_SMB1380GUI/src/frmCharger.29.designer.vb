Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart36()
        '
        'ovlUSBIN_SOURCE_CHANGE_LATCHED_STS
        '
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.HiddenInGUI = False
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.SettingIndex = 0
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.Name = "ovlUSBIN_SOURCE_CHANGE_LATCHED_STS"
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.NumOfBits = 0
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.PartModule = Nothing
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.Register = CType(0, Long)
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.StartingBit = 0
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_SOURCE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel85
        '
        Me.Panel85.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel85.Controls.Add(Me.ShapeContainer56)
        Me.Panel85.Location = New System.Drawing.Point(386, 193)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(18, 12)
        Me.Panel85.TabIndex = 124
        '
        'ShapeContainer56
        '
        Me.ShapeContainer56.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer56.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer56.Name = "ShapeContainer56"
        Me.ShapeContainer56.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCHGR_ERROR_LATCHED_STS})
        Me.ShapeContainer56.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer56.TabIndex = 0
        Me.ShapeContainer56.TabStop = False
        '
        'ovlCHGR_ERROR_LATCHED_STS
        '
        Me.ovlCHGR_ERROR_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlCHGR_ERROR_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlCHGR_ERROR_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlCHGR_ERROR_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlCHGR_ERROR_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCHGR_ERROR_LATCHED_STS.HiddenInGUI = False
        Me.ovlCHGR_ERROR_LATCHED_STS.SettingIndex = 0
        Me.ovlCHGR_ERROR_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlCHGR_ERROR_LATCHED_STS.Name = "ovlCHGR_ERROR_LATCHED_STS"
        Me.ovlCHGR_ERROR_LATCHED_STS.NumOfBits = 0
        Me.ovlCHGR_ERROR_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlCHGR_ERROR_LATCHED_STS.PartModule = Nothing
        Me.ovlCHGR_ERROR_LATCHED_STS.Register = CType(0, Long)
        Me.ovlCHGR_ERROR_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCHGR_ERROR_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlCHGR_ERROR_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlCHGR_ERROR_LATCHED_STS.StartingBit = 0
        Me.ovlCHGR_ERROR_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCHGR_ERROR_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel96
        '
        Me.Panel96.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel96.Controls.Add(Me.ShapeContainer72)
        Me.Panel96.Location = New System.Drawing.Point(386, 319)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(18, 12)
        Me.Panel96.TabIndex = 127
        '
        'ShapeContainer72
        '
        Me.ShapeContainer72.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer72.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer72.Name = "ShapeContainer72"
        Me.ShapeContainer72.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS})
        Me.ShapeContainer72.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer72.TabIndex = 0
        Me.ShapeContainer72.TabStop = False
        '
        'ovlUSBIN_ICL_CHANGE_LATCHED_STS
        '
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.HiddenInGUI = False
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.SettingIndex = 0
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.Name = "ovlUSBIN_ICL_CHANGE_LATCHED_STS"
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.NumOfBits = 0
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.PartModule = Nothing
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.Register = CType(0, Long)
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.StartingBit = 0
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_ICL_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel76
        '
        Me.Panel76.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel76.Controls.Add(Me.ShapeContainer47)
        Me.Panel76.Location = New System.Drawing.Point(386, 25)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(18, 12)
        Me.Panel76.TabIndex = 123
        '
        'ShapeContainer47
        '
        Me.ShapeContainer47.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer47.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer47.Name = "ShapeContainer47"
        Me.ShapeContainer47.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS})
        Me.ShapeContainer47.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer47.TabIndex = 0
        Me.ShapeContainer47.TabStop = False
        '
        'ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS
        '
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.HiddenInGUI = False
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.SettingIndex = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.Name = "ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS"
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.NumOfBits = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.PartModule = Nothing
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.Register = CType(0, Long)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.StartingBit = 0
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSTEP_CHARGING_SOC_UPDATE_REQUEST_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel97
        '
        Me.Panel97.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel97.Controls.Add(Me.ShapeContainer73)
        Me.Panel97.Location = New System.Drawing.Point(386, 298)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(18, 12)
        Me.Panel97.TabIndex = 128
        '
        'ShapeContainer73
        '
        Me.ShapeContainer73.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer73.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer73.Name = "ShapeContainer73"
        Me.ShapeContainer73.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_OV_LATCHED_STS})
        Me.ShapeContainer73.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer73.TabIndex = 0
        Me.ShapeContainer73.TabStop = False
        '
        'ovlBAT_OV_LATCHED_STS
        '
        Me.ovlBAT_OV_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_OV_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_OV_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_OV_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_OV_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_OV_LATCHED_STS.HiddenInGUI = False
        Me.ovlBAT_OV_LATCHED_STS.SettingIndex = 0
        Me.ovlBAT_OV_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_OV_LATCHED_STS.Name = "ovlBAT_OV_LATCHED_STS"
        Me.ovlBAT_OV_LATCHED_STS.NumOfBits = 0
        Me.ovlBAT_OV_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlBAT_OV_LATCHED_STS.PartModule = Nothing
        Me.ovlBAT_OV_LATCHED_STS.Register = CType(0, Long)
        Me.ovlBAT_OV_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_OV_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_OV_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_OV_LATCHED_STS.StartingBit = 0
        Me.ovlBAT_OV_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_OV_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel86
        '
        Me.Panel86.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel86.Controls.Add(Me.ShapeContainer57)
        Me.Panel86.Location = New System.Drawing.Point(386, 172)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(18, 12)
        Me.Panel86.TabIndex = 125
        '
        'ShapeContainer57
        '
        Me.ShapeContainer57.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer57.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer57.Name = "ShapeContainer57"
        Me.ShapeContainer57.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_TEMP_LATCHED_STS})
        Me.ShapeContainer57.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer57.TabIndex = 0
        Me.ShapeContainer57.TabStop = False
        '
        'ovlBAT_TEMP_LATCHED_STS
        '
        Me.ovlBAT_TEMP_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_TEMP_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_TEMP_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_TEMP_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_TEMP_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_TEMP_LATCHED_STS.HiddenInGUI = False
        Me.ovlBAT_TEMP_LATCHED_STS.SettingIndex = 0
        Me.ovlBAT_TEMP_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_TEMP_LATCHED_STS.Name = "ovlBAT_TEMP_LATCHED_STS"
        Me.ovlBAT_TEMP_LATCHED_STS.NumOfBits = 0
        Me.ovlBAT_TEMP_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlBAT_TEMP_LATCHED_STS.PartModule = Nothing
        Me.ovlBAT_TEMP_LATCHED_STS.Register = CType(0, Long)
        Me.ovlBAT_TEMP_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_TEMP_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_TEMP_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_TEMP_LATCHED_STS.StartingBit = 0
        Me.ovlBAT_TEMP_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_TEMP_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel98
        '
        Me.Panel98.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel98.Controls.Add(Me.ShapeContainer74)
        Me.Panel98.Location = New System.Drawing.Point(386, 277)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(18, 12)
        Me.Panel98.TabIndex = 129
        '
        'ShapeContainer74
        '
        Me.ShapeContainer74.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer74.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer74.Name = "ShapeContainer74"
        Me.ShapeContainer74.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_LOW_LATCHED_STS})
        Me.ShapeContainer74.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer74.TabIndex = 0
        Me.ShapeContainer74.TabStop = False
        '
        'ovlBAT_LOW_LATCHED_STS
        '
        Me.ovlBAT_LOW_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_LOW_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_LOW_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_LOW_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_LOW_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_LOW_LATCHED_STS.HiddenInGUI = False
        Me.ovlBAT_LOW_LATCHED_STS.SettingIndex = 0
        Me.ovlBAT_LOW_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_LOW_LATCHED_STS.Name = "ovlBAT_LOW_LATCHED_STS"
        Me.ovlBAT_LOW_LATCHED_STS.NumOfBits = 0
        Me.ovlBAT_LOW_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlBAT_LOW_LATCHED_STS.PartModule = Nothing
        Me.ovlBAT_LOW_LATCHED_STS.Register = CType(0, Long)
        Me.ovlBAT_LOW_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_LOW_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_LOW_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_LOW_LATCHED_STS.StartingBit = 0
        Me.ovlBAT_LOW_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_LOW_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel75
        '
        Me.Panel75.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel75.BackColor = System.Drawing.Color.Transparent
        Me.Panel75.Controls.Add(Me.ShapeContainer46)
        Me.Panel75.Location = New System.Drawing.Point(273, 571)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(18, 12)
        Me.Panel75.TabIndex = 122
        '
        'ShapeContainer46
        '
        Me.ShapeContainer46.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer46.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer46.Name = "ShapeContainer46"
        Me.ShapeContainer46.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_UV_RT_STS})
        Me.ShapeContainer46.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer46.TabIndex = 0
        Me.ShapeContainer46.TabStop = False
        '
        'ovlDCIN_UV_RT_STS
        '
        Me.ovlDCIN_UV_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_UV_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_UV_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_UV_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_UV_RT_STS.HiddenInGUI = False
        Me.ovlDCIN_UV_RT_STS.SettingIndex = 0
        Me.ovlDCIN_UV_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_UV_RT_STS.Name = "ovlDCIN_UV_RT_STS"
        Me.ovlDCIN_UV_RT_STS.NumOfBits = 0
        Me.ovlDCIN_UV_RT_STS.PartFamilyList = Nothing
        Me.ovlDCIN_UV_RT_STS.PartModule = Nothing
        Me.ovlDCIN_UV_RT_STS.Register = CType(0, Long)
        Me.ovlDCIN_UV_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_UV_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_UV_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_UV_RT_STS.StartingBit = 0
        Me.ovlDCIN_UV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_UV_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel87
        '
        Me.Panel87.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel87.Controls.Add(Me.ShapeContainer58)
        Me.Panel87.Location = New System.Drawing.Point(386, 151)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(18, 12)
        Me.Panel87.TabIndex = 126
        '
        'ShapeContainer58
        '
        Me.ShapeContainer58.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer58.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer58.Name = "ShapeContainer58"
        Me.ShapeContainer58.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlBAT_OCP_LATCHED_STS})
        Me.ShapeContainer58.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer58.TabIndex = 0
        Me.ShapeContainer58.TabStop = False
        '
        'ovlBAT_OCP_LATCHED_STS
        '
        Me.ovlBAT_OCP_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlBAT_OCP_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlBAT_OCP_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlBAT_OCP_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlBAT_OCP_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlBAT_OCP_LATCHED_STS.HiddenInGUI = False
        Me.ovlBAT_OCP_LATCHED_STS.SettingIndex = 0
        Me.ovlBAT_OCP_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlBAT_OCP_LATCHED_STS.Name = "ovlBAT_OCP_LATCHED_STS"
        Me.ovlBAT_OCP_LATCHED_STS.NumOfBits = 0
        Me.ovlBAT_OCP_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlBAT_OCP_LATCHED_STS.PartModule = Nothing
        Me.ovlBAT_OCP_LATCHED_STS.Register = CType(0, Long)
        Me.ovlBAT_OCP_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlBAT_OCP_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlBAT_OCP_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlBAT_OCP_LATCHED_STS.StartingBit = 0
        Me.ovlBAT_OCP_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlBAT_OCP_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel77
        '
        Me.Panel77.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel77.Controls.Add(Me.ShapeContainer48)
        Me.Panel77.Location = New System.Drawing.Point(273, 718)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(18, 12)
        Me.Panel77.TabIndex = 124
        '
        'ShapeContainer48
        '
        Me.ShapeContainer48.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer48.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer48.Name = "ShapeContainer48"
        Me.ShapeContainer48.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAICL_FAIL_RT_STS})
        Me.ShapeContainer48.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer48.TabIndex = 0
        Me.ShapeContainer48.TabStop = False
        '
        'ovlAICL_FAIL_RT_STS
        '
        Me.ovlAICL_FAIL_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlAICL_FAIL_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlAICL_FAIL_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlAICL_FAIL_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlAICL_FAIL_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlAICL_FAIL_RT_STS.HiddenInGUI = False
        Me.ovlAICL_FAIL_RT_STS.SettingIndex = 0
        Me.ovlAICL_FAIL_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlAICL_FAIL_RT_STS.Name = "ovlAICL_FAIL_RT_STS"
        Me.ovlAICL_FAIL_RT_STS.NumOfBits = 0
        Me.ovlAICL_FAIL_RT_STS.PartFamilyList = Nothing
        Me.ovlAICL_FAIL_RT_STS.PartModule = Nothing
        Me.ovlAICL_FAIL_RT_STS.Register = CType(0, Long)
        Me.ovlAICL_FAIL_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlAICL_FAIL_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlAICL_FAIL_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlAICL_FAIL_RT_STS.StartingBit = 0
        Me.ovlAICL_FAIL_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAICL_FAIL_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel88
        '
        Me.Panel88.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel88.Controls.Add(Me.ShapeContainer59)
        Me.Panel88.Location = New System.Drawing.Point(386, 130)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(18, 12)
        Me.Panel88.TabIndex = 127
        '
        'ShapeContainer59
        '
        Me.ShapeContainer59.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer59.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer59.Name = "ShapeContainer59"
        Me.ShapeContainer59.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS})
        Me.ShapeContainer59.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer59.TabIndex = 0
        Me.ShapeContainer59.TabStop = False
        '
        'ovlTESTMODE_CHANGE_DETECT_LATCHED_STS
        '
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.HiddenInGUI = False
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.SettingIndex = 0
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.Name = "ovlTESTMODE_CHANGE_DETECT_LATCHED_STS"
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.NumOfBits = 0
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.PartModule = Nothing
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.Register = CType(0, Long)
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.StartingBit = 0
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlTESTMODE_CHANGE_DETECT_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel68
        '
        Me.Panel68.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel68.Controls.Add(Me.ShapeContainer39)
        Me.Panel68.Location = New System.Drawing.Point(273, 550)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(18, 12)
        Me.Panel68.TabIndex = 123
        '
        'ShapeContainer39
        '
        Me.ShapeContainer39.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer39.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer39.Name = "ShapeContainer39"
        Me.ShapeContainer39.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_OV_RT_STS})
        Me.ShapeContainer39.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer39.TabIndex = 0
        Me.ShapeContainer39.TabStop = False
        '
        'ovlDCIN_OV_RT_STS
        '
        Me.ovlDCIN_OV_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlDCIN_OV_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_OV_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_OV_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_OV_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_OV_RT_STS.HiddenInGUI = False
        Me.ovlDCIN_OV_RT_STS.SettingIndex = 0
        Me.ovlDCIN_OV_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlDCIN_OV_RT_STS.Name = "ovlDCIN_OV_RT_STS"
        Me.ovlDCIN_OV_RT_STS.NumOfBits = 0
        Me.ovlDCIN_OV_RT_STS.PartFamilyList = Nothing
        Me.ovlDCIN_OV_RT_STS.PartModule = Nothing
        Me.ovlDCIN_OV_RT_STS.Register = CType(0, Long)
        Me.ovlDCIN_OV_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_OV_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_OV_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlDCIN_OV_RT_STS.StartingBit = 0
        Me.ovlDCIN_OV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_OV_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel89
        '
        Me.Panel89.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel89.Controls.Add(Me.ShapeContainer60)
        Me.Panel89.Location = New System.Drawing.Point(386, 88)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(18, 12)
        Me.Panel89.TabIndex = 128
        '
        'ShapeContainer60
        '
        Me.ShapeContainer60.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer60.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer60.Name = "ShapeContainer60"
        Me.ShapeContainer60.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS})
        Me.ShapeContainer60.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer60.TabIndex = 0
        Me.ShapeContainer60.TabStop = False
        '
        'ovlCHARGING_STATE_CHANGE_LATCHED_STS
        '
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.HiddenInGUI = False
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.SettingIndex = 0
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.Name = "ovlCHARGING_STATE_CHANGE_LATCHED_STS"
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.NumOfBits = 0
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.PartModule = Nothing
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.Register = CType(0, Long)
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.StartingBit = 0
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlCHARGING_STATE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel90
        '
        Me.Panel90.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel90.Controls.Add(Me.ShapeContainer65)
        Me.Panel90.Location = New System.Drawing.Point(386, 67)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(18, 12)
        Me.Panel90.TabIndex = 129
        '
        'ShapeContainer65
        '
        Me.ShapeContainer65.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer65.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer65.Name = "ShapeContainer65"
        Me.ShapeContainer65.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS})
        Me.ShapeContainer65.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer65.TabIndex = 0
        Me.ShapeContainer65.TabStop = False
        '
        'ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS
        '
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.FillColor = System.Drawing.Color.White
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.HiddenInGUI = False
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.SettingIndex = 0
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.Name = "ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS"
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.NumOfBits = 0
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.PartFamilyList = Nothing
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.PartModule = Nothing
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.Register = CType(0, Long)
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.StartingBit = 0
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSTEP_CHARGING_STATE_CHANGE_LATCHED_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel67
        '
        Me.Panel67.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel67.BackColor = System.Drawing.Color.Transparent
        Me.Panel67.Controls.Add(Me.ShapeContainer38)
        Me.Panel67.Location = New System.Drawing.Point(273, 403)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(18, 12)
        Me.Panel67.TabIndex = 122
        '
        'ShapeContainer38
        '
        Me.ShapeContainer38.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer38.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer38.Name = "ShapeContainer38"
        Me.ShapeContainer38.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_COLLAPSE_RT_STS})
        Me.ShapeContainer38.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer38.TabIndex = 0
        Me.ShapeContainer38.TabStop = False
        '
        'ovlUSBIN_COLLAPSE_RT_STS
        '
        Me.ovlUSBIN_COLLAPSE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_COLLAPSE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_COLLAPSE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_COLLAPSE_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_COLLAPSE_RT_STS.HiddenInGUI = False
        Me.ovlUSBIN_COLLAPSE_RT_STS.SettingIndex = 0
        Me.ovlUSBIN_COLLAPSE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_COLLAPSE_RT_STS.Name = "ovlUSBIN_COLLAPSE_RT_STS"
        Me.ovlUSBIN_COLLAPSE_RT_STS.NumOfBits = 0
        Me.ovlUSBIN_COLLAPSE_RT_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_COLLAPSE_RT_STS.PartModule = Nothing
        Me.ovlUSBIN_COLLAPSE_RT_STS.Register = CType(0, Long)
        Me.ovlUSBIN_COLLAPSE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_COLLAPSE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_COLLAPSE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_COLLAPSE_RT_STS.StartingBit = 0
        Me.ovlUSBIN_COLLAPSE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_COLLAPSE_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel79
        '
        Me.Panel79.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel79.Controls.Add(Me.ShapeContainer50)
        Me.Panel79.Location = New System.Drawing.Point(273, 676)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(18, 12)
        Me.Panel79.TabIndex = 126
        '
        'ShapeContainer50
        '
        Me.ShapeContainer50.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer50.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer50.Name = "ShapeContainer50"
        Me.ShapeContainer50.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlHIGH_DUTY_CYCLE_RT_STS})
        Me.ShapeContainer50.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer50.TabIndex = 0
        Me.ShapeContainer50.TabStop = False
        '
        'ovlHIGH_DUTY_CYCLE_RT_STS
        '
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.HiddenInGUI = False
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.SettingIndex = 0
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.Name = "ovlHIGH_DUTY_CYCLE_RT_STS"
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.NumOfBits = 0
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.PartFamilyList = Nothing
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.PartModule = Nothing
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.Register = CType(0, Long)
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.StartingBit = 0
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlHIGH_DUTY_CYCLE_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel69
        '
        Me.Panel69.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel69.Controls.Add(Me.ShapeContainer40)
        Me.Panel69.Location = New System.Drawing.Point(273, 529)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(18, 12)
        Me.Panel69.TabIndex = 124
        '
        'ShapeContainer40
        '
        Me.ShapeContainer40.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer40.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer40.Name = "ShapeContainer40"
        Me.ShapeContainer40.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_UV_RT_STS})
        Me.ShapeContainer40.Size = New System.Drawing.Size(18, 12)
        Me.ShapeContainer40.TabIndex = 0
        Me.ShapeContainer40.TabStop = False
        '
        'ovlUSBIN_UV_RT_STS
        '
        Me.ovlUSBIN_UV_RT_STS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ovlUSBIN_UV_RT_STS.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_UV_RT_STS.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_UV_RT_STS.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_UV_RT_STS.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_UV_RT_STS.HiddenInGUI = False
        Me.ovlUSBIN_UV_RT_STS.SettingIndex = 0
        Me.ovlUSBIN_UV_RT_STS.Location = New System.Drawing.Point(4, 2)
        Me.ovlUSBIN_UV_RT_STS.Name = "ovlUSBIN_UV_RT_STS"
        Me.ovlUSBIN_UV_RT_STS.NumOfBits = 0
        Me.ovlUSBIN_UV_RT_STS.PartFamilyList = Nothing
        Me.ovlUSBIN_UV_RT_STS.PartModule = Nothing
        Me.ovlUSBIN_UV_RT_STS.Register = CType(0, Long)
        Me.ovlUSBIN_UV_RT_STS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_UV_RT_STS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_UV_RT_STS.Size = New System.Drawing.Size(7, 7)
        Me.ovlUSBIN_UV_RT_STS.StartingBit = 0
        Me.ovlUSBIN_UV_RT_STS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_UV_RT_STS.TrueColor = System.Drawing.Color.Empty
        '
        'Panel59
        '
        Me.Panel59.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel59.BackColor = System.Drawing.Color.Transparent
    End Sub

End Class
