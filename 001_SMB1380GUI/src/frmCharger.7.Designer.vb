Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label5
        '
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(294, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Battery OCP Settings"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkBATOCPResetTimerEnable
        '
        Me.chkBATOCPResetTimerEnable.AutoSize = True
        Me.chkBATOCPResetTimerEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBATOCPResetTimerEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkBATOCPResetTimerEnable.HiddenInGUI = False
        Me.chkBATOCPResetTimerEnable.SettingIndex = 0
        Me.chkBATOCPResetTimerEnable.InversePolarity = False
        Me.chkBATOCPResetTimerEnable.Location = New System.Drawing.Point(12, 55)
        Me.chkBATOCPResetTimerEnable.Name = "chkBATOCPResetTimerEnable"
        Me.chkBATOCPResetTimerEnable.NumOfBits = 0
        Me.chkBATOCPResetTimerEnable.PartFamilyList = Nothing
        Me.chkBATOCPResetTimerEnable.PartModule = Nothing
        Me.chkBATOCPResetTimerEnable.Register = CType(0, Long)
        Me.chkBATOCPResetTimerEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBATOCPResetTimerEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBATOCPResetTimerEnable.Size = New System.Drawing.Size(196, 17)
        Me.chkBATOCPResetTimerEnable.StartingBit = 0
        Me.chkBATOCPResetTimerEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBATOCPResetTimerEnable.TabIndex = 248
        Me.chkBATOCPResetTimerEnable.Text = "chkBATOCPResetTimerEnable"
        Me.chkBATOCPResetTimerEnable.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.chkBatteryMissingBATIDPinSourceEnabled)
        Me.Panel5.Controls.Add(Me.chkBatteryMissingThermPinSourceEnabled)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(12, 257)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel5.Size = New System.Drawing.Size(458, 78)
        Me.Panel5.TabIndex = 213
        '
        'chkBatteryMissingBATIDPinSourceEnabled
        '
        Me.chkBatteryMissingBATIDPinSourceEnabled.AutoSize = True
        Me.chkBatteryMissingBATIDPinSourceEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBatteryMissingBATIDPinSourceEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBatteryMissingBATIDPinSourceEnabled.HiddenInGUI = False
        Me.chkBatteryMissingBATIDPinSourceEnabled.SettingIndex = 0
        Me.chkBatteryMissingBATIDPinSourceEnabled.InversePolarity = False
        Me.chkBatteryMissingBATIDPinSourceEnabled.Location = New System.Drawing.Point(11, 53)
        Me.chkBatteryMissingBATIDPinSourceEnabled.Name = "chkBatteryMissingBATIDPinSourceEnabled"
        Me.chkBatteryMissingBATIDPinSourceEnabled.NumOfBits = 0
        Me.chkBatteryMissingBATIDPinSourceEnabled.PartFamilyList = Nothing
        Me.chkBatteryMissingBATIDPinSourceEnabled.PartModule = Nothing
        Me.chkBatteryMissingBATIDPinSourceEnabled.Register = CType(0, Long)
        Me.chkBatteryMissingBATIDPinSourceEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBatteryMissingBATIDPinSourceEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBatteryMissingBATIDPinSourceEnabled.Size = New System.Drawing.Size(267, 17)
        Me.chkBatteryMissingBATIDPinSourceEnabled.StartingBit = 0
        Me.chkBatteryMissingBATIDPinSourceEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBatteryMissingBATIDPinSourceEnabled.TabIndex = 218
        Me.chkBatteryMissingBATIDPinSourceEnabled.Text = "chkBatteryMissingBATIDPinSourceEnabled"
        Me.chkBatteryMissingBATIDPinSourceEnabled.UseVisualStyleBackColor = True
        '
        'chkBatteryMissingThermPinSourceEnabled
        '
        Me.chkBatteryMissingThermPinSourceEnabled.AutoSize = True
        Me.chkBatteryMissingThermPinSourceEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBatteryMissingThermPinSourceEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBatteryMissingThermPinSourceEnabled.HiddenInGUI = False
        Me.chkBatteryMissingThermPinSourceEnabled.SettingIndex = 0
        Me.chkBatteryMissingThermPinSourceEnabled.InversePolarity = False
        Me.chkBatteryMissingThermPinSourceEnabled.Location = New System.Drawing.Point(11, 30)
        Me.chkBatteryMissingThermPinSourceEnabled.Name = "chkBatteryMissingThermPinSourceEnabled"
        Me.chkBatteryMissingThermPinSourceEnabled.NumOfBits = 0
        Me.chkBatteryMissingThermPinSourceEnabled.PartFamilyList = Nothing
        Me.chkBatteryMissingThermPinSourceEnabled.PartModule = Nothing
        Me.chkBatteryMissingThermPinSourceEnabled.Register = CType(0, Long)
        Me.chkBatteryMissingThermPinSourceEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBatteryMissingThermPinSourceEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBatteryMissingThermPinSourceEnabled.Size = New System.Drawing.Size(268, 17)
        Me.chkBatteryMissingThermPinSourceEnabled.StartingBit = 0
        Me.chkBatteryMissingThermPinSourceEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBatteryMissingThermPinSourceEnabled.TabIndex = 217
        Me.chkBatteryMissingThermPinSourceEnabled.Text = "chkBatteryMissingThermPinSourceEnabled"
        Me.chkBatteryMissingThermPinSourceEnabled.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.LightCyan
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(3, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(450, 24)
        Me.Label48.TabIndex = 8
        Me.Label48.Text = "Battery Missing Options"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.chkFCSafetyTimerEnabled)
        Me.Panel3.Controls.Add(Me.chkPCSafetyTimerEnabled)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.pnlPreChargeSafetyTimerTimeout)
        Me.Panel3.Controls.Add(Me.pnlTotalChargeSafetyTimerTimeout)
        Me.Panel3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(12, 109)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel3.Size = New System.Drawing.Size(458, 135)
        Me.Panel3.TabIndex = 214
        '
        'chkFCSafetyTimerEnabled
        '
        Me.chkFCSafetyTimerEnabled.AutoSize = True
        Me.chkFCSafetyTimerEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFCSafetyTimerEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkFCSafetyTimerEnabled.HiddenInGUI = False
        Me.chkFCSafetyTimerEnabled.SettingIndex = 0
        Me.chkFCSafetyTimerEnabled.InversePolarity = False
        Me.chkFCSafetyTimerEnabled.Location = New System.Drawing.Point(235, 30)
        Me.chkFCSafetyTimerEnabled.Name = "chkFCSafetyTimerEnabled"
        Me.chkFCSafetyTimerEnabled.NumOfBits = 0
        Me.chkFCSafetyTimerEnabled.PartFamilyList = Nothing
        Me.chkFCSafetyTimerEnabled.PartModule = Nothing
        Me.chkFCSafetyTimerEnabled.Register = CType(0, Long)
        Me.chkFCSafetyTimerEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFCSafetyTimerEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkFCSafetyTimerEnabled.Size = New System.Drawing.Size(176, 17)
        Me.chkFCSafetyTimerEnabled.StartingBit = 0
        Me.chkFCSafetyTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkFCSafetyTimerEnabled.TabIndex = 211
        Me.chkFCSafetyTimerEnabled.Text = "chkFCSafetyTimerEnabled"
        Me.chkFCSafetyTimerEnabled.UseVisualStyleBackColor = True
        '
        'chkPCSafetyTimerEnabled
        '
        Me.chkPCSafetyTimerEnabled.AutoSize = True
        Me.chkPCSafetyTimerEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPCSafetyTimerEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkPCSafetyTimerEnabled.HiddenInGUI = False
        Me.chkPCSafetyTimerEnabled.SettingIndex = 0
        Me.chkPCSafetyTimerEnabled.InversePolarity = False
        Me.chkPCSafetyTimerEnabled.Location = New System.Drawing.Point(10, 30)
        Me.chkPCSafetyTimerEnabled.Name = "chkPCSafetyTimerEnabled"
        Me.chkPCSafetyTimerEnabled.NumOfBits = 0
        Me.chkPCSafetyTimerEnabled.PartFamilyList = Nothing
        Me.chkPCSafetyTimerEnabled.PartModule = Nothing
        Me.chkPCSafetyTimerEnabled.Register = CType(0, Long)
        Me.chkPCSafetyTimerEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkPCSafetyTimerEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkPCSafetyTimerEnabled.Size = New System.Drawing.Size(177, 17)
        Me.chkPCSafetyTimerEnabled.StartingBit = 0
        Me.chkPCSafetyTimerEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkPCSafetyTimerEnabled.TabIndex = 210
        Me.chkPCSafetyTimerEnabled.Text = "chkPCSafetyTimerEnabled"
        Me.chkPCSafetyTimerEnabled.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.LightCyan
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(3, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(450, 24)
        Me.Label38.TabIndex = 8
        Me.Label38.Text = "Safety Timers"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPreChargeSafetyTimerTimeout
        '
        Me.pnlPreChargeSafetyTimerTimeout.Controls.Add(Me.optPreChargeSafetyTimerTimeout3)
        Me.pnlPreChargeSafetyTimerTimeout.Controls.Add(Me.optPreChargeSafetyTimerTimeout2)
        Me.pnlPreChargeSafetyTimerTimeout.Controls.Add(Me.optPreChargeSafetyTimerTimeout0)
        Me.pnlPreChargeSafetyTimerTimeout.Controls.Add(Me.Label39)
        Me.pnlPreChargeSafetyTimerTimeout.Controls.Add(Me.optPreChargeSafetyTimerTimeout1)
        Me.pnlPreChargeSafetyTimerTimeout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlPreChargeSafetyTimerTimeout.HiddenInGUI = False
        Me.pnlPreChargeSafetyTimerTimeout.Location = New System.Drawing.Point(10, 55)
        Me.pnlPreChargeSafetyTimerTimeout.Name = "pnlPreChargeSafetyTimerTimeout"
        Me.pnlPreChargeSafetyTimerTimeout.NumOfBits = 0
        Me.pnlPreChargeSafetyTimerTimeout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlPreChargeSafetyTimerTimeout.PartFamilyList = Nothing
        Me.pnlPreChargeSafetyTimerTimeout.PartModule = Nothing
        Me.pnlPreChargeSafetyTimerTimeout.Register = CType(0, Long)
        Me.pnlPreChargeSafetyTimerTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlPreChargeSafetyTimerTimeout.SettingIndex = 0
        Me.pnlPreChargeSafetyTimerTimeout.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlPreChargeSafetyTimerTimeout.Size = New System.Drawing.Size(217, 72)
        Me.pnlPreChargeSafetyTimerTimeout.StartingBit = 0
        Me.pnlPreChargeSafetyTimerTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlPreChargeSafetyTimerTimeout.TabIndex = 193
        '
        'optPreChargeSafetyTimerTimeout3
        '
        Me.optPreChargeSafetyTimerTimeout3.AutoSize = True
        Me.optPreChargeSafetyTimerTimeout3.ForeColor = System.Drawing.Color.Blue
        Me.optPreChargeSafetyTimerTimeout3.HiddenInGUI = False
        Me.optPreChargeSafetyTimerTimeout3.SettingIndex = 0
        Me.optPreChargeSafetyTimerTimeout3.Location = New System.Drawing.Point(118, 52)
        Me.optPreChargeSafetyTimerTimeout3.Name = "optPreChargeSafetyTimerTimeout3"
        Me.optPreChargeSafetyTimerTimeout3.NumOfBits = 0
        Me.optPreChargeSafetyTimerTimeout3.PartFamilyList = Nothing
        Me.optPreChargeSafetyTimerTimeout3.PartModule = Nothing
        Me.optPreChargeSafetyTimerTimeout3.Register = CType(0, Long)
        Me.optPreChargeSafetyTimerTimeout3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPreChargeSafetyTimerTimeout3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPreChargeSafetyTimerTimeout3.Size = New System.Drawing.Size(32, 17)
        Me.optPreChargeSafetyTimerTimeout3.StartingBit = 0
        Me.optPreChargeSafetyTimerTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPreChargeSafetyTimerTimeout3.TabIndex = 13
        Me.optPreChargeSafetyTimerTimeout3.TabStop = True
        Me.optPreChargeSafetyTimerTimeout3.Tag = "200"
        Me.optPreChargeSafetyTimerTimeout3.Text = "3"
        Me.optPreChargeSafetyTimerTimeout3.UseVisualStyleBackColor = True
        '
        'optPreChargeSafetyTimerTimeout2
        '
        Me.optPreChargeSafetyTimerTimeout2.AutoSize = True
        Me.optPreChargeSafetyTimerTimeout2.ForeColor = System.Drawing.Color.Blue
        Me.optPreChargeSafetyTimerTimeout2.HiddenInGUI = False
        Me.optPreChargeSafetyTimerTimeout2.SettingIndex = 0
        Me.optPreChargeSafetyTimerTimeout2.Location = New System.Drawing.Point(8, 52)
        Me.optPreChargeSafetyTimerTimeout2.Name = "optPreChargeSafetyTimerTimeout2"
        Me.optPreChargeSafetyTimerTimeout2.NumOfBits = 0
        Me.optPreChargeSafetyTimerTimeout2.PartFamilyList = Nothing
        Me.optPreChargeSafetyTimerTimeout2.PartModule = Nothing
        Me.optPreChargeSafetyTimerTimeout2.Register = CType(0, Long)
        Me.optPreChargeSafetyTimerTimeout2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPreChargeSafetyTimerTimeout2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPreChargeSafetyTimerTimeout2.Size = New System.Drawing.Size(32, 17)
        Me.optPreChargeSafetyTimerTimeout2.StartingBit = 0
        Me.optPreChargeSafetyTimerTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPreChargeSafetyTimerTimeout2.TabIndex = 12
        Me.optPreChargeSafetyTimerTimeout2.TabStop = True
        Me.optPreChargeSafetyTimerTimeout2.Tag = "200"
        Me.optPreChargeSafetyTimerTimeout2.Text = "2"
        Me.optPreChargeSafetyTimerTimeout2.UseVisualStyleBackColor = True
        '
        'optPreChargeSafetyTimerTimeout0
        '
        Me.optPreChargeSafetyTimerTimeout0.AutoSize = True
        Me.optPreChargeSafetyTimerTimeout0.ForeColor = System.Drawing.Color.Blue
        Me.optPreChargeSafetyTimerTimeout0.HiddenInGUI = False
        Me.optPreChargeSafetyTimerTimeout0.SettingIndex = 0
        Me.optPreChargeSafetyTimerTimeout0.Location = New System.Drawing.Point(8, 32)
        Me.optPreChargeSafetyTimerTimeout0.Name = "optPreChargeSafetyTimerTimeout0"
        Me.optPreChargeSafetyTimerTimeout0.NumOfBits = 0
        Me.optPreChargeSafetyTimerTimeout0.PartFamilyList = Nothing
        Me.optPreChargeSafetyTimerTimeout0.PartModule = Nothing
        Me.optPreChargeSafetyTimerTimeout0.Register = CType(0, Long)
        Me.optPreChargeSafetyTimerTimeout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPreChargeSafetyTimerTimeout0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPreChargeSafetyTimerTimeout0.Size = New System.Drawing.Size(32, 17)
        Me.optPreChargeSafetyTimerTimeout0.StartingBit = 0
        Me.optPreChargeSafetyTimerTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPreChargeSafetyTimerTimeout0.TabIndex = 11
        Me.optPreChargeSafetyTimerTimeout0.TabStop = True
        Me.optPreChargeSafetyTimerTimeout0.Tag = "100"
        Me.optPreChargeSafetyTimerTimeout0.Text = "0"
        Me.optPreChargeSafetyTimerTimeout0.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.LightCyan
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(3, 3)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(211, 24)
        Me.Label39.TabIndex = 8
        Me.Label39.Text = "Pre-Charge Safety Timer Timeout"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optPreChargeSafetyTimerTimeout1
        '
        Me.optPreChargeSafetyTimerTimeout1.AutoSize = True
        Me.optPreChargeSafetyTimerTimeout1.ForeColor = System.Drawing.Color.Blue
        Me.optPreChargeSafetyTimerTimeout1.HiddenInGUI = False
        Me.optPreChargeSafetyTimerTimeout1.SettingIndex = 0
        Me.optPreChargeSafetyTimerTimeout1.Location = New System.Drawing.Point(118, 32)
        Me.optPreChargeSafetyTimerTimeout1.Name = "optPreChargeSafetyTimerTimeout1"
        Me.optPreChargeSafetyTimerTimeout1.NumOfBits = 0
        Me.optPreChargeSafetyTimerTimeout1.PartFamilyList = Nothing
        Me.optPreChargeSafetyTimerTimeout1.PartModule = Nothing
        Me.optPreChargeSafetyTimerTimeout1.Register = CType(0, Long)
        Me.optPreChargeSafetyTimerTimeout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optPreChargeSafetyTimerTimeout1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optPreChargeSafetyTimerTimeout1.Size = New System.Drawing.Size(32, 17)
        Me.optPreChargeSafetyTimerTimeout1.StartingBit = 0
        Me.optPreChargeSafetyTimerTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optPreChargeSafetyTimerTimeout1.TabIndex = 0
        Me.optPreChargeSafetyTimerTimeout1.TabStop = True
        Me.optPreChargeSafetyTimerTimeout1.Tag = "200"
        Me.optPreChargeSafetyTimerTimeout1.Text = "1"
        Me.optPreChargeSafetyTimerTimeout1.UseVisualStyleBackColor = True
        '
        'pnlTotalChargeSafetyTimerTimeout
        '
        Me.pnlTotalChargeSafetyTimerTimeout.Controls.Add(Me.optTotalChargeSafetyTimerTimeout3)
        Me.pnlTotalChargeSafetyTimerTimeout.Controls.Add(Me.optTotalChargeSafetyTimerTimeout2)
        Me.pnlTotalChargeSafetyTimerTimeout.Controls.Add(Me.optTotalChargeSafetyTimerTimeout0)
        Me.pnlTotalChargeSafetyTimerTimeout.Controls.Add(Me.Label40)
        Me.pnlTotalChargeSafetyTimerTimeout.Controls.Add(Me.optTotalChargeSafetyTimerTimeout1)
        Me.pnlTotalChargeSafetyTimerTimeout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTotalChargeSafetyTimerTimeout.HiddenInGUI = False
        Me.pnlTotalChargeSafetyTimerTimeout.Location = New System.Drawing.Point(235, 55)
        Me.pnlTotalChargeSafetyTimerTimeout.Name = "pnlTotalChargeSafetyTimerTimeout"
        Me.pnlTotalChargeSafetyTimerTimeout.NumOfBits = 0
        Me.pnlTotalChargeSafetyTimerTimeout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTotalChargeSafetyTimerTimeout.PartFamilyList = Nothing
        Me.pnlTotalChargeSafetyTimerTimeout.PartModule = Nothing
        Me.pnlTotalChargeSafetyTimerTimeout.Register = CType(0, Long)
        Me.pnlTotalChargeSafetyTimerTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTotalChargeSafetyTimerTimeout.SettingIndex = 0
        Me.pnlTotalChargeSafetyTimerTimeout.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTotalChargeSafetyTimerTimeout.Size = New System.Drawing.Size(217, 72)
        Me.pnlTotalChargeSafetyTimerTimeout.StartingBit = 0
        Me.pnlTotalChargeSafetyTimerTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTotalChargeSafetyTimerTimeout.TabIndex = 192
        '
        'optTotalChargeSafetyTimerTimeout3
        '
        Me.optTotalChargeSafetyTimerTimeout3.AutoSize = True
        Me.optTotalChargeSafetyTimerTimeout3.ForeColor = System.Drawing.Color.Blue
        Me.optTotalChargeSafetyTimerTimeout3.HiddenInGUI = False
        Me.optTotalChargeSafetyTimerTimeout3.SettingIndex = 0
        Me.optTotalChargeSafetyTimerTimeout3.Location = New System.Drawing.Point(118, 52)
        Me.optTotalChargeSafetyTimerTimeout3.Name = "optTotalChargeSafetyTimerTimeout3"
        Me.optTotalChargeSafetyTimerTimeout3.NumOfBits = 0
        Me.optTotalChargeSafetyTimerTimeout3.PartFamilyList = Nothing
        Me.optTotalChargeSafetyTimerTimeout3.PartModule = Nothing
        Me.optTotalChargeSafetyTimerTimeout3.Register = CType(0, Long)
        Me.optTotalChargeSafetyTimerTimeout3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTotalChargeSafetyTimerTimeout3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTotalChargeSafetyTimerTimeout3.Size = New System.Drawing.Size(32, 17)
        Me.optTotalChargeSafetyTimerTimeout3.StartingBit = 0
        Me.optTotalChargeSafetyTimerTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTotalChargeSafetyTimerTimeout3.TabIndex = 13
        Me.optTotalChargeSafetyTimerTimeout3.TabStop = True
        Me.optTotalChargeSafetyTimerTimeout3.Tag = "200"
        Me.optTotalChargeSafetyTimerTimeout3.Text = "3"
        Me.optTotalChargeSafetyTimerTimeout3.UseVisualStyleBackColor = True
        '
        'optTotalChargeSafetyTimerTimeout2
        '
        Me.optTotalChargeSafetyTimerTimeout2.AutoSize = True
        Me.optTotalChargeSafetyTimerTimeout2.ForeColor = System.Drawing.Color.Blue
        Me.optTotalChargeSafetyTimerTimeout2.HiddenInGUI = False
        Me.optTotalChargeSafetyTimerTimeout2.SettingIndex = 0
        Me.optTotalChargeSafetyTimerTimeout2.Location = New System.Drawing.Point(8, 52)
        Me.optTotalChargeSafetyTimerTimeout2.Name = "optTotalChargeSafetyTimerTimeout2"
        Me.optTotalChargeSafetyTimerTimeout2.NumOfBits = 0
        Me.optTotalChargeSafetyTimerTimeout2.PartFamilyList = Nothing
        Me.optTotalChargeSafetyTimerTimeout2.PartModule = Nothing
        Me.optTotalChargeSafetyTimerTimeout2.Register = CType(0, Long)
        Me.optTotalChargeSafetyTimerTimeout2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTotalChargeSafetyTimerTimeout2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTotalChargeSafetyTimerTimeout2.Size = New System.Drawing.Size(32, 17)
        Me.optTotalChargeSafetyTimerTimeout2.StartingBit = 0
        Me.optTotalChargeSafetyTimerTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTotalChargeSafetyTimerTimeout2.TabIndex = 12
        Me.optTotalChargeSafetyTimerTimeout2.TabStop = True
        Me.optTotalChargeSafetyTimerTimeout2.Tag = "200"
        Me.optTotalChargeSafetyTimerTimeout2.Text = "2"
        Me.optTotalChargeSafetyTimerTimeout2.UseVisualStyleBackColor = True
        '
        'optTotalChargeSafetyTimerTimeout0
        '
        Me.optTotalChargeSafetyTimerTimeout0.AutoSize = True
        Me.optTotalChargeSafetyTimerTimeout0.ForeColor = System.Drawing.Color.Blue
        Me.optTotalChargeSafetyTimerTimeout0.HiddenInGUI = False
        Me.optTotalChargeSafetyTimerTimeout0.SettingIndex = 0
        Me.optTotalChargeSafetyTimerTimeout0.Location = New System.Drawing.Point(8, 32)
        Me.optTotalChargeSafetyTimerTimeout0.Name = "optTotalChargeSafetyTimerTimeout0"
        Me.optTotalChargeSafetyTimerTimeout0.NumOfBits = 0
        Me.optTotalChargeSafetyTimerTimeout0.PartFamilyList = Nothing
        Me.optTotalChargeSafetyTimerTimeout0.PartModule = Nothing
        Me.optTotalChargeSafetyTimerTimeout0.Register = CType(0, Long)
        Me.optTotalChargeSafetyTimerTimeout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTotalChargeSafetyTimerTimeout0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTotalChargeSafetyTimerTimeout0.Size = New System.Drawing.Size(32, 17)
        Me.optTotalChargeSafetyTimerTimeout0.StartingBit = 0
        Me.optTotalChargeSafetyTimerTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTotalChargeSafetyTimerTimeout0.TabIndex = 11
        Me.optTotalChargeSafetyTimerTimeout0.TabStop = True
        Me.optTotalChargeSafetyTimerTimeout0.Tag = "100"
        Me.optTotalChargeSafetyTimerTimeout0.Text = "0"
        Me.optTotalChargeSafetyTimerTimeout0.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.LightCyan
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(3, 3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(211, 24)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "Total Charge Safety Timer Timeout"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTotalChargeSafetyTimerTimeout1
        '
        Me.optTotalChargeSafetyTimerTimeout1.AutoSize = True
        Me.optTotalChargeSafetyTimerTimeout1.ForeColor = System.Drawing.Color.Blue
        Me.optTotalChargeSafetyTimerTimeout1.HiddenInGUI = False
        Me.optTotalChargeSafetyTimerTimeout1.SettingIndex = 0
        Me.optTotalChargeSafetyTimerTimeout1.Location = New System.Drawing.Point(118, 32)
        Me.optTotalChargeSafetyTimerTimeout1.Name = "optTotalChargeSafetyTimerTimeout1"
        Me.optTotalChargeSafetyTimerTimeout1.NumOfBits = 0
        Me.optTotalChargeSafetyTimerTimeout1.PartFamilyList = Nothing
        Me.optTotalChargeSafetyTimerTimeout1.PartModule = Nothing
        Me.optTotalChargeSafetyTimerTimeout1.Register = CType(0, Long)
        Me.optTotalChargeSafetyTimerTimeout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTotalChargeSafetyTimerTimeout1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTotalChargeSafetyTimerTimeout1.Size = New System.Drawing.Size(32, 17)
        Me.optTotalChargeSafetyTimerTimeout1.StartingBit = 0
        Me.optTotalChargeSafetyTimerTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTotalChargeSafetyTimerTimeout1.TabIndex = 0
        Me.optTotalChargeSafetyTimerTimeout1.TabStop = True
        Me.optTotalChargeSafetyTimerTimeout1.Tag = "200"
        Me.optTotalChargeSafetyTimerTimeout1.Text = "1"
        Me.optTotalChargeSafetyTimerTimeout1.UseVisualStyleBackColor = True
        '
        'chkVCHGEnabled
        '
        Me.chkVCHGEnabled.AutoSize = True
        Me.chkVCHGEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVCHGEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkVCHGEnabled.HiddenInGUI = False
        Me.chkVCHGEnabled.SettingIndex = 0
        Me.chkVCHGEnabled.InversePolarity = False
        Me.chkVCHGEnabled.Location = New System.Drawing.Point(13, 429)
        Me.chkVCHGEnabled.Name = "chkVCHGEnabled"
        Me.chkVCHGEnabled.NumOfBits = 0
        Me.chkVCHGEnabled.PartFamilyList = Nothing
        Me.chkVCHGEnabled.PartModule = Nothing
        Me.chkVCHGEnabled.Register = CType(0, Long)
        Me.chkVCHGEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkVCHGEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkVCHGEnabled.Size = New System.Drawing.Size(106, 17)
        Me.chkVCHGEnabled.StartingBit = 0
        Me.chkVCHGEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkVCHGEnabled.TabIndex = 209
        Me.chkVCHGEnabled.Text = "VChg Enabled"
        Me.chkVCHGEnabled.UseVisualStyleBackColor = True
        '
        'pnlCHG_ENB_TIMEOUT_SETTING
        '
        Me.pnlCHG_ENB_TIMEOUT_SETTING.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Controls.Add(Me.optCHG_ENB_TIMEOUT_SETTING0)
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Controls.Add(Me.Label96)
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Controls.Add(Me.optCHG_ENB_TIMEOUT_SETTING1)
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCHG_ENB_TIMEOUT_SETTING.HiddenInGUI = False
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Location = New System.Drawing.Point(481, 447)
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Name = "pnlCHG_ENB_TIMEOUT_SETTING"
        Me.pnlCHG_ENB_TIMEOUT_SETTING.NumOfBits = 0
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlCHG_ENB_TIMEOUT_SETTING.PartFamilyList = Nothing
        Me.pnlCHG_ENB_TIMEOUT_SETTING.PartModule = Nothing
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Register = CType(0, Long)
        Me.pnlCHG_ENB_TIMEOUT_SETTING.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlCHG_ENB_TIMEOUT_SETTING.SettingIndex = 0
        Me.pnlCHG_ENB_TIMEOUT_SETTING.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlCHG_ENB_TIMEOUT_SETTING.Size = New System.Drawing.Size(302, 61)
        Me.pnlCHG_ENB_TIMEOUT_SETTING.StartingBit = 0
        Me.pnlCHG_ENB_TIMEOUT_SETTING.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlCHG_ENB_TIMEOUT_SETTING.TabIndex = 219
        '
        'optCHG_ENB_TIMEOUT_SETTING0
        '
        Me.optCHG_ENB_TIMEOUT_SETTING0.AutoSize = True
        Me.optCHG_ENB_TIMEOUT_SETTING0.ForeColor = System.Drawing.Color.Blue
        Me.optCHG_ENB_TIMEOUT_SETTING0.HiddenInGUI = False
        Me.optCHG_ENB_TIMEOUT_SETTING0.SettingIndex = 0
        Me.optCHG_ENB_TIMEOUT_SETTING0.Location = New System.Drawing.Point(12, 32)
        Me.optCHG_ENB_TIMEOUT_SETTING0.Name = "optCHG_ENB_TIMEOUT_SETTING0"
        Me.optCHG_ENB_TIMEOUT_SETTING0.NumOfBits = 0
        Me.optCHG_ENB_TIMEOUT_SETTING0.PartFamilyList = Nothing
        Me.optCHG_ENB_TIMEOUT_SETTING0.PartModule = Nothing
        Me.optCHG_ENB_TIMEOUT_SETTING0.Register = CType(0, Long)
        Me.optCHG_ENB_TIMEOUT_SETTING0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCHG_ENB_TIMEOUT_SETTING0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCHG_ENB_TIMEOUT_SETTING0.Size = New System.Drawing.Size(32, 17)
        Me.optCHG_ENB_TIMEOUT_SETTING0.StartingBit = 0
        Me.optCHG_ENB_TIMEOUT_SETTING0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCHG_ENB_TIMEOUT_SETTING0.TabIndex = 11
        Me.optCHG_ENB_TIMEOUT_SETTING0.TabStop = True
        Me.optCHG_ENB_TIMEOUT_SETTING0.Tag = "100"
        Me.optCHG_ENB_TIMEOUT_SETTING0.Text = "0"
        Me.optCHG_ENB_TIMEOUT_SETTING0.UseVisualStyleBackColor = True
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.LightCyan
        Me.Label96.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label96.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(3, 3)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(294, 24)
        Me.Label96.TabIndex = 8
        Me.Label96.Text = "Charge Enable Timeout"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optCHG_ENB_TIMEOUT_SETTING1
        '
        Me.optCHG_ENB_TIMEOUT_SETTING1.AutoSize = True
        Me.optCHG_ENB_TIMEOUT_SETTING1.ForeColor = System.Drawing.Color.Blue
        Me.optCHG_ENB_TIMEOUT_SETTING1.HiddenInGUI = False
        Me.optCHG_ENB_TIMEOUT_SETTING1.SettingIndex = 0
        Me.optCHG_ENB_TIMEOUT_SETTING1.Location = New System.Drawing.Point(157, 32)
        Me.optCHG_ENB_TIMEOUT_SETTING1.Name = "optCHG_ENB_TIMEOUT_SETTING1"
        Me.optCHG_ENB_TIMEOUT_SETTING1.NumOfBits = 0
        Me.optCHG_ENB_TIMEOUT_SETTING1.PartFamilyList = Nothing
        Me.optCHG_ENB_TIMEOUT_SETTING1.PartModule = Nothing
        Me.optCHG_ENB_TIMEOUT_SETTING1.Register = CType(0, Long)
        Me.optCHG_ENB_TIMEOUT_SETTING1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCHG_ENB_TIMEOUT_SETTING1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCHG_ENB_TIMEOUT_SETTING1.Size = New System.Drawing.Size(32, 17)
        Me.optCHG_ENB_TIMEOUT_SETTING1.StartingBit = 0
        Me.optCHG_ENB_TIMEOUT_SETTING1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCHG_ENB_TIMEOUT_SETTING1.TabIndex = 0
        Me.optCHG_ENB_TIMEOUT_SETTING1.TabStop = True
        Me.optCHG_ENB_TIMEOUT_SETTING1.Tag = "200"
        Me.optCHG_ENB_TIMEOUT_SETTING1.Text = "1"
        Me.optCHG_ENB_TIMEOUT_SETTING1.UseVisualStyleBackColor = True
        '
        'chkEN_ANALOG_DROP_IN_VBATT
        '
        Me.chkEN_ANALOG_DROP_IN_VBATT.AutoSize = True
        Me.chkEN_ANALOG_DROP_IN_VBATT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEN_ANALOG_DROP_IN_VBATT.ForeColor = System.Drawing.Color.Blue
        Me.chkEN_ANALOG_DROP_IN_VBATT.HiddenInGUI = False
        Me.chkEN_ANALOG_DROP_IN_VBATT.SettingIndex = 0
        Me.chkEN_ANALOG_DROP_IN_VBATT.InversePolarity = False
        Me.chkEN_ANALOG_DROP_IN_VBATT.Location = New System.Drawing.Point(13, 402)
        Me.chkEN_ANALOG_DROP_IN_VBATT.Name = "chkEN_ANALOG_DROP_IN_VBATT"
        Me.chkEN_ANALOG_DROP_IN_VBATT.NumOfBits = 0
        Me.chkEN_ANALOG_DROP_IN_VBATT.PartFamilyList = Nothing
        Me.chkEN_ANALOG_DROP_IN_VBATT.PartModule = Nothing
        Me.chkEN_ANALOG_DROP_IN_VBATT.Register = CType(0, Long)
        Me.chkEN_ANALOG_DROP_IN_VBATT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEN_ANALOG_DROP_IN_VBATT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEN_ANALOG_DROP_IN_VBATT.Size = New System.Drawing.Size(247, 17)
        Me.chkEN_ANALOG_DROP_IN_VBATT.StartingBit = 0
        Me.chkEN_ANALOG_DROP_IN_VBATT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEN_ANALOG_DROP_IN_VBATT.TabIndex = 218
        Me.chkEN_ANALOG_DROP_IN_VBATT.Text = "Enable Analog Drop In Battery Voltage"
        Me.chkEN_ANALOG_DROP_IN_VBATT.UseVisualStyleBackColor = True
        '
        'chkLowBattDetectEn
        '
        Me.chkLowBattDetectEn.AutoSize = True
        Me.chkLowBattDetectEn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLowBattDetectEn.ForeColor = System.Drawing.Color.Blue
        Me.chkLowBattDetectEn.HiddenInGUI = False
        Me.chkLowBattDetectEn.SettingIndex = 0
        Me.chkLowBattDetectEn.InversePolarity = False
        Me.chkLowBattDetectEn.Location = New System.Drawing.Point(13, 483)
        Me.chkLowBattDetectEn.Name = "chkLowBattDetectEn"
        Me.chkLowBattDetectEn.NumOfBits = 0
        Me.chkLowBattDetectEn.PartFamilyList = Nothing
        Me.chkLowBattDetectEn.PartModule = Nothing
        Me.chkLowBattDetectEn.Register = CType(0, Long)
        Me.chkLowBattDetectEn.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkLowBattDetectEn.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLowBattDetectEn.Size = New System.Drawing.Size(142, 17)
        Me.chkLowBattDetectEn.StartingBit = 0
        Me.chkLowBattDetectEn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLowBattDetectEn.TabIndex = 249
        Me.chkLowBattDetectEn.Text = "chkLowBattDetectEn"
        Me.chkLowBattDetectEn.UseVisualStyleBackColor = True
        '
        'pnlChargeEnableSource
        '
        Me.pnlChargeEnableSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlChargeEnableSource.Controls.Add(Me.optChargeEnableSource0)
        Me.pnlChargeEnableSource.Controls.Add(Me.Label80)
        Me.pnlChargeEnableSource.Controls.Add(Me.optChargeEnableSource1)
        Me.pnlChargeEnableSource.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlChargeEnableSource.HiddenInGUI = False
        Me.pnlChargeEnableSource.Location = New System.Drawing.Point(12, 17)
        Me.pnlChargeEnableSource.Name = "pnlChargeEnableSource"
        Me.pnlChargeEnableSource.NumOfBits = 0
        Me.pnlChargeEnableSource.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlChargeEnableSource.PartFamilyList = Nothing
        Me.pnlChargeEnableSource.PartModule = Nothing
        Me.pnlChargeEnableSource.Register = CType(0, Long)
        Me.pnlChargeEnableSource.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlChargeEnableSource.SettingIndex = 0
        Me.pnlChargeEnableSource.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlChargeEnableSource.Size = New System.Drawing.Size(188, 79)
        Me.pnlChargeEnableSource.StartingBit = 0
        Me.pnlChargeEnableSource.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlChargeEnableSource.TabIndex = 208
        '
        'optChargeEnableSource0
        '
        Me.optChargeEnableSource0.AutoSize = True
        Me.optChargeEnableSource0.ForeColor = System.Drawing.Color.Blue
        Me.optChargeEnableSource0.HiddenInGUI = False
        Me.optChargeEnableSource0.SettingIndex = 0
        Me.optChargeEnableSource0.Location = New System.Drawing.Point(8, 32)
        Me.optChargeEnableSource0.Name = "optChargeEnableSource0"
        Me.optChargeEnableSource0.NumOfBits = 0
        Me.optChargeEnableSource0.PartFamilyList = Nothing
        Me.optChargeEnableSource0.PartModule = Nothing
        Me.optChargeEnableSource0.Register = CType(0, Long)
        Me.optChargeEnableSource0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeEnableSource0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChargeEnableSource0.Size = New System.Drawing.Size(32, 17)
        Me.optChargeEnableSource0.StartingBit = 0
        Me.optChargeEnableSource0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeEnableSource0.TabIndex = 11
        Me.optChargeEnableSource0.TabStop = True
        Me.optChargeEnableSource0.Tag = "100"
        Me.optChargeEnableSource0.Text = "0"
        Me.optChargeEnableSource0.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.LightCyan
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label80.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(3, 3)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(180, 24)
        Me.Label80.TabIndex = 8
        Me.Label80.Text = "Charge Enable Source"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optChargeEnableSource1
        '
        Me.optChargeEnableSource1.AutoSize = True
        Me.optChargeEnableSource1.ForeColor = System.Drawing.Color.Blue
        Me.optChargeEnableSource1.HiddenInGUI = False
        Me.optChargeEnableSource1.SettingIndex = 0
        Me.optChargeEnableSource1.Location = New System.Drawing.Point(8, 54)
        Me.optChargeEnableSource1.Name = "optChargeEnableSource1"
        Me.optChargeEnableSource1.NumOfBits = 0
        Me.optChargeEnableSource1.PartFamilyList = Nothing
        Me.optChargeEnableSource1.PartModule = Nothing
        Me.optChargeEnableSource1.Register = CType(0, Long)
        Me.optChargeEnableSource1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChargeEnableSource1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChargeEnableSource1.Size = New System.Drawing.Size(32, 17)
        Me.optChargeEnableSource1.StartingBit = 0
        Me.optChargeEnableSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChargeEnableSource1.TabIndex = 0
        Me.optChargeEnableSource1.TabStop = True
        Me.optChargeEnableSource1.Tag = "200"
        Me.optChargeEnableSource1.Text = "1"
        Me.optChargeEnableSource1.UseVisualStyleBackColor = True
        '
        'chkBatteryOVEndsChargeCycleEnabled
        '
        Me.chkBatteryOVEndsChargeCycleEnabled.AutoSize = True
        Me.chkBatteryOVEndsChargeCycleEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBatteryOVEndsChargeCycleEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkBatteryOVEndsChargeCycleEnabled.HiddenInGUI = False
        Me.chkBatteryOVEndsChargeCycleEnabled.SettingIndex = 0
        Me.chkBatteryOVEndsChargeCycleEnabled.InversePolarity = False
        Me.chkBatteryOVEndsChargeCycleEnabled.Location = New System.Drawing.Point(13, 375)
        Me.chkBatteryOVEndsChargeCycleEnabled.Name = "chkBatteryOVEndsChargeCycleEnabled"
        Me.chkBatteryOVEndsChargeCycleEnabled.NumOfBits = 0
        Me.chkBatteryOVEndsChargeCycleEnabled.PartFamilyList = Nothing
        Me.chkBatteryOVEndsChargeCycleEnabled.PartModule = Nothing
        Me.chkBatteryOVEndsChargeCycleEnabled.Register = CType(0, Long)
        Me.chkBatteryOVEndsChargeCycleEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkBatteryOVEndsChargeCycleEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkBatteryOVEndsChargeCycleEnabled.Size = New System.Drawing.Size(269, 17)
        Me.chkBatteryOVEndsChargeCycleEnabled.StartingBit = 0
        Me.chkBatteryOVEndsChargeCycleEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkBatteryOVEndsChargeCycleEnabled.TabIndex = 185
        Me.chkBatteryOVEndsChargeCycleEnabled.Text = "Battery OV Causes Charging Cycle To End"
        Me.chkBatteryOVEndsChargeCycleEnabled.UseVisualStyleBackColor = True
        '
        'tabStep
        '
        Me.tabStep.Controls.Add(Me.TableLayoutPanel1)
        Me.tabStep.Controls.Add(Me.chkStepChargingEnable)
        Me.tabStep.Controls.Add(Me.pnlStepChargingUpdateRequestTimeout)
        Me.tabStep.Controls.Add(Me.pnlStepChargingUpdateFailTimeout)
        Me.tabStep.Controls.Add(Me.pnlStepChargingMode)
        Me.tabStep.Controls.Add(Me.pnlStepChargingSOCFailOption)
        Me.tabStep.Controls.Add(Me.pnlStepChargingSource)
        Me.tabStep.Location = New System.Drawing.Point(4, 44)
        Me.tabStep.Name = "tabStep"
        Me.tabStep.Padding = New System.Windows.Forms.Padding(3)
        Me.tabStep.Size = New System.Drawing.Size(788, 518)
        Me.tabStep.TabIndex = 27
        Me.tabStep.Text = "Step Charging"
        Me.tabStep.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.73529!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.26471!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblChargingCurrentSum5, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingCurrentDelta1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblChargingCurrentSum4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingCurrentDelta2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblChargingCurrentSum3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingVBATT_SOC_Threshold4, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lblChargingCurrentSum2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingVBATT_SOC_Threshold4, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lblChargingCurrentSum1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingVBATT_SOC_Threshold3, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingFVDelta4, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingVBATT_SOC_Threshold2, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingVBATT_SOC_Threshold3, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingVBATT_SOC_Threshold1, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingCurrentDelta3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingVBATT_SOC_Threshold2, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingFVDelta3, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingVBATT_SOC_Threshold1, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingCurrentDelta4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingFVDelta4, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingFVDelta2, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingFVDelta3, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingCurrentDelta5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingFVDelta2, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblStepChargingFVDelta1, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingFVDelta1, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingCurrentDelta1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingCurrentDelta2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingCurrentDelta3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingCurrentDelta4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cboStepChargingCurrentDelta5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(311, 15)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 17
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))

    End Sub


End Class
