Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart30()
        '
        'chkCC_STATE_TAPER_EN_INT
        '
        Me.chkCC_STATE_TAPER_EN_INT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_STATE_TAPER_EN_INT.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_STATE_TAPER_EN_INT.HiddenInGUI = False
        Me.chkCC_STATE_TAPER_EN_INT.SettingIndex = 0
        Me.chkCC_STATE_TAPER_EN_INT.InversePolarity = False
        Me.chkCC_STATE_TAPER_EN_INT.Location = New System.Drawing.Point(16, 358)
        Me.chkCC_STATE_TAPER_EN_INT.Name = "chkCC_STATE_TAPER_EN_INT"
        Me.chkCC_STATE_TAPER_EN_INT.NumOfBits = 0
        Me.chkCC_STATE_TAPER_EN_INT.PartFamilyList = Nothing
        Me.chkCC_STATE_TAPER_EN_INT.PartModule = Nothing
        Me.chkCC_STATE_TAPER_EN_INT.Register = CType(0, Long)
        Me.chkCC_STATE_TAPER_EN_INT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_STATE_TAPER_EN_INT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_STATE_TAPER_EN_INT.Size = New System.Drawing.Size(198, 17)
        Me.chkCC_STATE_TAPER_EN_INT.StartingBit = 0
        Me.chkCC_STATE_TAPER_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_STATE_TAPER_EN_INT.TabIndex = 277
        Me.chkCC_STATE_TAPER_EN_INT.Text = "chkCC_STATE_TAPER_EN_INT"
        Me.chkCC_STATE_TAPER_EN_INT.UseVisualStyleBackColor = True
        '
        'chkCC_STATE_INVALID_EN_INT
        '
        Me.chkCC_STATE_INVALID_EN_INT.AutoSize = True
        Me.chkCC_STATE_INVALID_EN_INT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_STATE_INVALID_EN_INT.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_STATE_INVALID_EN_INT.HiddenInGUI = False
        Me.chkCC_STATE_INVALID_EN_INT.SettingIndex = 0
        Me.chkCC_STATE_INVALID_EN_INT.InversePolarity = False
        Me.chkCC_STATE_INVALID_EN_INT.Location = New System.Drawing.Point(16, 378)
        Me.chkCC_STATE_INVALID_EN_INT.Name = "chkCC_STATE_INVALID_EN_INT"
        Me.chkCC_STATE_INVALID_EN_INT.NumOfBits = 0
        Me.chkCC_STATE_INVALID_EN_INT.PartFamilyList = Nothing
        Me.chkCC_STATE_INVALID_EN_INT.PartModule = Nothing
        Me.chkCC_STATE_INVALID_EN_INT.Register = CType(0, Long)
        Me.chkCC_STATE_INVALID_EN_INT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_STATE_INVALID_EN_INT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_STATE_INVALID_EN_INT.Size = New System.Drawing.Size(211, 17)
        Me.chkCC_STATE_INVALID_EN_INT.StartingBit = 0
        Me.chkCC_STATE_INVALID_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_STATE_INVALID_EN_INT.TabIndex = 278
        Me.chkCC_STATE_INVALID_EN_INT.Text = "chkCC_STATE_INVALID_EN_INT"
        Me.chkCC_STATE_INVALID_EN_INT.UseVisualStyleBackColor = True
        '
        'chkCC_STATE_TERMINATE_EN_INT
        '
        Me.chkCC_STATE_TERMINATE_EN_INT.AutoSize = True
        Me.chkCC_STATE_TERMINATE_EN_INT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_STATE_TERMINATE_EN_INT.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_STATE_TERMINATE_EN_INT.HiddenInGUI = False
        Me.chkCC_STATE_TERMINATE_EN_INT.SettingIndex = 0
        Me.chkCC_STATE_TERMINATE_EN_INT.InversePolarity = False
        Me.chkCC_STATE_TERMINATE_EN_INT.Location = New System.Drawing.Point(16, 398)
        Me.chkCC_STATE_TERMINATE_EN_INT.Name = "chkCC_STATE_TERMINATE_EN_INT"
        Me.chkCC_STATE_TERMINATE_EN_INT.NumOfBits = 0
        Me.chkCC_STATE_TERMINATE_EN_INT.PartFamilyList = Nothing
        Me.chkCC_STATE_TERMINATE_EN_INT.PartModule = Nothing
        Me.chkCC_STATE_TERMINATE_EN_INT.Register = CType(0, Long)
        Me.chkCC_STATE_TERMINATE_EN_INT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_STATE_TERMINATE_EN_INT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_STATE_TERMINATE_EN_INT.Size = New System.Drawing.Size(227, 17)
        Me.chkCC_STATE_TERMINATE_EN_INT.StartingBit = 0
        Me.chkCC_STATE_TERMINATE_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_STATE_TERMINATE_EN_INT.TabIndex = 279
        Me.chkCC_STATE_TERMINATE_EN_INT.Text = "chkCC_STATE_TERMINATE_EN_INT"
        Me.chkCC_STATE_TERMINATE_EN_INT.UseVisualStyleBackColor = True
        '
        'chkCC_STATE_PRECHARGE_EN_INT
        '
        Me.chkCC_STATE_PRECHARGE_EN_INT.AutoSize = True
        Me.chkCC_STATE_PRECHARGE_EN_INT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_STATE_PRECHARGE_EN_INT.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_STATE_PRECHARGE_EN_INT.HiddenInGUI = False
        Me.chkCC_STATE_PRECHARGE_EN_INT.SettingIndex = 0
        Me.chkCC_STATE_PRECHARGE_EN_INT.InversePolarity = False
        Me.chkCC_STATE_PRECHARGE_EN_INT.Location = New System.Drawing.Point(16, 300)
        Me.chkCC_STATE_PRECHARGE_EN_INT.Name = "chkCC_STATE_PRECHARGE_EN_INT"
        Me.chkCC_STATE_PRECHARGE_EN_INT.NumOfBits = 0
        Me.chkCC_STATE_PRECHARGE_EN_INT.PartFamilyList = Nothing
        Me.chkCC_STATE_PRECHARGE_EN_INT.PartModule = Nothing
        Me.chkCC_STATE_PRECHARGE_EN_INT.Register = CType(0, Long)
        Me.chkCC_STATE_PRECHARGE_EN_INT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_STATE_PRECHARGE_EN_INT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_STATE_PRECHARGE_EN_INT.Size = New System.Drawing.Size(233, 17)
        Me.chkCC_STATE_PRECHARGE_EN_INT.StartingBit = 0
        Me.chkCC_STATE_PRECHARGE_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_STATE_PRECHARGE_EN_INT.TabIndex = 274
        Me.chkCC_STATE_PRECHARGE_EN_INT.Text = "chkCC_STATE_PRECHARGE_EN_INT"
        Me.chkCC_STATE_PRECHARGE_EN_INT.UseVisualStyleBackColor = True
        '
        'chkCC_STATE_FAST_EN_INT
        '
        Me.chkCC_STATE_FAST_EN_INT.AutoSize = True
        Me.chkCC_STATE_FAST_EN_INT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_STATE_FAST_EN_INT.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_STATE_FAST_EN_INT.HiddenInGUI = False
        Me.chkCC_STATE_FAST_EN_INT.SettingIndex = 0
        Me.chkCC_STATE_FAST_EN_INT.InversePolarity = False
        Me.chkCC_STATE_FAST_EN_INT.Location = New System.Drawing.Point(16, 320)
        Me.chkCC_STATE_FAST_EN_INT.Name = "chkCC_STATE_FAST_EN_INT"
        Me.chkCC_STATE_FAST_EN_INT.NumOfBits = 0
        Me.chkCC_STATE_FAST_EN_INT.PartFamilyList = Nothing
        Me.chkCC_STATE_FAST_EN_INT.PartModule = Nothing
        Me.chkCC_STATE_FAST_EN_INT.Register = CType(0, Long)
        Me.chkCC_STATE_FAST_EN_INT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_STATE_FAST_EN_INT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_STATE_FAST_EN_INT.Size = New System.Drawing.Size(190, 17)
        Me.chkCC_STATE_FAST_EN_INT.StartingBit = 0
        Me.chkCC_STATE_FAST_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_STATE_FAST_EN_INT.TabIndex = 275
        Me.chkCC_STATE_FAST_EN_INT.Text = "chkCC_STATE_FAST_EN_INT"
        Me.chkCC_STATE_FAST_EN_INT.UseVisualStyleBackColor = True
        '
        'chkCC_STATE_FULLON_EN_INT
        '
        Me.chkCC_STATE_FULLON_EN_INT.AutoSize = True
        Me.chkCC_STATE_FULLON_EN_INT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_STATE_FULLON_EN_INT.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_STATE_FULLON_EN_INT.HiddenInGUI = False
        Me.chkCC_STATE_FULLON_EN_INT.SettingIndex = 0
        Me.chkCC_STATE_FULLON_EN_INT.InversePolarity = False
        Me.chkCC_STATE_FULLON_EN_INT.Location = New System.Drawing.Point(16, 340)
        Me.chkCC_STATE_FULLON_EN_INT.Name = "chkCC_STATE_FULLON_EN_INT"
        Me.chkCC_STATE_FULLON_EN_INT.NumOfBits = 0
        Me.chkCC_STATE_FULLON_EN_INT.PartFamilyList = Nothing
        Me.chkCC_STATE_FULLON_EN_INT.PartModule = Nothing
        Me.chkCC_STATE_FULLON_EN_INT.Register = CType(0, Long)
        Me.chkCC_STATE_FULLON_EN_INT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_STATE_FULLON_EN_INT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_STATE_FULLON_EN_INT.Size = New System.Drawing.Size(205, 17)
        Me.chkCC_STATE_FULLON_EN_INT.StartingBit = 0
        Me.chkCC_STATE_FULLON_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_STATE_FULLON_EN_INT.TabIndex = 276
        Me.chkCC_STATE_FULLON_EN_INT.Text = "chkCC_STATE_FULLON_EN_INT"
        Me.chkCC_STATE_FULLON_EN_INT.UseVisualStyleBackColor = True
        '
        'chkTERM_QUALIFY_0
        '
        Me.chkTERM_QUALIFY_0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTERM_QUALIFY_0.ForeColor = System.Drawing.Color.Blue
        Me.chkTERM_QUALIFY_0.HiddenInGUI = False
        Me.chkTERM_QUALIFY_0.SettingIndex = 0
        Me.chkTERM_QUALIFY_0.InversePolarity = False
        Me.chkTERM_QUALIFY_0.Location = New System.Drawing.Point(16, 213)
        Me.chkTERM_QUALIFY_0.Name = "chkTERM_QUALIFY_0"
        Me.chkTERM_QUALIFY_0.NumOfBits = 0
        Me.chkTERM_QUALIFY_0.PartFamilyList = Nothing
        Me.chkTERM_QUALIFY_0.PartModule = Nothing
        Me.chkTERM_QUALIFY_0.Register = CType(0, Long)
        Me.chkTERM_QUALIFY_0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTERM_QUALIFY_0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTERM_QUALIFY_0.Size = New System.Drawing.Size(403, 38)
        Me.chkTERM_QUALIFY_0.StartingBit = 0
        Me.chkTERM_QUALIFY_0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTERM_QUALIFY_0.TabIndex = 271
        Me.chkTERM_QUALIFY_0.Text = "chkTERM_QUALIFY_0"
        Me.chkTERM_QUALIFY_0.UseVisualStyleBackColor = True
        '
        'chkChargerAddnl300msHoldoffTimerEn
        '
        Me.chkChargerAddnl300msHoldoffTimerEn.AutoSize = True
        Me.chkChargerAddnl300msHoldoffTimerEn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChargerAddnl300msHoldoffTimerEn.ForeColor = System.Drawing.Color.Blue
        Me.chkChargerAddnl300msHoldoffTimerEn.HiddenInGUI = False
        Me.chkChargerAddnl300msHoldoffTimerEn.SettingIndex = 0
        Me.chkChargerAddnl300msHoldoffTimerEn.InversePolarity = False
        Me.chkChargerAddnl300msHoldoffTimerEn.Location = New System.Drawing.Point(16, 257)
        Me.chkChargerAddnl300msHoldoffTimerEn.Name = "chkChargerAddnl300msHoldoffTimerEn"
        Me.chkChargerAddnl300msHoldoffTimerEn.NumOfBits = 0
        Me.chkChargerAddnl300msHoldoffTimerEn.PartFamilyList = Nothing
        Me.chkChargerAddnl300msHoldoffTimerEn.PartModule = Nothing
        Me.chkChargerAddnl300msHoldoffTimerEn.Register = CType(0, Long)
        Me.chkChargerAddnl300msHoldoffTimerEn.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkChargerAddnl300msHoldoffTimerEn.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkChargerAddnl300msHoldoffTimerEn.Size = New System.Drawing.Size(250, 17)
        Me.chkChargerAddnl300msHoldoffTimerEn.StartingBit = 0
        Me.chkChargerAddnl300msHoldoffTimerEn.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkChargerAddnl300msHoldoffTimerEn.TabIndex = 272
        Me.chkChargerAddnl300msHoldoffTimerEn.Text = "chkChargerAddnl300msHoldoffTimerEn"
        Me.chkChargerAddnl300msHoldoffTimerEn.UseVisualStyleBackColor = True
        '
        'chkCC_STATE_TRICKLE_EN_INT
        '
        Me.chkCC_STATE_TRICKLE_EN_INT.AutoSize = True
        Me.chkCC_STATE_TRICKLE_EN_INT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCC_STATE_TRICKLE_EN_INT.ForeColor = System.Drawing.Color.Blue
        Me.chkCC_STATE_TRICKLE_EN_INT.HiddenInGUI = False
        Me.chkCC_STATE_TRICKLE_EN_INT.SettingIndex = 0
        Me.chkCC_STATE_TRICKLE_EN_INT.InversePolarity = False
        Me.chkCC_STATE_TRICKLE_EN_INT.Location = New System.Drawing.Point(16, 280)
        Me.chkCC_STATE_TRICKLE_EN_INT.Name = "chkCC_STATE_TRICKLE_EN_INT"
        Me.chkCC_STATE_TRICKLE_EN_INT.NumOfBits = 0
        Me.chkCC_STATE_TRICKLE_EN_INT.PartFamilyList = Nothing
        Me.chkCC_STATE_TRICKLE_EN_INT.PartModule = Nothing
        Me.chkCC_STATE_TRICKLE_EN_INT.Register = CType(0, Long)
        Me.chkCC_STATE_TRICKLE_EN_INT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCC_STATE_TRICKLE_EN_INT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkCC_STATE_TRICKLE_EN_INT.Size = New System.Drawing.Size(212, 17)
        Me.chkCC_STATE_TRICKLE_EN_INT.StartingBit = 0
        Me.chkCC_STATE_TRICKLE_EN_INT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCC_STATE_TRICKLE_EN_INT.TabIndex = 273
        Me.chkCC_STATE_TRICKLE_EN_INT.Text = "chkCC_STATE_TRICKLE_EN_INT"
        Me.chkCC_STATE_TRICKLE_EN_INT.UseVisualStyleBackColor = True
        '
        'chkTERM_QUALIFY_4
        '
        Me.chkTERM_QUALIFY_4.AutoSize = True
        Me.chkTERM_QUALIFY_4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTERM_QUALIFY_4.ForeColor = System.Drawing.Color.Blue
        Me.chkTERM_QUALIFY_4.HiddenInGUI = False
        Me.chkTERM_QUALIFY_4.SettingIndex = 0
        Me.chkTERM_QUALIFY_4.InversePolarity = False
        Me.chkTERM_QUALIFY_4.Location = New System.Drawing.Point(16, 154)
        Me.chkTERM_QUALIFY_4.Name = "chkTERM_QUALIFY_4"
        Me.chkTERM_QUALIFY_4.NumOfBits = 0
        Me.chkTERM_QUALIFY_4.PartFamilyList = Nothing
        Me.chkTERM_QUALIFY_4.PartModule = Nothing
        Me.chkTERM_QUALIFY_4.Register = CType(0, Long)
        Me.chkTERM_QUALIFY_4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTERM_QUALIFY_4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTERM_QUALIFY_4.Size = New System.Drawing.Size(147, 17)
        Me.chkTERM_QUALIFY_4.StartingBit = 0
        Me.chkTERM_QUALIFY_4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTERM_QUALIFY_4.TabIndex = 268
        Me.chkTERM_QUALIFY_4.Text = "chkTERM_QUALIFY_4"
        Me.chkTERM_QUALIFY_4.UseVisualStyleBackColor = True
        '
        'chkTERM_QUALIFY_3
        '
        Me.chkTERM_QUALIFY_3.AutoSize = True
        Me.chkTERM_QUALIFY_3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTERM_QUALIFY_3.ForeColor = System.Drawing.Color.Blue
        Me.chkTERM_QUALIFY_3.HiddenInGUI = False
        Me.chkTERM_QUALIFY_3.SettingIndex = 0
        Me.chkTERM_QUALIFY_3.InversePolarity = False
        Me.chkTERM_QUALIFY_3.Location = New System.Drawing.Point(16, 174)
        Me.chkTERM_QUALIFY_3.Name = "chkTERM_QUALIFY_3"
        Me.chkTERM_QUALIFY_3.NumOfBits = 0
        Me.chkTERM_QUALIFY_3.PartFamilyList = Nothing
        Me.chkTERM_QUALIFY_3.PartModule = Nothing
        Me.chkTERM_QUALIFY_3.Register = CType(0, Long)
        Me.chkTERM_QUALIFY_3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTERM_QUALIFY_3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTERM_QUALIFY_3.Size = New System.Drawing.Size(147, 17)
        Me.chkTERM_QUALIFY_3.StartingBit = 0
        Me.chkTERM_QUALIFY_3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTERM_QUALIFY_3.TabIndex = 269
        Me.chkTERM_QUALIFY_3.Text = "chkTERM_QUALIFY_3"
        Me.chkTERM_QUALIFY_3.UseVisualStyleBackColor = True
        '
        'chkTERM_QUALIFY_2
        '
        Me.chkTERM_QUALIFY_2.AutoSize = True
        Me.chkTERM_QUALIFY_2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTERM_QUALIFY_2.ForeColor = System.Drawing.Color.Blue
        Me.chkTERM_QUALIFY_2.HiddenInGUI = False
        Me.chkTERM_QUALIFY_2.SettingIndex = 0
        Me.chkTERM_QUALIFY_2.InversePolarity = False
        Me.chkTERM_QUALIFY_2.Location = New System.Drawing.Point(16, 194)
        Me.chkTERM_QUALIFY_2.Name = "chkTERM_QUALIFY_2"
        Me.chkTERM_QUALIFY_2.NumOfBits = 0
        Me.chkTERM_QUALIFY_2.PartFamilyList = Nothing
        Me.chkTERM_QUALIFY_2.PartModule = Nothing
        Me.chkTERM_QUALIFY_2.Register = CType(0, Long)
        Me.chkTERM_QUALIFY_2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTERM_QUALIFY_2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkTERM_QUALIFY_2.Size = New System.Drawing.Size(147, 17)
        Me.chkTERM_QUALIFY_2.StartingBit = 0
        Me.chkTERM_QUALIFY_2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTERM_QUALIFY_2.TabIndex = 270
        Me.chkTERM_QUALIFY_2.Text = "chkTERM_QUALIFY_2"
        Me.chkTERM_QUALIFY_2.UseVisualStyleBackColor = True
        '
        'pnlTaperLowDeglitchTimeout
        '
        Me.pnlTaperLowDeglitchTimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTaperLowDeglitchTimeout.Controls.Add(Me.optTaperLowDeglitchTimeout0)
        Me.pnlTaperLowDeglitchTimeout.Controls.Add(Me.Label14)
        Me.pnlTaperLowDeglitchTimeout.Controls.Add(Me.optTaperLowDeglitchTimeout1)
        Me.pnlTaperLowDeglitchTimeout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTaperLowDeglitchTimeout.HiddenInGUI = False
        Me.pnlTaperLowDeglitchTimeout.Location = New System.Drawing.Point(16, 85)
        Me.pnlTaperLowDeglitchTimeout.Name = "pnlTaperLowDeglitchTimeout"
        Me.pnlTaperLowDeglitchTimeout.NumOfBits = 0
        Me.pnlTaperLowDeglitchTimeout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTaperLowDeglitchTimeout.PartFamilyList = Nothing
        Me.pnlTaperLowDeglitchTimeout.PartModule = Nothing
        Me.pnlTaperLowDeglitchTimeout.Register = CType(0, Long)
        Me.pnlTaperLowDeglitchTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTaperLowDeglitchTimeout.SettingIndex = 0
        Me.pnlTaperLowDeglitchTimeout.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTaperLowDeglitchTimeout.Size = New System.Drawing.Size(234, 54)
        Me.pnlTaperLowDeglitchTimeout.StartingBit = 0
        Me.pnlTaperLowDeglitchTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTaperLowDeglitchTimeout.TabIndex = 267
        '
        'optTaperLowDeglitchTimeout0
        '
        Me.optTaperLowDeglitchTimeout0.AutoSize = True
        Me.optTaperLowDeglitchTimeout0.ForeColor = System.Drawing.Color.Blue
        Me.optTaperLowDeglitchTimeout0.HiddenInGUI = False
        Me.optTaperLowDeglitchTimeout0.SettingIndex = 0
        Me.optTaperLowDeglitchTimeout0.Location = New System.Drawing.Point(8, 30)
        Me.optTaperLowDeglitchTimeout0.Name = "optTaperLowDeglitchTimeout0"
        Me.optTaperLowDeglitchTimeout0.NumOfBits = 0
        Me.optTaperLowDeglitchTimeout0.PartFamilyList = Nothing
        Me.optTaperLowDeglitchTimeout0.PartModule = Nothing
        Me.optTaperLowDeglitchTimeout0.Register = CType(0, Long)
        Me.optTaperLowDeglitchTimeout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTaperLowDeglitchTimeout0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTaperLowDeglitchTimeout0.Size = New System.Drawing.Size(32, 17)
        Me.optTaperLowDeglitchTimeout0.StartingBit = 0
        Me.optTaperLowDeglitchTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTaperLowDeglitchTimeout0.TabIndex = 11
        Me.optTaperLowDeglitchTimeout0.TabStop = True
        Me.optTaperLowDeglitchTimeout0.Tag = "100"
        Me.optTaperLowDeglitchTimeout0.Text = "0"
        Me.optTaperLowDeglitchTimeout0.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.LightCyan
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(3, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(226, 24)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "pnlTaperLowDeglitchTimeout"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTaperLowDeglitchTimeout1
        '
        Me.optTaperLowDeglitchTimeout1.AutoSize = True
        Me.optTaperLowDeglitchTimeout1.ForeColor = System.Drawing.Color.Blue
        Me.optTaperLowDeglitchTimeout1.HiddenInGUI = False
        Me.optTaperLowDeglitchTimeout1.SettingIndex = 0
        Me.optTaperLowDeglitchTimeout1.Location = New System.Drawing.Point(141, 31)
        Me.optTaperLowDeglitchTimeout1.Name = "optTaperLowDeglitchTimeout1"
        Me.optTaperLowDeglitchTimeout1.NumOfBits = 0
        Me.optTaperLowDeglitchTimeout1.PartFamilyList = Nothing
        Me.optTaperLowDeglitchTimeout1.PartModule = Nothing
        Me.optTaperLowDeglitchTimeout1.Register = CType(0, Long)
        Me.optTaperLowDeglitchTimeout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTaperLowDeglitchTimeout1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTaperLowDeglitchTimeout1.Size = New System.Drawing.Size(32, 17)
        Me.optTaperLowDeglitchTimeout1.StartingBit = 0
        Me.optTaperLowDeglitchTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTaperLowDeglitchTimeout1.TabIndex = 0
        Me.optTaperLowDeglitchTimeout1.TabStop = True
        Me.optTaperLowDeglitchTimeout1.Tag = "200"
        Me.optTaperLowDeglitchTimeout1.Text = "1"
        Me.optTaperLowDeglitchTimeout1.UseVisualStyleBackColor = True
        '
        'chkErrorBMAEnInt
        '
        Me.chkErrorBMAEnInt.AutoSize = True
        Me.chkErrorBMAEnInt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkErrorBMAEnInt.ForeColor = System.Drawing.Color.Blue
        Me.chkErrorBMAEnInt.HiddenInGUI = False
        Me.chkErrorBMAEnInt.SettingIndex = 0
        Me.chkErrorBMAEnInt.InversePolarity = False
        Me.chkErrorBMAEnInt.Location = New System.Drawing.Point(16, 17)
        Me.chkErrorBMAEnInt.Name = "chkErrorBMAEnInt"
        Me.chkErrorBMAEnInt.NumOfBits = 0
        Me.chkErrorBMAEnInt.PartFamilyList = Nothing
        Me.chkErrorBMAEnInt.PartModule = Nothing
        Me.chkErrorBMAEnInt.Register = CType(0, Long)
        Me.chkErrorBMAEnInt.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkErrorBMAEnInt.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkErrorBMAEnInt.Size = New System.Drawing.Size(130, 17)
        Me.chkErrorBMAEnInt.StartingBit = 0
        Me.chkErrorBMAEnInt.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkErrorBMAEnInt.TabIndex = 249
        Me.chkErrorBMAEnInt.Text = "chkErrorBMAEnInt"
        Me.chkErrorBMAEnInt.UseVisualStyleBackColor = True
        '
        'chkErrorSafetyTimerEnInt
        '
        Me.chkErrorSafetyTimerEnInt.AutoSize = True
        Me.chkErrorSafetyTimerEnInt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkErrorSafetyTimerEnInt.ForeColor = System.Drawing.Color.Blue
        Me.chkErrorSafetyTimerEnInt.HiddenInGUI = False
        Me.chkErrorSafetyTimerEnInt.SettingIndex = 0
        Me.chkErrorSafetyTimerEnInt.InversePolarity = False
        Me.chkErrorSafetyTimerEnInt.Location = New System.Drawing.Point(16, 37)
        Me.chkErrorSafetyTimerEnInt.Name = "chkErrorSafetyTimerEnInt"
        Me.chkErrorSafetyTimerEnInt.NumOfBits = 0
        Me.chkErrorSafetyTimerEnInt.PartFamilyList = Nothing
        Me.chkErrorSafetyTimerEnInt.PartModule = Nothing
        Me.chkErrorSafetyTimerEnInt.Register = CType(0, Long)
        Me.chkErrorSafetyTimerEnInt.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkErrorSafetyTimerEnInt.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkErrorSafetyTimerEnInt.Size = New System.Drawing.Size(175, 17)
        Me.chkErrorSafetyTimerEnInt.StartingBit = 0
        Me.chkErrorSafetyTimerEnInt.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkErrorSafetyTimerEnInt.TabIndex = 250
        Me.chkErrorSafetyTimerEnInt.Text = "chkErrorSafetyTimerEnInt"
        Me.chkErrorSafetyTimerEnInt.UseVisualStyleBackColor = True
        '
        'chkErrorBATOVEnInt
        '
        Me.chkErrorBATOVEnInt.AutoSize = True
        Me.chkErrorBATOVEnInt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkErrorBATOVEnInt.ForeColor = System.Drawing.Color.Blue
        Me.chkErrorBATOVEnInt.HiddenInGUI = False
        Me.chkErrorBATOVEnInt.SettingIndex = 0
        Me.chkErrorBATOVEnInt.InversePolarity = False
        Me.chkErrorBATOVEnInt.Location = New System.Drawing.Point(16, 57)
        Me.chkErrorBATOVEnInt.Name = "chkErrorBATOVEnInt"
        Me.chkErrorBATOVEnInt.NumOfBits = 0
        Me.chkErrorBATOVEnInt.PartFamilyList = Nothing
        Me.chkErrorBATOVEnInt.PartModule = Nothing
        Me.chkErrorBATOVEnInt.Register = CType(0, Long)
        Me.chkErrorBATOVEnInt.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkErrorBATOVEnInt.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkErrorBATOVEnInt.Size = New System.Drawing.Size(144, 17)
        Me.chkErrorBATOVEnInt.StartingBit = 0
        Me.chkErrorBATOVEnInt.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkErrorBATOVEnInt.TabIndex = 251
        Me.chkErrorBATOVEnInt.Text = "chkErrorBATOVEnInt"
        Me.chkErrorBATOVEnInt.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GroupBox8)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(772, 481)
        Me.TabPage14.TabIndex = 11
        Me.TabPage14.Text = "V2_2"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkAllowAutoAICL)
        Me.GroupBox8.Controls.Add(Me.pnlTaperTimer)
        Me.GroupBox8.Controls.Add(Me.pnlHVDCPNonComp)
        Me.GroupBox8.Controls.Add(Me.pnlTypeCDebTimeout)
        Me.GroupBox8.Controls.Add(Me.cboHVDCPMaxPulseCountQC3P0)
        Me.GroupBox8.Controls.Add(Me.lblHVDCPMaxPulseCountQC3P0)
        Me.GroupBox8.Controls.Add(Me.pnlTimerStageChickenBit)
        Me.GroupBox8.Controls.Add(Me.pnlHVDCPMaxPulseCountQC2P0)
        Me.GroupBox8.Controls.Add(Me.chkTYPEC_TRYSINK_DETECT_INT_EN)
        Me.GroupBox8.Controls.Add(Me.chkEN_TRY_SINK_MODE)
        Me.GroupBox8.Controls.Add(Me.chkEN_LEGACY_CABLE_DETECTION)
        Me.GroupBox8.Controls.Add(Me.chkTYPEC_LEGACY_CABLE_INT_EN)
        Me.GroupBox8.Controls.Add(Me.chkTYPEC_NONCOMPLIANT_LEGACY_CABLE_INT_EN)
        Me.GroupBox8.Controls.Add(Me.chkTYPEC_TRYSOURCE_DETECT_INT_EN)
        Me.GroupBox8.Controls.Add(Me.pnlAllowPDTCCDB)
        Me.GroupBox8.Controls.Add(Me.pnlTVBusDeb)
        Me.GroupBox8.Controls.Add(Me.pnlDFPChicken)
        Me.GroupBox8.Controls.Add(Me.pnlTypeCDFP)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(749, 469)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "USBIN Config 1"
        '
        'chkAllowAutoAICL
        '
        Me.chkAllowAutoAICL.AutoSize = True
        Me.chkAllowAutoAICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllowAutoAICL.ForeColor = System.Drawing.Color.Blue
        Me.chkAllowAutoAICL.HiddenInGUI = False
        Me.chkAllowAutoAICL.SettingIndex = 0
        Me.chkAllowAutoAICL.InversePolarity = False
        Me.chkAllowAutoAICL.Location = New System.Drawing.Point(377, 436)
        Me.chkAllowAutoAICL.Name = "chkAllowAutoAICL"
        Me.chkAllowAutoAICL.NumOfBits = 0
        Me.chkAllowAutoAICL.PartFamilyList = Nothing
        Me.chkAllowAutoAICL.PartModule = Nothing
        Me.chkAllowAutoAICL.Register = CType(0, Long)
        Me.chkAllowAutoAICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAllowAutoAICL.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkAllowAutoAICL.Size = New System.Drawing.Size(130, 17)
        Me.chkAllowAutoAICL.StartingBit = 0
        Me.chkAllowAutoAICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAllowAutoAICL.TabIndex = 299
        Me.chkAllowAutoAICL.Text = "chkAllowAutoAICL"
        Me.chkAllowAutoAICL.UseVisualStyleBackColor = True
        '
        'pnlTaperTimer
        '
        Me.pnlTaperTimer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTaperTimer.Controls.Add(Me.optTaperTimer2)
        Me.pnlTaperTimer.Controls.Add(Me.optTaperTimer3)
        Me.pnlTaperTimer.Controls.Add(Me.optTaperTimer0)
        Me.pnlTaperTimer.Controls.Add(Me.Label192)
        Me.pnlTaperTimer.Controls.Add(Me.optTaperTimer1)
        Me.pnlTaperTimer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTaperTimer.HiddenInGUI = False
        Me.pnlTaperTimer.Location = New System.Drawing.Point(377, 353)
        Me.pnlTaperTimer.Name = "pnlTaperTimer"
        Me.pnlTaperTimer.NumOfBits = 0
        Me.pnlTaperTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTaperTimer.PartFamilyList = Nothing
        Me.pnlTaperTimer.PartModule = Nothing
        Me.pnlTaperTimer.Register = CType(0, Long)
        Me.pnlTaperTimer.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTaperTimer.SettingIndex = 0
        Me.pnlTaperTimer.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTaperTimer.Size = New System.Drawing.Size(355, 77)
        Me.pnlTaperTimer.StartingBit = 0
        Me.pnlTaperTimer.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTaperTimer.TabIndex = 298
        '
        'optTaperTimer2
        '
        Me.optTaperTimer2.AutoSize = True
        Me.optTaperTimer2.ForeColor = System.Drawing.Color.Blue
        Me.optTaperTimer2.HiddenInGUI = False
        Me.optTaperTimer2.SettingIndex = 0
        Me.optTaperTimer2.Location = New System.Drawing.Point(190, 30)
        Me.optTaperTimer2.Name = "optTaperTimer2"
        Me.optTaperTimer2.NumOfBits = 0
        Me.optTaperTimer2.PartFamilyList = Nothing
        Me.optTaperTimer2.PartModule = Nothing
        Me.optTaperTimer2.Register = CType(0, Long)
        Me.optTaperTimer2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTaperTimer2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTaperTimer2.Size = New System.Drawing.Size(32, 17)
        Me.optTaperTimer2.StartingBit = 0
        Me.optTaperTimer2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTaperTimer2.TabIndex = 13
        Me.optTaperTimer2.TabStop = True
        Me.optTaperTimer2.Tag = "100"
        Me.optTaperTimer2.Text = "2"
        Me.optTaperTimer2.UseVisualStyleBackColor = True
        '
        'optTaperTimer3
        '
        Me.optTaperTimer3.AutoSize = True
        Me.optTaperTimer3.ForeColor = System.Drawing.Color.Blue
        Me.optTaperTimer3.HiddenInGUI = False
        Me.optTaperTimer3.SettingIndex = 0
        Me.optTaperTimer3.Location = New System.Drawing.Point(190, 53)
        Me.optTaperTimer3.Name = "optTaperTimer3"
        Me.optTaperTimer3.NumOfBits = 0
        Me.optTaperTimer3.PartFamilyList = Nothing
        Me.optTaperTimer3.PartModule = Nothing
        Me.optTaperTimer3.Register = CType(0, Long)
        Me.optTaperTimer3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTaperTimer3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTaperTimer3.Size = New System.Drawing.Size(32, 17)
        Me.optTaperTimer3.StartingBit = 0
        Me.optTaperTimer3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTaperTimer3.TabIndex = 12
        Me.optTaperTimer3.TabStop = True
        Me.optTaperTimer3.Tag = "200"
        Me.optTaperTimer3.Text = "3"
        Me.optTaperTimer3.UseVisualStyleBackColor = True
        '
        'optTaperTimer0
        '
        Me.optTaperTimer0.AutoSize = True
        Me.optTaperTimer0.ForeColor = System.Drawing.Color.Blue
        Me.optTaperTimer0.HiddenInGUI = False
        Me.optTaperTimer0.SettingIndex = 0
        Me.optTaperTimer0.Location = New System.Drawing.Point(8, 30)
        Me.optTaperTimer0.Name = "optTaperTimer0"
        Me.optTaperTimer0.NumOfBits = 0
        Me.optTaperTimer0.PartFamilyList = Nothing
        Me.optTaperTimer0.PartModule = Nothing
        Me.optTaperTimer0.Register = CType(0, Long)
        Me.optTaperTimer0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTaperTimer0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTaperTimer0.Size = New System.Drawing.Size(32, 17)
        Me.optTaperTimer0.StartingBit = 0
        Me.optTaperTimer0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTaperTimer0.TabIndex = 11
        Me.optTaperTimer0.TabStop = True
        Me.optTaperTimer0.Tag = "100"
        Me.optTaperTimer0.Text = "0"
        Me.optTaperTimer0.UseVisualStyleBackColor = True
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.LightCyan
        Me.Label192.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label192.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(3, 3)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(347, 24)
        Me.Label192.TabIndex = 8
        Me.Label192.Text = "pnlTaperTimer"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTaperTimer1
        '
        Me.optTaperTimer1.AutoSize = True
        Me.optTaperTimer1.ForeColor = System.Drawing.Color.Blue
        Me.optTaperTimer1.HiddenInGUI = False
        Me.optTaperTimer1.SettingIndex = 0
        Me.optTaperTimer1.Location = New System.Drawing.Point(8, 53)
        Me.optTaperTimer1.Name = "optTaperTimer1"
        Me.optTaperTimer1.NumOfBits = 0
        Me.optTaperTimer1.PartFamilyList = Nothing
        Me.optTaperTimer1.PartModule = Nothing
        Me.optTaperTimer1.Register = CType(0, Long)
        Me.optTaperTimer1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTaperTimer1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTaperTimer1.Size = New System.Drawing.Size(32, 17)
        Me.optTaperTimer1.StartingBit = 0
        Me.optTaperTimer1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTaperTimer1.TabIndex = 0
        Me.optTaperTimer1.TabStop = True
        Me.optTaperTimer1.Tag = "200"
        Me.optTaperTimer1.Text = "1"
        Me.optTaperTimer1.UseVisualStyleBackColor = True
        '
        'pnlHVDCPNonComp
        '
        Me.pnlHVDCPNonComp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHVDCPNonComp.Controls.Add(Me.optHVDCPNonComp0)
        Me.pnlHVDCPNonComp.Controls.Add(Me.Label191)
        Me.pnlHVDCPNonComp.Controls.Add(Me.optHVDCPNonComp1)
        Me.pnlHVDCPNonComp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlHVDCPNonComp.HiddenInGUI = False
        Me.pnlHVDCPNonComp.Location = New System.Drawing.Point(377, 212)
        Me.pnlHVDCPNonComp.Name = "pnlHVDCPNonComp"
        Me.pnlHVDCPNonComp.NumOfBits = 0
        Me.pnlHVDCPNonComp.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlHVDCPNonComp.PartFamilyList = Nothing
        Me.pnlHVDCPNonComp.PartModule = Nothing
        Me.pnlHVDCPNonComp.Register = CType(0, Long)
        Me.pnlHVDCPNonComp.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlHVDCPNonComp.SettingIndex = 0
        Me.pnlHVDCPNonComp.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlHVDCPNonComp.Size = New System.Drawing.Size(355, 72)
        Me.pnlHVDCPNonComp.StartingBit = 0
        Me.pnlHVDCPNonComp.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlHVDCPNonComp.TabIndex = 297
        '
        'optHVDCPNonComp0
        '
        Me.optHVDCPNonComp0.AutoSize = True
        Me.optHVDCPNonComp0.ForeColor = System.Drawing.Color.Blue
        Me.optHVDCPNonComp0.HiddenInGUI = False
        Me.optHVDCPNonComp0.SettingIndex = 0
        Me.optHVDCPNonComp0.Location = New System.Drawing.Point(8, 30)
        Me.optHVDCPNonComp0.Name = "optHVDCPNonComp0"
        Me.optHVDCPNonComp0.NumOfBits = 0
        Me.optHVDCPNonComp0.PartFamilyList = Nothing
        Me.optHVDCPNonComp0.PartModule = Nothing
        Me.optHVDCPNonComp0.Register = CType(0, Long)
        Me.optHVDCPNonComp0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHVDCPNonComp0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHVDCPNonComp0.Size = New System.Drawing.Size(32, 17)
        Me.optHVDCPNonComp0.StartingBit = 0
        Me.optHVDCPNonComp0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHVDCPNonComp0.TabIndex = 11
        Me.optHVDCPNonComp0.TabStop = True
        Me.optHVDCPNonComp0.Tag = "100"
        Me.optHVDCPNonComp0.Text = "0"
        Me.optHVDCPNonComp0.UseVisualStyleBackColor = True
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.LightCyan
        Me.Label191.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label191.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(3, 3)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(347, 24)
        Me.Label191.TabIndex = 8
        Me.Label191.Text = "pnlHVDCPNonComp"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optHVDCPNonComp1
        '
        Me.optHVDCPNonComp1.AutoSize = True
        Me.optHVDCPNonComp1.ForeColor = System.Drawing.Color.Blue
        Me.optHVDCPNonComp1.HiddenInGUI = False
        Me.optHVDCPNonComp1.SettingIndex = 0
        Me.optHVDCPNonComp1.Location = New System.Drawing.Point(8, 49)
        Me.optHVDCPNonComp1.Name = "optHVDCPNonComp1"
        Me.optHVDCPNonComp1.NumOfBits = 0
        Me.optHVDCPNonComp1.PartFamilyList = Nothing
        Me.optHVDCPNonComp1.PartModule = Nothing
        Me.optHVDCPNonComp1.Register = CType(0, Long)
        Me.optHVDCPNonComp1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optHVDCPNonComp1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optHVDCPNonComp1.Size = New System.Drawing.Size(32, 17)
        Me.optHVDCPNonComp1.StartingBit = 0
        Me.optHVDCPNonComp1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optHVDCPNonComp1.TabIndex = 0
        Me.optHVDCPNonComp1.TabStop = True
        Me.optHVDCPNonComp1.Tag = "200"
        Me.optHVDCPNonComp1.Text = "1"
        Me.optHVDCPNonComp1.UseVisualStyleBackColor = True
        '
        'pnlTypeCDebTimeout
        '
        Me.pnlTypeCDebTimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTypeCDebTimeout.Controls.Add(Me.optTypeCDebTimeout2)
        Me.pnlTypeCDebTimeout.Controls.Add(Me.optTypeCDebTimeout3)
        Me.pnlTypeCDebTimeout.Controls.Add(Me.optTypeCDebTimeout0)
        Me.pnlTypeCDebTimeout.Controls.Add(Me.Label167)
        Me.pnlTypeCDebTimeout.Controls.Add(Me.optTypeCDebTimeout1)
        Me.pnlTypeCDebTimeout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTypeCDebTimeout.HiddenInGUI = False
        Me.pnlTypeCDebTimeout.Location = New System.Drawing.Point(377, 293)
        Me.pnlTypeCDebTimeout.Name = "pnlTypeCDebTimeout"
        Me.pnlTypeCDebTimeout.NumOfBits = 0
        Me.pnlTypeCDebTimeout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTypeCDebTimeout.PartFamilyList = Nothing
        Me.pnlTypeCDebTimeout.PartModule = Nothing
        Me.pnlTypeCDebTimeout.Register = CType(0, Long)
        Me.pnlTypeCDebTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTypeCDebTimeout.SettingIndex = 0
        Me.pnlTypeCDebTimeout.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlTypeCDebTimeout.Size = New System.Drawing.Size(355, 52)
        Me.pnlTypeCDebTimeout.StartingBit = 0
        Me.pnlTypeCDebTimeout.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTypeCDebTimeout.TabIndex = 296
        '
        'optTypeCDebTimeout2
        '
        Me.optTypeCDebTimeout2.AutoSize = True
        Me.optTypeCDebTimeout2.ForeColor = System.Drawing.Color.Blue
        Me.optTypeCDebTimeout2.HiddenInGUI = False
        Me.optTypeCDebTimeout2.SettingIndex = 0
        Me.optTypeCDebTimeout2.Location = New System.Drawing.Point(172, 30)
        Me.optTypeCDebTimeout2.Name = "optTypeCDebTimeout2"
        Me.optTypeCDebTimeout2.NumOfBits = 0
        Me.optTypeCDebTimeout2.PartFamilyList = Nothing
        Me.optTypeCDebTimeout2.PartModule = Nothing
        Me.optTypeCDebTimeout2.Register = CType(0, Long)
        Me.optTypeCDebTimeout2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTypeCDebTimeout2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTypeCDebTimeout2.Size = New System.Drawing.Size(32, 17)
        Me.optTypeCDebTimeout2.StartingBit = 0
        Me.optTypeCDebTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTypeCDebTimeout2.TabIndex = 13
        Me.optTypeCDebTimeout2.TabStop = True
        Me.optTypeCDebTimeout2.Tag = "100"
        Me.optTypeCDebTimeout2.Text = "2"
        Me.optTypeCDebTimeout2.UseVisualStyleBackColor = True
        '
        'optTypeCDebTimeout3
        '
        Me.optTypeCDebTimeout3.AutoSize = True
        Me.optTypeCDebTimeout3.ForeColor = System.Drawing.Color.Blue
        Me.optTypeCDebTimeout3.HiddenInGUI = False
        Me.optTypeCDebTimeout3.SettingIndex = 0
        Me.optTypeCDebTimeout3.Location = New System.Drawing.Point(254, 30)
        Me.optTypeCDebTimeout3.Name = "optTypeCDebTimeout3"
        Me.optTypeCDebTimeout3.NumOfBits = 0
        Me.optTypeCDebTimeout3.PartFamilyList = Nothing
        Me.optTypeCDebTimeout3.PartModule = Nothing
        Me.optTypeCDebTimeout3.Register = CType(0, Long)
        Me.optTypeCDebTimeout3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTypeCDebTimeout3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTypeCDebTimeout3.Size = New System.Drawing.Size(32, 17)
        Me.optTypeCDebTimeout3.StartingBit = 0
        Me.optTypeCDebTimeout3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTypeCDebTimeout3.TabIndex = 12
        Me.optTypeCDebTimeout3.TabStop = True
        Me.optTypeCDebTimeout3.Tag = "200"
        Me.optTypeCDebTimeout3.Text = "3"
        Me.optTypeCDebTimeout3.UseVisualStyleBackColor = True
        '
        'optTypeCDebTimeout0
        '
        Me.optTypeCDebTimeout0.AutoSize = True
        Me.optTypeCDebTimeout0.ForeColor = System.Drawing.Color.Blue
        Me.optTypeCDebTimeout0.HiddenInGUI = False
        Me.optTypeCDebTimeout0.SettingIndex = 0
        Me.optTypeCDebTimeout0.Location = New System.Drawing.Point(8, 30)
        Me.optTypeCDebTimeout0.Name = "optTypeCDebTimeout0"
        Me.optTypeCDebTimeout0.NumOfBits = 0
        Me.optTypeCDebTimeout0.PartFamilyList = Nothing
        Me.optTypeCDebTimeout0.PartModule = Nothing
        Me.optTypeCDebTimeout0.Register = CType(0, Long)
        Me.optTypeCDebTimeout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTypeCDebTimeout0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTypeCDebTimeout0.Size = New System.Drawing.Size(32, 17)
        Me.optTypeCDebTimeout0.StartingBit = 0
        Me.optTypeCDebTimeout0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTypeCDebTimeout0.TabIndex = 11
        Me.optTypeCDebTimeout0.TabStop = True
        Me.optTypeCDebTimeout0.Tag = "100"
        Me.optTypeCDebTimeout0.Text = "0"
        Me.optTypeCDebTimeout0.UseVisualStyleBackColor = True
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.LightCyan
        Me.Label167.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label167.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Blue
        Me.Label167.Location = New System.Drawing.Point(3, 3)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(347, 24)
        Me.Label167.TabIndex = 8
        Me.Label167.Text = "pnlTypeCDebTimeout"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTypeCDebTimeout1
        '
        Me.optTypeCDebTimeout1.AutoSize = True
        Me.optTypeCDebTimeout1.ForeColor = System.Drawing.Color.Blue
        Me.optTypeCDebTimeout1.HiddenInGUI = False
        Me.optTypeCDebTimeout1.SettingIndex = 0
        Me.optTypeCDebTimeout1.Location = New System.Drawing.Point(90, 30)
        Me.optTypeCDebTimeout1.Name = "optTypeCDebTimeout1"
        Me.optTypeCDebTimeout1.NumOfBits = 0
        Me.optTypeCDebTimeout1.PartFamilyList = Nothing
        Me.optTypeCDebTimeout1.PartModule = Nothing
        Me.optTypeCDebTimeout1.Register = CType(0, Long)
        Me.optTypeCDebTimeout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTypeCDebTimeout1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optTypeCDebTimeout1.Size = New System.Drawing.Size(32, 17)
        Me.optTypeCDebTimeout1.StartingBit = 0
        Me.optTypeCDebTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optTypeCDebTimeout1.TabIndex = 0
        Me.optTypeCDebTimeout1.TabStop = True
        Me.optTypeCDebTimeout1.Tag = "200"
        Me.optTypeCDebTimeout1.Text = "1"
        Me.optTypeCDebTimeout1.UseVisualStyleBackColor = True
        '
        'cboHVDCPMaxPulseCountQC3P0
        '
        Me.cboHVDCPMaxPulseCountQC3P0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHVDCPMaxPulseCountQC3P0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHVDCPMaxPulseCountQC3P0.ForeColor = System.Drawing.Color.Blue
        Me.cboHVDCPMaxPulseCountQC3P0.FormattingEnabled = True
        Me.cboHVDCPMaxPulseCountQC3P0.HiddenInGUI = False
        Me.cboHVDCPMaxPulseCountQC3P0.SettingIndex = 0
        Me.cboHVDCPMaxPulseCountQC3P0.Location = New System.Drawing.Point(624, 125)
        Me.cboHVDCPMaxPulseCountQC3P0.Name = "cboHVDCPMaxPulseCountQC3P0"
        Me.cboHVDCPMaxPulseCountQC3P0.NumOfBits = 0
        Me.cboHVDCPMaxPulseCountQC3P0.PartFamilyList = Nothing
        Me.cboHVDCPMaxPulseCountQC3P0.PartModule = Nothing
    End Sub

End Class
