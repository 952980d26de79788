Option Strict Off
Option Explicit On

Imports SMB1380GUI.clsBadgerMain
Imports SMB1380GUI.clsTreeView
Imports SMB1380GUI.BadgerRegisterType
Imports SMB1380GUI.BadgerControls
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()

        '
        'optBatteryFETConfig0
        '
        Me.optBatteryFETConfig0.StartingBit = 0
        Me.optBatteryFETConfig0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBatteryFETConfig0.TabIndex = 11
        Me.optBatteryFETConfig0.TabStop = True
        Me.optBatteryFETConfig0.Tag = "100"
        Me.optBatteryFETConfig0.Text = "0"
        Me.optBatteryFETConfig0.UseVisualStyleBackColor = True
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.LightCyan
        Me.Label209.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label209.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label209.Location = New System.Drawing.Point(3, 3)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(315, 24)
        Me.Label209.TabIndex = 8
        Me.Label209.Text = "Battery FET Config"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBatteryFETConfig1
        '
        Me.optBatteryFETConfig1.AutoSize = True
        Me.optBatteryFETConfig1.ForeColor = System.Drawing.Color.Blue
        Me.optBatteryFETConfig1.HiddenInGUI = False
        Me.optBatteryFETConfig1.SettingIndex = 0
        Me.optBatteryFETConfig1.Location = New System.Drawing.Point(148, 32)
        Me.optBatteryFETConfig1.Name = "optBatteryFETConfig1"
        Me.optBatteryFETConfig1.NumOfBits = 0
        Me.optBatteryFETConfig1.PartFamilyList = Nothing
        Me.optBatteryFETConfig1.PartModule = Nothing
        Me.optBatteryFETConfig1.Register = 0
        Me.optBatteryFETConfig1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBatteryFETConfig1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBatteryFETConfig1.Size = New System.Drawing.Size(32, 17)
        Me.optBatteryFETConfig1.StartingBit = 0
        Me.optBatteryFETConfig1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBatteryFETConfig1.TabIndex = 0
        Me.optBatteryFETConfig1.TabStop = True
        Me.optBatteryFETConfig1.Tag = "200"
        Me.optBatteryFETConfig1.Text = "1"
        Me.optBatteryFETConfig1.UseVisualStyleBackColor = True
        '
        'chkBattMissingOnInputPluginEnabled
        '
        Me.chkBattMissingOnInputPluginEnabled.AutoSize = True
        Me.chkBattMissingOnInputPluginEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBattMissingOnInputPluginEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBattMissingOnInputPluginEnabled.HiddenInGUI = False
        Me.chkBattMissingOnInputPluginEnabled.SettingIndex = 0
        Me.chkBattMissingOnInputPluginEnabled.InversePolarity = False
        Me.chkBattMissingOnInputPluginEnabled.Location = New System.Drawing.Point(16, 230)
        Me.chkBattMissingOnInputPluginEnabled.Name = "chkBattMissingOnInputPluginEnabled"
        Me.chkBattMissingOnInputPluginEnabled.NumOfBits = 0
        Me.chkBattMissingOnInputPluginEnabled.PartFamilyList = Nothing
        Me.chkBattMissingOnInputPluginEnabled.PartModule = Nothing
        Me.chkBattMissingOnInputPluginEnabled.Register = 0
        Me.chkBattMissingOnInputPluginEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBattMissingOnInputPluginEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBattMissingOnInputPluginEnabled.Size = New System.Drawing.Size(259, 17)
        Me.chkBattMissingOnInputPluginEnabled.StartingBit = 0
        Me.chkBattMissingOnInputPluginEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBattMissingOnInputPluginEnabled.TabIndex = 196
        Me.chkBattMissingOnInputPluginEnabled.Text = "Battery Missing On Input Plug-in Enabled"
        Me.chkBattMissingOnInputPluginEnabled.UseVisualStyleBackColor = True
        '
        'chkOV_OPTION_TBIT
        '
        Me.chkOV_OPTION_TBIT.AutoSize = True
        Me.chkOV_OPTION_TBIT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOV_OPTION_TBIT.ForeColor = System.Drawing.Color.Blue
        Me.chkOV_OPTION_TBIT.HiddenInGUI = False
        Me.chkOV_OPTION_TBIT.SettingIndex = 0
        Me.chkOV_OPTION_TBIT.InversePolarity = False
        Me.chkOV_OPTION_TBIT.Location = New System.Drawing.Point(378, 192)
        Me.chkOV_OPTION_TBIT.Name = "chkOV_OPTION_TBIT"
        Me.chkOV_OPTION_TBIT.NumOfBits = 0
        Me.chkOV_OPTION_TBIT.PartFamilyList = Nothing
        Me.chkOV_OPTION_TBIT.PartModule = Nothing
        Me.chkOV_OPTION_TBIT.Register = 0
        Me.chkOV_OPTION_TBIT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkOV_OPTION_TBIT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkOV_OPTION_TBIT.Size = New System.Drawing.Size(129, 17)
        Me.chkOV_OPTION_TBIT.StartingBit = 0
        Me.chkOV_OPTION_TBIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkOV_OPTION_TBIT.TabIndex = 230
        Me.chkOV_OPTION_TBIT.Text = "OV_OPTION_TBIT"
        Me.chkOV_OPTION_TBIT.UseVisualStyleBackColor = True
        '
        'chkBattMissingPollerEnabled
        '
        Me.chkBattMissingPollerEnabled.AutoSize = True
        Me.chkBattMissingPollerEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBattMissingPollerEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBattMissingPollerEnabled.HiddenInGUI = False
        Me.chkBattMissingPollerEnabled.SettingIndex = 0
        Me.chkBattMissingPollerEnabled.InversePolarity = False
        Me.chkBattMissingPollerEnabled.Location = New System.Drawing.Point(16, 209)
        Me.chkBattMissingPollerEnabled.Name = "chkBattMissingPollerEnabled"
        Me.chkBattMissingPollerEnabled.NumOfBits = 0
        Me.chkBattMissingPollerEnabled.PartFamilyList = Nothing
        Me.chkBattMissingPollerEnabled.PartModule = Nothing
        Me.chkBattMissingPollerEnabled.Register = 0
        Me.chkBattMissingPollerEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBattMissingPollerEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBattMissingPollerEnabled.Size = New System.Drawing.Size(226, 17)
        Me.chkBattMissingPollerEnabled.StartingBit = 0
        Me.chkBattMissingPollerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBattMissingPollerEnabled.TabIndex = 197
        Me.chkBattMissingPollerEnabled.Text = "Battery Missing 2.6s Poller Enabled"
        Me.chkBattMissingPollerEnabled.UseVisualStyleBackColor = True
        '
        'chkDCINInputCollapseHV
        '
        Me.chkDCINInputCollapseHV.AutoSize = True
        Me.chkDCINInputCollapseHV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDCINInputCollapseHV.ForeColor = System.Drawing.Color.Blue
        Me.chkDCINInputCollapseHV.HiddenInGUI = False
        Me.chkDCINInputCollapseHV.SettingIndex = 0
        Me.chkDCINInputCollapseHV.InversePolarity = False
        Me.chkDCINInputCollapseHV.Location = New System.Drawing.Point(378, 173)
        Me.chkDCINInputCollapseHV.Name = "chkDCINInputCollapseHV"
        Me.chkDCINInputCollapseHV.NumOfBits = 0
        Me.chkDCINInputCollapseHV.PartFamilyList = Nothing
        Me.chkDCINInputCollapseHV.PartModule = Nothing
        Me.chkDCINInputCollapseHV.Register = 0
        Me.chkDCINInputCollapseHV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDCINInputCollapseHV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDCINInputCollapseHV.Size = New System.Drawing.Size(183, 17)
        Me.chkDCINInputCollapseHV.StartingBit = 0
        Me.chkDCINInputCollapseHV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDCINInputCollapseHV.TabIndex = 187
        Me.chkDCINInputCollapseHV.Text = "HV AICL Turns Off Switcher"
        Me.chkDCINInputCollapseHV.UseVisualStyleBackColor = True
        '
        'chkDCINInputCollapseLV
        '
        Me.chkDCINInputCollapseLV.AutoSize = True
        Me.chkDCINInputCollapseLV.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDCINInputCollapseLV.ForeColor = System.Drawing.Color.Blue
        Me.chkDCINInputCollapseLV.HiddenInGUI = False
        Me.chkDCINInputCollapseLV.SettingIndex = 0
        Me.chkDCINInputCollapseLV.InversePolarity = False
        Me.chkDCINInputCollapseLV.Location = New System.Drawing.Point(378, 154)
        Me.chkDCINInputCollapseLV.Name = "chkDCINInputCollapseLV"
        Me.chkDCINInputCollapseLV.NumOfBits = 0
        Me.chkDCINInputCollapseLV.PartFamilyList = Nothing
        Me.chkDCINInputCollapseLV.PartModule = Nothing
        Me.chkDCINInputCollapseLV.Register = 0
        Me.chkDCINInputCollapseLV.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDCINInputCollapseLV.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDCINInputCollapseLV.Size = New System.Drawing.Size(180, 17)
        Me.chkDCINInputCollapseLV.StartingBit = 0
        Me.chkDCINInputCollapseLV.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDCINInputCollapseLV.TabIndex = 186
        Me.chkDCINInputCollapseLV.Text = "LV AICL Turns Off Switcher"
        Me.chkDCINInputCollapseLV.UseVisualStyleBackColor = True
        '
        'chkChgOptionPinTrim
        '
        Me.chkChgOptionPinTrim.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChgOptionPinTrim.ForeColor = System.Drawing.Color.Blue
        Me.chkChgOptionPinTrim.HiddenInGUI = False
        Me.chkChgOptionPinTrim.SettingIndex = 0
        Me.chkChgOptionPinTrim.InversePolarity = False
        Me.chkChgOptionPinTrim.Location = New System.Drawing.Point(17, 63)
        Me.chkChgOptionPinTrim.Name = "chkChgOptionPinTrim"
        Me.chkChgOptionPinTrim.NumOfBits = 0
        Me.chkChgOptionPinTrim.PartFamilyList = Nothing
        Me.chkChgOptionPinTrim.PartModule = Nothing
        Me.chkChgOptionPinTrim.Register = 0
        Me.chkChgOptionPinTrim.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkChgOptionPinTrim.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkChgOptionPinTrim.Size = New System.Drawing.Size(323, 54)
        Me.chkChgOptionPinTrim.StartingBit = 0
        Me.chkChgOptionPinTrim.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkChgOptionPinTrim.TabIndex = 238
        Me.chkChgOptionPinTrim.Text = "chkChgOptionPinTrim"
        Me.chkChgOptionPinTrim.UseVisualStyleBackColor = True
        '
        'chkTLIM_DIS_TBIT
        '
        Me.chkTLIM_DIS_TBIT.AutoSize = True
        Me.chkTLIM_DIS_TBIT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTLIM_DIS_TBIT.ForeColor = System.Drawing.Color.Blue
        Me.chkTLIM_DIS_TBIT.HiddenInGUI = False
        Me.chkTLIM_DIS_TBIT.SettingIndex = 0
        Me.chkTLIM_DIS_TBIT.InversePolarity = False
        Me.chkTLIM_DIS_TBIT.Location = New System.Drawing.Point(378, 215)
        Me.chkTLIM_DIS_TBIT.Name = "chkTLIM_DIS_TBIT"
        Me.chkTLIM_DIS_TBIT.NumOfBits = 0
        Me.chkTLIM_DIS_TBIT.PartFamilyList = Nothing
        Me.chkTLIM_DIS_TBIT.PartModule = Nothing
        Me.chkTLIM_DIS_TBIT.Register = 0
        Me.chkTLIM_DIS_TBIT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTLIM_DIS_TBIT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTLIM_DIS_TBIT.Size = New System.Drawing.Size(116, 17)
        Me.chkTLIM_DIS_TBIT.StartingBit = 0
        Me.chkTLIM_DIS_TBIT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTLIM_DIS_TBIT.TabIndex = 229
        Me.chkTLIM_DIS_TBIT.Text = "TLIM_DIS_TBIT"
        Me.chkTLIM_DIS_TBIT.UseVisualStyleBackColor = True
        '
        'chkBatteryMissingAlgorithmEnabled
        '
        Me.chkBatteryMissingAlgorithmEnabled.AutoSize = True
        Me.chkBatteryMissingAlgorithmEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBatteryMissingAlgorithmEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBatteryMissingAlgorithmEnabled.HiddenInGUI = False
        Me.chkBatteryMissingAlgorithmEnabled.SettingIndex = 0
        Me.chkBatteryMissingAlgorithmEnabled.InversePolarity = False
        Me.chkBatteryMissingAlgorithmEnabled.Location = New System.Drawing.Point(17, 188)
        Me.chkBatteryMissingAlgorithmEnabled.Name = "chkBatteryMissingAlgorithmEnabled"
        Me.chkBatteryMissingAlgorithmEnabled.NumOfBits = 0
        Me.chkBatteryMissingAlgorithmEnabled.PartFamilyList = Nothing
        Me.chkBatteryMissingAlgorithmEnabled.PartModule = Nothing
        Me.chkBatteryMissingAlgorithmEnabled.Register = 0
        Me.chkBatteryMissingAlgorithmEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBatteryMissingAlgorithmEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBatteryMissingAlgorithmEnabled.Size = New System.Drawing.Size(221, 17)
        Me.chkBatteryMissingAlgorithmEnabled.StartingBit = 0
        Me.chkBatteryMissingAlgorithmEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBatteryMissingAlgorithmEnabled.TabIndex = 198
        Me.chkBatteryMissingAlgorithmEnabled.Text = "Battery Missing Algorithm Enabled"
        Me.chkBatteryMissingAlgorithmEnabled.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.pnlOTST2_Limit)
        Me.TabPage7.Controls.Add(Me.chkVirtualDiodeComp)
        Me.TabPage7.Controls.Add(Me.chkBATFETShutdown)
        Me.TabPage7.Controls.Add(Me.chkBatfetFullOnSpeed)
        Me.TabPage7.Controls.Add(Me.pnlBATOCP_INT_TIMEOUT)
        Me.TabPage7.Controls.Add(Me.chkDisableConcurrOTGBATFETFullon)
        Me.TabPage7.Controls.Add(Me.chkBatteryDiffSenseEnabled)
        Me.TabPage7.Controls.Add(Me.chkDisableBatteryOCPDetection)
        Me.TabPage7.Controls.Add(Me.chkEnable100mVTracking)
        Me.TabPage7.Controls.Add(Me.chkDisableTrickleChg)
        Me.TabPage7.Controls.Add(Me.pnlBATOCPResetTimer)
        Me.TabPage7.Controls.Add(Me.chkDisableBATFETGateClmp)
        Me.TabPage7.Controls.Add(Me.chkRBIAS1Connected)
        Me.TabPage7.Controls.Add(Me.chkRBIAS2Connected)
        Me.TabPage7.Controls.Add(Me.chkRBIAS1Ctrl)
        Me.TabPage7.Controls.Add(Me.chkRBIAS2Ctrl)
        Me.TabPage7.Controls.Add(Me.pnlBatteryMissingTimerStart)
        Me.TabPage7.Controls.Add(Me.pnlCFG_SMISC_THERM_BMD)
        Me.TabPage7.Controls.Add(Me.pnlIncreaseRechgTimeout)
        Me.TabPage7.Controls.Add(Me.pnlCFG_SMISC_BATID_BMD)
        Me.TabPage7.Controls.Add(Me.pnlChargeCurrentSoftStart)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(772, 481)
        Me.TabPage7.TabIndex = 5
        Me.TabPage7.Text = "Golden 1"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'pnlOTST2_Limit
        '
        Me.pnlOTST2_Limit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOTST2_Limit.Controls.Add(Me.optOTST2_Limit1)
        Me.pnlOTST2_Limit.Controls.Add(Me.optOTST2_Limit3)
        Me.pnlOTST2_Limit.Controls.Add(Me.optOTST2_Limit0)
        Me.pnlOTST2_Limit.Controls.Add(Me.Label64)
        Me.pnlOTST2_Limit.Controls.Add(Me.optOTST2_Limit2)
        Me.pnlOTST2_Limit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOTST2_Limit.ForeColor = System.Drawing.Color.Blue
        Me.pnlOTST2_Limit.HiddenInGUI = False
        Me.pnlOTST2_Limit.Location = New System.Drawing.Point(489, 73)
        Me.pnlOTST2_Limit.Name = "pnlOTST2_Limit"
        Me.pnlOTST2_Limit.NumOfBits = 0
        Me.pnlOTST2_Limit.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlOTST2_Limit.PartFamilyList = Nothing
        Me.pnlOTST2_Limit.PartModule = Nothing
        Me.pnlOTST2_Limit.Register = 0
        Me.pnlOTST2_Limit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlOTST2_Limit.SettingIndex = 0
        Me.pnlOTST2_Limit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlOTST2_Limit.Size = New System.Drawing.Size(277, 53)
        Me.pnlOTST2_Limit.StartingBit = 0
        Me.pnlOTST2_Limit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlOTST2_Limit.TabIndex = 271
        '
        'optOTST2_Limit1
        '
        Me.optOTST2_Limit1.AutoSize = True
        Me.optOTST2_Limit1.ForeColor = System.Drawing.Color.Blue
        Me.optOTST2_Limit1.HiddenInGUI = False
        Me.optOTST2_Limit1.SettingIndex = 0
        Me.optOTST2_Limit1.Location = New System.Drawing.Point(72, 30)
        Me.optOTST2_Limit1.Name = "optOTST2_Limit1"
        Me.optOTST2_Limit1.NumOfBits = 0
        Me.optOTST2_Limit1.PartFamilyList = Nothing
        Me.optOTST2_Limit1.PartModule = Nothing
        Me.optOTST2_Limit1.Register = 0
        Me.optOTST2_Limit1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTST2_Limit1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTST2_Limit1.Size = New System.Drawing.Size(32, 17)
        Me.optOTST2_Limit1.StartingBit = 0
        Me.optOTST2_Limit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTST2_Limit1.TabIndex = 13
        Me.optOTST2_Limit1.TabStop = True
        Me.optOTST2_Limit1.Tag = "100"
        Me.optOTST2_Limit1.Text = "1"
        Me.optOTST2_Limit1.UseVisualStyleBackColor = True
        '
        'optOTST2_Limit3
        '
        Me.optOTST2_Limit3.AutoSize = True
        Me.optOTST2_Limit3.ForeColor = System.Drawing.Color.Blue
        Me.optOTST2_Limit3.HiddenInGUI = False
        Me.optOTST2_Limit3.SettingIndex = 0
        Me.optOTST2_Limit3.Location = New System.Drawing.Point(200, 30)
        Me.optOTST2_Limit3.Name = "optOTST2_Limit3"
        Me.optOTST2_Limit3.NumOfBits = 0
        Me.optOTST2_Limit3.PartFamilyList = Nothing
        Me.optOTST2_Limit3.PartModule = Nothing
        Me.optOTST2_Limit3.Register = 0
        Me.optOTST2_Limit3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTST2_Limit3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTST2_Limit3.Size = New System.Drawing.Size(32, 17)
        Me.optOTST2_Limit3.StartingBit = 0
        Me.optOTST2_Limit3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTST2_Limit3.TabIndex = 12
        Me.optOTST2_Limit3.TabStop = True
        Me.optOTST2_Limit3.Tag = "200"
        Me.optOTST2_Limit3.Text = "3"
        Me.optOTST2_Limit3.UseVisualStyleBackColor = True
        '
        'optOTST2_Limit0
        '
        Me.optOTST2_Limit0.AutoSize = True
        Me.optOTST2_Limit0.ForeColor = System.Drawing.Color.Blue
        Me.optOTST2_Limit0.HiddenInGUI = False
        Me.optOTST2_Limit0.SettingIndex = 0
        Me.optOTST2_Limit0.Location = New System.Drawing.Point(8, 30)
        Me.optOTST2_Limit0.Name = "optOTST2_Limit0"
        Me.optOTST2_Limit0.NumOfBits = 0
        Me.optOTST2_Limit0.PartFamilyList = Nothing
        Me.optOTST2_Limit0.PartModule = Nothing
        Me.optOTST2_Limit0.Register = 0
        Me.optOTST2_Limit0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTST2_Limit0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTST2_Limit0.Size = New System.Drawing.Size(32, 17)
        Me.optOTST2_Limit0.StartingBit = 0
        Me.optOTST2_Limit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTST2_Limit0.TabIndex = 11
        Me.optOTST2_Limit0.TabStop = True
        Me.optOTST2_Limit0.Tag = "100"
        Me.optOTST2_Limit0.Text = "0"
        Me.optOTST2_Limit0.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.LightCyan
        Me.Label64.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label64.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(3, 3)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(269, 24)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "pnlOTST2_Limit"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optOTST2_Limit2
        '
        Me.optOTST2_Limit2.AutoSize = True
        Me.optOTST2_Limit2.ForeColor = System.Drawing.Color.Blue
        Me.optOTST2_Limit2.HiddenInGUI = False
        Me.optOTST2_Limit2.SettingIndex = 0
        Me.optOTST2_Limit2.Location = New System.Drawing.Point(141, 30)
        Me.optOTST2_Limit2.Name = "optOTST2_Limit2"
        Me.optOTST2_Limit2.NumOfBits = 0
        Me.optOTST2_Limit2.PartFamilyList = Nothing
        Me.optOTST2_Limit2.PartModule = Nothing
        Me.optOTST2_Limit2.Register = 0
        Me.optOTST2_Limit2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOTST2_Limit2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOTST2_Limit2.Size = New System.Drawing.Size(32, 17)
        Me.optOTST2_Limit2.StartingBit = 0
        Me.optOTST2_Limit2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOTST2_Limit2.TabIndex = 0
        Me.optOTST2_Limit2.TabStop = True
        Me.optOTST2_Limit2.Tag = "200"
        Me.optOTST2_Limit2.Text = "2"
        Me.optOTST2_Limit2.UseVisualStyleBackColor = True
        '
        'chkVirtualDiodeComp
        '
        Me.chkVirtualDiodeComp.AutoSize = True
        Me.chkVirtualDiodeComp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVirtualDiodeComp.ForeColor = System.Drawing.Color.Blue
        Me.chkVirtualDiodeComp.HiddenInGUI = False
        Me.chkVirtualDiodeComp.SettingIndex = 0
        Me.chkVirtualDiodeComp.InversePolarity = False
        Me.chkVirtualDiodeComp.Location = New System.Drawing.Point(7, 226)
        Me.chkVirtualDiodeComp.Name = "chkVirtualDiodeComp"
        Me.chkVirtualDiodeComp.NumOfBits = 0
        Me.chkVirtualDiodeComp.PartFamilyList = Nothing
        Me.chkVirtualDiodeComp.PartModule = Nothing
        Me.chkVirtualDiodeComp.Register = 0
        Me.chkVirtualDiodeComp.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkVirtualDiodeComp.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkVirtualDiodeComp.Size = New System.Drawing.Size(150, 17)
        Me.chkVirtualDiodeComp.StartingBit = 0
        Me.chkVirtualDiodeComp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkVirtualDiodeComp.TabIndex = 270
        Me.chkVirtualDiodeComp.Text = "chkVirtualDiodeComp"
        Me.chkVirtualDiodeComp.UseVisualStyleBackColor = True
        '
        'chkBATFETShutdown
        '
        Me.chkBATFETShutdown.AutoSize = True
        Me.chkBATFETShutdown.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBATFETShutdown.ForeColor = System.Drawing.Color.Blue
        Me.chkBATFETShutdown.HiddenInGUI = False
        Me.chkBATFETShutdown.SettingIndex = 0
        Me.chkBATFETShutdown.InversePolarity = False
        Me.chkBATFETShutdown.Location = New System.Drawing.Point(7, 28)
        Me.chkBATFETShutdown.Name = "chkBATFETShutdown"
        Me.chkBATFETShutdown.NumOfBits = 0
        Me.chkBATFETShutdown.PartFamilyList = Nothing
        Me.chkBATFETShutdown.PartModule = Nothing
        Me.chkBATFETShutdown.Register = 0
        Me.chkBATFETShutdown.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBATFETShutdown.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBATFETShutdown.Size = New System.Drawing.Size(144, 17)
        Me.chkBATFETShutdown.StartingBit = 0
        Me.chkBATFETShutdown.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBATFETShutdown.TabIndex = 240
        Me.chkBATFETShutdown.Text = "chkBATFETShutdown"
        Me.chkBATFETShutdown.UseVisualStyleBackColor = True
        '
        'chkBatfetFullOnSpeed
        '
        Me.chkBatfetFullOnSpeed.AutoSize = True
        Me.chkBatfetFullOnSpeed.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBatfetFullOnSpeed.ForeColor = System.Drawing.Color.Blue
        Me.chkBatfetFullOnSpeed.HiddenInGUI = False
        Me.chkBatfetFullOnSpeed.SettingIndex = 0
        Me.chkBatfetFullOnSpeed.InversePolarity = False
        Me.chkBatfetFullOnSpeed.Location = New System.Drawing.Point(7, 336)
        Me.chkBatfetFullOnSpeed.Name = "chkBatfetFullOnSpeed"
        Me.chkBatfetFullOnSpeed.NumOfBits = 0
        Me.chkBatfetFullOnSpeed.PartFamilyList = Nothing
        Me.chkBatfetFullOnSpeed.PartModule = Nothing
        Me.chkBatfetFullOnSpeed.Register = 0
        Me.chkBatfetFullOnSpeed.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBatfetFullOnSpeed.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBatfetFullOnSpeed.Size = New System.Drawing.Size(151, 17)
        Me.chkBatfetFullOnSpeed.StartingBit = 0
        Me.chkBatfetFullOnSpeed.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBatfetFullOnSpeed.TabIndex = 269
        Me.chkBatfetFullOnSpeed.Text = "chkBatfetFullOnSpeed"
        Me.chkBatfetFullOnSpeed.UseVisualStyleBackColor = True
        '
        'pnlBATOCP_INT_TIMEOUT
        '
        Me.pnlBATOCP_INT_TIMEOUT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT2)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT7)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT6)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT3)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT0)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT5)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.Label264)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT4)
        Me.pnlBATOCP_INT_TIMEOUT.Controls.Add(Me.optBATOCP_INT_TIMEOUT1)
        Me.pnlBATOCP_INT_TIMEOUT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBATOCP_INT_TIMEOUT.HiddenInGUI = False
        Me.pnlBATOCP_INT_TIMEOUT.Location = New System.Drawing.Point(489, 221)
        Me.pnlBATOCP_INT_TIMEOUT.Name = "pnlBATOCP_INT_TIMEOUT"
        Me.pnlBATOCP_INT_TIMEOUT.NumOfBits = 0
        Me.pnlBATOCP_INT_TIMEOUT.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBATOCP_INT_TIMEOUT.PartFamilyList = Nothing
        Me.pnlBATOCP_INT_TIMEOUT.PartModule = Nothing
        Me.pnlBATOCP_INT_TIMEOUT.Register = 0
        Me.pnlBATOCP_INT_TIMEOUT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBATOCP_INT_TIMEOUT.SettingIndex = 0
        Me.pnlBATOCP_INT_TIMEOUT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBATOCP_INT_TIMEOUT.Size = New System.Drawing.Size(277, 77)
        Me.pnlBATOCP_INT_TIMEOUT.StartingBit = 0
        Me.pnlBATOCP_INT_TIMEOUT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBATOCP_INT_TIMEOUT.TabIndex = 245
        '
        'optBATOCP_INT_TIMEOUT2
        '
        Me.optBATOCP_INT_TIMEOUT2.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT2.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT2.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT2.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT2.Location = New System.Drawing.Point(151, 30)
        Me.optBATOCP_INT_TIMEOUT2.Name = "optBATOCP_INT_TIMEOUT2"
        Me.optBATOCP_INT_TIMEOUT2.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT2.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT2.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT2.Register = 0
        Me.optBATOCP_INT_TIMEOUT2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT2.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT2.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT2.TabIndex = 15
        Me.optBATOCP_INT_TIMEOUT2.TabStop = True
        Me.optBATOCP_INT_TIMEOUT2.Tag = "100"
        Me.optBATOCP_INT_TIMEOUT2.Text = "2"
        Me.optBATOCP_INT_TIMEOUT2.UseVisualStyleBackColor = True
        '
        'optBATOCP_INT_TIMEOUT7
        '
        Me.optBATOCP_INT_TIMEOUT7.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT7.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT7.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT7.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT7.Location = New System.Drawing.Point(222, 52)
        Me.optBATOCP_INT_TIMEOUT7.Name = "optBATOCP_INT_TIMEOUT7"
        Me.optBATOCP_INT_TIMEOUT7.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT7.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT7.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT7.Register = 0
        Me.optBATOCP_INT_TIMEOUT7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT7.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT7.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT7.TabIndex = 14
        Me.optBATOCP_INT_TIMEOUT7.TabStop = True
        Me.optBATOCP_INT_TIMEOUT7.Tag = "400"
        Me.optBATOCP_INT_TIMEOUT7.Text = "7"
        Me.optBATOCP_INT_TIMEOUT7.UseVisualStyleBackColor = True
        '
        'optBATOCP_INT_TIMEOUT6
        '
        Me.optBATOCP_INT_TIMEOUT6.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT6.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT6.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT6.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT6.Location = New System.Drawing.Point(151, 52)
        Me.optBATOCP_INT_TIMEOUT6.Name = "optBATOCP_INT_TIMEOUT6"
        Me.optBATOCP_INT_TIMEOUT6.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT6.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT6.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT6.Register = 0
        Me.optBATOCP_INT_TIMEOUT6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT6.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT6.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT6.TabIndex = 13
        Me.optBATOCP_INT_TIMEOUT6.TabStop = True
        Me.optBATOCP_INT_TIMEOUT6.Tag = "300"
        Me.optBATOCP_INT_TIMEOUT6.Text = "6"
        Me.optBATOCP_INT_TIMEOUT6.UseVisualStyleBackColor = True
        '
        'optBATOCP_INT_TIMEOUT3
        '
        Me.optBATOCP_INT_TIMEOUT3.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT3.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT3.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT3.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT3.Location = New System.Drawing.Point(222, 30)
        Me.optBATOCP_INT_TIMEOUT3.Name = "optBATOCP_INT_TIMEOUT3"
        Me.optBATOCP_INT_TIMEOUT3.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT3.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT3.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT3.Register = 0
        Me.optBATOCP_INT_TIMEOUT3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT3.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT3.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT3.TabIndex = 12
        Me.optBATOCP_INT_TIMEOUT3.TabStop = True
        Me.optBATOCP_INT_TIMEOUT3.Tag = "200"
        Me.optBATOCP_INT_TIMEOUT3.Text = "3"
        Me.optBATOCP_INT_TIMEOUT3.UseVisualStyleBackColor = True
        '
        'optBATOCP_INT_TIMEOUT0
        '
        Me.optBATOCP_INT_TIMEOUT0.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT0.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT0.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT0.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT0.Location = New System.Drawing.Point(8, 30)
        Me.optBATOCP_INT_TIMEOUT0.Name = "optBATOCP_INT_TIMEOUT0"
        Me.optBATOCP_INT_TIMEOUT0.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT0.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT0.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT0.Register = 0
        Me.optBATOCP_INT_TIMEOUT0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT0.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT0.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT0.TabIndex = 11
        Me.optBATOCP_INT_TIMEOUT0.TabStop = True
        Me.optBATOCP_INT_TIMEOUT0.Tag = "100"
        Me.optBATOCP_INT_TIMEOUT0.Text = "0"
        Me.optBATOCP_INT_TIMEOUT0.UseVisualStyleBackColor = True
        '
        'optBATOCP_INT_TIMEOUT5
        '
        Me.optBATOCP_INT_TIMEOUT5.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT5.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT5.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT5.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT5.Location = New System.Drawing.Point(75, 52)
        Me.optBATOCP_INT_TIMEOUT5.Name = "optBATOCP_INT_TIMEOUT5"
        Me.optBATOCP_INT_TIMEOUT5.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT5.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT5.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT5.Register = 0
        Me.optBATOCP_INT_TIMEOUT5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT5.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT5.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT5.TabIndex = 2
        Me.optBATOCP_INT_TIMEOUT5.TabStop = True
        Me.optBATOCP_INT_TIMEOUT5.Tag = "400"
        Me.optBATOCP_INT_TIMEOUT5.Text = "5"
        Me.optBATOCP_INT_TIMEOUT5.UseVisualStyleBackColor = True
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.LightCyan
        Me.Label264.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label264.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.Blue
        Me.Label264.Location = New System.Drawing.Point(3, 3)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(269, 24)
        Me.Label264.TabIndex = 8
        Me.Label264.Text = "pnlBATOCP_INT_TIMEOUT"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBATOCP_INT_TIMEOUT4
        '
        Me.optBATOCP_INT_TIMEOUT4.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT4.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT4.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT4.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT4.Location = New System.Drawing.Point(9, 52)
        Me.optBATOCP_INT_TIMEOUT4.Name = "optBATOCP_INT_TIMEOUT4"
        Me.optBATOCP_INT_TIMEOUT4.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT4.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT4.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT4.Register = 0
        Me.optBATOCP_INT_TIMEOUT4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT4.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT4.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT4.TabIndex = 1
        Me.optBATOCP_INT_TIMEOUT4.TabStop = True
        Me.optBATOCP_INT_TIMEOUT4.Tag = "300"
        Me.optBATOCP_INT_TIMEOUT4.Text = "4"
        Me.optBATOCP_INT_TIMEOUT4.UseVisualStyleBackColor = True
        '
        'optBATOCP_INT_TIMEOUT1
        '
        Me.optBATOCP_INT_TIMEOUT1.AutoSize = True
        Me.optBATOCP_INT_TIMEOUT1.ForeColor = System.Drawing.Color.Blue
        Me.optBATOCP_INT_TIMEOUT1.HiddenInGUI = False
        Me.optBATOCP_INT_TIMEOUT1.SettingIndex = 0
        Me.optBATOCP_INT_TIMEOUT1.Location = New System.Drawing.Point(75, 30)
        Me.optBATOCP_INT_TIMEOUT1.Name = "optBATOCP_INT_TIMEOUT1"
        Me.optBATOCP_INT_TIMEOUT1.NumOfBits = 0
        Me.optBATOCP_INT_TIMEOUT1.PartFamilyList = Nothing
        Me.optBATOCP_INT_TIMEOUT1.PartModule = Nothing
        Me.optBATOCP_INT_TIMEOUT1.Register = 0
        Me.optBATOCP_INT_TIMEOUT1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBATOCP_INT_TIMEOUT1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBATOCP_INT_TIMEOUT1.Size = New System.Drawing.Size(32, 17)
        Me.optBATOCP_INT_TIMEOUT1.StartingBit = 0
        Me.optBATOCP_INT_TIMEOUT1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBATOCP_INT_TIMEOUT1.TabIndex = 0
        Me.optBATOCP_INT_TIMEOUT1.TabStop = True
        Me.optBATOCP_INT_TIMEOUT1.Tag = "200"
        Me.optBATOCP_INT_TIMEOUT1.Text = "1"
        Me.optBATOCP_INT_TIMEOUT1.UseVisualStyleBackColor = True
        '
        'chkDisableConcurrOTGBATFETFullon
        '
        Me.chkDisableConcurrOTGBATFETFullon.AutoSize = True
        Me.chkDisableConcurrOTGBATFETFullon.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableConcurrOTGBATFETFullon.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableConcurrOTGBATFETFullon.HiddenInGUI = False
        Me.chkDisableConcurrOTGBATFETFullon.SettingIndex = 0
        Me.chkDisableConcurrOTGBATFETFullon.InversePolarity = False
        Me.chkDisableConcurrOTGBATFETFullon.Location = New System.Drawing.Point(7, 204)
        Me.chkDisableConcurrOTGBATFETFullon.Name = "chkDisableConcurrOTGBATFETFullon"
        Me.chkDisableConcurrOTGBATFETFullon.NumOfBits = 0
        Me.chkDisableConcurrOTGBATFETFullon.PartFamilyList = Nothing
        Me.chkDisableConcurrOTGBATFETFullon.PartModule = Nothing
        Me.chkDisableConcurrOTGBATFETFullon.Register = 0
        Me.chkDisableConcurrOTGBATFETFullon.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableConcurrOTGBATFETFullon.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableConcurrOTGBATFETFullon.Size = New System.Drawing.Size(234, 17)
        Me.chkDisableConcurrOTGBATFETFullon.StartingBit = 0
        Me.chkDisableConcurrOTGBATFETFullon.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableConcurrOTGBATFETFullon.TabIndex = 268
        Me.chkDisableConcurrOTGBATFETFullon.Text = "chkDisableConcurrOTGBATFETFullon"
        Me.chkDisableConcurrOTGBATFETFullon.UseVisualStyleBackColor = True
        '
        'chkBatteryDiffSenseEnabled
        '
        Me.chkBatteryDiffSenseEnabled.AutoSize = True
        Me.chkBatteryDiffSenseEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBatteryDiffSenseEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBatteryDiffSenseEnabled.HiddenInGUI = False
        Me.chkBatteryDiffSenseEnabled.SettingIndex = 0
        Me.chkBatteryDiffSenseEnabled.InversePolarity = False
        Me.chkBatteryDiffSenseEnabled.Location = New System.Drawing.Point(7, 6)
        Me.chkBatteryDiffSenseEnabled.Name = "chkBatteryDiffSenseEnabled"
        Me.chkBatteryDiffSenseEnabled.NumOfBits = 0
        Me.chkBatteryDiffSenseEnabled.PartFamilyList = Nothing
        Me.chkBatteryDiffSenseEnabled.PartModule = Nothing
        Me.chkBatteryDiffSenseEnabled.Register = 0
        Me.chkBatteryDiffSenseEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBatteryDiffSenseEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBatteryDiffSenseEnabled.Size = New System.Drawing.Size(188, 17)
        Me.chkBatteryDiffSenseEnabled.StartingBit = 0
        Me.chkBatteryDiffSenseEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBatteryDiffSenseEnabled.TabIndex = 239
        Me.chkBatteryDiffSenseEnabled.Text = "chkBatteryDiffSenseEnabled"
        Me.chkBatteryDiffSenseEnabled.UseVisualStyleBackColor = True
        '
        'chkDisableBatteryOCPDetection
        '
        Me.chkDisableBatteryOCPDetection.AutoSize = True
        Me.chkDisableBatteryOCPDetection.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableBatteryOCPDetection.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableBatteryOCPDetection.HiddenInGUI = False
        Me.chkDisableBatteryOCPDetection.SettingIndex = 0
        Me.chkDisableBatteryOCPDetection.InversePolarity = False
        Me.chkDisableBatteryOCPDetection.Location = New System.Drawing.Point(7, 314)
        Me.chkDisableBatteryOCPDetection.Name = "chkDisableBatteryOCPDetection"
        Me.chkDisableBatteryOCPDetection.NumOfBits = 0
        Me.chkDisableBatteryOCPDetection.PartFamilyList = Nothing
        Me.chkDisableBatteryOCPDetection.PartModule = Nothing
        Me.chkDisableBatteryOCPDetection.Register = 0
        Me.chkDisableBatteryOCPDetection.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableBatteryOCPDetection.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableBatteryOCPDetection.Size = New System.Drawing.Size(209, 17)
        Me.chkDisableBatteryOCPDetection.StartingBit = 0
        Me.chkDisableBatteryOCPDetection.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableBatteryOCPDetection.TabIndex = 267
        Me.chkDisableBatteryOCPDetection.Text = "chkDisableBatteryOCPDetection"
        Me.chkDisableBatteryOCPDetection.UseVisualStyleBackColor = True
        '
        'chkEnable100mVTracking
        '
        Me.chkEnable100mVTracking.AutoSize = True
        Me.chkEnable100mVTracking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnable100mVTracking.ForeColor = System.Drawing.Color.Blue
        Me.chkEnable100mVTracking.HiddenInGUI = False
        Me.chkEnable100mVTracking.SettingIndex = 0
        Me.chkEnable100mVTracking.InversePolarity = False
        Me.chkEnable100mVTracking.Location = New System.Drawing.Point(7, 292)
        Me.chkEnable100mVTracking.Name = "chkEnable100mVTracking"
        Me.chkEnable100mVTracking.NumOfBits = 0
        Me.chkEnable100mVTracking.PartFamilyList = Nothing
        Me.chkEnable100mVTracking.PartModule = Nothing
        Me.chkEnable100mVTracking.Register = 0
        Me.chkEnable100mVTracking.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnable100mVTracking.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEnable100mVTracking.Size = New System.Drawing.Size(172, 17)
        Me.chkEnable100mVTracking.StartingBit = 0
        Me.chkEnable100mVTracking.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnable100mVTracking.TabIndex = 266
        Me.chkEnable100mVTracking.Text = "chkEnable100mVTracking"
        Me.chkEnable100mVTracking.UseVisualStyleBackColor = True
        '
        'chkDisableTrickleChg
        '
        Me.chkDisableTrickleChg.AutoSize = True
        Me.chkDisableTrickleChg.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableTrickleChg.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableTrickleChg.HiddenInGUI = False
        Me.chkDisableTrickleChg.SettingIndex = 0
        Me.chkDisableTrickleChg.InversePolarity = False
        Me.chkDisableTrickleChg.Location = New System.Drawing.Point(7, 270)
        Me.chkDisableTrickleChg.Name = "chkDisableTrickleChg"
        Me.chkDisableTrickleChg.NumOfBits = 0
        Me.chkDisableTrickleChg.PartFamilyList = Nothing
        Me.chkDisableTrickleChg.PartModule = Nothing
        Me.chkDisableTrickleChg.Register = 0
        Me.chkDisableTrickleChg.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableTrickleChg.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableTrickleChg.Size = New System.Drawing.Size(147, 17)
        Me.chkDisableTrickleChg.StartingBit = 0
        Me.chkDisableTrickleChg.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableTrickleChg.TabIndex = 265
        Me.chkDisableTrickleChg.Text = "chkDisableTrickleChg"
        Me.chkDisableTrickleChg.UseVisualStyleBackColor = True
        '
        'pnlBATOCPResetTimer
        '
        Me.pnlBATOCPResetTimer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer2)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer7)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer6)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer3)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer0)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer5)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.Label266)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer4)
        Me.pnlBATOCPResetTimer.Controls.Add(Me.optBATOCPResetTimer1)
        Me.pnlBATOCPResetTimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBATOCPResetTimer.HiddenInGUI = False
        Me.pnlBATOCPResetTimer.Location = New System.Drawing.Point(489, 133)
        Me.pnlBATOCPResetTimer.Name = "pnlBATOCPResetTimer"
        Me.pnlBATOCPResetTimer.NumOfBits = 0
        Me.pnlBATOCPResetTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBATOCPResetTimer.PartFamilyList = Nothing
        Me.pnlBATOCPResetTimer.PartModule = Nothing
        Me.pnlBATOCPResetTimer.Register = 0
        Me.pnlBATOCPResetTimer.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBATOCPResetTimer.SettingIndex = 0
        Me.pnlBATOCPResetTimer.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBATOCPResetTimer.Size = New System.Drawing.Size(277, 77)
        Me.pnlBATOCPResetTimer.StartingBit = 0
    End Sub

End Class
