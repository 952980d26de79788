Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'pnlI2CSampleEdge
        '
        Me.pnlI2CSampleEdge.Size = New System.Drawing.Size(202, 75)
        Me.pnlI2CSampleEdge.StartingBit = 0
        Me.pnlI2CSampleEdge.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlI2CSampleEdge.TabIndex = 244
        '
        'optI2CSampleEdge0
        '
        Me.optI2CSampleEdge0.AutoSize = True
        Me.optI2CSampleEdge0.ForeColor = System.Drawing.Color.Blue
        Me.optI2CSampleEdge0.HiddenInGUI = False
        Me.optI2CSampleEdge0.SettingIndex = 0
        Me.optI2CSampleEdge0.Location = New System.Drawing.Point(8, 30)
        Me.optI2CSampleEdge0.Name = "optI2CSampleEdge0"
        Me.optI2CSampleEdge0.NumOfBits = 0
        Me.optI2CSampleEdge0.PartFamilyList = Nothing
        Me.optI2CSampleEdge0.PartModule = Nothing
        Me.optI2CSampleEdge0.Register = CType(0, Long)
        Me.optI2CSampleEdge0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optI2CSampleEdge0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optI2CSampleEdge0.Size = New System.Drawing.Size(32, 17)
        Me.optI2CSampleEdge0.StartingBit = 0
        Me.optI2CSampleEdge0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optI2CSampleEdge0.TabIndex = 11
        Me.optI2CSampleEdge0.TabStop = True
        Me.optI2CSampleEdge0.Tag = "100"
        Me.optI2CSampleEdge0.Text = "0"
        Me.optI2CSampleEdge0.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightCyan
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(3, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(194, 24)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "pnlI2CSampleEdge"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optI2CSampleEdge1
        '
        Me.optI2CSampleEdge1.AutoSize = True
        Me.optI2CSampleEdge1.ForeColor = System.Drawing.Color.Blue
        Me.optI2CSampleEdge1.HiddenInGUI = False
        Me.optI2CSampleEdge1.SettingIndex = 0
        Me.optI2CSampleEdge1.Location = New System.Drawing.Point(8, 50)
        Me.optI2CSampleEdge1.Name = "optI2CSampleEdge1"
        Me.optI2CSampleEdge1.NumOfBits = 0
        Me.optI2CSampleEdge1.PartFamilyList = Nothing
        Me.optI2CSampleEdge1.PartModule = Nothing
        Me.optI2CSampleEdge1.Register = CType(0, Long)
        Me.optI2CSampleEdge1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optI2CSampleEdge1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optI2CSampleEdge1.Size = New System.Drawing.Size(32, 17)
        Me.optI2CSampleEdge1.StartingBit = 0
        Me.optI2CSampleEdge1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optI2CSampleEdge1.TabIndex = 0
        Me.optI2CSampleEdge1.TabStop = True
        Me.optI2CSampleEdge1.Tag = "200"
        Me.optI2CSampleEdge1.Text = "1"
        Me.optI2CSampleEdge1.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label8)
        Me.Panel11.Controls.Add(Me.chkSlowIRQEnable)
        Me.Panel11.Controls.Add(Me.chkVADPIRQEnable)
        Me.Panel11.Controls.Add(Me.chkEnumerationIRQEnable)
        Me.Panel11.Controls.Add(Me.chkAuthIRQEnable)
        Me.Panel11.Controls.Add(Me.chkHVDCPIRQEnable)
        Me.Panel11.Controls.Add(Me.chkAPSDIRQEnable)
        Me.Panel11.Location = New System.Drawing.Point(251, 203)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel11.Size = New System.Drawing.Size(212, 181)
        Me.Panel11.TabIndex = 233
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.LightCyan
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(3, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(204, 24)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Enable (USBIN) IRQs By"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSlowIRQEnable
        '
        Me.chkSlowIRQEnable.AutoSize = True
        Me.chkSlowIRQEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSlowIRQEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkSlowIRQEnable.HiddenInGUI = False
        Me.chkSlowIRQEnable.SettingIndex = 0
        Me.chkSlowIRQEnable.InversePolarity = False
        Me.chkSlowIRQEnable.Location = New System.Drawing.Point(6, 32)
        Me.chkSlowIRQEnable.Name = "chkSlowIRQEnable"
        Me.chkSlowIRQEnable.NumOfBits = 0
        Me.chkSlowIRQEnable.PartFamilyList = Nothing
        Me.chkSlowIRQEnable.PartModule = Nothing
        Me.chkSlowIRQEnable.Register = CType(0, Long)
        Me.chkSlowIRQEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkSlowIRQEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkSlowIRQEnable.Size = New System.Drawing.Size(133, 17)
        Me.chkSlowIRQEnable.StartingBit = 0
        Me.chkSlowIRQEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkSlowIRQEnable.TabIndex = 223
        Me.chkSlowIRQEnable.Text = "chkSlowIRQEnable"
        Me.chkSlowIRQEnable.UseVisualStyleBackColor = True
        '
        'chkVADPIRQEnable
        '
        Me.chkVADPIRQEnable.AutoSize = True
        Me.chkVADPIRQEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVADPIRQEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkVADPIRQEnable.HiddenInGUI = False
        Me.chkVADPIRQEnable.SettingIndex = 0
        Me.chkVADPIRQEnable.InversePolarity = False
        Me.chkVADPIRQEnable.Location = New System.Drawing.Point(6, 82)
        Me.chkVADPIRQEnable.Name = "chkVADPIRQEnable"
        Me.chkVADPIRQEnable.NumOfBits = 0
        Me.chkVADPIRQEnable.PartFamilyList = Nothing
        Me.chkVADPIRQEnable.PartModule = Nothing
        Me.chkVADPIRQEnable.Register = CType(0, Long)
        Me.chkVADPIRQEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkVADPIRQEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkVADPIRQEnable.Size = New System.Drawing.Size(138, 17)
        Me.chkVADPIRQEnable.StartingBit = 0
        Me.chkVADPIRQEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkVADPIRQEnable.TabIndex = 225
        Me.chkVADPIRQEnable.Text = "chkVADPIRQEnable"
        Me.chkVADPIRQEnable.UseVisualStyleBackColor = True
        '
        'chkEnumerationIRQEnable
        '
        Me.chkEnumerationIRQEnable.AutoSize = True
        Me.chkEnumerationIRQEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnumerationIRQEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkEnumerationIRQEnable.HiddenInGUI = False
        Me.chkEnumerationIRQEnable.SettingIndex = 0
        Me.chkEnumerationIRQEnable.InversePolarity = False
        Me.chkEnumerationIRQEnable.Location = New System.Drawing.Point(6, 57)
        Me.chkEnumerationIRQEnable.Name = "chkEnumerationIRQEnable"
        Me.chkEnumerationIRQEnable.NumOfBits = 0
        Me.chkEnumerationIRQEnable.PartFamilyList = Nothing
        Me.chkEnumerationIRQEnable.PartModule = Nothing
        Me.chkEnumerationIRQEnable.Register = CType(0, Long)
        Me.chkEnumerationIRQEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnumerationIRQEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnumerationIRQEnable.Size = New System.Drawing.Size(178, 17)
        Me.chkEnumerationIRQEnable.StartingBit = 0
        Me.chkEnumerationIRQEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnumerationIRQEnable.TabIndex = 224
        Me.chkEnumerationIRQEnable.Text = "chkEnumerationIRQEnable"
        Me.chkEnumerationIRQEnable.UseVisualStyleBackColor = True
        '
        'chkAuthIRQEnable
        '
        Me.chkAuthIRQEnable.AutoSize = True
        Me.chkAuthIRQEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAuthIRQEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkAuthIRQEnable.HiddenInGUI = False
        Me.chkAuthIRQEnable.SettingIndex = 0
        Me.chkAuthIRQEnable.InversePolarity = False
        Me.chkAuthIRQEnable.Location = New System.Drawing.Point(6, 107)
        Me.chkAuthIRQEnable.Name = "chkAuthIRQEnable"
        Me.chkAuthIRQEnable.NumOfBits = 0
        Me.chkAuthIRQEnable.PartFamilyList = Nothing
        Me.chkAuthIRQEnable.PartModule = Nothing
        Me.chkAuthIRQEnable.Register = CType(0, Long)
        Me.chkAuthIRQEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAuthIRQEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkAuthIRQEnable.Size = New System.Drawing.Size(132, 17)
        Me.chkAuthIRQEnable.StartingBit = 0
        Me.chkAuthIRQEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAuthIRQEnable.TabIndex = 226
        Me.chkAuthIRQEnable.Text = "chkAuthIRQEnable"
        Me.chkAuthIRQEnable.UseVisualStyleBackColor = True
        '
        'chkHVDCPIRQEnable
        '
        Me.chkHVDCPIRQEnable.AutoSize = True
        Me.chkHVDCPIRQEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHVDCPIRQEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkHVDCPIRQEnable.HiddenInGUI = False
        Me.chkHVDCPIRQEnable.SettingIndex = 0
        Me.chkHVDCPIRQEnable.InversePolarity = False
        Me.chkHVDCPIRQEnable.Location = New System.Drawing.Point(6, 132)
        Me.chkHVDCPIRQEnable.Name = "chkHVDCPIRQEnable"
        Me.chkHVDCPIRQEnable.NumOfBits = 0
        Me.chkHVDCPIRQEnable.PartFamilyList = Nothing
        Me.chkHVDCPIRQEnable.PartModule = Nothing
        Me.chkHVDCPIRQEnable.Register = CType(0, Long)
        Me.chkHVDCPIRQEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHVDCPIRQEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkHVDCPIRQEnable.Size = New System.Drawing.Size(147, 17)
        Me.chkHVDCPIRQEnable.StartingBit = 0
        Me.chkHVDCPIRQEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHVDCPIRQEnable.TabIndex = 227
        Me.chkHVDCPIRQEnable.Text = "chkHVDCPIRQEnable"
        Me.chkHVDCPIRQEnable.UseVisualStyleBackColor = True
        '
        'chkAPSDIRQEnable
        '
        Me.chkAPSDIRQEnable.AutoSize = True
        Me.chkAPSDIRQEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAPSDIRQEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkAPSDIRQEnable.HiddenInGUI = False
        Me.chkAPSDIRQEnable.SettingIndex = 0
        Me.chkAPSDIRQEnable.InversePolarity = False
        Me.chkAPSDIRQEnable.Location = New System.Drawing.Point(6, 157)
        Me.chkAPSDIRQEnable.Name = "chkAPSDIRQEnable"
        Me.chkAPSDIRQEnable.NumOfBits = 0
        Me.chkAPSDIRQEnable.PartFamilyList = Nothing
        Me.chkAPSDIRQEnable.PartModule = Nothing
        Me.chkAPSDIRQEnable.Register = CType(0, Long)
        Me.chkAPSDIRQEnable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAPSDIRQEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkAPSDIRQEnable.Size = New System.Drawing.Size(138, 17)
        Me.chkAPSDIRQEnable.StartingBit = 0
        Me.chkAPSDIRQEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAPSDIRQEnable.TabIndex = 228
        Me.chkAPSDIRQEnable.Text = "chkAPSDIRQEnable"
        Me.chkAPSDIRQEnable.UseVisualStyleBackColor = True
        '
        'Panel289
        '
        Me.Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel289.Controls.Add(Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL)
        Me.Panel289.Controls.Add(Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL)
        Me.Panel289.Controls.Add(Me.Label91)
        Me.Panel289.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel289.Location = New System.Drawing.Point(6, 6)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel289.Size = New System.Drawing.Size(331, 176)
        Me.Panel289.TabIndex = 233
        '
        'pnlFVC_TERMINATION_GLITCH_FILTER_SEL
        '
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Controls.Add(Me.Label243)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.HiddenInGUI = False
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Location = New System.Drawing.Point(9, 108)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Name = "pnlFVC_TERMINATION_GLITCH_FILTER_SEL"
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.NumOfBits = 0
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.PartFamilyList = Nothing
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.PartModule = Nothing
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Register = CType(0, Long)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.SettingIndex = 0
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.Size = New System.Drawing.Size(315, 63)
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.StartingBit = 0
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFVC_TERMINATION_GLITCH_FILTER_SEL.TabIndex = 225
        '
        'optFVC_TERMINATION_GLITCH_FILTER_SEL3
        '
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.AutoSize = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.HiddenInGUI = False
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.SettingIndex = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.Location = New System.Drawing.Point(249, 33)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.Name = "optFVC_TERMINATION_GLITCH_FILTER_SEL3"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.NumOfBits = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.PartFamilyList = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.PartModule = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.Register = CType(0, Long)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.StartingBit = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.TabIndex = 13
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.TabStop = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.Tag = "200"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.Text = "3"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL3.UseVisualStyleBackColor = True
        '
        'optFVC_TERMINATION_GLITCH_FILTER_SEL2
        '
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.AutoSize = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.HiddenInGUI = False
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.SettingIndex = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.Location = New System.Drawing.Point(166, 33)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.Name = "optFVC_TERMINATION_GLITCH_FILTER_SEL2"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.NumOfBits = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.PartFamilyList = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.PartModule = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.Register = CType(0, Long)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.StartingBit = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.TabIndex = 12
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.TabStop = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.Tag = "200"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.Text = "2"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL2.UseVisualStyleBackColor = True
        '
        'optFVC_TERMINATION_GLITCH_FILTER_SEL0
        '
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.AutoSize = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.HiddenInGUI = False
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.SettingIndex = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.Location = New System.Drawing.Point(16, 33)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.Name = "optFVC_TERMINATION_GLITCH_FILTER_SEL0"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.NumOfBits = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.PartFamilyList = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.PartModule = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.Register = CType(0, Long)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.StartingBit = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.TabIndex = 11
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.TabStop = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.Tag = "100"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.Text = "0"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL0.UseVisualStyleBackColor = True
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.LightCyan
        Me.Label243.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label243.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.Blue
        Me.Label243.Location = New System.Drawing.Point(3, 3)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(309, 24)
        Me.Label243.TabIndex = 8
        Me.Label243.Text = "Termination Glitch Filter"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFVC_TERMINATION_GLITCH_FILTER_SEL1
        '
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.AutoSize = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.HiddenInGUI = False
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.SettingIndex = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.Location = New System.Drawing.Point(91, 33)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.Name = "optFVC_TERMINATION_GLITCH_FILTER_SEL1"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.NumOfBits = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.PartFamilyList = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.PartModule = Nothing
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.Register = CType(0, Long)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.StartingBit = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.TabIndex = 0
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.TabStop = True
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.Tag = "200"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.Text = "1"
        Me.optFVC_TERMINATION_GLITCH_FILTER_SEL1.UseVisualStyleBackColor = True
        '
        'pnlFVC_CC_MODE_GLITCH_FILTER_SEL
        '
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Controls.Add(Me.Label210)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Controls.Add(Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.HiddenInGUI = False
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Location = New System.Drawing.Point(9, 34)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Name = "pnlFVC_CC_MODE_GLITCH_FILTER_SEL"
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.NumOfBits = 0
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.PartFamilyList = Nothing
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.PartModule = Nothing
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Register = CType(0, Long)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.SettingIndex = 0
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.Size = New System.Drawing.Size(315, 63)
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.StartingBit = 0
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFVC_CC_MODE_GLITCH_FILTER_SEL.TabIndex = 224
        '
        'optFVC_CC_MODE_GLITCH_FILTER_SEL3
        '
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.AutoSize = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.HiddenInGUI = False
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.SettingIndex = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.Location = New System.Drawing.Point(249, 33)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.Name = "optFVC_CC_MODE_GLITCH_FILTER_SEL3"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.NumOfBits = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.PartFamilyList = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.PartModule = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.Register = CType(0, Long)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.StartingBit = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.TabIndex = 13
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.TabStop = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.Tag = "200"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.Text = "3"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL3.UseVisualStyleBackColor = True
        '
        'optFVC_CC_MODE_GLITCH_FILTER_SEL2
        '
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.AutoSize = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.HiddenInGUI = False
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.SettingIndex = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.Location = New System.Drawing.Point(166, 33)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.Name = "optFVC_CC_MODE_GLITCH_FILTER_SEL2"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.NumOfBits = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.PartFamilyList = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.PartModule = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.Register = CType(0, Long)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.StartingBit = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.TabIndex = 12
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.TabStop = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.Tag = "200"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.Text = "2"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL2.UseVisualStyleBackColor = True
        '
        'optFVC_CC_MODE_GLITCH_FILTER_SEL0
        '
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.AutoSize = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.HiddenInGUI = False
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.SettingIndex = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.Location = New System.Drawing.Point(16, 33)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.Name = "optFVC_CC_MODE_GLITCH_FILTER_SEL0"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.NumOfBits = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.PartFamilyList = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.PartModule = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.Register = CType(0, Long)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.StartingBit = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.TabIndex = 11
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.TabStop = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.Tag = "100"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.Text = "0"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL0.UseVisualStyleBackColor = True
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.LightCyan
        Me.Label210.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label210.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Blue
        Me.Label210.Location = New System.Drawing.Point(3, 3)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(309, 24)
        Me.Label210.TabIndex = 8
        Me.Label210.Text = "CC Mode Glitch Filter"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFVC_CC_MODE_GLITCH_FILTER_SEL1
        '
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.AutoSize = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.ForeColor = System.Drawing.Color.Blue
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.HiddenInGUI = False
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.SettingIndex = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.Location = New System.Drawing.Point(91, 33)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.Name = "optFVC_CC_MODE_GLITCH_FILTER_SEL1"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.NumOfBits = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.PartFamilyList = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.PartModule = Nothing
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.Register = CType(0, Long)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.Size = New System.Drawing.Size(32, 17)
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.StartingBit = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.TabIndex = 0
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.TabStop = True
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.Tag = "200"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.Text = "1"
        Me.optFVC_CC_MODE_GLITCH_FILTER_SEL1.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.LightCyan
        Me.Label91.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label91.ForeColor = System.Drawing.Color.Blue
        Me.Label91.Location = New System.Drawing.Point(3, 3)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(323, 24)
        Me.Label91.TabIndex = 8
        Me.Label91.Text = "FVC"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Controls.Add(Me.chkEnableIntCCOUTDetach)
        Me.Panel12.Controls.Add(Me.chkEnableIntVBUSError)
        Me.Panel12.Controls.Add(Me.chkEnableIntCCOUTAttach)
        Me.Panel12.Controls.Add(Me.chkEnableIntAudioAdapt)
        Me.Panel12.Controls.Add(Me.chkEnableIntVCONNOC)
        Me.Panel12.Controls.Add(Me.chkEnableIntVBUSDeassert)
        Me.Panel12.Controls.Add(Me.chkEnableIntDebounceDone)
        Me.Panel12.Controls.Add(Me.chkEnableIntChangeInCC)
        Me.Panel12.Controls.Add(Me.chkEnableIntVBUSAssert)
        Me.Panel12.Location = New System.Drawing.Point(6, 203)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel12.Size = New System.Drawing.Size(236, 265)
        Me.Panel12.TabIndex = 234
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightCyan
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 24)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Enable (Type-C) IRQs By"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkEnableIntCCOUTDetach
        '
        Me.chkEnableIntCCOUTDetach.AutoSize = True
        Me.chkEnableIntCCOUTDetach.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntCCOUTDetach.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntCCOUTDetach.HiddenInGUI = False
        Me.chkEnableIntCCOUTDetach.SettingIndex = 0
        Me.chkEnableIntCCOUTDetach.InversePolarity = False
        Me.chkEnableIntCCOUTDetach.Location = New System.Drawing.Point(6, 54)
        Me.chkEnableIntCCOUTDetach.Name = "chkEnableIntCCOUTDetach"
        Me.chkEnableIntCCOUTDetach.NumOfBits = 0
        Me.chkEnableIntCCOUTDetach.PartFamilyList = Nothing
        Me.chkEnableIntCCOUTDetach.PartModule = Nothing
        Me.chkEnableIntCCOUTDetach.Register = CType(0, Long)
        Me.chkEnableIntCCOUTDetach.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntCCOUTDetach.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntCCOUTDetach.Size = New System.Drawing.Size(182, 17)
        Me.chkEnableIntCCOUTDetach.StartingBit = 0
        Me.chkEnableIntCCOUTDetach.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntCCOUTDetach.TabIndex = 227
        Me.chkEnableIntCCOUTDetach.Text = "chkEnableIntCCOUTDetach"
        Me.chkEnableIntCCOUTDetach.UseVisualStyleBackColor = True
        '
        'chkEnableIntVBUSError
        '
        Me.chkEnableIntVBUSError.AutoSize = True
        Me.chkEnableIntVBUSError.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntVBUSError.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntVBUSError.HiddenInGUI = False
        Me.chkEnableIntVBUSError.SettingIndex = 0
        Me.chkEnableIntVBUSError.InversePolarity = False
        Me.chkEnableIntVBUSError.Location = New System.Drawing.Point(6, 106)
        Me.chkEnableIntVBUSError.Name = "chkEnableIntVBUSError"
        Me.chkEnableIntVBUSError.NumOfBits = 0
        Me.chkEnableIntVBUSError.PartFamilyList = Nothing
        Me.chkEnableIntVBUSError.PartModule = Nothing
        Me.chkEnableIntVBUSError.Register = CType(0, Long)
        Me.chkEnableIntVBUSError.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntVBUSError.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntVBUSError.Size = New System.Drawing.Size(161, 17)
        Me.chkEnableIntVBUSError.StartingBit = 0
        Me.chkEnableIntVBUSError.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntVBUSError.TabIndex = 229
        Me.chkEnableIntVBUSError.Text = "chkEnableIntVBUSError"
        Me.chkEnableIntVBUSError.UseVisualStyleBackColor = True
        '
        'chkEnableIntCCOUTAttach
        '
        Me.chkEnableIntCCOUTAttach.AutoSize = True
        Me.chkEnableIntCCOUTAttach.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntCCOUTAttach.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntCCOUTAttach.HiddenInGUI = False
        Me.chkEnableIntCCOUTAttach.SettingIndex = 0
        Me.chkEnableIntCCOUTAttach.InversePolarity = False
        Me.chkEnableIntCCOUTAttach.Location = New System.Drawing.Point(6, 80)
        Me.chkEnableIntCCOUTAttach.Name = "chkEnableIntCCOUTAttach"
        Me.chkEnableIntCCOUTAttach.NumOfBits = 0
        Me.chkEnableIntCCOUTAttach.PartFamilyList = Nothing
        Me.chkEnableIntCCOUTAttach.PartModule = Nothing
        Me.chkEnableIntCCOUTAttach.Register = CType(0, Long)
        Me.chkEnableIntCCOUTAttach.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntCCOUTAttach.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntCCOUTAttach.Size = New System.Drawing.Size(177, 17)
        Me.chkEnableIntCCOUTAttach.StartingBit = 0
        Me.chkEnableIntCCOUTAttach.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntCCOUTAttach.TabIndex = 228
        Me.chkEnableIntCCOUTAttach.Text = "chkEnableIntCCOUTAttach"
        Me.chkEnableIntCCOUTAttach.UseVisualStyleBackColor = True
        '
        'chkEnableIntAudioAdapt
        '
        Me.chkEnableIntAudioAdapt.AutoSize = True
        Me.chkEnableIntAudioAdapt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntAudioAdapt.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntAudioAdapt.HiddenInGUI = False
        Me.chkEnableIntAudioAdapt.SettingIndex = 0
        Me.chkEnableIntAudioAdapt.InversePolarity = False
        Me.chkEnableIntAudioAdapt.Location = New System.Drawing.Point(6, 132)
        Me.chkEnableIntAudioAdapt.Name = "chkEnableIntAudioAdapt"
        Me.chkEnableIntAudioAdapt.NumOfBits = 0
        Me.chkEnableIntAudioAdapt.PartFamilyList = Nothing
        Me.chkEnableIntAudioAdapt.PartModule = Nothing
        Me.chkEnableIntAudioAdapt.Register = CType(0, Long)
        Me.chkEnableIntAudioAdapt.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntAudioAdapt.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntAudioAdapt.Size = New System.Drawing.Size(165, 17)
        Me.chkEnableIntAudioAdapt.StartingBit = 0
        Me.chkEnableIntAudioAdapt.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntAudioAdapt.TabIndex = 230
        Me.chkEnableIntAudioAdapt.Text = "chkEnableIntAudioAdapt"
        Me.chkEnableIntAudioAdapt.UseVisualStyleBackColor = True
        '
        'chkEnableIntVCONNOC
        '
        Me.chkEnableIntVCONNOC.AutoSize = True
        Me.chkEnableIntVCONNOC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntVCONNOC.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntVCONNOC.HiddenInGUI = False
        Me.chkEnableIntVCONNOC.SettingIndex = 0
        Me.chkEnableIntVCONNOC.InversePolarity = False
        Me.chkEnableIntVCONNOC.Location = New System.Drawing.Point(6, 28)
        Me.chkEnableIntVCONNOC.Name = "chkEnableIntVCONNOC"
        Me.chkEnableIntVCONNOC.NumOfBits = 0
        Me.chkEnableIntVCONNOC.PartFamilyList = Nothing
        Me.chkEnableIntVCONNOC.PartModule = Nothing
        Me.chkEnableIntVCONNOC.Register = CType(0, Long)
        Me.chkEnableIntVCONNOC.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntVCONNOC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntVCONNOC.Size = New System.Drawing.Size(160, 17)
        Me.chkEnableIntVCONNOC.StartingBit = 0
        Me.chkEnableIntVCONNOC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntVCONNOC.TabIndex = 235
        Me.chkEnableIntVCONNOC.Text = "chkEnableIntVCONNOC"
        Me.chkEnableIntVCONNOC.UseVisualStyleBackColor = True
        '
        'chkEnableIntVBUSDeassert
        '
        Me.chkEnableIntVBUSDeassert.AutoSize = True
        Me.chkEnableIntVBUSDeassert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntVBUSDeassert.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntVBUSDeassert.HiddenInGUI = False
        Me.chkEnableIntVBUSDeassert.SettingIndex = 0
        Me.chkEnableIntVBUSDeassert.InversePolarity = False
        Me.chkEnableIntVBUSDeassert.Location = New System.Drawing.Point(6, 210)
        Me.chkEnableIntVBUSDeassert.Name = "chkEnableIntVBUSDeassert"
        Me.chkEnableIntVBUSDeassert.NumOfBits = 0
        Me.chkEnableIntVBUSDeassert.PartFamilyList = Nothing
        Me.chkEnableIntVBUSDeassert.PartModule = Nothing
        Me.chkEnableIntVBUSDeassert.Register = CType(0, Long)
        Me.chkEnableIntVBUSDeassert.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntVBUSDeassert.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntVBUSDeassert.Size = New System.Drawing.Size(183, 17)
        Me.chkEnableIntVBUSDeassert.StartingBit = 0
        Me.chkEnableIntVBUSDeassert.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntVBUSDeassert.TabIndex = 233
        Me.chkEnableIntVBUSDeassert.Text = "chkEnableIntVBUSDeassert"
        Me.chkEnableIntVBUSDeassert.UseVisualStyleBackColor = True
        '
        'chkEnableIntDebounceDone
        '
        Me.chkEnableIntDebounceDone.AutoSize = True
        Me.chkEnableIntDebounceDone.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntDebounceDone.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntDebounceDone.HiddenInGUI = False
        Me.chkEnableIntDebounceDone.SettingIndex = 0
        Me.chkEnableIntDebounceDone.InversePolarity = False
        Me.chkEnableIntDebounceDone.Location = New System.Drawing.Point(6, 158)
        Me.chkEnableIntDebounceDone.Name = "chkEnableIntDebounceDone"
        Me.chkEnableIntDebounceDone.NumOfBits = 0
        Me.chkEnableIntDebounceDone.PartFamilyList = Nothing
        Me.chkEnableIntDebounceDone.PartModule = Nothing
        Me.chkEnableIntDebounceDone.Register = CType(0, Long)
        Me.chkEnableIntDebounceDone.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntDebounceDone.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntDebounceDone.Size = New System.Drawing.Size(187, 17)
        Me.chkEnableIntDebounceDone.StartingBit = 0
        Me.chkEnableIntDebounceDone.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntDebounceDone.TabIndex = 231
        Me.chkEnableIntDebounceDone.Text = "chkEnableIntDebounceDone"
        Me.chkEnableIntDebounceDone.UseVisualStyleBackColor = True
        '
        'chkEnableIntChangeInCC
        '
        Me.chkEnableIntChangeInCC.AutoSize = True
        Me.chkEnableIntChangeInCC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntChangeInCC.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntChangeInCC.HiddenInGUI = False
        Me.chkEnableIntChangeInCC.SettingIndex = 0
        Me.chkEnableIntChangeInCC.InversePolarity = False
        Me.chkEnableIntChangeInCC.Location = New System.Drawing.Point(6, 184)
        Me.chkEnableIntChangeInCC.Name = "chkEnableIntChangeInCC"
        Me.chkEnableIntChangeInCC.NumOfBits = 0
        Me.chkEnableIntChangeInCC.PartFamilyList = Nothing
        Me.chkEnableIntChangeInCC.PartModule = Nothing
        Me.chkEnableIntChangeInCC.Register = CType(0, Long)
        Me.chkEnableIntChangeInCC.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntChangeInCC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntChangeInCC.Size = New System.Drawing.Size(174, 17)
        Me.chkEnableIntChangeInCC.StartingBit = 0
        Me.chkEnableIntChangeInCC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntChangeInCC.TabIndex = 232
        Me.chkEnableIntChangeInCC.Text = "chkEnableIntChangeInCC"
        Me.chkEnableIntChangeInCC.UseVisualStyleBackColor = True
        '
        'chkEnableIntVBUSAssert
        '
        Me.chkEnableIntVBUSAssert.AutoSize = True
        Me.chkEnableIntVBUSAssert.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableIntVBUSAssert.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableIntVBUSAssert.HiddenInGUI = False
        Me.chkEnableIntVBUSAssert.SettingIndex = 0
        Me.chkEnableIntVBUSAssert.InversePolarity = False
        Me.chkEnableIntVBUSAssert.Location = New System.Drawing.Point(6, 236)
        Me.chkEnableIntVBUSAssert.Name = "chkEnableIntVBUSAssert"
        Me.chkEnableIntVBUSAssert.NumOfBits = 0
        Me.chkEnableIntVBUSAssert.PartFamilyList = Nothing
        Me.chkEnableIntVBUSAssert.PartModule = Nothing
        Me.chkEnableIntVBUSAssert.Register = CType(0, Long)
        Me.chkEnableIntVBUSAssert.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableIntVBUSAssert.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableIntVBUSAssert.Size = New System.Drawing.Size(168, 17)
        Me.chkEnableIntVBUSAssert.StartingBit = 0
        Me.chkEnableIntVBUSAssert.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableIntVBUSAssert.TabIndex = 234
        Me.chkEnableIntVBUSAssert.Text = "chkEnableIntVBUSAssert"
        Me.chkEnableIntVBUSAssert.UseVisualStyleBackColor = True
        '
        'chkI2CLOWIDisable
        '
        Me.chkI2CLOWIDisable.AutoSize = True
        Me.chkI2CLOWIDisable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI2CLOWIDisable.ForeColor = System.Drawing.Color.Blue
        Me.chkI2CLOWIDisable.HiddenInGUI = False
        Me.chkI2CLOWIDisable.SettingIndex = 0
        Me.chkI2CLOWIDisable.InversePolarity = False
        Me.chkI2CLOWIDisable.Location = New System.Drawing.Point(568, 311)
        Me.chkI2CLOWIDisable.Name = "chkI2CLOWIDisable"
        Me.chkI2CLOWIDisable.NumOfBits = 0
        Me.chkI2CLOWIDisable.PartFamilyList = Nothing
        Me.chkI2CLOWIDisable.PartModule = Nothing
        Me.chkI2CLOWIDisable.Register = CType(0, Long)
        Me.chkI2CLOWIDisable.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkI2CLOWIDisable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkI2CLOWIDisable.Size = New System.Drawing.Size(140, 17)
        Me.chkI2CLOWIDisable.StartingBit = 0
        Me.chkI2CLOWIDisable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkI2CLOWIDisable.TabIndex = 243
        Me.chkI2CLOWIDisable.Text = "chkI2CLOWIDisable"
        Me.chkI2CLOWIDisable.UseVisualStyleBackColor = True
        '
        'pnlLEDBlinkingDC
        '
        Me.pnlLEDBlinkingDC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC6)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC7)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC4)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC5)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC2)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC3)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC0)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.Label145)
        Me.pnlLEDBlinkingDC.Controls.Add(Me.optLEDBlinkingDC1)
        Me.pnlLEDBlinkingDC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlLEDBlinkingDC.HiddenInGUI = False
        Me.pnlLEDBlinkingDC.Location = New System.Drawing.Point(348, 97)
        Me.pnlLEDBlinkingDC.Name = "pnlLEDBlinkingDC"
        Me.pnlLEDBlinkingDC.NumOfBits = 0
        Me.pnlLEDBlinkingDC.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlLEDBlinkingDC.PartFamilyList = Nothing
        Me.pnlLEDBlinkingDC.PartModule = Nothing
        Me.pnlLEDBlinkingDC.Register = CType(0, Long)
        Me.pnlLEDBlinkingDC.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlLEDBlinkingDC.SettingIndex = 0
        Me.pnlLEDBlinkingDC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlLEDBlinkingDC.Size = New System.Drawing.Size(416, 85)
        Me.pnlLEDBlinkingDC.StartingBit = 0
    End Sub

End Class
