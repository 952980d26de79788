Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        '
        'optTREG_SKIN_ADC_DEC_CYCLE_TIME3
        '
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME3.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.LightCyan
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label83.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Blue
        Me.Label83.Location = New System.Drawing.Point(3, 3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(252, 24)
        Me.Label83.TabIndex = 8
        Me.Label83.Text = "pnlTREG_SKIN_ADC_DEC_CYCLE_TIME"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTREG_SKIN_ADC_DEC_CYCLE_TIME2
        '
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.AutoSize = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.SettingIndex = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.Location = New System.Drawing.Point(134, 32)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.Name = "optTREG_SKIN_ADC_DEC_CYCLE_TIME2"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.NumOfBits = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.PartModule = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.StartingBit = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.TabIndex = 1
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.TabStop = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.Tag = "300"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.Text = "1400"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME2.UseVisualStyleBackColor = True
        '
        'optTREG_SKIN_ADC_DEC_CYCLE_TIME1
        '
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.AutoSize = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.SettingIndex = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.Location = New System.Drawing.Point(71, 31)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.Name = "optTREG_SKIN_ADC_DEC_CYCLE_TIME1"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.NumOfBits = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.PartModule = Nothing
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.StartingBit = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.TabIndex = 0
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.TabStop = True
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.Tag = "200"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.Text = "700"
        Me.optTREG_SKIN_ADC_DEC_CYCLE_TIME1.UseVisualStyleBackColor = True
        '
        'pnlTREG_DIE_ADC_DEC_CYCLE_TIME
        '
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Controls.Add(Me.Label147)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.HiddenInGUI = False
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Location = New System.Drawing.Point(3, 209)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Name = "pnlTREG_DIE_ADC_DEC_CYCLE_TIME"
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.NumOfBits = 0
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.PartFamilyList = Nothing
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.PartModule = Nothing
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Register = CType(0, Long)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.SettingIndex = 0
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.Size = New System.Drawing.Size(258, 54)
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.StartingBit = 0
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTREG_DIE_ADC_DEC_CYCLE_TIME.TabIndex = 238
        '
        'optTREG_DIE_ADC_DEC_CYCLE_TIME0
        '
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.AutoSize = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.HiddenInGUI = False
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.SettingIndex = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.Location = New System.Drawing.Point(8, 32)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.Name = "optTREG_DIE_ADC_DEC_CYCLE_TIME0"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.NumOfBits = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.PartModule = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.StartingBit = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.TabIndex = 11
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.TabStop = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.Tag = "100"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.Text = "350"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME0.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_ADC_DEC_CYCLE_TIME3
        '
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.AutoSize = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.HiddenInGUI = False
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.SettingIndex = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.Location = New System.Drawing.Point(204, 32)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.Name = "optTREG_DIE_ADC_DEC_CYCLE_TIME3"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.NumOfBits = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.PartModule = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.StartingBit = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.TabIndex = 2
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.TabStop = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.Tag = "400"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.Text = "2800"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME3.UseVisualStyleBackColor = True
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.LightCyan
        Me.Label147.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label147.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Blue
        Me.Label147.Location = New System.Drawing.Point(3, 3)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(252, 24)
        Me.Label147.TabIndex = 8
        Me.Label147.Text = "pnlTREG_DIE_ADC_DEC_CYCLE_TIME"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTREG_DIE_ADC_DEC_CYCLE_TIME2
        '
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.AutoSize = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.HiddenInGUI = False
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.SettingIndex = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.Location = New System.Drawing.Point(134, 32)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.Name = "optTREG_DIE_ADC_DEC_CYCLE_TIME2"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.NumOfBits = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.PartModule = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.StartingBit = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.TabIndex = 1
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.TabStop = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.Tag = "300"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.Text = "1400"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME2.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_ADC_DEC_CYCLE_TIME1
        '
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.AutoSize = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.HiddenInGUI = False
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.SettingIndex = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.Location = New System.Drawing.Point(71, 32)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.Name = "optTREG_DIE_ADC_DEC_CYCLE_TIME1"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.NumOfBits = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.PartModule = Nothing
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.StartingBit = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.TabIndex = 0
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.TabStop = True
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.Tag = "200"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.Text = "700"
        Me.optTREG_DIE_ADC_DEC_CYCLE_TIME1.UseVisualStyleBackColor = True
        '
        'pnlTREG_DIE_CMP_DEC_CYCLE_TIME
        '
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Controls.Add(Me.Label148)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.HiddenInGUI = False
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Location = New System.Drawing.Point(3, 90)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Name = "pnlTREG_DIE_CMP_DEC_CYCLE_TIME"
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.NumOfBits = 0
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.PartFamilyList = Nothing
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.PartModule = Nothing
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Register = CType(0, Long)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.SettingIndex = 0
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.Size = New System.Drawing.Size(258, 54)
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.StartingBit = 0
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTREG_DIE_CMP_DEC_CYCLE_TIME.TabIndex = 236
        '
        'optTREG_DIE_CMP_DEC_CYCLE_TIME0
        '
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.AutoSize = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.HiddenInGUI = False
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.SettingIndex = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.Location = New System.Drawing.Point(8, 32)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.Name = "optTREG_DIE_CMP_DEC_CYCLE_TIME0"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.NumOfBits = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.PartModule = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.StartingBit = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.TabIndex = 11
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.TabStop = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.Tag = "100"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.Text = "350"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME0.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_CMP_DEC_CYCLE_TIME3
        '
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.AutoSize = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.HiddenInGUI = False
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.SettingIndex = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.Location = New System.Drawing.Point(204, 32)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.Name = "optTREG_DIE_CMP_DEC_CYCLE_TIME3"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.NumOfBits = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.PartModule = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.StartingBit = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.TabIndex = 2
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.TabStop = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.Tag = "400"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.Text = "2800"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME3.UseVisualStyleBackColor = True
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.LightCyan
        Me.Label148.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label148.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Blue
        Me.Label148.Location = New System.Drawing.Point(3, 3)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(252, 24)
        Me.Label148.TabIndex = 8
        Me.Label148.Text = "pnlTREG_DIE_CMP_DEC_CYCLE_TIME"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTREG_DIE_CMP_DEC_CYCLE_TIME2
        '
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.AutoSize = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.HiddenInGUI = False
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.SettingIndex = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.Location = New System.Drawing.Point(134, 32)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.Name = "optTREG_DIE_CMP_DEC_CYCLE_TIME2"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.NumOfBits = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.PartModule = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.StartingBit = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.TabIndex = 1
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.TabStop = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.Tag = "300"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.Text = "1400"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME2.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_CMP_DEC_CYCLE_TIME1
        '
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.AutoSize = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.HiddenInGUI = False
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.SettingIndex = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.Location = New System.Drawing.Point(71, 32)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.Name = "optTREG_DIE_CMP_DEC_CYCLE_TIME1"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.NumOfBits = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.PartModule = Nothing
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.StartingBit = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.TabIndex = 0
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.TabStop = True
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.Tag = "200"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.Text = "700"
        Me.optTREG_DIE_CMP_DEC_CYCLE_TIME1.UseVisualStyleBackColor = True
        '
        'pnlTREG_SKIN_ADC_INC_CYCLE_TIME
        '
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Controls.Add(Me.Label116)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.HiddenInGUI = False
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Location = New System.Drawing.Point(3, 266)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Name = "pnlTREG_SKIN_ADC_INC_CYCLE_TIME"
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.NumOfBits = 0
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.PartFamilyList = Nothing
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.PartModule = Nothing
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Register = CType(0, Long)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.SettingIndex = 0
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.Size = New System.Drawing.Size(258, 54)
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.StartingBit = 0
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTREG_SKIN_ADC_INC_CYCLE_TIME.TabIndex = 235
        '
        'optTREG_SKIN_ADC_INC_CYCLE_TIME0
        '
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.AutoSize = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.SettingIndex = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.Location = New System.Drawing.Point(8, 32)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.Name = "optTREG_SKIN_ADC_INC_CYCLE_TIME0"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.NumOfBits = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.PartModule = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.StartingBit = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.TabIndex = 11
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.TabStop = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.Tag = "100"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.Text = "350"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME0.UseVisualStyleBackColor = True
        '
        'optTREG_SKIN_ADC_INC_CYCLE_TIME3
        '
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.AutoSize = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.SettingIndex = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.Location = New System.Drawing.Point(204, 32)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.Name = "optTREG_SKIN_ADC_INC_CYCLE_TIME3"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.NumOfBits = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.PartModule = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.StartingBit = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.TabIndex = 2
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.TabStop = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.Tag = "400"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.Text = "2800"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME3.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.LightCyan
        Me.Label116.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label116.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Blue
        Me.Label116.Location = New System.Drawing.Point(3, 3)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(252, 24)
        Me.Label116.TabIndex = 8
        Me.Label116.Text = "pnlTREG_SKIN_ADC_INC_CYCLE_TIME"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTREG_SKIN_ADC_INC_CYCLE_TIME2
        '
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.AutoSize = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.SettingIndex = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.Location = New System.Drawing.Point(134, 32)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.Name = "optTREG_SKIN_ADC_INC_CYCLE_TIME2"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.NumOfBits = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.PartModule = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.StartingBit = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.TabIndex = 1
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.TabStop = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.Tag = "300"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.Text = "1400"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME2.UseVisualStyleBackColor = True
        '
        'optTREG_SKIN_ADC_INC_CYCLE_TIME1
        '
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.AutoSize = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.HiddenInGUI = False
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.SettingIndex = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.Location = New System.Drawing.Point(71, 32)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.Name = "optTREG_SKIN_ADC_INC_CYCLE_TIME1"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.NumOfBits = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.PartFamilyList = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.PartModule = Nothing
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.Register = CType(0, Long)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.StartingBit = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.TabIndex = 0
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.TabStop = True
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.Tag = "200"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.Text = "700"
        Me.optTREG_SKIN_ADC_INC_CYCLE_TIME1.UseVisualStyleBackColor = True
        '
        'pnlTREG_DIE_ADC_INC_CYCLE_TIME
        '
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_INC_CYCLE_TIME0)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_INC_CYCLE_TIME3)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Controls.Add(Me.Label77)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_INC_CYCLE_TIME2)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_ADC_INC_CYCLE_TIME1)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.HiddenInGUI = False
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Location = New System.Drawing.Point(3, 150)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Name = "pnlTREG_DIE_ADC_INC_CYCLE_TIME"
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.NumOfBits = 0
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.PartFamilyList = Nothing
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.PartModule = Nothing
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Register = CType(0, Long)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.SettingIndex = 0
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.Size = New System.Drawing.Size(258, 54)
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.StartingBit = 0
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTREG_DIE_ADC_INC_CYCLE_TIME.TabIndex = 235
        '
        'optTREG_DIE_ADC_INC_CYCLE_TIME0
        '
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.AutoSize = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.HiddenInGUI = False
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.SettingIndex = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.Location = New System.Drawing.Point(8, 32)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.Name = "optTREG_DIE_ADC_INC_CYCLE_TIME0"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.NumOfBits = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.PartModule = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.StartingBit = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.TabIndex = 11
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.TabStop = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.Tag = "100"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.Text = "350"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME0.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_ADC_INC_CYCLE_TIME3
        '
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.AutoSize = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.HiddenInGUI = False
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.SettingIndex = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.Location = New System.Drawing.Point(204, 32)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.Name = "optTREG_DIE_ADC_INC_CYCLE_TIME3"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.NumOfBits = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.PartModule = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.StartingBit = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.TabIndex = 2
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.TabStop = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.Tag = "400"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.Text = "2800"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME3.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.LightCyan
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label77.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Blue
        Me.Label77.Location = New System.Drawing.Point(3, 3)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(252, 24)
        Me.Label77.TabIndex = 8
        Me.Label77.Text = "pnlTREG_DIE_ADC_INC_CYCLE_TIME"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTREG_DIE_ADC_INC_CYCLE_TIME2
        '
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.AutoSize = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.HiddenInGUI = False
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.SettingIndex = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.Location = New System.Drawing.Point(134, 32)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.Name = "optTREG_DIE_ADC_INC_CYCLE_TIME2"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.NumOfBits = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.PartModule = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.StartingBit = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.TabIndex = 1
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.TabStop = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.Tag = "300"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.Text = "1400"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME2.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_ADC_INC_CYCLE_TIME1
        '
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.AutoSize = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.HiddenInGUI = False
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.SettingIndex = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.Location = New System.Drawing.Point(71, 32)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.Name = "optTREG_DIE_ADC_INC_CYCLE_TIME1"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.NumOfBits = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.PartFamilyList = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.PartModule = Nothing
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.Register = CType(0, Long)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.StartingBit = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.TabIndex = 0
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.TabStop = True
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.Tag = "200"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.Text = "700"
        Me.optTREG_DIE_ADC_INC_CYCLE_TIME1.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.LightCyan
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label67.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Blue
        Me.Label67.Location = New System.Drawing.Point(3, 3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(258, 24)
        Me.Label67.TabIndex = 8
        Me.Label67.Text = "Cycle Times"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlTREG_DIE_CMP_INC_CYCLE_TIME
        '
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_INC_CYCLE_TIME0)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_INC_CYCLE_TIME3)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Controls.Add(Me.Label69)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_INC_CYCLE_TIME2)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Controls.Add(Me.optTREG_DIE_CMP_INC_CYCLE_TIME1)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.HiddenInGUI = False
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Location = New System.Drawing.Point(3, 31)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Name = "pnlTREG_DIE_CMP_INC_CYCLE_TIME"
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.NumOfBits = 0
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.PartFamilyList = Nothing
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.PartModule = Nothing
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Register = CType(0, Long)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.SettingIndex = 0
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.Size = New System.Drawing.Size(258, 54)
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.StartingBit = 0
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTREG_DIE_CMP_INC_CYCLE_TIME.TabIndex = 96
        '
        'optTREG_DIE_CMP_INC_CYCLE_TIME0
        '
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.AutoSize = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.HiddenInGUI = False
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.SettingIndex = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.Location = New System.Drawing.Point(8, 32)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.Name = "optTREG_DIE_CMP_INC_CYCLE_TIME0"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.NumOfBits = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.PartModule = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.StartingBit = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.TabIndex = 11
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.TabStop = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.Tag = "100"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.Text = "350"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME0.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_CMP_INC_CYCLE_TIME3
        '
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.AutoSize = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.HiddenInGUI = False
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.SettingIndex = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.Location = New System.Drawing.Point(204, 32)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.Name = "optTREG_DIE_CMP_INC_CYCLE_TIME3"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.NumOfBits = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.PartModule = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.StartingBit = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.TabIndex = 2
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.TabStop = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.Tag = "400"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.Text = "2800"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME3.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.LightCyan
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label69.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(3, 3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(252, 24)
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "pnlTREG_DIE_CMP_INC_CYCLE_TIME"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTREG_DIE_CMP_INC_CYCLE_TIME2
        '
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.AutoSize = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.HiddenInGUI = False
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.SettingIndex = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.Location = New System.Drawing.Point(134, 32)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.Name = "optTREG_DIE_CMP_INC_CYCLE_TIME2"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.NumOfBits = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.PartModule = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.Size = New System.Drawing.Size(53, 17)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.StartingBit = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.TabIndex = 1
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.TabStop = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.Tag = "300"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.Text = "1400"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME2.UseVisualStyleBackColor = True
        '
        'optTREG_DIE_CMP_INC_CYCLE_TIME1
        '
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.AutoSize = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.ForeColor = System.Drawing.Color.Blue
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.HiddenInGUI = False
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.SettingIndex = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.Location = New System.Drawing.Point(71, 32)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.Name = "optTREG_DIE_CMP_INC_CYCLE_TIME1"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.NumOfBits = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.PartFamilyList = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.PartModule = Nothing
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.Register = CType(0, Long)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.Size = New System.Drawing.Size(46, 17)
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.StartingBit = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.TabIndex = 0
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.TabStop = True
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.Tag = "200"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.Text = "700"
        Me.optTREG_DIE_CMP_INC_CYCLE_TIME1.UseVisualStyleBackColor = True
        '
        'lblFVC_RECHARGE_THRESHOLD
        '
        Me.lblFVC_RECHARGE_THRESHOLD.AutoSize = True
        Me.lblFVC_RECHARGE_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFVC_RECHARGE_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.lblFVC_RECHARGE_THRESHOLD.Location = New System.Drawing.Point(19, 192)
        Me.lblFVC_RECHARGE_THRESHOLD.Name = "lblFVC_RECHARGE_THRESHOLD"
        Me.lblFVC_RECHARGE_THRESHOLD.Size = New System.Drawing.Size(198, 13)
        Me.lblFVC_RECHARGE_THRESHOLD.TabIndex = 219
        Me.lblFVC_RECHARGE_THRESHOLD.Text = "cboFVC_RECHARGE_THRESHOLD"
        '
        'cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD
        '
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.ForeColor = System.Drawing.Color.Blue
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.FormattingEnabled = True
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.HiddenInGUI = False
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.SettingIndex = 0
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Location = New System.Drawing.Point(318, 215)
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Name = "cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD"
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.NumOfBits = 0
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.PartFamilyList = Nothing
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.PartModule = Nothing
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Register = CType(0, Long)
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.Size = New System.Drawing.Size(71, 21)
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.StartingBit = 0
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboFVC_PRE_TO_FAST_CHARGE_THRESHOLD.TabIndex = 220
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblChargeCurrentSense)
        Me.TabPage3.Controls.Add(Me.pnlChgCurrentRampDown)
        Me.TabPage3.Controls.Add(Me.cboChargeCurrentSense)
        Me.TabPage3.Controls.Add(Me.chkDCIN_AICL_HDC_Enable)
        Me.TabPage3.Controls.Add(Me.chkUSBINInputCollapseHV)
        Me.TabPage3.Controls.Add(Me.pnlBattMissingCompGF)
        Me.TabPage3.Controls.Add(Me.pnlAICLRerunDelay)
        Me.TabPage3.Controls.Add(Me.chkHVHighDCProtectionEnable)
        Me.TabPage3.Controls.Add(Me.pnlChargeEnablePolarity)
        Me.TabPage3.Controls.Add(Me.pnlFactoryModeICL)
        Me.TabPage3.Controls.Add(Me.pnlAICLRerunTempTime)
        Me.TabPage3.Controls.Add(Me.chkUSBINInputCollapseLV)
        Me.TabPage3.Controls.Add(Me.chkVADPTaperTimerEnable)
        Me.TabPage3.Controls.Add(Me.pnlBatteryFETConfig)
        Me.TabPage3.Controls.Add(Me.chkBattMissingOnInputPluginEnabled)
        Me.TabPage3.Controls.Add(Me.chkOV_OPTION_TBIT)
        Me.TabPage3.Controls.Add(Me.chkBattMissingPollerEnabled)
        Me.TabPage3.Controls.Add(Me.chkDCINInputCollapseHV)
        Me.TabPage3.Controls.Add(Me.chkDCINInputCollapseLV)
        Me.TabPage3.Controls.Add(Me.chkChgOptionPinTrim)
    End Sub

End Class
