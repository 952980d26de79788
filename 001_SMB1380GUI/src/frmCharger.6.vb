#Region "Imports"

Imports System
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.PowerPacks
Imports System.IO.Path
Imports System.IO.Ports

#End Region 'Imports

Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

#Region "Form Designer Code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart42()
        '
        'lblStep_Charging_Status
        '
        Me.lblStep_Charging_Status.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.lblStep_Charging_Status.TabIndex = 136
        Me.lblStep_Charging_Status.Text = "Step Charging Status"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.ShapeContainer82)
        Me.Panel33.Location = New System.Drawing.Point(207, 3)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(31, 14)
        Me.Panel33.TabIndex = 133
        '
        'ShapeContainer82
        '
        Me.ShapeContainer82.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer82.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer82.Name = "ShapeContainer82"
        Me.ShapeContainer82.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlChargeEnableStatus})
        Me.ShapeContainer82.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer82.TabIndex = 0
        Me.ShapeContainer82.TabStop = False
        '
        'ovlChargeEnableStatus
        '
        Me.ovlChargeEnableStatus.BackColor = System.Drawing.Color.Transparent
        Me.ovlChargeEnableStatus.FalseColor = System.Drawing.Color.Empty
        Me.ovlChargeEnableStatus.FillColor = System.Drawing.Color.White
        Me.ovlChargeEnableStatus.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlChargeEnableStatus.HiddenInGUI = False
        Me.ovlChargeEnableStatus.SettingIndex = 0
        Me.ovlChargeEnableStatus.Location = New System.Drawing.Point(10, 2)
        Me.ovlChargeEnableStatus.Name = "ovlChargeEnableStatus"
        Me.ovlChargeEnableStatus.NumOfBits = 0
        Me.ovlChargeEnableStatus.PartFamilyList = Nothing
        Me.ovlChargeEnableStatus.PartModule = Nothing
        Me.ovlChargeEnableStatus.Register = CType(0, Long)
        Me.ovlChargeEnableStatus.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlChargeEnableStatus.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlChargeEnableStatus.Size = New System.Drawing.Size(10, 10)
        Me.ovlChargeEnableStatus.StartingBit = 0
        Me.ovlChargeEnableStatus.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlChargeEnableStatus.TrueColor = System.Drawing.Color.Empty
        '
        'lblCharge_Current_Post_Jeita
        '
        Me.lblCharge_Current_Post_Jeita.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblCharge_Current_Post_Jeita.AutoSize = True
        Me.lblCharge_Current_Post_Jeita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCharge_Current_Post_Jeita.ForeColor = System.Drawing.Color.Maroon
        Me.lblCharge_Current_Post_Jeita.HiddenInGUI = False
        Me.lblCharge_Current_Post_Jeita.SettingIndex = 0
        Me.lblCharge_Current_Post_Jeita.Location = New System.Drawing.Point(12, 362)
        Me.lblCharge_Current_Post_Jeita.Name = "lblCharge_Current_Post_Jeita"
        Me.lblCharge_Current_Post_Jeita.NumOfBits = 0
        Me.lblCharge_Current_Post_Jeita.NumOfElements = 0
        Me.lblCharge_Current_Post_Jeita.PartFamilyList = Nothing
        Me.lblCharge_Current_Post_Jeita.PartModule = Nothing
        Me.lblCharge_Current_Post_Jeita.Register = CType(0, Long)
        Me.lblCharge_Current_Post_Jeita.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblCharge_Current_Post_Jeita.SettingType = clsBadgerMain.SettingType.Configuration
        Me.lblCharge_Current_Post_Jeita.Size = New System.Drawing.Size(127, 13)
        Me.lblCharge_Current_Post_Jeita.StartingBit = 0
        Me.lblCharge_Current_Post_Jeita.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.lblCharge_Current_Post_Jeita.TabIndex = 198
        Me.lblCharge_Current_Post_Jeita.Text = "Jeita Charge Current"
        '
        'lblFV_Post_Jeita
        '
        Me.lblFV_Post_Jeita.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFV_Post_Jeita.AutoSize = True
        Me.lblFV_Post_Jeita.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFV_Post_Jeita.ForeColor = System.Drawing.Color.Maroon
        Me.lblFV_Post_Jeita.HiddenInGUI = False
        Me.lblFV_Post_Jeita.SettingIndex = 0
        Me.lblFV_Post_Jeita.Location = New System.Drawing.Point(12, 341)
        Me.lblFV_Post_Jeita.Name = "lblFV_Post_Jeita"
        Me.lblFV_Post_Jeita.NumOfBits = 0
        Me.lblFV_Post_Jeita.NumOfElements = 0
        Me.lblFV_Post_Jeita.PartFamilyList = Nothing
        Me.lblFV_Post_Jeita.PartModule = Nothing
        Me.lblFV_Post_Jeita.Register = CType(0, Long)
        Me.lblFV_Post_Jeita.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblFV_Post_Jeita.SettingType = clsBadgerMain.SettingType.Configuration
        Me.lblFV_Post_Jeita.Size = New System.Drawing.Size(110, 13)
        Me.lblFV_Post_Jeita.StartingBit = 0
        Me.lblFV_Post_Jeita.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.lblFV_Post_Jeita.TabIndex = 197
        Me.lblFV_Post_Jeita.Text = "Jeita Float Voltage"
        '
        'lblSourceDetectedStatus
        '
        Me.lblSourceDetectedStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblSourceDetectedStatus.AutoSize = True
        Me.lblSourceDetectedStatus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSourceDetectedStatus.ForeColor = System.Drawing.Color.Maroon
        Me.lblSourceDetectedStatus.HiddenInGUI = False
        Me.lblSourceDetectedStatus.SettingIndex = 0
        Me.lblSourceDetectedStatus.Location = New System.Drawing.Point(12, 404)
        Me.lblSourceDetectedStatus.Name = "lblSourceDetectedStatus"
        Me.lblSourceDetectedStatus.NumOfBits = 0
        Me.lblSourceDetectedStatus.NumOfElements = 0
        Me.lblSourceDetectedStatus.PartFamilyList = Nothing
        Me.lblSourceDetectedStatus.PartModule = Nothing
        Me.lblSourceDetectedStatus.Register = CType(0, Long)
        Me.lblSourceDetectedStatus.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.lblSourceDetectedStatus.SettingType = clsBadgerMain.SettingType.Configuration
        Me.lblSourceDetectedStatus.Size = New System.Drawing.Size(146, 13)
        Me.lblSourceDetectedStatus.StartingBit = 0
        Me.lblSourceDetectedStatus.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.lblSourceDetectedStatus.TabIndex = 161
        Me.lblSourceDetectedStatus.Text = "Power Source Detected:"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Panel461)
        Me.TabPage9.Controls.Add(Me.Label380)
        Me.TabPage9.Controls.Add(Me.Panel458)
        Me.TabPage9.Controls.Add(Me.Label377)
        Me.TabPage9.Controls.Add(Me.Panel459)
        Me.TabPage9.Controls.Add(Me.Label378)
        Me.TabPage9.Controls.Add(Me.Panel460)
        Me.TabPage9.Controls.Add(Me.Label379)
        Me.TabPage9.Controls.Add(Me.Panel442)
        Me.TabPage9.Controls.Add(Me.Label361)
        Me.TabPage9.Controls.Add(Me.Panel443)
        Me.TabPage9.Controls.Add(Me.Label362)
        Me.TabPage9.Controls.Add(Me.Panel444)
        Me.TabPage9.Controls.Add(Me.Label363)
        Me.TabPage9.Controls.Add(Me.Panel445)
        Me.TabPage9.Controls.Add(Me.Label364)
        Me.TabPage9.Controls.Add(Me.Panel446)
        Me.TabPage9.Controls.Add(Me.Label365)
        Me.TabPage9.Controls.Add(Me.Label366)
        Me.TabPage9.Controls.Add(Me.Panel447)
        Me.TabPage9.Controls.Add(Me.Label367)
        Me.TabPage9.Controls.Add(Me.Panel448)
        Me.TabPage9.Controls.Add(Me.Label368)
        Me.TabPage9.Controls.Add(Me.Panel449)
        Me.TabPage9.Controls.Add(Me.Panel450)
        Me.TabPage9.Controls.Add(Me.Label369)
        Me.TabPage9.Controls.Add(Me.Panel451)
        Me.TabPage9.Controls.Add(Me.Label370)
        Me.TabPage9.Controls.Add(Me.Panel452)
        Me.TabPage9.Controls.Add(Me.Label371)
        Me.TabPage9.Controls.Add(Me.Panel453)
        Me.TabPage9.Controls.Add(Me.Label372)
        Me.TabPage9.Controls.Add(Me.Panel454)
        Me.TabPage9.Controls.Add(Me.Label373)
        Me.TabPage9.Controls.Add(Me.Label374)
        Me.TabPage9.Controls.Add(Me.Panel455)
        Me.TabPage9.Controls.Add(Me.Label375)
        Me.TabPage9.Controls.Add(Me.Panel456)
        Me.TabPage9.Controls.Add(Me.Label376)
        Me.TabPage9.Controls.Add(Me.Panel457)
        Me.TabPage9.Controls.Add(Me.Panel399)
        Me.TabPage9.Controls.Add(Me.Label36)
        Me.TabPage9.Controls.Add(Me.Panel400)
        Me.TabPage9.Controls.Add(Me.Label50)
        Me.TabPage9.Controls.Add(Me.Panel401)
        Me.TabPage9.Controls.Add(Me.Label70)
        Me.TabPage9.Controls.Add(Me.Panel402)
        Me.TabPage9.Controls.Add(Me.Label132)
        Me.TabPage9.Controls.Add(Me.Panel430)
        Me.TabPage9.Controls.Add(Me.Label178)
        Me.TabPage9.Controls.Add(Me.Label350)
        Me.TabPage9.Controls.Add(Me.Panel431)
        Me.TabPage9.Controls.Add(Me.Label351)
        Me.TabPage9.Controls.Add(Me.Panel432)
        Me.TabPage9.Controls.Add(Me.Label352)
        Me.TabPage9.Controls.Add(Me.Panel433)
        Me.TabPage9.Controls.Add(Me.Panel434)
        Me.TabPage9.Controls.Add(Me.Label353)
        Me.TabPage9.Controls.Add(Me.Panel435)
        Me.TabPage9.Controls.Add(Me.Label354)
        Me.TabPage9.Controls.Add(Me.Panel436)
        Me.TabPage9.Controls.Add(Me.Label355)
        Me.TabPage9.Controls.Add(Me.Panel437)
        Me.TabPage9.Controls.Add(Me.Label356)
        Me.TabPage9.Controls.Add(Me.Panel438)
        Me.TabPage9.Controls.Add(Me.Label357)
        Me.TabPage9.Controls.Add(Me.Label358)
        Me.TabPage9.Controls.Add(Me.Panel439)
        Me.TabPage9.Controls.Add(Me.Label359)
        Me.TabPage9.Controls.Add(Me.Panel440)
        Me.TabPage9.Controls.Add(Me.Label360)
        Me.TabPage9.Controls.Add(Me.Panel441)
        Me.TabPage9.Controls.Add(Me.Label261)
        Me.TabPage9.Controls.Add(Me.Panel353)
        Me.TabPage9.Controls.Add(Me.Label259)
        Me.TabPage9.Controls.Add(Me.Label260)
        Me.TabPage9.Controls.Add(Me.Panel351)
        Me.TabPage9.Controls.Add(Me.Panel352)
        Me.TabPage9.Controls.Add(Me.Label257)
        Me.TabPage9.Controls.Add(Me.Label258)
        Me.TabPage9.Controls.Add(Me.Panel349)
        Me.TabPage9.Controls.Add(Me.Panel350)
        Me.TabPage9.Controls.Add(Me.Label255)
        Me.TabPage9.Controls.Add(Me.Label256)
        Me.TabPage9.Controls.Add(Me.Panel347)
        Me.TabPage9.Controls.Add(Me.Panel348)
        Me.TabPage9.Controls.Add(Me.Label253)
        Me.TabPage9.Controls.Add(Me.Label254)
        Me.TabPage9.Controls.Add(Me.Panel323)
        Me.TabPage9.Controls.Add(Me.Panel346)
        Me.TabPage9.Controls.Add(Me.Label251)
        Me.TabPage9.Controls.Add(Me.Label252)
        Me.TabPage9.Controls.Add(Me.Panel300)
        Me.TabPage9.Controls.Add(Me.Panel309)
        Me.TabPage9.Controls.Add(Me.Label249)
        Me.TabPage9.Controls.Add(Me.Label250)
        Me.TabPage9.Controls.Add(Me.Panel290)
        Me.TabPage9.Controls.Add(Me.Panel295)
        Me.TabPage9.Controls.Add(Me.lblICLStatus9V)
        Me.TabPage9.Controls.Add(Me.lblICLStatus5V)
        Me.TabPage9.Controls.Add(Me.lblICLStatus)
        Me.TabPage9.Controls.Add(Me.lblOTG_STATE)
        Me.TabPage9.Controls.Add(Me.lblVREF_SEL_RIDCC_SENSOR)
        Me.TabPage9.Controls.Add(Me.lblVCONN_EN_CC)
        Me.TabPage9.Controls.Add(Me.lblENABLE_CURRENTSOURCE_CC)
        Me.TabPage9.Controls.Add(Me.lblEN_FMB_2P5UA_CC)
        Me.TabPage9.Controls.Add(Me.lblCONNECT_RIDCC_SENSOR_TO_CC)
        Me.TabPage9.Controls.Add(Me.lblVCONN_SFTST_CFG)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(767, 433)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "OTG/DCIN/Misc Status"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Panel461
        '
        Me.Panel461.Controls.Add(Me.ShapeContainer439)
        Me.Panel461.Location = New System.Drawing.Point(721, 403)
        Me.Panel461.Name = "Panel461"
        Me.Panel461.Size = New System.Drawing.Size(31, 14)
        Me.Panel461.TabIndex = 353
        '
        'ShapeContainer439
        '
        Me.ShapeContainer439.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer439.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer439.Name = "ShapeContainer439"
        Me.ShapeContainer439.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlVALID_INPUT_POWER_SOURCE})
        Me.ShapeContainer439.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer439.TabIndex = 0
        Me.ShapeContainer439.TabStop = False
        '
        'ovlVALID_INPUT_POWER_SOURCE
        '
        Me.ovlVALID_INPUT_POWER_SOURCE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlVALID_INPUT_POWER_SOURCE.BackColor = System.Drawing.Color.Transparent
        Me.ovlVALID_INPUT_POWER_SOURCE.FalseColor = System.Drawing.Color.Empty
        Me.ovlVALID_INPUT_POWER_SOURCE.FillColor = System.Drawing.Color.White
        Me.ovlVALID_INPUT_POWER_SOURCE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlVALID_INPUT_POWER_SOURCE.HiddenInGUI = False
        Me.ovlVALID_INPUT_POWER_SOURCE.SettingIndex = 0
        Me.ovlVALID_INPUT_POWER_SOURCE.Location = New System.Drawing.Point(10, 2)
        Me.ovlVALID_INPUT_POWER_SOURCE.Name = "ovlVALID_INPUT_POWER_SOURCE"
        Me.ovlVALID_INPUT_POWER_SOURCE.NumOfBits = 0
        Me.ovlVALID_INPUT_POWER_SOURCE.PartFamilyList = Nothing
        Me.ovlVALID_INPUT_POWER_SOURCE.PartModule = Nothing
        Me.ovlVALID_INPUT_POWER_SOURCE.Register = CType(0, Long)
        Me.ovlVALID_INPUT_POWER_SOURCE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlVALID_INPUT_POWER_SOURCE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlVALID_INPUT_POWER_SOURCE.Size = New System.Drawing.Size(10, 10)
        Me.ovlVALID_INPUT_POWER_SOURCE.StartingBit = 0
        Me.ovlVALID_INPUT_POWER_SOURCE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlVALID_INPUT_POWER_SOURCE.TrueColor = System.Drawing.Color.Empty
        '
        'Label380
        '
        Me.Label380.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.Maroon
        Me.Label380.Location = New System.Drawing.Point(522, 403)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(159, 13)
        Me.Label380.TabIndex = 352
        Me.Label380.Text = "Valid Input Source Present"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel458
        '
        Me.Panel458.Controls.Add(Me.ShapeContainer436)
        Me.Panel458.Location = New System.Drawing.Point(721, 339)
        Me.Panel458.Name = "Panel458"
        Me.Panel458.Size = New System.Drawing.Size(31, 14)
        Me.Panel458.TabIndex = 351
        '
        'ShapeContainer436
        '
        Me.ShapeContainer436.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer436.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer436.Name = "ShapeContainer436"
        Me.ShapeContainer436.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_SUSPEND})
        Me.ShapeContainer436.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer436.TabIndex = 0
        Me.ShapeContainer436.TabStop = False
        '
        'ovlDCIN_SUSPEND
        '
        Me.ovlDCIN_SUSPEND.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDCIN_SUSPEND.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_SUSPEND.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_SUSPEND.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_SUSPEND.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_SUSPEND.HiddenInGUI = False
        Me.ovlDCIN_SUSPEND.SettingIndex = 0
        Me.ovlDCIN_SUSPEND.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_SUSPEND.Name = "ovlDCIN_SUSPEND"
        Me.ovlDCIN_SUSPEND.NumOfBits = 0
        Me.ovlDCIN_SUSPEND.PartFamilyList = Nothing
        Me.ovlDCIN_SUSPEND.PartModule = Nothing
        Me.ovlDCIN_SUSPEND.Register = CType(0, Long)
        Me.ovlDCIN_SUSPEND.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_SUSPEND.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_SUSPEND.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_SUSPEND.StartingBit = 0
        Me.ovlDCIN_SUSPEND.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_SUSPEND.TrueColor = System.Drawing.Color.Empty
        '
        'Label377
        '
        Me.Label377.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.Maroon
        Me.Label377.Location = New System.Drawing.Point(522, 339)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(91, 13)
        Me.Label377.TabIndex = 350
        Me.Label377.Text = "DCIN Suspend"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel459
        '
        Me.Panel459.Controls.Add(Me.ShapeContainer437)
        Me.Panel459.Location = New System.Drawing.Point(721, 324)
        Me.Panel459.Name = "Panel459"
        Me.Panel459.Size = New System.Drawing.Size(31, 14)
        Me.Panel459.TabIndex = 349
        '
        'ShapeContainer437
        '
        Me.ShapeContainer437.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer437.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer437.Name = "ShapeContainer437"
        Me.ShapeContainer437.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_SUSPEND})
        Me.ShapeContainer437.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer437.TabIndex = 0
        Me.ShapeContainer437.TabStop = False
        '
        'ovlUSBIN_SUSPEND
        '
        Me.ovlUSBIN_SUSPEND.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlUSBIN_SUSPEND.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_SUSPEND.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_SUSPEND.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_SUSPEND.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_SUSPEND.HiddenInGUI = False
        Me.ovlUSBIN_SUSPEND.SettingIndex = 0
        Me.ovlUSBIN_SUSPEND.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_SUSPEND.Name = "ovlUSBIN_SUSPEND"
        Me.ovlUSBIN_SUSPEND.NumOfBits = 0
        Me.ovlUSBIN_SUSPEND.PartFamilyList = Nothing
        Me.ovlUSBIN_SUSPEND.PartModule = Nothing
        Me.ovlUSBIN_SUSPEND.Register = CType(0, Long)
        Me.ovlUSBIN_SUSPEND.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_SUSPEND.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_SUSPEND.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_SUSPEND.StartingBit = 0
        Me.ovlUSBIN_SUSPEND.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_SUSPEND.TrueColor = System.Drawing.Color.Empty
        '
        'Label378
        '
        Me.Label378.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.Maroon
        Me.Label378.Location = New System.Drawing.Point(522, 323)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(101, 13)
        Me.Label378.TabIndex = 348
        Me.Label378.Text = "USBIN Suspend "
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel460
        '
        Me.Panel460.Controls.Add(Me.ShapeContainer438)
        Me.Panel460.Location = New System.Drawing.Point(721, 308)
        Me.Panel460.Name = "Panel460"
        Me.Panel460.Size = New System.Drawing.Size(31, 14)
        Me.Panel460.TabIndex = 347
        '
        'ShapeContainer438
        '
        Me.ShapeContainer438.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer438.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer438.Name = "ShapeContainer438"
        Me.ShapeContainer438.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlINPUT_SS_DONE})
        Me.ShapeContainer438.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer438.TabIndex = 0
        Me.ShapeContainer438.TabStop = False
        '
        'ovlINPUT_SS_DONE
        '
        Me.ovlINPUT_SS_DONE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlINPUT_SS_DONE.BackColor = System.Drawing.Color.Transparent
        Me.ovlINPUT_SS_DONE.FalseColor = System.Drawing.Color.Empty
        Me.ovlINPUT_SS_DONE.FillColor = System.Drawing.Color.White
        Me.ovlINPUT_SS_DONE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlINPUT_SS_DONE.HiddenInGUI = False
        Me.ovlINPUT_SS_DONE.SettingIndex = 0
        Me.ovlINPUT_SS_DONE.Location = New System.Drawing.Point(10, 2)
        Me.ovlINPUT_SS_DONE.Name = "ovlINPUT_SS_DONE"
        Me.ovlINPUT_SS_DONE.NumOfBits = 0
        Me.ovlINPUT_SS_DONE.PartFamilyList = Nothing
        Me.ovlINPUT_SS_DONE.PartModule = Nothing
        Me.ovlINPUT_SS_DONE.Register = CType(0, Long)
        Me.ovlINPUT_SS_DONE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlINPUT_SS_DONE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlINPUT_SS_DONE.Size = New System.Drawing.Size(10, 10)
        Me.ovlINPUT_SS_DONE.StartingBit = 0
        Me.ovlINPUT_SS_DONE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlINPUT_SS_DONE.TrueColor = System.Drawing.Color.Empty
        '
        'Label379
        '
        Me.Label379.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.Maroon
        Me.Label379.Location = New System.Drawing.Point(522, 307)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(130, 13)
        Me.Label379.TabIndex = 346
        Me.Label379.Text = "Input Soft Start Done"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel442
        '
        Me.Panel442.Controls.Add(Me.ShapeContainer420)
        Me.Panel442.Location = New System.Drawing.Point(721, 280)
        Me.Panel442.Name = "Panel442"
        Me.Panel442.Size = New System.Drawing.Size(31, 14)
        Me.Panel442.TabIndex = 342
        '
        'ShapeContainer420
        '
        Me.ShapeContainer420.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer420.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer420.Name = "ShapeContainer420"
        Me.ShapeContainer420.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAICL_DONE})
        Me.ShapeContainer420.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer420.TabIndex = 0
        Me.ShapeContainer420.TabStop = False
        '
        'ovlAICL_DONE
        '
        Me.ovlAICL_DONE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlAICL_DONE.BackColor = System.Drawing.Color.Transparent
        Me.ovlAICL_DONE.FalseColor = System.Drawing.Color.Empty
        Me.ovlAICL_DONE.FillColor = System.Drawing.Color.White
        Me.ovlAICL_DONE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlAICL_DONE.HiddenInGUI = False
        Me.ovlAICL_DONE.SettingIndex = 0
        Me.ovlAICL_DONE.Location = New System.Drawing.Point(10, 2)
        Me.ovlAICL_DONE.Name = "ovlAICL_DONE"
        Me.ovlAICL_DONE.NumOfBits = 0
        Me.ovlAICL_DONE.PartFamilyList = Nothing
        Me.ovlAICL_DONE.PartModule = Nothing
        Me.ovlAICL_DONE.Register = CType(0, Long)
        Me.ovlAICL_DONE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlAICL_DONE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlAICL_DONE.Size = New System.Drawing.Size(10, 10)
        Me.ovlAICL_DONE.StartingBit = 0
        Me.ovlAICL_DONE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAICL_DONE.TrueColor = System.Drawing.Color.Empty
        '
        'Label361
        '
        Me.Label361.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Maroon
        Me.Label361.Location = New System.Drawing.Point(522, 280)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(69, 13)
        Me.Label361.TabIndex = 341
        Me.Label361.Text = "AICL Done"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel443
        '
        Me.Panel443.Controls.Add(Me.ShapeContainer421)
        Me.Panel443.Location = New System.Drawing.Point(721, 265)
        Me.Panel443.Name = "Panel443"
        Me.Panel443.Size = New System.Drawing.Size(31, 14)
        Me.Panel443.TabIndex = 340
        '
        'ShapeContainer421
        '
        Me.ShapeContainer421.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer421.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer421.Name = "ShapeContainer421"
        Me.ShapeContainer421.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlAICL_FAIL})
        Me.ShapeContainer421.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer421.TabIndex = 0
        Me.ShapeContainer421.TabStop = False
        '
        'ovlAICL_FAIL
        '
        Me.ovlAICL_FAIL.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlAICL_FAIL.BackColor = System.Drawing.Color.Transparent
        Me.ovlAICL_FAIL.FalseColor = System.Drawing.Color.Empty
        Me.ovlAICL_FAIL.FillColor = System.Drawing.Color.White
        Me.ovlAICL_FAIL.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlAICL_FAIL.HiddenInGUI = False
        Me.ovlAICL_FAIL.SettingIndex = 0
        Me.ovlAICL_FAIL.Location = New System.Drawing.Point(10, 2)
        Me.ovlAICL_FAIL.Name = "ovlAICL_FAIL"
        Me.ovlAICL_FAIL.NumOfBits = 0
        Me.ovlAICL_FAIL.PartFamilyList = Nothing
        Me.ovlAICL_FAIL.PartModule = Nothing
        Me.ovlAICL_FAIL.Register = CType(0, Long)
        Me.ovlAICL_FAIL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlAICL_FAIL.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlAICL_FAIL.Size = New System.Drawing.Size(10, 10)
        Me.ovlAICL_FAIL.StartingBit = 0
        Me.ovlAICL_FAIL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlAICL_FAIL.TrueColor = System.Drawing.Color.Empty
        '
        'Label362
        '
        Me.Label362.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Maroon
        Me.Label362.Location = New System.Drawing.Point(522, 264)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(57, 13)
        Me.Label362.TabIndex = 339
        Me.Label362.Text = "AICL Fail"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel444
        '
        Me.Panel444.Controls.Add(Me.ShapeContainer422)
        Me.Panel444.Location = New System.Drawing.Point(721, 249)
        Me.Panel444.Name = "Panel444"
        Me.Panel444.Size = New System.Drawing.Size(31, 14)
        Me.Panel444.TabIndex = 338
        '
        'ShapeContainer422
        '
        Me.ShapeContainer422.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer422.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer422.Name = "ShapeContainer422"
        Me.ShapeContainer422.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlICL_IMIN})
        Me.ShapeContainer422.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer422.TabIndex = 0
        Me.ShapeContainer422.TabStop = False
        '
        'ovlICL_IMIN
        '
        Me.ovlICL_IMIN.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlICL_IMIN.BackColor = System.Drawing.Color.Transparent
        Me.ovlICL_IMIN.FalseColor = System.Drawing.Color.Empty
        Me.ovlICL_IMIN.FillColor = System.Drawing.Color.White
        Me.ovlICL_IMIN.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlICL_IMIN.HiddenInGUI = False
        Me.ovlICL_IMIN.SettingIndex = 0
        Me.ovlICL_IMIN.Location = New System.Drawing.Point(10, 2)
        Me.ovlICL_IMIN.Name = "ovlICL_IMIN"
        Me.ovlICL_IMIN.NumOfBits = 0
        Me.ovlICL_IMIN.PartFamilyList = Nothing
        Me.ovlICL_IMIN.PartModule = Nothing
        Me.ovlICL_IMIN.Register = CType(0, Long)
        Me.ovlICL_IMIN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlICL_IMIN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlICL_IMIN.Size = New System.Drawing.Size(10, 10)
        Me.ovlICL_IMIN.StartingBit = 0
        Me.ovlICL_IMIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlICL_IMIN.TrueColor = System.Drawing.Color.Empty
        '
        'Label363
        '
        Me.Label363.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.Maroon
        Me.Label363.Location = New System.Drawing.Point(522, 248)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(210, 13)
        Me.Label363.TabIndex = 337
        Me.Label363.Text = "ICL Has Collapsed Down To ICLmin"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel445
        '
        Me.Panel445.Controls.Add(Me.ShapeContainer423)
        Me.Panel445.Location = New System.Drawing.Point(721, 233)
        Me.Panel445.Name = "Panel445"
        Me.Panel445.Size = New System.Drawing.Size(31, 14)
        Me.Panel445.TabIndex = 336
        '
        'ShapeContainer423
        '
        Me.ShapeContainer423.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer423.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer423.Name = "ShapeContainer423"
        Me.ShapeContainer423.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlDCIN_CH_COLLAPSE})
        Me.ShapeContainer423.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer423.TabIndex = 0
        Me.ShapeContainer423.TabStop = False
        '
        'ovlDCIN_CH_COLLAPSE
        '
        Me.ovlDCIN_CH_COLLAPSE.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlDCIN_CH_COLLAPSE.BackColor = System.Drawing.Color.Transparent
        Me.ovlDCIN_CH_COLLAPSE.FalseColor = System.Drawing.Color.Empty
        Me.ovlDCIN_CH_COLLAPSE.FillColor = System.Drawing.Color.White
        Me.ovlDCIN_CH_COLLAPSE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlDCIN_CH_COLLAPSE.HiddenInGUI = False
        Me.ovlDCIN_CH_COLLAPSE.SettingIndex = 0
        Me.ovlDCIN_CH_COLLAPSE.Location = New System.Drawing.Point(10, 2)
        Me.ovlDCIN_CH_COLLAPSE.Name = "ovlDCIN_CH_COLLAPSE"
        Me.ovlDCIN_CH_COLLAPSE.NumOfBits = 0
        Me.ovlDCIN_CH_COLLAPSE.PartFamilyList = Nothing
        Me.ovlDCIN_CH_COLLAPSE.PartModule = Nothing
        Me.ovlDCIN_CH_COLLAPSE.Register = CType(0, Long)
        Me.ovlDCIN_CH_COLLAPSE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlDCIN_CH_COLLAPSE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlDCIN_CH_COLLAPSE.Size = New System.Drawing.Size(10, 10)
        Me.ovlDCIN_CH_COLLAPSE.StartingBit = 0
        Me.ovlDCIN_CH_COLLAPSE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlDCIN_CH_COLLAPSE.TrueColor = System.Drawing.Color.Empty
        '
        'Label364
        '
        Me.Label364.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.Maroon
        Me.Label364.Location = New System.Drawing.Point(522, 233)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(112, 13)
        Me.Label364.TabIndex = 335
        Me.Label364.Text = "DC Input Collapse"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel446
        '
        Me.Panel446.Controls.Add(Me.ShapeContainer424)
        Me.Panel446.Location = New System.Drawing.Point(721, 217)
        Me.Panel446.Name = "Panel446"
        Me.Panel446.Size = New System.Drawing.Size(31, 14)
        Me.Panel446.TabIndex = 334
        '
        'ShapeContainer424
        '
        Me.ShapeContainer424.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer424.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer424.Name = "ShapeContainer424"
        Me.ShapeContainer424.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlUSBIN_CH_COLLAPSE})
        Me.ShapeContainer424.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer424.TabIndex = 0
        Me.ShapeContainer424.TabStop = False
        '
        'ovlUSBIN_CH_COLLAPSE
        '
        Me.ovlUSBIN_CH_COLLAPSE.BackColor = System.Drawing.Color.Transparent
        Me.ovlUSBIN_CH_COLLAPSE.FalseColor = System.Drawing.Color.Empty
        Me.ovlUSBIN_CH_COLLAPSE.FillColor = System.Drawing.Color.White
        Me.ovlUSBIN_CH_COLLAPSE.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlUSBIN_CH_COLLAPSE.HiddenInGUI = False
        Me.ovlUSBIN_CH_COLLAPSE.SettingIndex = 0
        Me.ovlUSBIN_CH_COLLAPSE.Location = New System.Drawing.Point(10, 2)
        Me.ovlUSBIN_CH_COLLAPSE.Name = "ovlUSBIN_CH_COLLAPSE"
        Me.ovlUSBIN_CH_COLLAPSE.NumOfBits = 0
        Me.ovlUSBIN_CH_COLLAPSE.PartFamilyList = Nothing
        Me.ovlUSBIN_CH_COLLAPSE.PartModule = Nothing
        Me.ovlUSBIN_CH_COLLAPSE.Register = CType(0, Long)
        Me.ovlUSBIN_CH_COLLAPSE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlUSBIN_CH_COLLAPSE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlUSBIN_CH_COLLAPSE.Size = New System.Drawing.Size(10, 10)
        Me.ovlUSBIN_CH_COLLAPSE.StartingBit = 0
        Me.ovlUSBIN_CH_COLLAPSE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlUSBIN_CH_COLLAPSE.TrueColor = System.Drawing.Color.Empty
        '
        'Label365
        '
        Me.Label365.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.Maroon
        Me.Label365.Location = New System.Drawing.Point(522, 217)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(131, 13)
        Me.Label365.TabIndex = 333
        Me.Label365.Text = "USBIN Input Collapse"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label366
        '
        Me.Label366.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.Maroon
        Me.Label366.Location = New System.Drawing.Point(522, 201)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(168, 13)
        Me.Label366.TabIndex = 331
        Me.Label366.Text = "Switcher In High Duty Cycle"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel447
        '
        Me.Panel447.Controls.Add(Me.ShapeContainer425)
        Me.Panel447.Location = New System.Drawing.Point(721, 201)
        Me.Panel447.Name = "Panel447"
        Me.Panel447.Size = New System.Drawing.Size(31, 14)
        Me.Panel447.TabIndex = 332
        '
        'ShapeContainer425
        '
        Me.ShapeContainer425.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer425.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer425.Name = "ShapeContainer425"
        Me.ShapeContainer425.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ovlHIGHEST_DC})
        Me.ShapeContainer425.Size = New System.Drawing.Size(31, 14)
        Me.ShapeContainer425.TabIndex = 0
        Me.ShapeContainer425.TabStop = False
        '
        'ovlHIGHEST_DC
        '
        Me.ovlHIGHEST_DC.BackColor = System.Drawing.Color.Transparent
        Me.ovlHIGHEST_DC.FalseColor = System.Drawing.Color.Empty
        Me.ovlHIGHEST_DC.FillColor = System.Drawing.Color.White
        Me.ovlHIGHEST_DC.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlHIGHEST_DC.HiddenInGUI = False
        Me.ovlHIGHEST_DC.SettingIndex = 0
        Me.ovlHIGHEST_DC.Location = New System.Drawing.Point(10, 2)
        Me.ovlHIGHEST_DC.Name = "ovlHIGHEST_DC"
        Me.ovlHIGHEST_DC.NumOfBits = 0
        Me.ovlHIGHEST_DC.PartFamilyList = Nothing
        Me.ovlHIGHEST_DC.PartModule = Nothing
        Me.ovlHIGHEST_DC.Register = CType(0, Long)
        Me.ovlHIGHEST_DC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlHIGHEST_DC.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlHIGHEST_DC.Size = New System.Drawing.Size(10, 10)
        Me.ovlHIGHEST_DC.StartingBit = 0
        Me.ovlHIGHEST_DC.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlHIGHEST_DC.TrueColor = System.Drawing.Color.Empty
        '
        'Label367
        '
        Me.Label367.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.Maroon
        Me.Label367.Location = New System.Drawing.Point(522, 170)
        Me.Label367.Name = "Label367"
    End Sub

#End Region 'Form Designer Code

End Class
