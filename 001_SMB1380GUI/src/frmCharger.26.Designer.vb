Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart31()
        '
        'cboHVDCPMaxPulseCountQC3P0
        '
        Me.cboHVDCPMaxPulseCountQC3P0.Register = 0
        Me.cboHVDCPMaxPulseCountQC3P0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboHVDCPMaxPulseCountQC3P0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboHVDCPMaxPulseCountQC3P0.Size = New System.Drawing.Size(77, 21)
        Me.cboHVDCPMaxPulseCountQC3P0.StartingBit = 0
        Me.cboHVDCPMaxPulseCountQC3P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboHVDCPMaxPulseCountQC3P0.TabIndex = 290
        '
        'lblHVDCPMaxPulseCountQC3P0
        '
        Me.lblHVDCPMaxPulseCountQC3P0.AutoSize = True
        Me.lblHVDCPMaxPulseCountQC3P0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHVDCPMaxPulseCountQC3P0.ForeColor = System.Drawing.Color.Blue
        Me.lblHVDCPMaxPulseCountQC3P0.Location = New System.Drawing.Point(379, 127)
        Me.lblHVDCPMaxPulseCountQC3P0.Name = "lblHVDCPMaxPulseCountQC3P0"
        Me.lblHVDCPMaxPulseCountQC3P0.Size = New System.Drawing.Size(194, 13)
        Me.lblHVDCPMaxPulseCountQC3P0.TabIndex = 291
        Me.lblHVDCPMaxPulseCountQC3P0.Text = "cboHVDCPMaxPulseCountQC3P0"
        '
        'pnlTimerStageChickenBit
        '
        Me.pnlTimerStageChickenBit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTimerStageChickenBit.Controls.Add(Me.optTimerStageChickenBit0)
        Me.pnlTimerStageChickenBit.Controls.Add(Me.lblTimerStageChickenBit)
        Me.pnlTimerStageChickenBit.Controls.Add(Me.optTimerStageChickenBit1)
        Me.pnlTimerStageChickenBit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTimerStageChickenBit.HiddenInGUI = False
        Me.pnlTimerStageChickenBit.Location = New System.Drawing.Point(377, 152)
        Me.pnlTimerStageChickenBit.Name = "pnlTimerStageChickenBit"
        Me.pnlTimerStageChickenBit.NumOfBits = 0
        Me.pnlTimerStageChickenBit.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTimerStageChickenBit.PartFamilyList = Nothing
        Me.pnlTimerStageChickenBit.PartModule = Nothing
        Me.pnlTimerStageChickenBit.Register = 0
        Me.pnlTimerStageChickenBit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTimerStageChickenBit.SettingIndex = 0
        Me.pnlTimerStageChickenBit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTimerStageChickenBit.Size = New System.Drawing.Size(355, 54)
        Me.pnlTimerStageChickenBit.StartingBit = 0
        Me.pnlTimerStageChickenBit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTimerStageChickenBit.TabIndex = 285
        '
        'optTimerStageChickenBit0
        '
        Me.optTimerStageChickenBit0.AutoSize = True
        Me.optTimerStageChickenBit0.ForeColor = System.Drawing.Color.Blue
        Me.optTimerStageChickenBit0.HiddenInGUI = False
        Me.optTimerStageChickenBit0.SettingIndex = 0
        Me.optTimerStageChickenBit0.Location = New System.Drawing.Point(8, 30)
        Me.optTimerStageChickenBit0.Name = "optTimerStageChickenBit0"
        Me.optTimerStageChickenBit0.NumOfBits = 0
        Me.optTimerStageChickenBit0.PartFamilyList = Nothing
        Me.optTimerStageChickenBit0.PartModule = Nothing
        Me.optTimerStageChickenBit0.Register = 0
        Me.optTimerStageChickenBit0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTimerStageChickenBit0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTimerStageChickenBit0.Size = New System.Drawing.Size(32, 17)
        Me.optTimerStageChickenBit0.StartingBit = 0
        Me.optTimerStageChickenBit0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTimerStageChickenBit0.TabIndex = 11
        Me.optTimerStageChickenBit0.TabStop = True
        Me.optTimerStageChickenBit0.Tag = "100"
        Me.optTimerStageChickenBit0.Text = "0"
        Me.optTimerStageChickenBit0.UseVisualStyleBackColor = True
        '
        'lblTimerStageChickenBit
        '
        Me.lblTimerStageChickenBit.BackColor = System.Drawing.Color.LightCyan
        Me.lblTimerStageChickenBit.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTimerStageChickenBit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerStageChickenBit.ForeColor = System.Drawing.Color.Blue
        Me.lblTimerStageChickenBit.Location = New System.Drawing.Point(3, 3)
        Me.lblTimerStageChickenBit.Name = "lblTimerStageChickenBit"
        Me.lblTimerStageChickenBit.Size = New System.Drawing.Size(347, 24)
        Me.lblTimerStageChickenBit.TabIndex = 8
        Me.lblTimerStageChickenBit.Text = "optTimerStageChickenBit0"
        Me.lblTimerStageChickenBit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTimerStageChickenBit1
        '
        Me.optTimerStageChickenBit1.AutoSize = True
        Me.optTimerStageChickenBit1.ForeColor = System.Drawing.Color.Blue
        Me.optTimerStageChickenBit1.HiddenInGUI = False
        Me.optTimerStageChickenBit1.SettingIndex = 0
        Me.optTimerStageChickenBit1.Location = New System.Drawing.Point(141, 31)
        Me.optTimerStageChickenBit1.Name = "optTimerStageChickenBit1"
        Me.optTimerStageChickenBit1.NumOfBits = 0
        Me.optTimerStageChickenBit1.PartFamilyList = Nothing
        Me.optTimerStageChickenBit1.PartModule = Nothing
        Me.optTimerStageChickenBit1.Register = 0
        Me.optTimerStageChickenBit1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTimerStageChickenBit1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTimerStageChickenBit1.Size = New System.Drawing.Size(32, 17)
        Me.optTimerStageChickenBit1.StartingBit = 0
        Me.optTimerStageChickenBit1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTimerStageChickenBit1.TabIndex = 0
        Me.optTimerStageChickenBit1.TabStop = True
        Me.optTimerStageChickenBit1.Tag = "200"
        Me.optTimerStageChickenBit1.Text = "1"
        Me.optTimerStageChickenBit1.UseVisualStyleBackColor = True
        '
        'pnlHVDCPMaxPulseCountQC2P0
        '
        Me.pnlHVDCPMaxPulseCountQC2P0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHVDCPMaxPulseCountQC2P0.Controls.Add(Me.optHVDCPMaxPulseCountQC2P02)
        Me.pnlHVDCPMaxPulseCountQC2P0.Controls.Add(Me.optHVDCPMaxPulseCountQC2P03)
        Me.pnlHVDCPMaxPulseCountQC2P0.Controls.Add(Me.optHVDCPMaxPulseCountQC2P00)
        Me.pnlHVDCPMaxPulseCountQC2P0.Controls.Add(Me.Label176)
        Me.pnlHVDCPMaxPulseCountQC2P0.Controls.Add(Me.optHVDCPMaxPulseCountQC2P01)
        Me.pnlHVDCPMaxPulseCountQC2P0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHVDCPMaxPulseCountQC2P0.HiddenInGUI = False
        Me.pnlHVDCPMaxPulseCountQC2P0.Location = New System.Drawing.Point(15, 407)
        Me.pnlHVDCPMaxPulseCountQC2P0.Name = "pnlHVDCPMaxPulseCountQC2P0"
        Me.pnlHVDCPMaxPulseCountQC2P0.NumOfBits = 0
        Me.pnlHVDCPMaxPulseCountQC2P0.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlHVDCPMaxPulseCountQC2P0.PartFamilyList = Nothing
        Me.pnlHVDCPMaxPulseCountQC2P0.PartModule = Nothing
        Me.pnlHVDCPMaxPulseCountQC2P0.Register = 0
        Me.pnlHVDCPMaxPulseCountQC2P0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlHVDCPMaxPulseCountQC2P0.SettingIndex = 0
        Me.pnlHVDCPMaxPulseCountQC2P0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlHVDCPMaxPulseCountQC2P0.Size = New System.Drawing.Size(348, 52)
        Me.pnlHVDCPMaxPulseCountQC2P0.StartingBit = 0
        Me.pnlHVDCPMaxPulseCountQC2P0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlHVDCPMaxPulseCountQC2P0.TabIndex = 290
        '
        'optHVDCPMaxPulseCountQC2P02
        '
        Me.optHVDCPMaxPulseCountQC2P02.AutoSize = True
        Me.optHVDCPMaxPulseCountQC2P02.ForeColor = System.Drawing.Color.Blue
        Me.optHVDCPMaxPulseCountQC2P02.HiddenInGUI = False
        Me.optHVDCPMaxPulseCountQC2P02.SettingIndex = 0
        Me.optHVDCPMaxPulseCountQC2P02.Location = New System.Drawing.Point(158, 30)
        Me.optHVDCPMaxPulseCountQC2P02.Name = "optHVDCPMaxPulseCountQC2P02"
        Me.optHVDCPMaxPulseCountQC2P02.NumOfBits = 0
        Me.optHVDCPMaxPulseCountQC2P02.PartFamilyList = Nothing
        Me.optHVDCPMaxPulseCountQC2P02.PartModule = Nothing
        Me.optHVDCPMaxPulseCountQC2P02.Register = 0
        Me.optHVDCPMaxPulseCountQC2P02.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHVDCPMaxPulseCountQC2P02.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHVDCPMaxPulseCountQC2P02.Size = New System.Drawing.Size(32, 17)
        Me.optHVDCPMaxPulseCountQC2P02.StartingBit = 0
        Me.optHVDCPMaxPulseCountQC2P02.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHVDCPMaxPulseCountQC2P02.TabIndex = 13
        Me.optHVDCPMaxPulseCountQC2P02.TabStop = True
        Me.optHVDCPMaxPulseCountQC2P02.Tag = "100"
        Me.optHVDCPMaxPulseCountQC2P02.Text = "2"
        Me.optHVDCPMaxPulseCountQC2P02.UseVisualStyleBackColor = True
        '
        'optHVDCPMaxPulseCountQC2P03
        '
        Me.optHVDCPMaxPulseCountQC2P03.AutoSize = True
        Me.optHVDCPMaxPulseCountQC2P03.ForeColor = System.Drawing.Color.Blue
        Me.optHVDCPMaxPulseCountQC2P03.HiddenInGUI = False
        Me.optHVDCPMaxPulseCountQC2P03.SettingIndex = 0
        Me.optHVDCPMaxPulseCountQC2P03.Location = New System.Drawing.Point(230, 30)
        Me.optHVDCPMaxPulseCountQC2P03.Name = "optHVDCPMaxPulseCountQC2P03"
        Me.optHVDCPMaxPulseCountQC2P03.NumOfBits = 0
        Me.optHVDCPMaxPulseCountQC2P03.PartFamilyList = Nothing
        Me.optHVDCPMaxPulseCountQC2P03.PartModule = Nothing
        Me.optHVDCPMaxPulseCountQC2P03.Register = 0
        Me.optHVDCPMaxPulseCountQC2P03.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHVDCPMaxPulseCountQC2P03.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHVDCPMaxPulseCountQC2P03.Size = New System.Drawing.Size(32, 17)
        Me.optHVDCPMaxPulseCountQC2P03.StartingBit = 0
        Me.optHVDCPMaxPulseCountQC2P03.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHVDCPMaxPulseCountQC2P03.TabIndex = 12
        Me.optHVDCPMaxPulseCountQC2P03.TabStop = True
        Me.optHVDCPMaxPulseCountQC2P03.Tag = "200"
        Me.optHVDCPMaxPulseCountQC2P03.Text = "3"
        Me.optHVDCPMaxPulseCountQC2P03.UseVisualStyleBackColor = True
        '
        'optHVDCPMaxPulseCountQC2P00
        '
        Me.optHVDCPMaxPulseCountQC2P00.AutoSize = True
        Me.optHVDCPMaxPulseCountQC2P00.ForeColor = System.Drawing.Color.Blue
        Me.optHVDCPMaxPulseCountQC2P00.HiddenInGUI = False
        Me.optHVDCPMaxPulseCountQC2P00.SettingIndex = 0
        Me.optHVDCPMaxPulseCountQC2P00.Location = New System.Drawing.Point(8, 30)
        Me.optHVDCPMaxPulseCountQC2P00.Name = "optHVDCPMaxPulseCountQC2P00"
        Me.optHVDCPMaxPulseCountQC2P00.NumOfBits = 0
        Me.optHVDCPMaxPulseCountQC2P00.PartFamilyList = Nothing
        Me.optHVDCPMaxPulseCountQC2P00.PartModule = Nothing
        Me.optHVDCPMaxPulseCountQC2P00.Register = 0
        Me.optHVDCPMaxPulseCountQC2P00.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHVDCPMaxPulseCountQC2P00.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHVDCPMaxPulseCountQC2P00.Size = New System.Drawing.Size(32, 17)
        Me.optHVDCPMaxPulseCountQC2P00.StartingBit = 0
        Me.optHVDCPMaxPulseCountQC2P00.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHVDCPMaxPulseCountQC2P00.TabIndex = 11
        Me.optHVDCPMaxPulseCountQC2P00.TabStop = True
        Me.optHVDCPMaxPulseCountQC2P00.Tag = "100"
        Me.optHVDCPMaxPulseCountQC2P00.Text = "0"
        Me.optHVDCPMaxPulseCountQC2P00.UseVisualStyleBackColor = True
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.LightCyan
        Me.Label176.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label176.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Blue
        Me.Label176.Location = New System.Drawing.Point(3, 3)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(340, 24)
        Me.Label176.TabIndex = 8
        Me.Label176.Text = "pnlHVDCPMaxPulseCountQC2P0"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optHVDCPMaxPulseCountQC2P01
        '
        Me.optHVDCPMaxPulseCountQC2P01.AutoSize = True
        Me.optHVDCPMaxPulseCountQC2P01.ForeColor = System.Drawing.Color.Blue
        Me.optHVDCPMaxPulseCountQC2P01.HiddenInGUI = False
        Me.optHVDCPMaxPulseCountQC2P01.SettingIndex = 0
        Me.optHVDCPMaxPulseCountQC2P01.Location = New System.Drawing.Point(82, 30)
        Me.optHVDCPMaxPulseCountQC2P01.Name = "optHVDCPMaxPulseCountQC2P01"
        Me.optHVDCPMaxPulseCountQC2P01.NumOfBits = 0
        Me.optHVDCPMaxPulseCountQC2P01.PartFamilyList = Nothing
        Me.optHVDCPMaxPulseCountQC2P01.PartModule = Nothing
        Me.optHVDCPMaxPulseCountQC2P01.Register = 0
        Me.optHVDCPMaxPulseCountQC2P01.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHVDCPMaxPulseCountQC2P01.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHVDCPMaxPulseCountQC2P01.Size = New System.Drawing.Size(32, 17)
        Me.optHVDCPMaxPulseCountQC2P01.StartingBit = 0
        Me.optHVDCPMaxPulseCountQC2P01.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHVDCPMaxPulseCountQC2P01.TabIndex = 0
        Me.optHVDCPMaxPulseCountQC2P01.TabStop = True
        Me.optHVDCPMaxPulseCountQC2P01.Tag = "200"
        Me.optHVDCPMaxPulseCountQC2P01.Text = "1"
        Me.optHVDCPMaxPulseCountQC2P01.UseVisualStyleBackColor = True
        '
        'chkTYPEC_TRYSINK_DETECT_INT_EN
        '
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.AutoSize = True
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.ForeColor = System.Drawing.Color.Blue
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.HiddenInGUI = False
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.SettingIndex = 0
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.InversePolarity = False
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.Location = New System.Drawing.Point(15, 311)
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.Name = "chkTYPEC_TRYSINK_DETECT_INT_EN"
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.NumOfBits = 0
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.PartFamilyList = Nothing
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.PartModule = Nothing
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.Register = 0
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.Size = New System.Drawing.Size(243, 17)
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.StartingBit = 0
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.TabIndex = 293
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.Text = "chkTYPEC_TRYSINK_DETECT_INT_EN"
        Me.chkTYPEC_TRYSINK_DETECT_INT_EN.UseVisualStyleBackColor = True
        '
        'chkEN_TRY_SINK_MODE
        '
        Me.chkEN_TRY_SINK_MODE.AutoSize = True
        Me.chkEN_TRY_SINK_MODE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEN_TRY_SINK_MODE.ForeColor = System.Drawing.Color.Blue
        Me.chkEN_TRY_SINK_MODE.HiddenInGUI = False
        Me.chkEN_TRY_SINK_MODE.SettingIndex = 0
        Me.chkEN_TRY_SINK_MODE.InversePolarity = False
        Me.chkEN_TRY_SINK_MODE.Location = New System.Drawing.Point(15, 331)
        Me.chkEN_TRY_SINK_MODE.Name = "chkEN_TRY_SINK_MODE"
        Me.chkEN_TRY_SINK_MODE.NumOfBits = 0
        Me.chkEN_TRY_SINK_MODE.PartFamilyList = Nothing
        Me.chkEN_TRY_SINK_MODE.PartModule = Nothing
        Me.chkEN_TRY_SINK_MODE.Register = 0
        Me.chkEN_TRY_SINK_MODE.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEN_TRY_SINK_MODE.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEN_TRY_SINK_MODE.Size = New System.Drawing.Size(167, 17)
        Me.chkEN_TRY_SINK_MODE.StartingBit = 0
        Me.chkEN_TRY_SINK_MODE.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEN_TRY_SINK_MODE.TabIndex = 294
        Me.chkEN_TRY_SINK_MODE.Text = "chkEN_TRY_SINK_MODE"
        Me.chkEN_TRY_SINK_MODE.UseVisualStyleBackColor = True
        '
        'chkEN_LEGACY_CABLE_DETECTION
        '
        Me.chkEN_LEGACY_CABLE_DETECTION.AutoSize = True
        Me.chkEN_LEGACY_CABLE_DETECTION.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEN_LEGACY_CABLE_DETECTION.ForeColor = System.Drawing.Color.Blue
        Me.chkEN_LEGACY_CABLE_DETECTION.HiddenInGUI = False
        Me.chkEN_LEGACY_CABLE_DETECTION.SettingIndex = 0
        Me.chkEN_LEGACY_CABLE_DETECTION.InversePolarity = False
        Me.chkEN_LEGACY_CABLE_DETECTION.Location = New System.Drawing.Point(15, 351)
        Me.chkEN_LEGACY_CABLE_DETECTION.Name = "chkEN_LEGACY_CABLE_DETECTION"
        Me.chkEN_LEGACY_CABLE_DETECTION.NumOfBits = 0
        Me.chkEN_LEGACY_CABLE_DETECTION.PartFamilyList = Nothing
        Me.chkEN_LEGACY_CABLE_DETECTION.PartModule = Nothing
        Me.chkEN_LEGACY_CABLE_DETECTION.Register = 0
        Me.chkEN_LEGACY_CABLE_DETECTION.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEN_LEGACY_CABLE_DETECTION.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEN_LEGACY_CABLE_DETECTION.Size = New System.Drawing.Size(234, 17)
        Me.chkEN_LEGACY_CABLE_DETECTION.StartingBit = 0
        Me.chkEN_LEGACY_CABLE_DETECTION.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEN_LEGACY_CABLE_DETECTION.TabIndex = 295
        Me.chkEN_LEGACY_CABLE_DETECTION.Text = "chkEN_LEGACY_CABLE_DETECTION"
        Me.chkEN_LEGACY_CABLE_DETECTION.UseVisualStyleBackColor = True
        '
        'chkTYPEC_LEGACY_CABLE_INT_EN
        '
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.AutoSize = True
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.ForeColor = System.Drawing.Color.Blue
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.HiddenInGUI = False
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.SettingIndex = 0
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.InversePolarity = False
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.Location = New System.Drawing.Point(15, 219)
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.Name = "chkTYPEC_LEGACY_CABLE_INT_EN"
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.NumOfBits = 0
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.PartFamilyList = Nothing
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.PartModule = Nothing
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.Register = 0
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.Size = New System.Drawing.Size(230, 17)
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.StartingBit = 0
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.TabIndex = 290
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.Text = "chkTYPEC_LEGACY_CABLE_INT_EN"
        Me.chkTYPEC_LEGACY_CABLE_INT_EN.UseVisualStyleBackColor = True
        '
        'chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN
        '
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.ForeColor = System.Drawing.Color.Blue
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.HiddenInGUI = False
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.SettingIndex = 0
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.InversePolarity = False
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Location = New System.Drawing.Point(15, 239)
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Name = "chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN"
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.NumOfBits = 0
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.PartFamilyList = Nothing
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.PartModule = Nothing
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Register = 0
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Size = New System.Drawing.Size(348, 40)
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.StartingBit = 0
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.TabIndex = 291
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.Text = "chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN"
        Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN.UseVisualStyleBackColor = True
        '
        'chkTYPEC_TRYSOURCE_DETECT_INT_EN
        '
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.AutoSize = True
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.ForeColor = System.Drawing.Color.Blue
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.HiddenInGUI = False
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.SettingIndex = 0
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.InversePolarity = False
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.Location = New System.Drawing.Point(15, 293)
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.Name = "chkTYPEC_TRYSOURCE_DETECT_INT_EN"
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.NumOfBits = 0
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.PartFamilyList = Nothing
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.PartModule = Nothing
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.Register = 0
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.Size = New System.Drawing.Size(263, 17)
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.StartingBit = 0
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.TabIndex = 292
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.Text = "chkTYPEC_TRYSOURCE_DETECT_INT_EN"
        Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN.UseVisualStyleBackColor = True
        '
        'pnlAllowPDTCCDB
        '
        Me.pnlAllowPDTCCDB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAllowPDTCCDB.Controls.Add(Me.optAllowPDTCCDB0)
        Me.pnlAllowPDTCCDB.Controls.Add(Me.Label185)
        Me.pnlAllowPDTCCDB.Controls.Add(Me.optAllowPDTCCDB1)
        Me.pnlAllowPDTCCDB.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAllowPDTCCDB.HiddenInGUI = False
        Me.pnlAllowPDTCCDB.Location = New System.Drawing.Point(477, 20)
        Me.pnlAllowPDTCCDB.Name = "pnlAllowPDTCCDB"
        Me.pnlAllowPDTCCDB.NumOfBits = 0
        Me.pnlAllowPDTCCDB.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlAllowPDTCCDB.PartFamilyList = Nothing
        Me.pnlAllowPDTCCDB.PartModule = Nothing
        Me.pnlAllowPDTCCDB.Register = 0
        Me.pnlAllowPDTCCDB.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlAllowPDTCCDB.SettingIndex = 0
        Me.pnlAllowPDTCCDB.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlAllowPDTCCDB.Size = New System.Drawing.Size(255, 82)
        Me.pnlAllowPDTCCDB.StartingBit = 0
        Me.pnlAllowPDTCCDB.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlAllowPDTCCDB.TabIndex = 288
        '
        'optAllowPDTCCDB0
        '
        Me.optAllowPDTCCDB0.AutoSize = True
        Me.optAllowPDTCCDB0.ForeColor = System.Drawing.Color.Blue
        Me.optAllowPDTCCDB0.HiddenInGUI = False
        Me.optAllowPDTCCDB0.SettingIndex = 0
        Me.optAllowPDTCCDB0.Location = New System.Drawing.Point(8, 30)
        Me.optAllowPDTCCDB0.Name = "optAllowPDTCCDB0"
        Me.optAllowPDTCCDB0.NumOfBits = 0
        Me.optAllowPDTCCDB0.PartFamilyList = Nothing
        Me.optAllowPDTCCDB0.PartModule = Nothing
        Me.optAllowPDTCCDB0.Register = 0
        Me.optAllowPDTCCDB0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAllowPDTCCDB0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAllowPDTCCDB0.Size = New System.Drawing.Size(32, 17)
        Me.optAllowPDTCCDB0.StartingBit = 0
        Me.optAllowPDTCCDB0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAllowPDTCCDB0.TabIndex = 11
        Me.optAllowPDTCCDB0.TabStop = True
        Me.optAllowPDTCCDB0.Tag = "100"
        Me.optAllowPDTCCDB0.Text = "0"
        Me.optAllowPDTCCDB0.UseVisualStyleBackColor = True
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.LightCyan
        Me.Label185.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label185.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Blue
        Me.Label185.Location = New System.Drawing.Point(3, 3)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(247, 24)
        Me.Label185.TabIndex = 8
        Me.Label185.Text = "pnlAllowPDTCCDB"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optAllowPDTCCDB1
        '
        Me.optAllowPDTCCDB1.AutoSize = True
        Me.optAllowPDTCCDB1.ForeColor = System.Drawing.Color.Blue
        Me.optAllowPDTCCDB1.HiddenInGUI = False
        Me.optAllowPDTCCDB1.SettingIndex = 0
        Me.optAllowPDTCCDB1.Location = New System.Drawing.Point(6, 53)
        Me.optAllowPDTCCDB1.Name = "optAllowPDTCCDB1"
        Me.optAllowPDTCCDB1.NumOfBits = 0
        Me.optAllowPDTCCDB1.PartFamilyList = Nothing
        Me.optAllowPDTCCDB1.PartModule = Nothing
        Me.optAllowPDTCCDB1.Register = 0
        Me.optAllowPDTCCDB1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAllowPDTCCDB1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optAllowPDTCCDB1.Size = New System.Drawing.Size(32, 17)
        Me.optAllowPDTCCDB1.StartingBit = 0
        Me.optAllowPDTCCDB1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optAllowPDTCCDB1.TabIndex = 0
        Me.optAllowPDTCCDB1.TabStop = True
        Me.optAllowPDTCCDB1.Tag = "200"
        Me.optAllowPDTCCDB1.Text = "1"
        Me.optAllowPDTCCDB1.UseVisualStyleBackColor = True
        '
        'pnlTVBusDeb
        '
        Me.pnlTVBusDeb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTVBusDeb.Controls.Add(Me.optTVBusDeb0)
        Me.pnlTVBusDeb.Controls.Add(Me.Label173)
        Me.pnlTVBusDeb.Controls.Add(Me.optTVBusDeb1)
        Me.pnlTVBusDeb.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTVBusDeb.HiddenInGUI = False
        Me.pnlTVBusDeb.Location = New System.Drawing.Point(15, 159)
        Me.pnlTVBusDeb.Name = "pnlTVBusDeb"
        Me.pnlTVBusDeb.NumOfBits = 0
        Me.pnlTVBusDeb.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTVBusDeb.PartFamilyList = Nothing
        Me.pnlTVBusDeb.PartModule = Nothing
        Me.pnlTVBusDeb.Register = 0
        Me.pnlTVBusDeb.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTVBusDeb.SettingIndex = 0
        Me.pnlTVBusDeb.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTVBusDeb.Size = New System.Drawing.Size(348, 54)
        Me.pnlTVBusDeb.StartingBit = 0
        Me.pnlTVBusDeb.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTVBusDeb.TabIndex = 284
        '
        'optTVBusDeb0
        '
        Me.optTVBusDeb0.AutoSize = True
        Me.optTVBusDeb0.ForeColor = System.Drawing.Color.Blue
        Me.optTVBusDeb0.HiddenInGUI = False
        Me.optTVBusDeb0.SettingIndex = 0
        Me.optTVBusDeb0.Location = New System.Drawing.Point(8, 30)
        Me.optTVBusDeb0.Name = "optTVBusDeb0"
        Me.optTVBusDeb0.NumOfBits = 0
        Me.optTVBusDeb0.PartFamilyList = Nothing
        Me.optTVBusDeb0.PartModule = Nothing
        Me.optTVBusDeb0.Register = 0
        Me.optTVBusDeb0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTVBusDeb0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTVBusDeb0.Size = New System.Drawing.Size(32, 17)
        Me.optTVBusDeb0.StartingBit = 0
        Me.optTVBusDeb0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTVBusDeb0.TabIndex = 11
        Me.optTVBusDeb0.TabStop = True
        Me.optTVBusDeb0.Tag = "100"
        Me.optTVBusDeb0.Text = "0"
        Me.optTVBusDeb0.UseVisualStyleBackColor = True
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.LightCyan
        Me.Label173.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label173.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Blue
        Me.Label173.Location = New System.Drawing.Point(3, 3)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(340, 24)
        Me.Label173.TabIndex = 8
        Me.Label173.Text = "pnlTVBusDeb"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTVBusDeb1
        '
        Me.optTVBusDeb1.AutoSize = True
        Me.optTVBusDeb1.ForeColor = System.Drawing.Color.Blue
        Me.optTVBusDeb1.HiddenInGUI = False
        Me.optTVBusDeb1.SettingIndex = 0
        Me.optTVBusDeb1.Location = New System.Drawing.Point(141, 31)
        Me.optTVBusDeb1.Name = "optTVBusDeb1"
        Me.optTVBusDeb1.NumOfBits = 0
        Me.optTVBusDeb1.PartFamilyList = Nothing
        Me.optTVBusDeb1.PartModule = Nothing
        Me.optTVBusDeb1.Register = 0
        Me.optTVBusDeb1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTVBusDeb1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTVBusDeb1.Size = New System.Drawing.Size(32, 17)
        Me.optTVBusDeb1.StartingBit = 0
        Me.optTVBusDeb1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTVBusDeb1.TabIndex = 0
        Me.optTVBusDeb1.TabStop = True
        Me.optTVBusDeb1.Tag = "200"
        Me.optTVBusDeb1.Text = "1"
        Me.optTVBusDeb1.UseVisualStyleBackColor = True
        '
        'pnlDFPChicken
        '
        Me.pnlDFPChicken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDFPChicken.Controls.Add(Me.optDFPChicken0)
        Me.pnlDFPChicken.Controls.Add(Me.Label164)
        Me.pnlDFPChicken.Controls.Add(Me.optDFPChicken1)
        Me.pnlDFPChicken.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDFPChicken.HiddenInGUI = False
        Me.pnlDFPChicken.Location = New System.Drawing.Point(15, 99)
        Me.pnlDFPChicken.Name = "pnlDFPChicken"
        Me.pnlDFPChicken.NumOfBits = 0
        Me.pnlDFPChicken.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDFPChicken.PartFamilyList = Nothing
        Me.pnlDFPChicken.PartModule = Nothing
        Me.pnlDFPChicken.Register = 0
        Me.pnlDFPChicken.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDFPChicken.SettingIndex = 0
        Me.pnlDFPChicken.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDFPChicken.Size = New System.Drawing.Size(348, 54)
        Me.pnlDFPChicken.StartingBit = 0
        Me.pnlDFPChicken.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDFPChicken.TabIndex = 283
        '
        'optDFPChicken0
        '
        Me.optDFPChicken0.AutoSize = True
        Me.optDFPChicken0.ForeColor = System.Drawing.Color.Blue
        Me.optDFPChicken0.HiddenInGUI = False
        Me.optDFPChicken0.SettingIndex = 0
        Me.optDFPChicken0.Location = New System.Drawing.Point(8, 30)
        Me.optDFPChicken0.Name = "optDFPChicken0"
        Me.optDFPChicken0.NumOfBits = 0
        Me.optDFPChicken0.PartFamilyList = Nothing
        Me.optDFPChicken0.PartModule = Nothing
        Me.optDFPChicken0.Register = 0
        Me.optDFPChicken0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDFPChicken0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDFPChicken0.Size = New System.Drawing.Size(32, 17)
        Me.optDFPChicken0.StartingBit = 0
        Me.optDFPChicken0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDFPChicken0.TabIndex = 11
        Me.optDFPChicken0.TabStop = True
        Me.optDFPChicken0.Tag = "100"
        Me.optDFPChicken0.Text = "0"
        Me.optDFPChicken0.UseVisualStyleBackColor = True
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.LightCyan
        Me.Label164.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label164.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Blue
        Me.Label164.Location = New System.Drawing.Point(3, 3)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(340, 24)
        Me.Label164.TabIndex = 8
        Me.Label164.Text = "pnlDFPChicken"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDFPChicken1
        '
        Me.optDFPChicken1.AutoSize = True
        Me.optDFPChicken1.ForeColor = System.Drawing.Color.Blue
        Me.optDFPChicken1.HiddenInGUI = False
        Me.optDFPChicken1.SettingIndex = 0
        Me.optDFPChicken1.Location = New System.Drawing.Point(141, 31)
        Me.optDFPChicken1.Name = "optDFPChicken1"
        Me.optDFPChicken1.NumOfBits = 0
        Me.optDFPChicken1.PartFamilyList = Nothing
        Me.optDFPChicken1.PartModule = Nothing
        Me.optDFPChicken1.Register = 0
        Me.optDFPChicken1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDFPChicken1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDFPChicken1.Size = New System.Drawing.Size(32, 17)
        Me.optDFPChicken1.StartingBit = 0
        Me.optDFPChicken1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDFPChicken1.TabIndex = 0
        Me.optDFPChicken1.TabStop = True
        Me.optDFPChicken1.Tag = "200"
        Me.optDFPChicken1.Text = "1"
        Me.optDFPChicken1.UseVisualStyleBackColor = True
        '
        'pnlTypeCDFP
        '
        Me.pnlTypeCDFP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTypeCDFP.Controls.Add(Me.optTypeCDFP0)
        Me.pnlTypeCDFP.Controls.Add(Me.Label32)
        Me.pnlTypeCDFP.Controls.Add(Me.optTypeCDFP1)
        Me.pnlTypeCDFP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTypeCDFP.HiddenInGUI = False
        Me.pnlTypeCDFP.Location = New System.Drawing.Point(15, 20)
        Me.pnlTypeCDFP.Name = "pnlTypeCDFP"
        Me.pnlTypeCDFP.NumOfBits = 0
        Me.pnlTypeCDFP.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTypeCDFP.PartFamilyList = Nothing
        Me.pnlTypeCDFP.PartModule = Nothing
        Me.pnlTypeCDFP.Register = 0
        Me.pnlTypeCDFP.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTypeCDFP.SettingIndex = 0
        Me.pnlTypeCDFP.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTypeCDFP.Size = New System.Drawing.Size(434, 74)
        Me.pnlTypeCDFP.StartingBit = 0
        Me.pnlTypeCDFP.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTypeCDFP.TabIndex = 282
        '
        'optTypeCDFP0
        '
        Me.optTypeCDFP0.AutoSize = True
        Me.optTypeCDFP0.ForeColor = System.Drawing.Color.Blue
        Me.optTypeCDFP0.HiddenInGUI = False
        Me.optTypeCDFP0.SettingIndex = 0
        Me.optTypeCDFP0.Location = New System.Drawing.Point(8, 30)
        Me.optTypeCDFP0.Name = "optTypeCDFP0"
        Me.optTypeCDFP0.NumOfBits = 0
        Me.optTypeCDFP0.PartFamilyList = Nothing
        Me.optTypeCDFP0.PartModule = Nothing
        Me.optTypeCDFP0.Register = 0
        Me.optTypeCDFP0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTypeCDFP0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTypeCDFP0.Size = New System.Drawing.Size(32, 17)
        Me.optTypeCDFP0.StartingBit = 0
        Me.optTypeCDFP0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTypeCDFP0.TabIndex = 11
        Me.optTypeCDFP0.TabStop = True
        Me.optTypeCDFP0.Tag = "100"
        Me.optTypeCDFP0.Text = "0"
        Me.optTypeCDFP0.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.LightCyan
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(3, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(426, 24)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "pnlTypeCDFP"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTypeCDFP1
        '
        Me.optTypeCDFP1.AutoSize = True
        Me.optTypeCDFP1.ForeColor = System.Drawing.Color.Blue
        Me.optTypeCDFP1.HiddenInGUI = False
        Me.optTypeCDFP1.SettingIndex = 0
        Me.optTypeCDFP1.Location = New System.Drawing.Point(8, 52)
        Me.optTypeCDFP1.Name = "optTypeCDFP1"
        Me.optTypeCDFP1.NumOfBits = 0
        Me.optTypeCDFP1.PartFamilyList = Nothing
        Me.optTypeCDFP1.PartModule = Nothing
        Me.optTypeCDFP1.Register = 0
        Me.optTypeCDFP1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTypeCDFP1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTypeCDFP1.Size = New System.Drawing.Size(32, 17)
        Me.optTypeCDFP1.StartingBit = 0
        Me.optTypeCDFP1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTypeCDFP1.TabIndex = 0
        Me.optTypeCDFP1.TabStop = True
        Me.optTypeCDFP1.Tag = "200"
        Me.optTypeCDFP1.Text = "1"
        Me.optTypeCDFP1.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox11)
        Me.TabPage15.Controls.Add(Me.GroupBox10)
        Me.TabPage15.Controls.Add(Me.chkPerformClockGating)
        Me.TabPage15.Controls.Add(Me.GroupBox9)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Size = New System.Drawing.Size(772, 481)
        Me.TabPage15.TabIndex = 12
        Me.TabPage15.Text = "V2_3"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.pnlBuckOCDG)
        Me.GroupBox11.Controls.Add(Me.chkWDTimerOnPluginEnable)
        Me.GroupBox11.Controls.Add(Me.chkDisableShipModeSHDN)
        Me.GroupBox11.Controls.Add(Me.chkBlockHighDCAICLICL)
        Me.GroupBox11.Controls.Add(Me.pnlUSBEnablePolarity)
        Me.GroupBox11.Controls.Add(Me.pnlDCEnablePolarity)
        Me.GroupBox11.Location = New System.Drawing.Point(378, 157)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(380, 294)
        Me.GroupBox11.TabIndex = 305
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Misc Config"
        '
        'pnlBuckOCDG
        '
        Me.pnlBuckOCDG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBuckOCDG.Controls.Add(Me.optBuckOCDG0)
        Me.pnlBuckOCDG.Controls.Add(Me.Label206)
        Me.pnlBuckOCDG.Controls.Add(Me.optBuckOCDG1)
        Me.pnlBuckOCDG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBuckOCDG.HiddenInGUI = False
        Me.pnlBuckOCDG.Location = New System.Drawing.Point(15, 232)
        Me.pnlBuckOCDG.Name = "pnlBuckOCDG"
        Me.pnlBuckOCDG.NumOfBits = 0
        Me.pnlBuckOCDG.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBuckOCDG.PartFamilyList = Nothing
        Me.pnlBuckOCDG.PartModule = Nothing
        Me.pnlBuckOCDG.Register = 0
        Me.pnlBuckOCDG.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBuckOCDG.SettingIndex = 0
        Me.pnlBuckOCDG.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBuckOCDG.Size = New System.Drawing.Size(324, 54)
        Me.pnlBuckOCDG.StartingBit = 0
        Me.pnlBuckOCDG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBuckOCDG.TabIndex = 308
        '
        'optBuckOCDG0
        '
        Me.optBuckOCDG0.AutoSize = True
        Me.optBuckOCDG0.ForeColor = System.Drawing.Color.Blue
        Me.optBuckOCDG0.HiddenInGUI = False
        Me.optBuckOCDG0.SettingIndex = 0
        Me.optBuckOCDG0.Location = New System.Drawing.Point(8, 30)
        Me.optBuckOCDG0.Name = "optBuckOCDG0"
        Me.optBuckOCDG0.NumOfBits = 0
        Me.optBuckOCDG0.PartFamilyList = Nothing
        Me.optBuckOCDG0.PartModule = Nothing
        Me.optBuckOCDG0.Register = 0
        Me.optBuckOCDG0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckOCDG0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckOCDG0.Size = New System.Drawing.Size(32, 17)
        Me.optBuckOCDG0.StartingBit = 0
        Me.optBuckOCDG0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckOCDG0.TabIndex = 11
        Me.optBuckOCDG0.TabStop = True
        Me.optBuckOCDG0.Tag = "100"
        Me.optBuckOCDG0.Text = "0"
        Me.optBuckOCDG0.UseVisualStyleBackColor = True
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.LightCyan
        Me.Label206.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label206.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Blue
        Me.Label206.Location = New System.Drawing.Point(3, 3)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(316, 24)
        Me.Label206.TabIndex = 8
        Me.Label206.Text = "pnlBuckOCDG"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBuckOCDG1
        '
        Me.optBuckOCDG1.AutoSize = True
        Me.optBuckOCDG1.ForeColor = System.Drawing.Color.Blue
        Me.optBuckOCDG1.HiddenInGUI = False
        Me.optBuckOCDG1.SettingIndex = 0
        Me.optBuckOCDG1.Location = New System.Drawing.Point(141, 31)
        Me.optBuckOCDG1.Name = "optBuckOCDG1"
        Me.optBuckOCDG1.NumOfBits = 0
        Me.optBuckOCDG1.PartFamilyList = Nothing
        Me.optBuckOCDG1.PartModule = Nothing
        Me.optBuckOCDG1.Register = 0
        Me.optBuckOCDG1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckOCDG1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckOCDG1.Size = New System.Drawing.Size(32, 17)
        Me.optBuckOCDG1.StartingBit = 0
        Me.optBuckOCDG1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckOCDG1.TabIndex = 0
        Me.optBuckOCDG1.TabStop = True
        Me.optBuckOCDG1.Tag = "200"
        Me.optBuckOCDG1.Text = "1"
        Me.optBuckOCDG1.UseVisualStyleBackColor = True
        '
        'chkWDTimerOnPluginEnable
        '
        Me.chkWDTimerOnPluginEnable.AutoSize = True
        Me.chkWDTimerOnPluginEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWDTimerOnPluginEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkWDTimerOnPluginEnable.HiddenInGUI = False
        Me.chkWDTimerOnPluginEnable.SettingIndex = 0
        Me.chkWDTimerOnPluginEnable.InversePolarity = False
        Me.chkWDTimerOnPluginEnable.Location = New System.Drawing.Point(15, 26)
        Me.chkWDTimerOnPluginEnable.Name = "chkWDTimerOnPluginEnable"
        Me.chkWDTimerOnPluginEnable.NumOfBits = 0
        Me.chkWDTimerOnPluginEnable.PartFamilyList = Nothing
        Me.chkWDTimerOnPluginEnable.PartModule = Nothing
        Me.chkWDTimerOnPluginEnable.Register = 0
        Me.chkWDTimerOnPluginEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkWDTimerOnPluginEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkWDTimerOnPluginEnable.Size = New System.Drawing.Size(187, 17)
        Me.chkWDTimerOnPluginEnable.StartingBit = 0
        Me.chkWDTimerOnPluginEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkWDTimerOnPluginEnable.TabIndex = 305
        Me.chkWDTimerOnPluginEnable.Text = "chkWDTimerOnPluginEnable"
        Me.chkWDTimerOnPluginEnable.UseVisualStyleBackColor = True
        '
        'chkDisableShipModeSHDN
        '
        Me.chkDisableShipModeSHDN.AutoSize = True
        Me.chkDisableShipModeSHDN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableShipModeSHDN.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableShipModeSHDN.HiddenInGUI = False
        Me.chkDisableShipModeSHDN.SettingIndex = 0
        Me.chkDisableShipModeSHDN.InversePolarity = False
        Me.chkDisableShipModeSHDN.Location = New System.Drawing.Point(15, 46)
        Me.chkDisableShipModeSHDN.Name = "chkDisableShipModeSHDN"
        Me.chkDisableShipModeSHDN.NumOfBits = 0
        Me.chkDisableShipModeSHDN.PartFamilyList = Nothing
        Me.chkDisableShipModeSHDN.PartModule = Nothing
        Me.chkDisableShipModeSHDN.Register = 0
        Me.chkDisableShipModeSHDN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableShipModeSHDN.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableShipModeSHDN.Size = New System.Drawing.Size(176, 17)
        Me.chkDisableShipModeSHDN.StartingBit = 0
    End Sub

End Class
