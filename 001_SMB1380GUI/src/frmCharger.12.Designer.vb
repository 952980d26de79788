Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'pnlSYSOKLDOFunctionEnabled
        '
        Me.pnlSYSOKLDOFunctionEnabled.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSYSOKLDOFunctionEnabled.PartFamilyList = Nothing
        Me.pnlSYSOKLDOFunctionEnabled.PartModule = Nothing
        Me.pnlSYSOKLDOFunctionEnabled.Register = CType(0, Long)
        Me.pnlSYSOKLDOFunctionEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSYSOKLDOFunctionEnabled.SettingIndex = 0
        Me.pnlSYSOKLDOFunctionEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSYSOKLDOFunctionEnabled.Size = New System.Drawing.Size(413, 59)
        Me.pnlSYSOKLDOFunctionEnabled.StartingBit = 0
        Me.pnlSYSOKLDOFunctionEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSYSOKLDOFunctionEnabled.TabIndex = 191
        '
        'optSYSOKLDOFunctionEnabled0
        '
        Me.optSYSOKLDOFunctionEnabled0.AutoSize = True
        Me.optSYSOKLDOFunctionEnabled0.ForeColor = System.Drawing.Color.Blue
        Me.optSYSOKLDOFunctionEnabled0.HiddenInGUI = False
        Me.optSYSOKLDOFunctionEnabled0.SettingIndex = 0
        Me.optSYSOKLDOFunctionEnabled0.Location = New System.Drawing.Point(8, 36)
        Me.optSYSOKLDOFunctionEnabled0.Name = "optSYSOKLDOFunctionEnabled0"
        Me.optSYSOKLDOFunctionEnabled0.NumOfBits = 0
        Me.optSYSOKLDOFunctionEnabled0.PartFamilyList = Nothing
        Me.optSYSOKLDOFunctionEnabled0.PartModule = Nothing
        Me.optSYSOKLDOFunctionEnabled0.Register = CType(0, Long)
        Me.optSYSOKLDOFunctionEnabled0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSYSOKLDOFunctionEnabled0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSYSOKLDOFunctionEnabled0.Size = New System.Drawing.Size(32, 17)
        Me.optSYSOKLDOFunctionEnabled0.StartingBit = 0
        Me.optSYSOKLDOFunctionEnabled0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSYSOKLDOFunctionEnabled0.TabIndex = 11
        Me.optSYSOKLDOFunctionEnabled0.TabStop = True
        Me.optSYSOKLDOFunctionEnabled0.Tag = "100"
        Me.optSYSOKLDOFunctionEnabled0.Text = "0"
        Me.optSYSOKLDOFunctionEnabled0.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.LightCyan
        Me.Label46.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label46.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(3, 3)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(407, 24)
        Me.Label46.TabIndex = 8
        Me.Label46.Text = "sysok 1.8v pushpull enable"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSYSOKLDOFunctionEnabled1
        '
        Me.optSYSOKLDOFunctionEnabled1.AutoSize = True
        Me.optSYSOKLDOFunctionEnabled1.ForeColor = System.Drawing.Color.Blue
        Me.optSYSOKLDOFunctionEnabled1.HiddenInGUI = False
        Me.optSYSOKLDOFunctionEnabled1.SettingIndex = 0
        Me.optSYSOKLDOFunctionEnabled1.Location = New System.Drawing.Point(190, 36)
        Me.optSYSOKLDOFunctionEnabled1.Name = "optSYSOKLDOFunctionEnabled1"
        Me.optSYSOKLDOFunctionEnabled1.NumOfBits = 0
        Me.optSYSOKLDOFunctionEnabled1.PartFamilyList = Nothing
        Me.optSYSOKLDOFunctionEnabled1.PartModule = Nothing
        Me.optSYSOKLDOFunctionEnabled1.Register = CType(0, Long)
        Me.optSYSOKLDOFunctionEnabled1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSYSOKLDOFunctionEnabled1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSYSOKLDOFunctionEnabled1.Size = New System.Drawing.Size(32, 17)
        Me.optSYSOKLDOFunctionEnabled1.StartingBit = 0
        Me.optSYSOKLDOFunctionEnabled1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSYSOKLDOFunctionEnabled1.TabIndex = 0
        Me.optSYSOKLDOFunctionEnabled1.TabStop = True
        Me.optSYSOKLDOFunctionEnabled1.Tag = "200"
        Me.optSYSOKLDOFunctionEnabled1.Text = "1"
        Me.optSYSOKLDOFunctionEnabled1.UseVisualStyleBackColor = True
        '
        'pnlSysOptions
        '
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions4)
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions7)
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions6)
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions5)
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions0)
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions3)
        Me.pnlSysOptions.Controls.Add(Me.Label56)
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions2)
        Me.pnlSysOptions.Controls.Add(Me.optSysOptions1)
        Me.pnlSysOptions.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSysOptions.HiddenInGUI = False
        Me.pnlSysOptions.Location = New System.Drawing.Point(2, 33)
        Me.pnlSysOptions.Name = "pnlSysOptions"
        Me.pnlSysOptions.NumOfBits = 0
        Me.pnlSysOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSysOptions.PartFamilyList = Nothing
        Me.pnlSysOptions.PartModule = Nothing
        Me.pnlSysOptions.Register = CType(0, Long)
        Me.pnlSysOptions.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSysOptions.SettingIndex = 0
        Me.pnlSysOptions.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSysOptions.Size = New System.Drawing.Size(413, 128)
        Me.pnlSysOptions.StartingBit = 0
        Me.pnlSysOptions.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSysOptions.TabIndex = 179
        '
        'optSysOptions4
        '
        Me.optSysOptions4.AutoSize = True
        Me.optSysOptions4.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions4.HiddenInGUI = False
        Me.optSysOptions4.SettingIndex = 0
        Me.optSysOptions4.Location = New System.Drawing.Point(190, 36)
        Me.optSysOptions4.Name = "optSysOptions4"
        Me.optSysOptions4.NumOfBits = 0
        Me.optSysOptions4.PartFamilyList = Nothing
        Me.optSysOptions4.PartModule = Nothing
        Me.optSysOptions4.Register = CType(0, Long)
        Me.optSysOptions4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions4.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions4.StartingBit = 0
        Me.optSysOptions4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions4.TabIndex = 15
        Me.optSysOptions4.TabStop = True
        Me.optSysOptions4.Tag = "100"
        Me.optSysOptions4.Text = "4"
        Me.optSysOptions4.UseVisualStyleBackColor = True
        '
        'optSysOptions7
        '
        Me.optSysOptions7.AutoSize = True
        Me.optSysOptions7.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions7.HiddenInGUI = False
        Me.optSysOptions7.SettingIndex = 0
        Me.optSysOptions7.Location = New System.Drawing.Point(190, 107)
        Me.optSysOptions7.Name = "optSysOptions7"
        Me.optSysOptions7.NumOfBits = 0
        Me.optSysOptions7.PartFamilyList = Nothing
        Me.optSysOptions7.PartModule = Nothing
        Me.optSysOptions7.Register = CType(0, Long)
        Me.optSysOptions7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions7.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions7.StartingBit = 0
        Me.optSysOptions7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions7.TabIndex = 14
        Me.optSysOptions7.TabStop = True
        Me.optSysOptions7.Tag = "400"
        Me.optSysOptions7.Text = "7"
        Me.optSysOptions7.UseVisualStyleBackColor = True
        '
        'optSysOptions6
        '
        Me.optSysOptions6.AutoSize = True
        Me.optSysOptions6.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions6.HiddenInGUI = False
        Me.optSysOptions6.SettingIndex = 0
        Me.optSysOptions6.Location = New System.Drawing.Point(190, 83)
        Me.optSysOptions6.Name = "optSysOptions6"
        Me.optSysOptions6.NumOfBits = 0
        Me.optSysOptions6.PartFamilyList = Nothing
        Me.optSysOptions6.PartModule = Nothing
        Me.optSysOptions6.Register = CType(0, Long)
        Me.optSysOptions6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions6.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions6.StartingBit = 0
        Me.optSysOptions6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions6.TabIndex = 13
        Me.optSysOptions6.TabStop = True
        Me.optSysOptions6.Tag = "300"
        Me.optSysOptions6.Text = "6"
        Me.optSysOptions6.UseVisualStyleBackColor = True
        '
        'optSysOptions5
        '
        Me.optSysOptions5.AutoSize = True
        Me.optSysOptions5.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions5.HiddenInGUI = False
        Me.optSysOptions5.SettingIndex = 0
        Me.optSysOptions5.Location = New System.Drawing.Point(190, 60)
        Me.optSysOptions5.Name = "optSysOptions5"
        Me.optSysOptions5.NumOfBits = 0
        Me.optSysOptions5.PartFamilyList = Nothing
        Me.optSysOptions5.PartModule = Nothing
        Me.optSysOptions5.Register = CType(0, Long)
        Me.optSysOptions5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions5.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions5.StartingBit = 0
        Me.optSysOptions5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions5.TabIndex = 12
        Me.optSysOptions5.TabStop = True
        Me.optSysOptions5.Tag = "200"
        Me.optSysOptions5.Text = "5"
        Me.optSysOptions5.UseVisualStyleBackColor = True
        '
        'optSysOptions0
        '
        Me.optSysOptions0.AutoSize = True
        Me.optSysOptions0.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions0.HiddenInGUI = False
        Me.optSysOptions0.SettingIndex = 0
        Me.optSysOptions0.Location = New System.Drawing.Point(8, 36)
        Me.optSysOptions0.Name = "optSysOptions0"
        Me.optSysOptions0.NumOfBits = 0
        Me.optSysOptions0.PartFamilyList = Nothing
        Me.optSysOptions0.PartModule = Nothing
        Me.optSysOptions0.Register = CType(0, Long)
        Me.optSysOptions0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions0.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions0.StartingBit = 0
        Me.optSysOptions0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions0.TabIndex = 11
        Me.optSysOptions0.TabStop = True
        Me.optSysOptions0.Tag = "100"
        Me.optSysOptions0.Text = "0"
        Me.optSysOptions0.UseVisualStyleBackColor = True
        '
        'optSysOptions3
        '
        Me.optSysOptions3.AutoSize = True
        Me.optSysOptions3.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions3.HiddenInGUI = False
        Me.optSysOptions3.SettingIndex = 0
        Me.optSysOptions3.Location = New System.Drawing.Point(8, 107)
        Me.optSysOptions3.Name = "optSysOptions3"
        Me.optSysOptions3.NumOfBits = 0
        Me.optSysOptions3.PartFamilyList = Nothing
        Me.optSysOptions3.PartModule = Nothing
        Me.optSysOptions3.Register = CType(0, Long)
        Me.optSysOptions3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions3.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions3.StartingBit = 0
        Me.optSysOptions3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions3.TabIndex = 2
        Me.optSysOptions3.TabStop = True
        Me.optSysOptions3.Tag = "400"
        Me.optSysOptions3.Text = "3"
        Me.optSysOptions3.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.LightCyan
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label56.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Blue
        Me.Label56.Location = New System.Drawing.Point(3, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(407, 24)
        Me.Label56.TabIndex = 8
        Me.Label56.Text = "SYSOK Options"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSysOptions2
        '
        Me.optSysOptions2.AutoSize = True
        Me.optSysOptions2.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions2.HiddenInGUI = False
        Me.optSysOptions2.SettingIndex = 0
        Me.optSysOptions2.Location = New System.Drawing.Point(8, 83)
        Me.optSysOptions2.Name = "optSysOptions2"
        Me.optSysOptions2.NumOfBits = 0
        Me.optSysOptions2.PartFamilyList = Nothing
        Me.optSysOptions2.PartModule = Nothing
        Me.optSysOptions2.Register = CType(0, Long)
        Me.optSysOptions2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions2.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions2.StartingBit = 0
        Me.optSysOptions2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions2.TabIndex = 1
        Me.optSysOptions2.TabStop = True
        Me.optSysOptions2.Tag = "300"
        Me.optSysOptions2.Text = "2"
        Me.optSysOptions2.UseVisualStyleBackColor = True
        '
        'optSysOptions1
        '
        Me.optSysOptions1.AutoSize = True
        Me.optSysOptions1.ForeColor = System.Drawing.Color.Blue
        Me.optSysOptions1.HiddenInGUI = False
        Me.optSysOptions1.SettingIndex = 0
        Me.optSysOptions1.Location = New System.Drawing.Point(8, 60)
        Me.optSysOptions1.Name = "optSysOptions1"
        Me.optSysOptions1.NumOfBits = 0
        Me.optSysOptions1.PartFamilyList = Nothing
        Me.optSysOptions1.PartModule = Nothing
        Me.optSysOptions1.Register = CType(0, Long)
        Me.optSysOptions1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOptions1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOptions1.Size = New System.Drawing.Size(32, 17)
        Me.optSysOptions1.StartingBit = 0
        Me.optSysOptions1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOptions1.TabIndex = 0
        Me.optSysOptions1.TabStop = True
        Me.optSysOptions1.Tag = "200"
        Me.optSysOptions1.Text = "1"
        Me.optSysOptions1.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.LightCyan
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label71.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Blue
        Me.Label71.Location = New System.Drawing.Point(3, 3)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(413, 24)
        Me.Label71.TabIndex = 8
        Me.Label71.Text = "SYSOK/INOK Operation"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSysOKINOKPolarity
        '
        Me.pnlSysOKINOKPolarity.Controls.Add(Me.optSysOKINOKPolarity0)
        Me.pnlSysOKINOKPolarity.Controls.Add(Me.Label72)
        Me.pnlSysOKINOKPolarity.Controls.Add(Me.optSysOKINOKPolarity1)
        Me.pnlSysOKINOKPolarity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSysOKINOKPolarity.HiddenInGUI = False
        Me.pnlSysOKINOKPolarity.Location = New System.Drawing.Point(2, 242)
        Me.pnlSysOKINOKPolarity.Name = "pnlSysOKINOKPolarity"
        Me.pnlSysOKINOKPolarity.NumOfBits = 0
        Me.pnlSysOKINOKPolarity.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSysOKINOKPolarity.PartFamilyList = Nothing
        Me.pnlSysOKINOKPolarity.PartModule = Nothing
        Me.pnlSysOKINOKPolarity.Register = CType(0, Long)
        Me.pnlSysOKINOKPolarity.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSysOKINOKPolarity.SettingIndex = 0
        Me.pnlSysOKINOKPolarity.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSysOKINOKPolarity.Size = New System.Drawing.Size(413, 59)
        Me.pnlSysOKINOKPolarity.StartingBit = 0
        Me.pnlSysOKINOKPolarity.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSysOKINOKPolarity.TabIndex = 178
        '
        'optSysOKINOKPolarity0
        '
        Me.optSysOKINOKPolarity0.AutoSize = True
        Me.optSysOKINOKPolarity0.ForeColor = System.Drawing.Color.Blue
        Me.optSysOKINOKPolarity0.HiddenInGUI = False
        Me.optSysOKINOKPolarity0.SettingIndex = 0
        Me.optSysOKINOKPolarity0.Location = New System.Drawing.Point(8, 36)
        Me.optSysOKINOKPolarity0.Name = "optSysOKINOKPolarity0"
        Me.optSysOKINOKPolarity0.NumOfBits = 0
        Me.optSysOKINOKPolarity0.PartFamilyList = Nothing
        Me.optSysOKINOKPolarity0.PartModule = Nothing
        Me.optSysOKINOKPolarity0.Register = CType(0, Long)
        Me.optSysOKINOKPolarity0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOKINOKPolarity0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOKINOKPolarity0.Size = New System.Drawing.Size(32, 17)
        Me.optSysOKINOKPolarity0.StartingBit = 0
        Me.optSysOKINOKPolarity0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOKINOKPolarity0.TabIndex = 11
        Me.optSysOKINOKPolarity0.TabStop = True
        Me.optSysOKINOKPolarity0.Tag = "100"
        Me.optSysOKINOKPolarity0.Text = "0"
        Me.optSysOKINOKPolarity0.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.LightCyan
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label72.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Blue
        Me.Label72.Location = New System.Drawing.Point(3, 3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(407, 24)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = "Polarity"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSysOKINOKPolarity1
        '
        Me.optSysOKINOKPolarity1.AutoSize = True
        Me.optSysOKINOKPolarity1.ForeColor = System.Drawing.Color.Blue
        Me.optSysOKINOKPolarity1.HiddenInGUI = False
        Me.optSysOKINOKPolarity1.SettingIndex = 0
        Me.optSysOKINOKPolarity1.Location = New System.Drawing.Point(190, 36)
        Me.optSysOKINOKPolarity1.Name = "optSysOKINOKPolarity1"
        Me.optSysOKINOKPolarity1.NumOfBits = 0
        Me.optSysOKINOKPolarity1.PartFamilyList = Nothing
        Me.optSysOKINOKPolarity1.PartModule = Nothing
        Me.optSysOKINOKPolarity1.Register = CType(0, Long)
        Me.optSysOKINOKPolarity1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysOKINOKPolarity1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysOKINOKPolarity1.Size = New System.Drawing.Size(32, 17)
        Me.optSysOKINOKPolarity1.StartingBit = 0
        Me.optSysOKINOKPolarity1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysOKINOKPolarity1.TabIndex = 0
        Me.optSysOKINOKPolarity1.TabStop = True
        Me.optSysOKINOKPolarity1.Tag = "200"
        Me.optSysOKINOKPolarity1.Text = "1"
        Me.optSysOKINOKPolarity1.UseVisualStyleBackColor = True
        '
        'pnlSYSOKDCINSelect
        '
        Me.pnlSYSOKDCINSelect.Controls.Add(Me.optSYSOKDCINSelect0)
        Me.pnlSYSOKDCINSelect.Controls.Add(Me.Label156)
        Me.pnlSYSOKDCINSelect.Controls.Add(Me.optSYSOKDCINSelect1)
        Me.pnlSYSOKDCINSelect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSYSOKDCINSelect.HiddenInGUI = False
        Me.pnlSYSOKDCINSelect.Location = New System.Drawing.Point(2, 173)
        Me.pnlSYSOKDCINSelect.Name = "pnlSYSOKDCINSelect"
        Me.pnlSYSOKDCINSelect.NumOfBits = 0
        Me.pnlSYSOKDCINSelect.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSYSOKDCINSelect.PartFamilyList = Nothing
        Me.pnlSYSOKDCINSelect.PartModule = Nothing
        Me.pnlSYSOKDCINSelect.Register = CType(0, Long)
        Me.pnlSYSOKDCINSelect.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSYSOKDCINSelect.SettingIndex = 0
        Me.pnlSYSOKDCINSelect.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSYSOKDCINSelect.Size = New System.Drawing.Size(413, 57)
        Me.pnlSYSOKDCINSelect.StartingBit = 0
        Me.pnlSYSOKDCINSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSYSOKDCINSelect.TabIndex = 199
        '
        'optSYSOKDCINSelect0
        '
        Me.optSYSOKDCINSelect0.AutoSize = True
        Me.optSYSOKDCINSelect0.ForeColor = System.Drawing.Color.Blue
        Me.optSYSOKDCINSelect0.HiddenInGUI = False
        Me.optSYSOKDCINSelect0.SettingIndex = 0
        Me.optSYSOKDCINSelect0.Location = New System.Drawing.Point(8, 32)
        Me.optSYSOKDCINSelect0.Name = "optSYSOKDCINSelect0"
        Me.optSYSOKDCINSelect0.NumOfBits = 0
        Me.optSYSOKDCINSelect0.PartFamilyList = Nothing
        Me.optSYSOKDCINSelect0.PartModule = Nothing
        Me.optSYSOKDCINSelect0.Register = CType(0, Long)
        Me.optSYSOKDCINSelect0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSYSOKDCINSelect0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSYSOKDCINSelect0.Size = New System.Drawing.Size(32, 17)
        Me.optSYSOKDCINSelect0.StartingBit = 0
        Me.optSYSOKDCINSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSYSOKDCINSelect0.TabIndex = 11
        Me.optSYSOKDCINSelect0.TabStop = True
        Me.optSYSOKDCINSelect0.Tag = "100"
        Me.optSYSOKDCINSelect0.Text = "0"
        Me.optSYSOKDCINSelect0.UseVisualStyleBackColor = True
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.LightCyan
        Me.Label156.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label156.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Blue
        Me.Label156.Location = New System.Drawing.Point(3, 3)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(407, 24)
        Me.Label156.TabIndex = 8
        Me.Label156.Text = "SYSOK DCIN Select"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSYSOKDCINSelect1
        '
        Me.optSYSOKDCINSelect1.AutoSize = True
        Me.optSYSOKDCINSelect1.ForeColor = System.Drawing.Color.Blue
        Me.optSYSOKDCINSelect1.HiddenInGUI = False
        Me.optSYSOKDCINSelect1.SettingIndex = 0
        Me.optSYSOKDCINSelect1.Location = New System.Drawing.Point(191, 30)
        Me.optSYSOKDCINSelect1.Name = "optSYSOKDCINSelect1"
        Me.optSYSOKDCINSelect1.NumOfBits = 0
        Me.optSYSOKDCINSelect1.PartFamilyList = Nothing
        Me.optSYSOKDCINSelect1.PartModule = Nothing
        Me.optSYSOKDCINSelect1.Register = CType(0, Long)
        Me.optSYSOKDCINSelect1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSYSOKDCINSelect1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSYSOKDCINSelect1.Size = New System.Drawing.Size(32, 17)
        Me.optSYSOKDCINSelect1.StartingBit = 0
        Me.optSYSOKDCINSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSYSOKDCINSelect1.TabIndex = 0
        Me.optSYSOKDCINSelect1.TabStop = True
        Me.optSYSOKDCINSelect1.Tag = "200"
        Me.optSYSOKDCINSelect1.Text = "1"
        Me.optSYSOKDCINSelect1.UseVisualStyleBackColor = True
        '
        'cboSwitcherFreq
        '
        Me.cboSwitcherFreq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSwitcherFreq.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSwitcherFreq.ForeColor = System.Drawing.Color.Blue
        Me.cboSwitcherFreq.FormattingEnabled = True
        Me.cboSwitcherFreq.HiddenInGUI = False
        Me.cboSwitcherFreq.SettingIndex = 0
        Me.cboSwitcherFreq.Location = New System.Drawing.Point(272, 451)
        Me.cboSwitcherFreq.Name = "cboSwitcherFreq"
        Me.cboSwitcherFreq.NumOfBits = 0
        Me.cboSwitcherFreq.PartFamilyList = Nothing
        Me.cboSwitcherFreq.PartModule = Nothing
        Me.cboSwitcherFreq.Register = CType(0, Long)
        Me.cboSwitcherFreq.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboSwitcherFreq.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboSwitcherFreq.Size = New System.Drawing.Size(90, 21)
        Me.cboSwitcherFreq.StartingBit = 0
        Me.cboSwitcherFreq.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboSwitcherFreq.TabIndex = 234
        '
        'cboLowBatteryThreshold
        '
        Me.cboLowBatteryThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLowBatteryThreshold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLowBatteryThreshold.ForeColor = System.Drawing.Color.Blue
        Me.cboLowBatteryThreshold.FormattingEnabled = True
        Me.cboLowBatteryThreshold.HiddenInGUI = False
        Me.cboLowBatteryThreshold.SettingIndex = 0
        Me.cboLowBatteryThreshold.Location = New System.Drawing.Point(272, 411)
        Me.cboLowBatteryThreshold.Name = "cboLowBatteryThreshold"
        Me.cboLowBatteryThreshold.NumOfBits = 0
        Me.cboLowBatteryThreshold.PartFamilyList = Nothing
        Me.cboLowBatteryThreshold.PartModule = Nothing
        Me.cboLowBatteryThreshold.Register = CType(0, Long)
        Me.cboLowBatteryThreshold.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboLowBatteryThreshold.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboLowBatteryThreshold.Size = New System.Drawing.Size(90, 21)
        Me.cboLowBatteryThreshold.StartingBit = 0
        Me.cboLowBatteryThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboLowBatteryThreshold.TabIndex = 210
        '
        'tabWiPwr
        '
        Me.tabWiPwr.Controls.Add(Me.chkUVLODependentOnCHGOK)
        Me.tabWiPwr.Controls.Add(Me.chkChargeFunctionEnabled)
        Me.tabWiPwr.Controls.Add(Me.chkAICLEnableControl)
        Me.tabWiPwr.Controls.Add(Me.pnlZINICLEnable)
        Me.tabWiPwr.Controls.Add(Me.pnlDCINWiPwrIRQSelect)
        Me.tabWiPwr.Controls.Add(Me.chkWiPwrResetEnabled)
        Me.tabWiPwr.Controls.Add(Me.pnlChgOKControl)
        Me.tabWiPwr.Controls.Add(Me.chkWiPwrBuckHoldOffModeEnabled)
        Me.tabWiPwr.Controls.Add(Me.pnlWiPwrIRQTimer)
        Me.tabWiPwr.Location = New System.Drawing.Point(4, 44)
        Me.tabWiPwr.Name = "tabWiPwr"
        Me.tabWiPwr.Size = New System.Drawing.Size(788, 518)
        Me.tabWiPwr.TabIndex = 26
        Me.tabWiPwr.Text = "WiPower"
        Me.tabWiPwr.UseVisualStyleBackColor = True
        '
        'chkUVLODependentOnCHGOK
        '
        Me.chkUVLODependentOnCHGOK.AutoSize = True
        Me.chkUVLODependentOnCHGOK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUVLODependentOnCHGOK.ForeColor = System.Drawing.Color.Blue
        Me.chkUVLODependentOnCHGOK.HiddenInGUI = False
        Me.chkUVLODependentOnCHGOK.SettingIndex = 0
        Me.chkUVLODependentOnCHGOK.InversePolarity = False
        Me.chkUVLODependentOnCHGOK.Location = New System.Drawing.Point(452, 138)
        Me.chkUVLODependentOnCHGOK.Name = "chkUVLODependentOnCHGOK"
        Me.chkUVLODependentOnCHGOK.NumOfBits = 0
        Me.chkUVLODependentOnCHGOK.PartFamilyList = Nothing
        Me.chkUVLODependentOnCHGOK.PartModule = Nothing
        Me.chkUVLODependentOnCHGOK.Register = CType(0, Long)
        Me.chkUVLODependentOnCHGOK.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUVLODependentOnCHGOK.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUVLODependentOnCHGOK.Size = New System.Drawing.Size(197, 17)
        Me.chkUVLODependentOnCHGOK.StartingBit = 0
        Me.chkUVLODependentOnCHGOK.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUVLODependentOnCHGOK.TabIndex = 232
        Me.chkUVLODependentOnCHGOK.Text = "UVLO Dependent On CHG_OK"
        Me.chkUVLODependentOnCHGOK.UseVisualStyleBackColor = True
        '
        'chkChargeFunctionEnabled
        '
        Me.chkChargeFunctionEnabled.AutoSize = True
        Me.chkChargeFunctionEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkChargeFunctionEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkChargeFunctionEnabled.HiddenInGUI = False
        Me.chkChargeFunctionEnabled.SettingIndex = 0
        Me.chkChargeFunctionEnabled.InversePolarity = False
        Me.chkChargeFunctionEnabled.Location = New System.Drawing.Point(452, 107)
        Me.chkChargeFunctionEnabled.Name = "chkChargeFunctionEnabled"
        Me.chkChargeFunctionEnabled.NumOfBits = 0
        Me.chkChargeFunctionEnabled.PartFamilyList = Nothing
        Me.chkChargeFunctionEnabled.PartModule = Nothing
        Me.chkChargeFunctionEnabled.Register = CType(0, Long)
        Me.chkChargeFunctionEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkChargeFunctionEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkChargeFunctionEnabled.Size = New System.Drawing.Size(229, 17)
        Me.chkChargeFunctionEnabled.StartingBit = 0
        Me.chkChargeFunctionEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkChargeFunctionEnabled.TabIndex = 206
        Me.chkChargeFunctionEnabled.Text = "WiPower CHG_OK Function Enabled"
        Me.chkChargeFunctionEnabled.UseVisualStyleBackColor = True
        '
        'chkAICLEnableControl
        '
        Me.chkAICLEnableControl.AutoSize = True
        Me.chkAICLEnableControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAICLEnableControl.ForeColor = System.Drawing.Color.Blue
        Me.chkAICLEnableControl.HiddenInGUI = False
        Me.chkAICLEnableControl.SettingIndex = 0
        Me.chkAICLEnableControl.InversePolarity = False
        Me.chkAICLEnableControl.Location = New System.Drawing.Point(452, 78)
        Me.chkAICLEnableControl.Name = "chkAICLEnableControl"
        Me.chkAICLEnableControl.NumOfBits = 0
        Me.chkAICLEnableControl.PartFamilyList = Nothing
        Me.chkAICLEnableControl.PartModule = Nothing
        Me.chkAICLEnableControl.Register = CType(0, Long)
        Me.chkAICLEnableControl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAICLEnableControl.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkAICLEnableControl.Size = New System.Drawing.Size(154, 17)
        Me.chkAICLEnableControl.StartingBit = 0
        Me.chkAICLEnableControl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAICLEnableControl.TabIndex = 220
        Me.chkAICLEnableControl.Text = "chkAICLEnableControl"
        Me.chkAICLEnableControl.UseVisualStyleBackColor = True
        '
        'pnlZINICLEnable
        '
        Me.pnlZINICLEnable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlZINICLEnable.Controls.Add(Me.optZINICLEnable0)
        Me.pnlZINICLEnable.Controls.Add(Me.Label171)
        Me.pnlZINICLEnable.Controls.Add(Me.optZINICLEnable1)
        Me.pnlZINICLEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlZINICLEnable.HiddenInGUI = False
        Me.pnlZINICLEnable.Location = New System.Drawing.Point(24, 316)
        Me.pnlZINICLEnable.Name = "pnlZINICLEnable"
        Me.pnlZINICLEnable.NumOfBits = 0
        Me.pnlZINICLEnable.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlZINICLEnable.PartFamilyList = Nothing
        Me.pnlZINICLEnable.PartModule = Nothing
        Me.pnlZINICLEnable.Register = CType(0, Long)
        Me.pnlZINICLEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlZINICLEnable.SettingIndex = 0
        Me.pnlZINICLEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlZINICLEnable.Size = New System.Drawing.Size(323, 61)
        Me.pnlZINICLEnable.StartingBit = 0
        Me.pnlZINICLEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlZINICLEnable.TabIndex = 218
        '
        'optZINICLEnable0
        '
        Me.optZINICLEnable0.AutoSize = True
        Me.optZINICLEnable0.ForeColor = System.Drawing.Color.Blue
        Me.optZINICLEnable0.HiddenInGUI = False
        Me.optZINICLEnable0.SettingIndex = 0
        Me.optZINICLEnable0.Location = New System.Drawing.Point(8, 36)
        Me.optZINICLEnable0.Name = "optZINICLEnable0"
        Me.optZINICLEnable0.NumOfBits = 0
        Me.optZINICLEnable0.PartFamilyList = Nothing
        Me.optZINICLEnable0.PartModule = Nothing
        Me.optZINICLEnable0.Register = CType(0, Long)
        Me.optZINICLEnable0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optZINICLEnable0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optZINICLEnable0.Size = New System.Drawing.Size(32, 17)
        Me.optZINICLEnable0.StartingBit = 0
        Me.optZINICLEnable0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optZINICLEnable0.TabIndex = 11
        Me.optZINICLEnable0.TabStop = True
        Me.optZINICLEnable0.Tag = "100"
        Me.optZINICLEnable0.Text = "0"
        Me.optZINICLEnable0.UseVisualStyleBackColor = True
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.LightCyan
        Me.Label171.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label171.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(3, 3)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(315, 24)
        Me.Label171.TabIndex = 8
        Me.Label171.Text = "ZIN ICL Enable Source"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optZINICLEnable1
        '
        Me.optZINICLEnable1.AutoSize = True
        Me.optZINICLEnable1.ForeColor = System.Drawing.Color.Blue
        Me.optZINICLEnable1.HiddenInGUI = False
        Me.optZINICLEnable1.SettingIndex = 0
        Me.optZINICLEnable1.Location = New System.Drawing.Point(192, 36)
        Me.optZINICLEnable1.Name = "optZINICLEnable1"
        Me.optZINICLEnable1.NumOfBits = 0
        Me.optZINICLEnable1.PartFamilyList = Nothing
        Me.optZINICLEnable1.PartModule = Nothing
        Me.optZINICLEnable1.Register = CType(0, Long)
        Me.optZINICLEnable1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optZINICLEnable1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optZINICLEnable1.Size = New System.Drawing.Size(32, 17)
        Me.optZINICLEnable1.StartingBit = 0
        Me.optZINICLEnable1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optZINICLEnable1.TabIndex = 0
        Me.optZINICLEnable1.TabStop = True
        Me.optZINICLEnable1.Tag = "200"
        Me.optZINICLEnable1.Text = "1"
        Me.optZINICLEnable1.UseVisualStyleBackColor = True
        '
        'pnlDCINWiPwrIRQSelect
        '
        Me.pnlDCINWiPwrIRQSelect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDCINWiPwrIRQSelect.Controls.Add(Me.optDCINWiPwrIRQSelect0)
        Me.pnlDCINWiPwrIRQSelect.Controls.Add(Me.Label170)
        Me.pnlDCINWiPwrIRQSelect.Controls.Add(Me.optDCINWiPwrIRQSelect1)
        Me.pnlDCINWiPwrIRQSelect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDCINWiPwrIRQSelect.HiddenInGUI = False
        Me.pnlDCINWiPwrIRQSelect.Location = New System.Drawing.Point(24, 225)
        Me.pnlDCINWiPwrIRQSelect.Name = "pnlDCINWiPwrIRQSelect"
        Me.pnlDCINWiPwrIRQSelect.NumOfBits = 0
        Me.pnlDCINWiPwrIRQSelect.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlDCINWiPwrIRQSelect.PartFamilyList = Nothing
        Me.pnlDCINWiPwrIRQSelect.PartModule = Nothing
        Me.pnlDCINWiPwrIRQSelect.Register = CType(0, Long)
        Me.pnlDCINWiPwrIRQSelect.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDCINWiPwrIRQSelect.SettingIndex = 0
        Me.pnlDCINWiPwrIRQSelect.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDCINWiPwrIRQSelect.Size = New System.Drawing.Size(323, 63)
        Me.pnlDCINWiPwrIRQSelect.StartingBit = 0
        Me.pnlDCINWiPwrIRQSelect.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDCINWiPwrIRQSelect.TabIndex = 217
        '
        'optDCINWiPwrIRQSelect0
        '
        Me.optDCINWiPwrIRQSelect0.AutoSize = True
        Me.optDCINWiPwrIRQSelect0.ForeColor = System.Drawing.Color.Blue
        Me.optDCINWiPwrIRQSelect0.HiddenInGUI = False
        Me.optDCINWiPwrIRQSelect0.SettingIndex = 0
        Me.optDCINWiPwrIRQSelect0.Location = New System.Drawing.Point(8, 36)
        Me.optDCINWiPwrIRQSelect0.Name = "optDCINWiPwrIRQSelect0"
        Me.optDCINWiPwrIRQSelect0.NumOfBits = 0
        Me.optDCINWiPwrIRQSelect0.PartFamilyList = Nothing
        Me.optDCINWiPwrIRQSelect0.PartModule = Nothing
        Me.optDCINWiPwrIRQSelect0.Register = CType(0, Long)
        Me.optDCINWiPwrIRQSelect0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINWiPwrIRQSelect0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCINWiPwrIRQSelect0.Size = New System.Drawing.Size(32, 17)
        Me.optDCINWiPwrIRQSelect0.StartingBit = 0
        Me.optDCINWiPwrIRQSelect0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINWiPwrIRQSelect0.TabIndex = 11
        Me.optDCINWiPwrIRQSelect0.TabStop = True
        Me.optDCINWiPwrIRQSelect0.Tag = "100"
        Me.optDCINWiPwrIRQSelect0.Text = "0"
        Me.optDCINWiPwrIRQSelect0.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.LightCyan
        Me.Label170.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label170.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(3, 3)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(315, 24)
        Me.Label170.TabIndex = 8
        Me.Label170.Text = "DCIN Wipwr irq select"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCINWiPwrIRQSelect1
        '
        Me.optDCINWiPwrIRQSelect1.AutoSize = True
        Me.optDCINWiPwrIRQSelect1.ForeColor = System.Drawing.Color.Blue
        Me.optDCINWiPwrIRQSelect1.HiddenInGUI = False
        Me.optDCINWiPwrIRQSelect1.SettingIndex = 0
        Me.optDCINWiPwrIRQSelect1.Location = New System.Drawing.Point(192, 36)
        Me.optDCINWiPwrIRQSelect1.Name = "optDCINWiPwrIRQSelect1"
        Me.optDCINWiPwrIRQSelect1.NumOfBits = 0
        Me.optDCINWiPwrIRQSelect1.PartFamilyList = Nothing
        Me.optDCINWiPwrIRQSelect1.PartModule = Nothing
        Me.optDCINWiPwrIRQSelect1.Register = CType(0, Long)
        Me.optDCINWiPwrIRQSelect1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDCINWiPwrIRQSelect1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDCINWiPwrIRQSelect1.Size = New System.Drawing.Size(32, 17)
        Me.optDCINWiPwrIRQSelect1.StartingBit = 0
        Me.optDCINWiPwrIRQSelect1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDCINWiPwrIRQSelect1.TabIndex = 0
        Me.optDCINWiPwrIRQSelect1.TabStop = True
        Me.optDCINWiPwrIRQSelect1.Tag = "200"
        Me.optDCINWiPwrIRQSelect1.Text = "1"
        Me.optDCINWiPwrIRQSelect1.UseVisualStyleBackColor = True
        '
        'chkWiPwrResetEnabled
        '
        Me.chkWiPwrResetEnabled.AutoSize = True
        Me.chkWiPwrResetEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWiPwrResetEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkWiPwrResetEnabled.HiddenInGUI = False
        Me.chkWiPwrResetEnabled.SettingIndex = 0
        Me.chkWiPwrResetEnabled.InversePolarity = False
        Me.chkWiPwrResetEnabled.Location = New System.Drawing.Point(452, 49)
        Me.chkWiPwrResetEnabled.Name = "chkWiPwrResetEnabled"
        Me.chkWiPwrResetEnabled.NumOfBits = 0
        Me.chkWiPwrResetEnabled.PartFamilyList = Nothing
        Me.chkWiPwrResetEnabled.PartModule = Nothing
        Me.chkWiPwrResetEnabled.Register = CType(0, Long)
        Me.chkWiPwrResetEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkWiPwrResetEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkWiPwrResetEnabled.Size = New System.Drawing.Size(158, 17)
        Me.chkWiPwrResetEnabled.StartingBit = 0
        Me.chkWiPwrResetEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkWiPwrResetEnabled.TabIndex = 216
        Me.chkWiPwrResetEnabled.Text = "chkWiPwrResetEnabled"
        Me.chkWiPwrResetEnabled.UseVisualStyleBackColor = True
        '
        'pnlChgOKControl
        '
        Me.pnlChgOKControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlChgOKControl.Controls.Add(Me.optChgOKControl0)
        Me.pnlChgOKControl.Controls.Add(Me.Label169)
        Me.pnlChgOKControl.Controls.Add(Me.optChgOKControl1)
        Me.pnlChgOKControl.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlChgOKControl.HiddenInGUI = False
        Me.pnlChgOKControl.Location = New System.Drawing.Point(24, 135)
        Me.pnlChgOKControl.Name = "pnlChgOKControl"
        Me.pnlChgOKControl.NumOfBits = 0
        Me.pnlChgOKControl.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlChgOKControl.PartFamilyList = Nothing
        Me.pnlChgOKControl.PartModule = Nothing
        Me.pnlChgOKControl.Register = CType(0, Long)
        Me.pnlChgOKControl.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlChgOKControl.SettingIndex = 0
        Me.pnlChgOKControl.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlChgOKControl.Size = New System.Drawing.Size(323, 63)
        Me.pnlChgOKControl.StartingBit = 0
        Me.pnlChgOKControl.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlChgOKControl.TabIndex = 215
        '
        'optChgOKControl0
        '
        Me.optChgOKControl0.AutoSize = True
        Me.optChgOKControl0.ForeColor = System.Drawing.Color.Blue
        Me.optChgOKControl0.HiddenInGUI = False
        Me.optChgOKControl0.SettingIndex = 0
        Me.optChgOKControl0.Location = New System.Drawing.Point(8, 36)
        Me.optChgOKControl0.Name = "optChgOKControl0"
        Me.optChgOKControl0.NumOfBits = 0
        Me.optChgOKControl0.PartFamilyList = Nothing
        Me.optChgOKControl0.PartModule = Nothing
        Me.optChgOKControl0.Register = CType(0, Long)
        Me.optChgOKControl0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChgOKControl0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChgOKControl0.Size = New System.Drawing.Size(32, 17)
        Me.optChgOKControl0.StartingBit = 0
        Me.optChgOKControl0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChgOKControl0.TabIndex = 11
        Me.optChgOKControl0.TabStop = True
        Me.optChgOKControl0.Tag = "100"
        Me.optChgOKControl0.Text = "0"
        Me.optChgOKControl0.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.LightCyan
        Me.Label169.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label169.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.Location = New System.Drawing.Point(3, 3)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(315, 24)
        Me.Label169.TabIndex = 8
        Me.Label169.Text = "CHG_OK Controlled By HW SW"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optChgOKControl1
        '
        Me.optChgOKControl1.AutoSize = True
        Me.optChgOKControl1.ForeColor = System.Drawing.Color.Blue
        Me.optChgOKControl1.HiddenInGUI = False
        Me.optChgOKControl1.SettingIndex = 0
        Me.optChgOKControl1.Location = New System.Drawing.Point(192, 36)
        Me.optChgOKControl1.Name = "optChgOKControl1"
        Me.optChgOKControl1.NumOfBits = 0
        Me.optChgOKControl1.PartFamilyList = Nothing
        Me.optChgOKControl1.PartModule = Nothing
        Me.optChgOKControl1.Register = CType(0, Long)
        Me.optChgOKControl1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optChgOKControl1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optChgOKControl1.Size = New System.Drawing.Size(32, 17)
        Me.optChgOKControl1.StartingBit = 0
        Me.optChgOKControl1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optChgOKControl1.TabIndex = 0
        Me.optChgOKControl1.TabStop = True
        Me.optChgOKControl1.Tag = "200"
        Me.optChgOKControl1.Text = "1"
        Me.optChgOKControl1.UseVisualStyleBackColor = True
        '
        'chkWiPwrBuckHoldOffModeEnabled
        '
        Me.chkWiPwrBuckHoldOffModeEnabled.AutoSize = True
        Me.chkWiPwrBuckHoldOffModeEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWiPwrBuckHoldOffModeEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkWiPwrBuckHoldOffModeEnabled.HiddenInGUI = False
        Me.chkWiPwrBuckHoldOffModeEnabled.SettingIndex = 0
        Me.chkWiPwrBuckHoldOffModeEnabled.InversePolarity = False
        Me.chkWiPwrBuckHoldOffModeEnabled.Location = New System.Drawing.Point(452, 21)
    End Sub

End Class
