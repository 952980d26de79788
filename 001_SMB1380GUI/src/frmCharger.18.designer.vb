Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        '
        'pnlDIV2DGSEL
        '
        Me.pnlDIV2DGSEL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDIV2DGSEL.TabIndex = 212
        '
        'optDIV2DGSEL3
        '
        Me.optDIV2DGSEL3.AutoSize = True
        Me.optDIV2DGSEL3.ForeColor = System.Drawing.Color.Blue
        Me.optDIV2DGSEL3.HiddenInGUI = False
        Me.optDIV2DGSEL3.SettingIndex = 0
        Me.optDIV2DGSEL3.Location = New System.Drawing.Point(200, 30)
        Me.optDIV2DGSEL3.Name = "optDIV2DGSEL3"
        Me.optDIV2DGSEL3.NumOfBits = 0
        Me.optDIV2DGSEL3.PartFamilyList = Nothing
        Me.optDIV2DGSEL3.PartModule = Nothing
        Me.optDIV2DGSEL3.Register = 0
        Me.optDIV2DGSEL3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDIV2DGSEL3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDIV2DGSEL3.Size = New System.Drawing.Size(32, 17)
        Me.optDIV2DGSEL3.StartingBit = 0
        Me.optDIV2DGSEL3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDIV2DGSEL3.TabIndex = 13
        Me.optDIV2DGSEL3.TabStop = True
        Me.optDIV2DGSEL3.Tag = "200"
        Me.optDIV2DGSEL3.Text = "3"
        Me.optDIV2DGSEL3.UseVisualStyleBackColor = True
        '
        'optDIV2DGSEL2
        '
        Me.optDIV2DGSEL2.AutoSize = True
        Me.optDIV2DGSEL2.ForeColor = System.Drawing.Color.Blue
        Me.optDIV2DGSEL2.HiddenInGUI = False
        Me.optDIV2DGSEL2.SettingIndex = 0
        Me.optDIV2DGSEL2.Location = New System.Drawing.Point(136, 30)
        Me.optDIV2DGSEL2.Name = "optDIV2DGSEL2"
        Me.optDIV2DGSEL2.NumOfBits = 0
        Me.optDIV2DGSEL2.PartFamilyList = Nothing
        Me.optDIV2DGSEL2.PartModule = Nothing
        Me.optDIV2DGSEL2.Register = 0
        Me.optDIV2DGSEL2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDIV2DGSEL2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDIV2DGSEL2.Size = New System.Drawing.Size(32, 17)
        Me.optDIV2DGSEL2.StartingBit = 0
        Me.optDIV2DGSEL2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDIV2DGSEL2.TabIndex = 12
        Me.optDIV2DGSEL2.TabStop = True
        Me.optDIV2DGSEL2.Tag = "200"
        Me.optDIV2DGSEL2.Text = "2"
        Me.optDIV2DGSEL2.UseVisualStyleBackColor = True
        '
        'optDIV2DGSEL0
        '
        Me.optDIV2DGSEL0.AutoSize = True
        Me.optDIV2DGSEL0.ForeColor = System.Drawing.Color.Blue
        Me.optDIV2DGSEL0.HiddenInGUI = False
        Me.optDIV2DGSEL0.SettingIndex = 0
        Me.optDIV2DGSEL0.Location = New System.Drawing.Point(8, 30)
        Me.optDIV2DGSEL0.Name = "optDIV2DGSEL0"
        Me.optDIV2DGSEL0.NumOfBits = 0
        Me.optDIV2DGSEL0.PartFamilyList = Nothing
        Me.optDIV2DGSEL0.PartModule = Nothing
        Me.optDIV2DGSEL0.Register = 0
        Me.optDIV2DGSEL0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDIV2DGSEL0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDIV2DGSEL0.Size = New System.Drawing.Size(32, 17)
        Me.optDIV2DGSEL0.StartingBit = 0
        Me.optDIV2DGSEL0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDIV2DGSEL0.TabIndex = 11
        Me.optDIV2DGSEL0.TabStop = True
        Me.optDIV2DGSEL0.Tag = "100"
        Me.optDIV2DGSEL0.Text = "0"
        Me.optDIV2DGSEL0.UseVisualStyleBackColor = True
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.LightCyan
        Me.Label165.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label165.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Blue
        Me.Label165.Location = New System.Drawing.Point(3, 3)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(254, 24)
        Me.Label165.TabIndex = 8
        Me.Label165.Text = "DIV2 Falling Edge DG Time"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDIV2DGSEL1
        '
        Me.optDIV2DGSEL1.AutoSize = True
        Me.optDIV2DGSEL1.ForeColor = System.Drawing.Color.Blue
        Me.optDIV2DGSEL1.HiddenInGUI = False
        Me.optDIV2DGSEL1.SettingIndex = 0
        Me.optDIV2DGSEL1.Location = New System.Drawing.Point(72, 30)
        Me.optDIV2DGSEL1.Name = "optDIV2DGSEL1"
        Me.optDIV2DGSEL1.NumOfBits = 0
        Me.optDIV2DGSEL1.PartFamilyList = Nothing
        Me.optDIV2DGSEL1.PartModule = Nothing
        Me.optDIV2DGSEL1.Register = 0
        Me.optDIV2DGSEL1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDIV2DGSEL1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDIV2DGSEL1.Size = New System.Drawing.Size(32, 17)
        Me.optDIV2DGSEL1.StartingBit = 0
        Me.optDIV2DGSEL1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDIV2DGSEL1.TabIndex = 0
        Me.optDIV2DGSEL1.TabStop = True
        Me.optDIV2DGSEL1.Tag = "200"
        Me.optDIV2DGSEL1.Text = "1"
        Me.optDIV2DGSEL1.UseVisualStyleBackColor = True
        '
        'chkSoftstartICLEnable
        '
        Me.chkSoftstartICLEnable.AutoSize = True
        Me.chkSoftstartICLEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSoftstartICLEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkSoftstartICLEnable.HiddenInGUI = False
        Me.chkSoftstartICLEnable.SettingIndex = 0
        Me.chkSoftstartICLEnable.InversePolarity = False
        Me.chkSoftstartICLEnable.Location = New System.Drawing.Point(7, 407)
        Me.chkSoftstartICLEnable.Name = "chkSoftstartICLEnable"
        Me.chkSoftstartICLEnable.NumOfBits = 0
        Me.chkSoftstartICLEnable.PartFamilyList = Nothing
        Me.chkSoftstartICLEnable.PartModule = Nothing
        Me.chkSoftstartICLEnable.Register = 0
        Me.chkSoftstartICLEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkSoftstartICLEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkSoftstartICLEnable.Size = New System.Drawing.Size(153, 17)
        Me.chkSoftstartICLEnable.StartingBit = 0
        Me.chkSoftstartICLEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkSoftstartICLEnable.TabIndex = 230
        Me.chkSoftstartICLEnable.Text = "chkSoftstartICLEnable"
        Me.chkSoftstartICLEnable.UseVisualStyleBackColor = True
        '
        'pnlVout
        '
        Me.pnlVout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVout.Controls.Add(Me.optVout1)
        Me.pnlVout.Controls.Add(Me.optVout3)
        Me.pnlVout.Controls.Add(Me.optVout0)
        Me.pnlVout.Controls.Add(Me.Label21)
        Me.pnlVout.Controls.Add(Me.optVout2)
        Me.pnlVout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlVout.ForeColor = System.Drawing.Color.Blue
        Me.pnlVout.HiddenInGUI = False
        Me.pnlVout.Location = New System.Drawing.Point(496, 75)
        Me.pnlVout.Name = "pnlVout"
        Me.pnlVout.NumOfBits = 0
        Me.pnlVout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlVout.PartFamilyList = Nothing
        Me.pnlVout.PartModule = Nothing
        Me.pnlVout.Register = 0
        Me.pnlVout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlVout.SettingIndex = 0
        Me.pnlVout.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlVout.Size = New System.Drawing.Size(262, 79)
        Me.pnlVout.StartingBit = 0
        Me.pnlVout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlVout.TabIndex = 256
        '
        'optVout1
        '
        Me.optVout1.AutoSize = True
        Me.optVout1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVout1.ForeColor = System.Drawing.Color.Blue
        Me.optVout1.HiddenInGUI = False
        Me.optVout1.SettingIndex = 0
        Me.optVout1.Location = New System.Drawing.Point(136, 30)
        Me.optVout1.Name = "optVout1"
        Me.optVout1.NumOfBits = 0
        Me.optVout1.PartFamilyList = Nothing
        Me.optVout1.PartModule = Nothing
        Me.optVout1.Register = 0
        Me.optVout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVout1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optVout1.Size = New System.Drawing.Size(32, 17)
        Me.optVout1.StartingBit = 0
        Me.optVout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optVout1.TabIndex = 13
        Me.optVout1.TabStop = True
        Me.optVout1.Tag = "100"
        Me.optVout1.Text = "1"
        Me.optVout1.UseVisualStyleBackColor = True
        '
        'optVout3
        '
        Me.optVout3.AutoSize = True
        Me.optVout3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVout3.ForeColor = System.Drawing.Color.Blue
        Me.optVout3.HiddenInGUI = False
        Me.optVout3.SettingIndex = 0
        Me.optVout3.Location = New System.Drawing.Point(137, 53)
        Me.optVout3.Name = "optVout3"
        Me.optVout3.NumOfBits = 0
        Me.optVout3.PartFamilyList = Nothing
        Me.optVout3.PartModule = Nothing
        Me.optVout3.Register = 0
        Me.optVout3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVout3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optVout3.Size = New System.Drawing.Size(32, 17)
        Me.optVout3.StartingBit = 0
        Me.optVout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optVout3.TabIndex = 12
        Me.optVout3.TabStop = True
        Me.optVout3.Tag = "200"
        Me.optVout3.Text = "3"
        Me.optVout3.UseVisualStyleBackColor = True
        '
        'optVout0
        '
        Me.optVout0.AutoSize = True
        Me.optVout0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVout0.ForeColor = System.Drawing.Color.Blue
        Me.optVout0.HiddenInGUI = False
        Me.optVout0.SettingIndex = 0
        Me.optVout0.Location = New System.Drawing.Point(8, 30)
        Me.optVout0.Name = "optVout0"
        Me.optVout0.NumOfBits = 0
        Me.optVout0.PartFamilyList = Nothing
        Me.optVout0.PartModule = Nothing
        Me.optVout0.Register = 0
        Me.optVout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVout0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optVout0.Size = New System.Drawing.Size(32, 17)
        Me.optVout0.StartingBit = 0
        Me.optVout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optVout0.TabIndex = 11
        Me.optVout0.TabStop = True
        Me.optVout0.Tag = "100"
        Me.optVout0.Text = "0"
        Me.optVout0.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.LightCyan
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(3, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(254, 24)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "pnlVout"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optVout2
        '
        Me.optVout2.AutoSize = True
        Me.optVout2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVout2.ForeColor = System.Drawing.Color.Blue
        Me.optVout2.HiddenInGUI = False
        Me.optVout2.SettingIndex = 0
        Me.optVout2.Location = New System.Drawing.Point(8, 53)
        Me.optVout2.Name = "optVout2"
        Me.optVout2.NumOfBits = 0
        Me.optVout2.PartFamilyList = Nothing
        Me.optVout2.PartModule = Nothing
        Me.optVout2.Register = 0
        Me.optVout2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVout2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optVout2.Size = New System.Drawing.Size(32, 17)
        Me.optVout2.StartingBit = 0
        Me.optVout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optVout2.TabIndex = 0
        Me.optVout2.TabStop = True
        Me.optVout2.Tag = "200"
        Me.optVout2.Text = "2"
        Me.optVout2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.chkExtraCompCap)
        Me.TabPage4.Controls.Add(Me.chkUseAltBuckFb)
        Me.TabPage4.Controls.Add(Me.chkDisSlope)
        Me.TabPage4.Controls.Add(Me.chkShortMinOff)
        Me.TabPage4.Controls.Add(Me.lblPCLBlankingTime)
        Me.TabPage4.Controls.Add(Me.lblSlopeCompGain)
        Me.TabPage4.Controls.Add(Me.lblLSControlLimit)
        Me.TabPage4.Controls.Add(Me.pnlRefreshCyclePeriod)
        Me.TabPage4.Controls.Add(Me.cboPCLBlankingTime)
        Me.TabPage4.Controls.Add(Me.pnlFoldbackLevel)
        Me.TabPage4.Controls.Add(Me.chkTREGAllowDecrease)
        Me.TabPage4.Controls.Add(Me.pnlSysonFB)
        Me.TabPage4.Controls.Add(Me.pnlShortMinOffTime)
        Me.TabPage4.Controls.Add(Me.pnlShortMinOnTime)
        Me.TabPage4.Controls.Add(Me.cboSlopeCompGain)
        Me.TabPage4.Controls.Add(Me.pnlRefreshCycleLSON)
        Me.TabPage4.Controls.Add(Me.chkHSUVLOEnable)
        Me.TabPage4.Controls.Add(Me.pnlSwitcherILIM)
        Me.TabPage4.Controls.Add(Me.cboLSControlLimit)
        Me.TabPage4.Controls.Add(Me.pnlSysonIBIAS)
        Me.TabPage4.Controls.Add(Me.pnlFoldbackCount)
        Me.TabPage4.Controls.Add(Me.pnlCurrentSenseSlopeGain)
        Me.TabPage4.Controls.Add(Me.chkStrongEnable)
        Me.TabPage4.Controls.Add(Me.pnlBSTBW)
        Me.TabPage4.Controls.Add(Me.pnlOOBVTH)
        Me.TabPage4.Controls.Add(Me.pnlLoopBWBuckCtrlLoop)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(772, 481)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "Golden 3"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'chkExtraCompCap
        '
        Me.chkExtraCompCap.AutoSize = True
        Me.chkExtraCompCap.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExtraCompCap.ForeColor = System.Drawing.Color.Blue
        Me.chkExtraCompCap.HiddenInGUI = False
        Me.chkExtraCompCap.SettingIndex = 0
        Me.chkExtraCompCap.InversePolarity = False
        Me.chkExtraCompCap.Location = New System.Drawing.Point(13, 73)
        Me.chkExtraCompCap.Name = "chkExtraCompCap"
        Me.chkExtraCompCap.NumOfBits = 0
        Me.chkExtraCompCap.PartFamilyList = Nothing
        Me.chkExtraCompCap.PartModule = Nothing
        Me.chkExtraCompCap.Register = 0
        Me.chkExtraCompCap.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkExtraCompCap.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkExtraCompCap.Size = New System.Drawing.Size(133, 17)
        Me.chkExtraCompCap.StartingBit = 0
        Me.chkExtraCompCap.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkExtraCompCap.TabIndex = 271
        Me.chkExtraCompCap.Text = "chkExtraCompCap"
        Me.chkExtraCompCap.UseVisualStyleBackColor = True
        '
        'chkUseAltBuckFb
        '
        Me.chkUseAltBuckFb.AutoSize = True
        Me.chkUseAltBuckFb.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUseAltBuckFb.ForeColor = System.Drawing.Color.Blue
        Me.chkUseAltBuckFb.HiddenInGUI = False
        Me.chkUseAltBuckFb.SettingIndex = 0
        Me.chkUseAltBuckFb.InversePolarity = False
        Me.chkUseAltBuckFb.Location = New System.Drawing.Point(13, 50)
        Me.chkUseAltBuckFb.Name = "chkUseAltBuckFb"
        Me.chkUseAltBuckFb.NumOfBits = 0
        Me.chkUseAltBuckFb.PartFamilyList = Nothing
        Me.chkUseAltBuckFb.PartModule = Nothing
        Me.chkUseAltBuckFb.Register = 0
        Me.chkUseAltBuckFb.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAltBuckFb.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAltBuckFb.Size = New System.Drawing.Size(123, 17)
        Me.chkUseAltBuckFb.StartingBit = 0
        Me.chkUseAltBuckFb.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAltBuckFb.TabIndex = 270
        Me.chkUseAltBuckFb.Text = "chkUseAltBuckFb"
        Me.chkUseAltBuckFb.UseVisualStyleBackColor = True
        '
        'chkDisSlope
        '
        Me.chkDisSlope.AutoSize = True
        Me.chkDisSlope.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisSlope.ForeColor = System.Drawing.Color.Blue
        Me.chkDisSlope.HiddenInGUI = False
        Me.chkDisSlope.SettingIndex = 0
        Me.chkDisSlope.InversePolarity = False
        Me.chkDisSlope.Location = New System.Drawing.Point(13, 27)
        Me.chkDisSlope.Name = "chkDisSlope"
        Me.chkDisSlope.NumOfBits = 0
        Me.chkDisSlope.PartFamilyList = Nothing
        Me.chkDisSlope.PartModule = Nothing
        Me.chkDisSlope.Register = 0
        Me.chkDisSlope.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisSlope.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisSlope.Size = New System.Drawing.Size(96, 17)
        Me.chkDisSlope.StartingBit = 0
        Me.chkDisSlope.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisSlope.TabIndex = 269
        Me.chkDisSlope.Text = "chkDisSlope"
        Me.chkDisSlope.UseVisualStyleBackColor = True
        '
        'chkShortMinOff
        '
        Me.chkShortMinOff.AutoSize = True
        Me.chkShortMinOff.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkShortMinOff.ForeColor = System.Drawing.Color.Blue
        Me.chkShortMinOff.HiddenInGUI = False
        Me.chkShortMinOff.SettingIndex = 0
        Me.chkShortMinOff.InversePolarity = False
        Me.chkShortMinOff.Location = New System.Drawing.Point(13, 4)
        Me.chkShortMinOff.Name = "chkShortMinOff"
        Me.chkShortMinOff.NumOfBits = 0
        Me.chkShortMinOff.PartFamilyList = Nothing
        Me.chkShortMinOff.PartModule = Nothing
        Me.chkShortMinOff.Register = 0
        Me.chkShortMinOff.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkShortMinOff.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkShortMinOff.Size = New System.Drawing.Size(113, 17)
        Me.chkShortMinOff.StartingBit = 0
        Me.chkShortMinOff.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkShortMinOff.TabIndex = 268
        Me.chkShortMinOff.Text = "chkShortMinOff"
        Me.chkShortMinOff.UseVisualStyleBackColor = True
        '
        'lblPCLBlankingTime
        '
        Me.lblPCLBlankingTime.AutoSize = True
        Me.lblPCLBlankingTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCLBlankingTime.ForeColor = System.Drawing.Color.Blue
        Me.lblPCLBlankingTime.Location = New System.Drawing.Point(314, 429)
        Me.lblPCLBlankingTime.Name = "lblPCLBlankingTime"
        Me.lblPCLBlankingTime.Size = New System.Drawing.Size(119, 13)
        Me.lblPCLBlankingTime.TabIndex = 267
        Me.lblPCLBlankingTime.Text = "lblPCLBlankingTime"
        '
        'lblSlopeCompGain
        '
        Me.lblSlopeCompGain.AutoSize = True
        Me.lblSlopeCompGain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlopeCompGain.ForeColor = System.Drawing.Color.Blue
        Me.lblSlopeCompGain.Location = New System.Drawing.Point(314, 402)
        Me.lblSlopeCompGain.Name = "lblSlopeCompGain"
        Me.lblSlopeCompGain.Size = New System.Drawing.Size(119, 13)
        Me.lblSlopeCompGain.TabIndex = 250
        Me.lblSlopeCompGain.Text = "cboSlopeCompGain"
        '
        'lblLSControlLimit
        '
        Me.lblLSControlLimit.AutoSize = True
        Me.lblLSControlLimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLSControlLimit.ForeColor = System.Drawing.Color.Blue
        Me.lblLSControlLimit.Location = New System.Drawing.Point(15, 99)
        Me.lblLSControlLimit.Name = "lblLSControlLimit"
        Me.lblLSControlLimit.Size = New System.Drawing.Size(103, 13)
        Me.lblLSControlLimit.TabIndex = 265
        Me.lblLSControlLimit.Text = "lblLSControlLimit"
        '
        'pnlRefreshCyclePeriod
        '
        Me.pnlRefreshCyclePeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRefreshCyclePeriod.Controls.Add(Me.optRefreshCyclePeriod2)
        Me.pnlRefreshCyclePeriod.Controls.Add(Me.optRefreshCyclePeriod3)
        Me.pnlRefreshCyclePeriod.Controls.Add(Me.optRefreshCyclePeriod0)
        Me.pnlRefreshCyclePeriod.Controls.Add(Me.Label183)
        Me.pnlRefreshCyclePeriod.Controls.Add(Me.optRefreshCyclePeriod1)
        Me.pnlRefreshCyclePeriod.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlRefreshCyclePeriod.HiddenInGUI = False
        Me.pnlRefreshCyclePeriod.Location = New System.Drawing.Point(327, 34)
        Me.pnlRefreshCyclePeriod.Name = "pnlRefreshCyclePeriod"
        Me.pnlRefreshCyclePeriod.NumOfBits = 0
        Me.pnlRefreshCyclePeriod.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlRefreshCyclePeriod.PartFamilyList = Nothing
        Me.pnlRefreshCyclePeriod.PartModule = Nothing
        Me.pnlRefreshCyclePeriod.Register = 0
        Me.pnlRefreshCyclePeriod.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlRefreshCyclePeriod.SettingIndex = 0
        Me.pnlRefreshCyclePeriod.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlRefreshCyclePeriod.Size = New System.Drawing.Size(172, 77)
        Me.pnlRefreshCyclePeriod.StartingBit = 0
        Me.pnlRefreshCyclePeriod.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlRefreshCyclePeriod.TabIndex = 207
        '
        'optRefreshCyclePeriod2
        '
        Me.optRefreshCyclePeriod2.AutoSize = True
        Me.optRefreshCyclePeriod2.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCyclePeriod2.HiddenInGUI = False
        Me.optRefreshCyclePeriod2.SettingIndex = 0
        Me.optRefreshCyclePeriod2.Location = New System.Drawing.Point(72, 32)
        Me.optRefreshCyclePeriod2.Name = "optRefreshCyclePeriod2"
        Me.optRefreshCyclePeriod2.NumOfBits = 0
        Me.optRefreshCyclePeriod2.PartFamilyList = Nothing
        Me.optRefreshCyclePeriod2.PartModule = Nothing
        Me.optRefreshCyclePeriod2.Register = 0
        Me.optRefreshCyclePeriod2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCyclePeriod2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCyclePeriod2.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCyclePeriod2.StartingBit = 0
        Me.optRefreshCyclePeriod2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCyclePeriod2.TabIndex = 13
        Me.optRefreshCyclePeriod2.TabStop = True
        Me.optRefreshCyclePeriod2.Tag = "100"
        Me.optRefreshCyclePeriod2.Text = "2"
        Me.optRefreshCyclePeriod2.UseVisualStyleBackColor = True
        '
        'optRefreshCyclePeriod3
        '
        Me.optRefreshCyclePeriod3.AutoSize = True
        Me.optRefreshCyclePeriod3.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCyclePeriod3.HiddenInGUI = False
        Me.optRefreshCyclePeriod3.SettingIndex = 0
        Me.optRefreshCyclePeriod3.Location = New System.Drawing.Point(72, 55)
        Me.optRefreshCyclePeriod3.Name = "optRefreshCyclePeriod3"
        Me.optRefreshCyclePeriod3.NumOfBits = 0
        Me.optRefreshCyclePeriod3.PartFamilyList = Nothing
        Me.optRefreshCyclePeriod3.PartModule = Nothing
        Me.optRefreshCyclePeriod3.Register = 0
        Me.optRefreshCyclePeriod3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCyclePeriod3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCyclePeriod3.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCyclePeriod3.StartingBit = 0
        Me.optRefreshCyclePeriod3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCyclePeriod3.TabIndex = 12
        Me.optRefreshCyclePeriod3.TabStop = True
        Me.optRefreshCyclePeriod3.Tag = "200"
        Me.optRefreshCyclePeriod3.Text = "3"
        Me.optRefreshCyclePeriod3.UseVisualStyleBackColor = True
        '
        'optRefreshCyclePeriod0
        '
        Me.optRefreshCyclePeriod0.AutoSize = True
        Me.optRefreshCyclePeriod0.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCyclePeriod0.HiddenInGUI = False
        Me.optRefreshCyclePeriod0.SettingIndex = 0
        Me.optRefreshCyclePeriod0.Location = New System.Drawing.Point(8, 32)
        Me.optRefreshCyclePeriod0.Name = "optRefreshCyclePeriod0"
        Me.optRefreshCyclePeriod0.NumOfBits = 0
        Me.optRefreshCyclePeriod0.PartFamilyList = Nothing
        Me.optRefreshCyclePeriod0.PartModule = Nothing
        Me.optRefreshCyclePeriod0.Register = 0
        Me.optRefreshCyclePeriod0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCyclePeriod0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCyclePeriod0.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCyclePeriod0.StartingBit = 0
        Me.optRefreshCyclePeriod0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCyclePeriod0.TabIndex = 11
        Me.optRefreshCyclePeriod0.TabStop = True
        Me.optRefreshCyclePeriod0.Tag = "100"
        Me.optRefreshCyclePeriod0.Text = "0"
        Me.optRefreshCyclePeriod0.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.LightCyan
        Me.Label183.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label183.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Blue
        Me.Label183.Location = New System.Drawing.Point(3, 3)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(164, 24)
        Me.Label183.TabIndex = 8
        Me.Label183.Text = "pnlRefreshCyclePeriod"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optRefreshCyclePeriod1
        '
        Me.optRefreshCyclePeriod1.AutoSize = True
        Me.optRefreshCyclePeriod1.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCyclePeriod1.HiddenInGUI = False
        Me.optRefreshCyclePeriod1.SettingIndex = 0
        Me.optRefreshCyclePeriod1.Location = New System.Drawing.Point(8, 55)
        Me.optRefreshCyclePeriod1.Name = "optRefreshCyclePeriod1"
        Me.optRefreshCyclePeriod1.NumOfBits = 0
        Me.optRefreshCyclePeriod1.PartFamilyList = Nothing
        Me.optRefreshCyclePeriod1.PartModule = Nothing
        Me.optRefreshCyclePeriod1.Register = 0
        Me.optRefreshCyclePeriod1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCyclePeriod1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCyclePeriod1.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCyclePeriod1.StartingBit = 0
        Me.optRefreshCyclePeriod1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCyclePeriod1.TabIndex = 0
        Me.optRefreshCyclePeriod1.TabStop = True
        Me.optRefreshCyclePeriod1.Tag = "200"
        Me.optRefreshCyclePeriod1.Text = "1"
        Me.optRefreshCyclePeriod1.UseVisualStyleBackColor = True
        '
        'cboPCLBlankingTime
        '
        Me.cboPCLBlankingTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPCLBlankingTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPCLBlankingTime.ForeColor = System.Drawing.Color.Blue
        Me.cboPCLBlankingTime.FormattingEnabled = True
        Me.cboPCLBlankingTime.HiddenInGUI = False
        Me.cboPCLBlankingTime.SettingIndex = 0
        Me.cboPCLBlankingTime.Location = New System.Drawing.Point(437, 426)
        Me.cboPCLBlankingTime.Name = "cboPCLBlankingTime"
        Me.cboPCLBlankingTime.NumOfBits = 0
        Me.cboPCLBlankingTime.PartFamilyList = Nothing
        Me.cboPCLBlankingTime.PartModule = Nothing
        Me.cboPCLBlankingTime.Register = 0
        Me.cboPCLBlankingTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboPCLBlankingTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboPCLBlankingTime.Size = New System.Drawing.Size(90, 21)
        Me.cboPCLBlankingTime.StartingBit = 0
        Me.cboPCLBlankingTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboPCLBlankingTime.TabIndex = 266
        '
        'pnlFoldbackLevel
        '
        Me.pnlFoldbackLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFoldbackLevel.Controls.Add(Me.optFoldbackLevel1)
        Me.pnlFoldbackLevel.Controls.Add(Me.optFoldbackLevel3)
        Me.pnlFoldbackLevel.Controls.Add(Me.optFoldbackLevel0)
        Me.pnlFoldbackLevel.Controls.Add(Me.Label127)
        Me.pnlFoldbackLevel.Controls.Add(Me.optFoldbackLevel2)
        Me.pnlFoldbackLevel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFoldbackLevel.ForeColor = System.Drawing.Color.Blue
        Me.pnlFoldbackLevel.HiddenInGUI = False
        Me.pnlFoldbackLevel.Location = New System.Drawing.Point(533, 209)
        Me.pnlFoldbackLevel.Name = "pnlFoldbackLevel"
        Me.pnlFoldbackLevel.NumOfBits = 0
        Me.pnlFoldbackLevel.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFoldbackLevel.PartFamilyList = Nothing
        Me.pnlFoldbackLevel.PartModule = Nothing
        Me.pnlFoldbackLevel.Register = 0
        Me.pnlFoldbackLevel.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFoldbackLevel.SettingIndex = 0
        Me.pnlFoldbackLevel.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlFoldbackLevel.Size = New System.Drawing.Size(225, 77)
        Me.pnlFoldbackLevel.StartingBit = 0
        Me.pnlFoldbackLevel.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFoldbackLevel.TabIndex = 256
        '
        'optFoldbackLevel1
        '
        Me.optFoldbackLevel1.AutoSize = True
        Me.optFoldbackLevel1.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackLevel1.HiddenInGUI = False
        Me.optFoldbackLevel1.SettingIndex = 0
        Me.optFoldbackLevel1.Location = New System.Drawing.Point(105, 30)
        Me.optFoldbackLevel1.Name = "optFoldbackLevel1"
        Me.optFoldbackLevel1.NumOfBits = 0
        Me.optFoldbackLevel1.PartFamilyList = Nothing
        Me.optFoldbackLevel1.PartModule = Nothing
        Me.optFoldbackLevel1.Register = 0
        Me.optFoldbackLevel1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackLevel1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackLevel1.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackLevel1.StartingBit = 0
        Me.optFoldbackLevel1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackLevel1.TabIndex = 13
        Me.optFoldbackLevel1.TabStop = True
        Me.optFoldbackLevel1.Tag = "100"
        Me.optFoldbackLevel1.Text = "1"
        Me.optFoldbackLevel1.UseVisualStyleBackColor = True
        '
        'optFoldbackLevel3
        '
        Me.optFoldbackLevel3.AutoSize = True
        Me.optFoldbackLevel3.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackLevel3.HiddenInGUI = False
        Me.optFoldbackLevel3.SettingIndex = 0
        Me.optFoldbackLevel3.Location = New System.Drawing.Point(105, 49)
        Me.optFoldbackLevel3.Name = "optFoldbackLevel3"
        Me.optFoldbackLevel3.NumOfBits = 0
        Me.optFoldbackLevel3.PartFamilyList = Nothing
        Me.optFoldbackLevel3.PartModule = Nothing
        Me.optFoldbackLevel3.Register = 0
        Me.optFoldbackLevel3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackLevel3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackLevel3.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackLevel3.StartingBit = 0
        Me.optFoldbackLevel3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackLevel3.TabIndex = 12
        Me.optFoldbackLevel3.TabStop = True
        Me.optFoldbackLevel3.Tag = "200"
        Me.optFoldbackLevel3.Text = "3"
        Me.optFoldbackLevel3.UseVisualStyleBackColor = True
        '
        'optFoldbackLevel0
        '
        Me.optFoldbackLevel0.AutoSize = True
        Me.optFoldbackLevel0.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackLevel0.HiddenInGUI = False
        Me.optFoldbackLevel0.SettingIndex = 0
        Me.optFoldbackLevel0.Location = New System.Drawing.Point(8, 30)
        Me.optFoldbackLevel0.Name = "optFoldbackLevel0"
        Me.optFoldbackLevel0.NumOfBits = 0
        Me.optFoldbackLevel0.PartFamilyList = Nothing
        Me.optFoldbackLevel0.PartModule = Nothing
        Me.optFoldbackLevel0.Register = 0
        Me.optFoldbackLevel0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackLevel0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackLevel0.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackLevel0.StartingBit = 0
        Me.optFoldbackLevel0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackLevel0.TabIndex = 11
        Me.optFoldbackLevel0.TabStop = True
        Me.optFoldbackLevel0.Tag = "100"
        Me.optFoldbackLevel0.Text = "0"
        Me.optFoldbackLevel0.UseVisualStyleBackColor = True
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.LightCyan
        Me.Label127.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label127.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(3, 3)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(217, 24)
        Me.Label127.TabIndex = 8
        Me.Label127.Text = "pnlFoldbackLevel"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFoldbackLevel2
        '
        Me.optFoldbackLevel2.AutoSize = True
        Me.optFoldbackLevel2.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackLevel2.HiddenInGUI = False
        Me.optFoldbackLevel2.SettingIndex = 0
        Me.optFoldbackLevel2.Location = New System.Drawing.Point(8, 49)
        Me.optFoldbackLevel2.Name = "optFoldbackLevel2"
        Me.optFoldbackLevel2.NumOfBits = 0
        Me.optFoldbackLevel2.PartFamilyList = Nothing
        Me.optFoldbackLevel2.PartModule = Nothing
        Me.optFoldbackLevel2.Register = 0
        Me.optFoldbackLevel2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackLevel2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackLevel2.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackLevel2.StartingBit = 0
        Me.optFoldbackLevel2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackLevel2.TabIndex = 0
        Me.optFoldbackLevel2.TabStop = True
        Me.optFoldbackLevel2.Tag = "200"
        Me.optFoldbackLevel2.Text = "2"
        Me.optFoldbackLevel2.UseVisualStyleBackColor = True
        '
        'chkTREGAllowDecrease
        '
        Me.chkTREGAllowDecrease.AutoSize = True
        Me.chkTREGAllowDecrease.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTREGAllowDecrease.ForeColor = System.Drawing.Color.Blue
        Me.chkTREGAllowDecrease.HiddenInGUI = False
        Me.chkTREGAllowDecrease.SettingIndex = 0
        Me.chkTREGAllowDecrease.InversePolarity = False
        Me.chkTREGAllowDecrease.Location = New System.Drawing.Point(327, 7)
        Me.chkTREGAllowDecrease.Name = "chkTREGAllowDecrease"
        Me.chkTREGAllowDecrease.NumOfBits = 0
        Me.chkTREGAllowDecrease.PartFamilyList = Nothing
        Me.chkTREGAllowDecrease.PartModule = Nothing
        Me.chkTREGAllowDecrease.Register = 0
        Me.chkTREGAllowDecrease.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTREGAllowDecrease.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTREGAllowDecrease.Size = New System.Drawing.Size(161, 17)
        Me.chkTREGAllowDecrease.StartingBit = 0
        Me.chkTREGAllowDecrease.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTREGAllowDecrease.TabIndex = 222
        Me.chkTREGAllowDecrease.Text = "chkTREGAllowDecrease"
        Me.chkTREGAllowDecrease.UseVisualStyleBackColor = True
        '
        'pnlSysonFB
        '
        Me.pnlSysonFB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSysonFB.Controls.Add(Me.optSysonFB1)
        Me.pnlSysonFB.Controls.Add(Me.optSysonFB3)
        Me.pnlSysonFB.Controls.Add(Me.optSysonFB0)
        Me.pnlSysonFB.Controls.Add(Me.Label121)
        Me.pnlSysonFB.Controls.Add(Me.optSysonFB2)
        Me.pnlSysonFB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSysonFB.ForeColor = System.Drawing.Color.Blue
        Me.pnlSysonFB.HiddenInGUI = False
        Me.pnlSysonFB.Location = New System.Drawing.Point(533, 376)
        Me.pnlSysonFB.Name = "pnlSysonFB"
        Me.pnlSysonFB.NumOfBits = 0
        Me.pnlSysonFB.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSysonFB.PartFamilyList = Nothing
        Me.pnlSysonFB.PartModule = Nothing
        Me.pnlSysonFB.Register = 0
        Me.pnlSysonFB.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSysonFB.SettingIndex = 0
        Me.pnlSysonFB.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSysonFB.Size = New System.Drawing.Size(225, 77)
        Me.pnlSysonFB.StartingBit = 0
        Me.pnlSysonFB.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSysonFB.TabIndex = 245
        '
        'optSysonFB1
        '
        Me.optSysonFB1.AutoSize = True
        Me.optSysonFB1.ForeColor = System.Drawing.Color.Blue
        Me.optSysonFB1.HiddenInGUI = False
        Me.optSysonFB1.SettingIndex = 0
        Me.optSysonFB1.Location = New System.Drawing.Point(105, 30)
        Me.optSysonFB1.Name = "optSysonFB1"
        Me.optSysonFB1.NumOfBits = 0
        Me.optSysonFB1.PartFamilyList = Nothing
        Me.optSysonFB1.PartModule = Nothing
        Me.optSysonFB1.Register = 0
        Me.optSysonFB1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonFB1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonFB1.Size = New System.Drawing.Size(32, 17)
        Me.optSysonFB1.StartingBit = 0
        Me.optSysonFB1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonFB1.TabIndex = 13
        Me.optSysonFB1.TabStop = True
        Me.optSysonFB1.Tag = "100"
        Me.optSysonFB1.Text = "1"
        Me.optSysonFB1.UseVisualStyleBackColor = True
        '
        'optSysonFB3
        '
        Me.optSysonFB3.AutoSize = True
        Me.optSysonFB3.ForeColor = System.Drawing.Color.Blue
        Me.optSysonFB3.HiddenInGUI = False
        Me.optSysonFB3.SettingIndex = 0
        Me.optSysonFB3.Location = New System.Drawing.Point(105, 53)
        Me.optSysonFB3.Name = "optSysonFB3"
        Me.optSysonFB3.NumOfBits = 0
        Me.optSysonFB3.PartFamilyList = Nothing
        Me.optSysonFB3.PartModule = Nothing
        Me.optSysonFB3.Register = 0
        Me.optSysonFB3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonFB3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonFB3.Size = New System.Drawing.Size(32, 17)
        Me.optSysonFB3.StartingBit = 0
        Me.optSysonFB3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonFB3.TabIndex = 12
        Me.optSysonFB3.TabStop = True
        Me.optSysonFB3.Tag = "200"
        Me.optSysonFB3.Text = "3"
        Me.optSysonFB3.UseVisualStyleBackColor = True
        '
        'optSysonFB0
        '
        Me.optSysonFB0.AutoSize = True
        Me.optSysonFB0.ForeColor = System.Drawing.Color.Blue
        Me.optSysonFB0.HiddenInGUI = False
        Me.optSysonFB0.SettingIndex = 0
        Me.optSysonFB0.Location = New System.Drawing.Point(8, 30)
        Me.optSysonFB0.Name = "optSysonFB0"
        Me.optSysonFB0.NumOfBits = 0
        Me.optSysonFB0.PartFamilyList = Nothing
        Me.optSysonFB0.PartModule = Nothing
        Me.optSysonFB0.Register = 0
        Me.optSysonFB0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonFB0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonFB0.Size = New System.Drawing.Size(32, 17)
        Me.optSysonFB0.StartingBit = 0
        Me.optSysonFB0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonFB0.TabIndex = 11
        Me.optSysonFB0.TabStop = True
        Me.optSysonFB0.Tag = "100"
        Me.optSysonFB0.Text = "0"
        Me.optSysonFB0.UseVisualStyleBackColor = True
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.LightCyan
        Me.Label121.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label121.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(3, 3)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(217, 24)
        Me.Label121.TabIndex = 8
        Me.Label121.Text = "pnlSysonFB"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSysonFB2
        '
        Me.optSysonFB2.AutoSize = True
        Me.optSysonFB2.ForeColor = System.Drawing.Color.Blue
        Me.optSysonFB2.HiddenInGUI = False
        Me.optSysonFB2.SettingIndex = 0
        Me.optSysonFB2.Location = New System.Drawing.Point(8, 53)
        Me.optSysonFB2.Name = "optSysonFB2"
        Me.optSysonFB2.NumOfBits = 0
        Me.optSysonFB2.PartFamilyList = Nothing
        Me.optSysonFB2.PartModule = Nothing
        Me.optSysonFB2.Register = 0
        Me.optSysonFB2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonFB2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonFB2.Size = New System.Drawing.Size(32, 17)
        Me.optSysonFB2.StartingBit = 0
        Me.optSysonFB2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonFB2.TabIndex = 0
        Me.optSysonFB2.TabStop = True
        Me.optSysonFB2.Tag = "200"
        Me.optSysonFB2.Text = "2"
        Me.optSysonFB2.UseVisualStyleBackColor = True
        '
        'pnlShortMinOffTime
        '
        Me.pnlShortMinOffTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime6)
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime7)
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime4)
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime5)
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime2)
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime3)
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime0)
        Me.pnlShortMinOffTime.Controls.Add(Me.Label73)
        Me.pnlShortMinOffTime.Controls.Add(Me.optShortMinOffTime1)
        Me.pnlShortMinOffTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlShortMinOffTime.HiddenInGUI = False
        Me.pnlShortMinOffTime.Location = New System.Drawing.Point(327, 183)
        Me.pnlShortMinOffTime.Name = "pnlShortMinOffTime"
        Me.pnlShortMinOffTime.NumOfBits = 0
        Me.pnlShortMinOffTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlShortMinOffTime.PartFamilyList = Nothing
        Me.pnlShortMinOffTime.PartModule = Nothing
        Me.pnlShortMinOffTime.Register = 0
        Me.pnlShortMinOffTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlShortMinOffTime.SettingIndex = 0
        Me.pnlShortMinOffTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlShortMinOffTime.Size = New System.Drawing.Size(172, 126)
        Me.pnlShortMinOffTime.StartingBit = 0
        Me.pnlShortMinOffTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlShortMinOffTime.TabIndex = 228
        '
        'optShortMinOffTime6
        '
        Me.optShortMinOffTime6.AutoSize = True
        Me.optShortMinOffTime6.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime6.HiddenInGUI = False
        Me.optShortMinOffTime6.SettingIndex = 0
        Me.optShortMinOffTime6.Location = New System.Drawing.Point(75, 78)
        Me.optShortMinOffTime6.Name = "optShortMinOffTime6"
        Me.optShortMinOffTime6.NumOfBits = 0
        Me.optShortMinOffTime6.PartFamilyList = Nothing
        Me.optShortMinOffTime6.PartModule = Nothing
        Me.optShortMinOffTime6.Register = 0
        Me.optShortMinOffTime6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime6.SettingType = clsBadgerMain.SettingType.Configuration
    End Sub
End Class
