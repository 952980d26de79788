Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        'Label247
        '
        Label247.Dock = System.Windows.Forms.DockStyle.Top
        Label247.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label247.ForeColor = System.Drawing.Color.Blue
        Label247.Location = New System.Drawing.Point(3, 3)
        Label247.Name = "Label247"
        Label247.Size = New System.Drawing.Size(260, 24)
        Label247.TabIndex = 8
        Label247.Text = "optStepChargingUpdateFailTimeout0"
        Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optStepChargingUpdateFailTimeout2
        '
        optStepChargingUpdateFailTimeout2.AutoSize = True
        optStepChargingUpdateFailTimeout2.ForeColor = System.Drawing.Color.Blue
        optStepChargingUpdateFailTimeout2.HiddenInGUI = False
        optStepChargingUpdateFailTimeout2.SettingIndex = 0
        optStepChargingUpdateFailTimeout2.Location = New System.Drawing.Point(152, 30)
        optStepChargingUpdateFailTimeout2.Name = "optStepChargingUpdateFailTimeout2"
        optStepChargingUpdateFailTimeout2.NumOfBits = 0
        optStepChargingUpdateFailTimeout2.PartFamilyList = Nothing
        optStepChargingUpdateFailTimeout2.PartModule = Nothing
        optStepChargingUpdateFailTimeout2.Register = CType(0, Long)
        optStepChargingUpdateFailTimeout2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingUpdateFailTimeout2.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingUpdateFailTimeout2.Size = New System.Drawing.Size(32, 17)
        optStepChargingUpdateFailTimeout2.StartingBit = 0
        optStepChargingUpdateFailTimeout2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingUpdateFailTimeout2.TabIndex = 1
        optStepChargingUpdateFailTimeout2.TabStop = True
        optStepChargingUpdateFailTimeout2.Tag = "300"
        optStepChargingUpdateFailTimeout2.Text = "2"
        optStepChargingUpdateFailTimeout2.UseVisualStyleBackColor = True
        '
        'optStepChargingUpdateFailTimeout1
        '
        optStepChargingUpdateFailTimeout1.AutoSize = True
        optStepChargingUpdateFailTimeout1.ForeColor = System.Drawing.Color.Blue
        optStepChargingUpdateFailTimeout1.HiddenInGUI = False
        optStepChargingUpdateFailTimeout1.SettingIndex = 0
        optStepChargingUpdateFailTimeout1.Location = New System.Drawing.Point(8, 53)
        optStepChargingUpdateFailTimeout1.Name = "optStepChargingUpdateFailTimeout1"
        optStepChargingUpdateFailTimeout1.NumOfBits = 0
        optStepChargingUpdateFailTimeout1.PartFamilyList = Nothing
        optStepChargingUpdateFailTimeout1.PartModule = Nothing
        optStepChargingUpdateFailTimeout1.Register = CType(0, Long)
        optStepChargingUpdateFailTimeout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingUpdateFailTimeout1.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingUpdateFailTimeout1.Size = New System.Drawing.Size(32, 17)
        optStepChargingUpdateFailTimeout1.StartingBit = 0
        optStepChargingUpdateFailTimeout1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingUpdateFailTimeout1.TabIndex = 0
        optStepChargingUpdateFailTimeout1.TabStop = True
        optStepChargingUpdateFailTimeout1.Tag = "200"
        optStepChargingUpdateFailTimeout1.Text = "1"
        optStepChargingUpdateFailTimeout1.UseVisualStyleBackColor = True
        '
        'pnlStepChargingMode
        '
        pnlStepChargingMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlStepChargingMode.Controls.Add(optStepChargingMode0)
        pnlStepChargingMode.Controls.Add(Label245)
        pnlStepChargingMode.Controls.Add(optStepChargingMode1)
        pnlStepChargingMode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pnlStepChargingMode.HiddenInGUI = False
        pnlStepChargingMode.Location = New System.Drawing.Point(12, 122)
        pnlStepChargingMode.Name = "pnlStepChargingMode"
        pnlStepChargingMode.NumOfBits = 0
        pnlStepChargingMode.Padding = New System.Windows.Forms.Padding(3)
        pnlStepChargingMode.PartFamilyList = Nothing
        pnlStepChargingMode.PartModule = Nothing
        pnlStepChargingMode.Register = CType(0, Long)
        pnlStepChargingMode.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        pnlStepChargingMode.SettingIndex = 0
        pnlStepChargingMode.SettingType = clsBadgerMain.SettingType.Configuration
        pnlStepChargingMode.Size = New System.Drawing.Size(268, 83)
        pnlStepChargingMode.StartingBit = 0
        pnlStepChargingMode.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        pnlStepChargingMode.TabIndex = 211
        '
        'optStepChargingMode0
        '
        optStepChargingMode0.AutoSize = True
        optStepChargingMode0.ForeColor = System.Drawing.Color.Blue
        optStepChargingMode0.HiddenInGUI = False
        optStepChargingMode0.SettingIndex = 0
        optStepChargingMode0.Location = New System.Drawing.Point(8, 32)
        optStepChargingMode0.Name = "optStepChargingMode0"
        optStepChargingMode0.NumOfBits = 0
        optStepChargingMode0.PartFamilyList = Nothing
        optStepChargingMode0.PartModule = Nothing
        optStepChargingMode0.Register = CType(0, Long)
        optStepChargingMode0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingMode0.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingMode0.Size = New System.Drawing.Size(32, 17)
        optStepChargingMode0.StartingBit = 0
        optStepChargingMode0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingMode0.TabIndex = 11
        optStepChargingMode0.TabStop = True
        optStepChargingMode0.Tag = "100"
        optStepChargingMode0.Text = "0"
        optStepChargingMode0.UseVisualStyleBackColor = True
        '
        'Label245
        '
        Label245.BackColor = System.Drawing.Color.LightCyan
        Label245.Dock = System.Windows.Forms.DockStyle.Top
        Label245.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label245.ForeColor = System.Drawing.Color.Blue
        Label245.Location = New System.Drawing.Point(3, 3)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(260, 24)
        Label245.TabIndex = 8
        Label245.Text = "optStepChargingMode0"
        Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optStepChargingMode1
        '
        optStepChargingMode1.AutoSize = True
        optStepChargingMode1.ForeColor = System.Drawing.Color.Blue
        optStepChargingMode1.HiddenInGUI = False
        optStepChargingMode1.SettingIndex = 0
        optStepChargingMode1.Location = New System.Drawing.Point(8, 55)
        optStepChargingMode1.Name = "optStepChargingMode1"
        optStepChargingMode1.NumOfBits = 0
        optStepChargingMode1.PartFamilyList = Nothing
        optStepChargingMode1.PartModule = Nothing
        optStepChargingMode1.Register = CType(0, Long)
        optStepChargingMode1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingMode1.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingMode1.Size = New System.Drawing.Size(32, 17)
        optStepChargingMode1.StartingBit = 0
        optStepChargingMode1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingMode1.TabIndex = 0
        optStepChargingMode1.TabStop = True
        optStepChargingMode1.Tag = "200"
        optStepChargingMode1.Text = "1"
        optStepChargingMode1.UseVisualStyleBackColor = True
        '
        'pnlStepChargingSOCFailOption
        '
        pnlStepChargingSOCFailOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlStepChargingSOCFailOption.Controls.Add(optStepChargingSOCFailOption0)
        pnlStepChargingSOCFailOption.Controls.Add(Label244)
        pnlStepChargingSOCFailOption.Controls.Add(optStepChargingSOCFailOption1)
        pnlStepChargingSOCFailOption.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pnlStepChargingSOCFailOption.HiddenInGUI = False
        pnlStepChargingSOCFailOption.Location = New System.Drawing.Point(12, 223)
        pnlStepChargingSOCFailOption.Name = "pnlStepChargingSOCFailOption"
        pnlStepChargingSOCFailOption.NumOfBits = 0
        pnlStepChargingSOCFailOption.Padding = New System.Windows.Forms.Padding(3)
        pnlStepChargingSOCFailOption.PartFamilyList = Nothing
        pnlStepChargingSOCFailOption.PartModule = Nothing
        pnlStepChargingSOCFailOption.Register = CType(0, Long)
        pnlStepChargingSOCFailOption.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        pnlStepChargingSOCFailOption.SettingIndex = 0
        pnlStepChargingSOCFailOption.SettingType = clsBadgerMain.SettingType.Configuration
        pnlStepChargingSOCFailOption.Size = New System.Drawing.Size(268, 57)
        pnlStepChargingSOCFailOption.StartingBit = 0
        pnlStepChargingSOCFailOption.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        pnlStepChargingSOCFailOption.TabIndex = 210
        '
        'optStepChargingSOCFailOption0
        '
        optStepChargingSOCFailOption0.AutoSize = True
        optStepChargingSOCFailOption0.ForeColor = System.Drawing.Color.Blue
        optStepChargingSOCFailOption0.HiddenInGUI = False
        optStepChargingSOCFailOption0.SettingIndex = 0
        optStepChargingSOCFailOption0.Location = New System.Drawing.Point(8, 32)
        optStepChargingSOCFailOption0.Name = "optStepChargingSOCFailOption0"
        optStepChargingSOCFailOption0.NumOfBits = 0
        optStepChargingSOCFailOption0.PartFamilyList = Nothing
        optStepChargingSOCFailOption0.PartModule = Nothing
        optStepChargingSOCFailOption0.Register = CType(0, Long)
        optStepChargingSOCFailOption0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingSOCFailOption0.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingSOCFailOption0.Size = New System.Drawing.Size(32, 17)
        optStepChargingSOCFailOption0.StartingBit = 0
        optStepChargingSOCFailOption0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingSOCFailOption0.TabIndex = 11
        optStepChargingSOCFailOption0.TabStop = True
        optStepChargingSOCFailOption0.Tag = "100"
        optStepChargingSOCFailOption0.Text = "0"
        optStepChargingSOCFailOption0.UseVisualStyleBackColor = True
        '
        'Label244
        '
        Label244.BackColor = System.Drawing.Color.LightCyan
        Label244.Dock = System.Windows.Forms.DockStyle.Top
        Label244.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label244.ForeColor = System.Drawing.Color.Blue
        Label244.Location = New System.Drawing.Point(3, 3)
        Label244.Name = "Label244"
        Label244.Size = New System.Drawing.Size(260, 24)
        Label244.TabIndex = 8
        Label244.Text = "pnlStepChargingSOCFailOption"
        Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optStepChargingSOCFailOption1
        '
        optStepChargingSOCFailOption1.AutoSize = True
        optStepChargingSOCFailOption1.ForeColor = System.Drawing.Color.Blue
        optStepChargingSOCFailOption1.HiddenInGUI = False
        optStepChargingSOCFailOption1.SettingIndex = 0
        optStepChargingSOCFailOption1.Location = New System.Drawing.Point(139, 32)
        optStepChargingSOCFailOption1.Name = "optStepChargingSOCFailOption1"
        optStepChargingSOCFailOption1.NumOfBits = 0
        optStepChargingSOCFailOption1.PartFamilyList = Nothing
        optStepChargingSOCFailOption1.PartModule = Nothing
        optStepChargingSOCFailOption1.Register = CType(0, Long)
        optStepChargingSOCFailOption1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingSOCFailOption1.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingSOCFailOption1.Size = New System.Drawing.Size(32, 17)
        optStepChargingSOCFailOption1.StartingBit = 0
        optStepChargingSOCFailOption1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingSOCFailOption1.TabIndex = 0
        optStepChargingSOCFailOption1.TabStop = True
        optStepChargingSOCFailOption1.Tag = "200"
        optStepChargingSOCFailOption1.Text = "1"
        optStepChargingSOCFailOption1.UseVisualStyleBackColor = True
        '
        'pnlStepChargingSource
        '
        pnlStepChargingSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        pnlStepChargingSource.Controls.Add(optStepChargingSource0)
        pnlStepChargingSource.Controls.Add(Label246)
        pnlStepChargingSource.Controls.Add(optStepChargingSource1)
        pnlStepChargingSource.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pnlStepChargingSource.HiddenInGUI = False
        pnlStepChargingSource.Location = New System.Drawing.Point(12, 50)
        pnlStepChargingSource.Name = "pnlStepChargingSource"
        pnlStepChargingSource.NumOfBits = 0
        pnlStepChargingSource.Padding = New System.Windows.Forms.Padding(3)
        pnlStepChargingSource.PartFamilyList = Nothing
        pnlStepChargingSource.PartModule = Nothing
        pnlStepChargingSource.Register = CType(0, Long)
        pnlStepChargingSource.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        pnlStepChargingSource.SettingIndex = 0
        pnlStepChargingSource.SettingType = clsBadgerMain.SettingType.Configuration
        pnlStepChargingSource.Size = New System.Drawing.Size(268, 57)
        pnlStepChargingSource.StartingBit = 0
        pnlStepChargingSource.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        pnlStepChargingSource.TabIndex = 212
        '
        'optStepChargingSource0
        '
        optStepChargingSource0.AutoSize = True
        optStepChargingSource0.ForeColor = System.Drawing.Color.Blue
        optStepChargingSource0.HiddenInGUI = False
        optStepChargingSource0.SettingIndex = 0
        optStepChargingSource0.Location = New System.Drawing.Point(8, 30)
        optStepChargingSource0.Name = "optStepChargingSource0"
        optStepChargingSource0.NumOfBits = 0
        optStepChargingSource0.PartFamilyList = Nothing
        optStepChargingSource0.PartModule = Nothing
        optStepChargingSource0.Register = CType(0, Long)
        optStepChargingSource0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingSource0.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingSource0.Size = New System.Drawing.Size(32, 17)
        optStepChargingSource0.StartingBit = 0
        optStepChargingSource0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingSource0.TabIndex = 11
        optStepChargingSource0.TabStop = True
        optStepChargingSource0.Tag = "100"
        optStepChargingSource0.Text = "0"
        optStepChargingSource0.UseVisualStyleBackColor = True
        '
        'Label246
        '
        Label246.BackColor = System.Drawing.Color.LightCyan
        Label246.Dock = System.Windows.Forms.DockStyle.Top
        Label246.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label246.ForeColor = System.Drawing.Color.Blue
        Label246.Location = New System.Drawing.Point(3, 3)
        Label246.Name = "Label246"
        Label246.Size = New System.Drawing.Size(260, 24)
        Label246.TabIndex = 8
        Label246.Text = "optStepChargingSource0"
        Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optStepChargingSource1
        '
        optStepChargingSource1.AutoSize = True
        optStepChargingSource1.ForeColor = System.Drawing.Color.Blue
        optStepChargingSource1.HiddenInGUI = False
        optStepChargingSource1.SettingIndex = 0
        optStepChargingSource1.Location = New System.Drawing.Point(139, 30)
        optStepChargingSource1.Name = "optStepChargingSource1"
        optStepChargingSource1.NumOfBits = 0
        optStepChargingSource1.PartFamilyList = Nothing
        optStepChargingSource1.PartModule = Nothing
        optStepChargingSource1.Register = CType(0, Long)
        optStepChargingSource1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optStepChargingSource1.SettingType = clsBadgerMain.SettingType.Configuration
        optStepChargingSource1.Size = New System.Drawing.Size(32, 17)
        optStepChargingSource1.StartingBit = 0
        optStepChargingSource1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optStepChargingSource1.TabIndex = 0
        optStepChargingSource1.TabStop = True
        optStepChargingSource1.Tag = "200"
        optStepChargingSource1.Text = "1"
        optStepChargingSource1.UseVisualStyleBackColor = True
        '
        'tabInputControl
        '
        tabInputControl.BackColor = System.Drawing.Color.White
        tabInputControl.Controls.Add(chkAICLRerunEnabled)
        tabInputControl.Controls.Add(Me.TabControl1)
        tabInputControl.Controls.Add(pnlInputPriority)
        tabInputControl.Location = New System.Drawing.Point(4, 44)
        tabInputControl.Name = "tabInputControl"
        tabInputControl.Size = New System.Drawing.Size(788, 518)
        tabInputControl.TabIndex = 9
        tabInputControl.Text = "Input Control"
        tabInputControl.UseVisualStyleBackColor = True
        '
        'chkAICLRerunEnabled
        '
        chkAICLRerunEnabled.AutoSize = True
        chkAICLRerunEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkAICLRerunEnabled.ForeColor = System.Drawing.Color.Blue
        chkAICLRerunEnabled.HiddenInGUI = False
        chkAICLRerunEnabled.SettingIndex = 0
        chkAICLRerunEnabled.InversePolarity = False
        chkAICLRerunEnabled.Location = New System.Drawing.Point(338, 40)
        chkAICLRerunEnabled.Name = "chkAICLRerunEnabled"
        chkAICLRerunEnabled.NumOfBits = 0
        chkAICLRerunEnabled.PartFamilyList = Nothing
        chkAICLRerunEnabled.PartModule = Nothing
        chkAICLRerunEnabled.Register = CType(0, Long)
        chkAICLRerunEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        chkAICLRerunEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        chkAICLRerunEnabled.Size = New System.Drawing.Size(153, 17)
        chkAICLRerunEnabled.StartingBit = 0
        chkAICLRerunEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        chkAICLRerunEnabled.TabIndex = 223
        chkAICLRerunEnabled.Text = "chkAICLRerunEnabled"
        chkAICLRerunEnabled.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabControl1.Location = New System.Drawing.Point(7, 154)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New System.Drawing.Size(775, 357)
        TabControl1.TabIndex = 205
        '
        'TabPage1
        '
        TabPage1.Controls.Add(chkAICLStartsAtICL_MAX)
        TabPage1.Controls.Add(chkDCINADCEnable)
        TabPage1.Controls.Add(chkAICLEntersSuspendOnICL_MIN)
        TabPage1.Controls.Add(chkDCRerunEnabled)
        TabPage1.Controls.Add(grpOutputSettings)
        TabPage1.Controls.Add(pnlWiPwrICL)
        TabPage1.Controls.Add(pnlDCINAICLStart)
        TabPage1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage1.Location = New System.Drawing.Point(4, 22)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New System.Windows.Forms.Padding(3)
        TabPage1.Size = New System.Drawing.Size(767, 331)
        TabPage1.TabIndex = 0
        TabPage1.Text = "DCIN Settings"
        TabPage1.UseVisualStyleBackColor = True
        '
        'chkAICLStartsAtICL_MAX
        '
        chkAICLStartsAtICL_MAX.AutoSize = True
        chkAICLStartsAtICL_MAX.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkAICLStartsAtICL_MAX.ForeColor = System.Drawing.Color.Blue
        chkAICLStartsAtICL_MAX.HiddenInGUI = False
        chkAICLStartsAtICL_MAX.SettingIndex = 0
        chkAICLStartsAtICL_MAX.InversePolarity = False
        chkAICLStartsAtICL_MAX.Location = New System.Drawing.Point(6, 231)
        chkAICLStartsAtICL_MAX.Name = "chkAICLStartsAtICL_MAX"
        chkAICLStartsAtICL_MAX.NumOfBits = 0
        chkAICLStartsAtICL_MAX.PartFamilyList = Nothing
        chkAICLStartsAtICL_MAX.PartModule = Nothing
        chkAICLStartsAtICL_MAX.Register = CType(0, Long)
        chkAICLStartsAtICL_MAX.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        chkAICLStartsAtICL_MAX.SettingType = clsBadgerMain.SettingType.Configuration
        chkAICLStartsAtICL_MAX.Size = New System.Drawing.Size(172, 17)
        chkAICLStartsAtICL_MAX.StartingBit = 0
        chkAICLStartsAtICL_MAX.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        chkAICLStartsAtICL_MAX.TabIndex = 219
        chkAICLStartsAtICL_MAX.Text = "chkAICLStartsAtICL_MAX"
        chkAICLStartsAtICL_MAX.UseVisualStyleBackColor = True
        '
        'chkDCINADCEnable
        '
        chkDCINADCEnable.AutoSize = True
        chkDCINADCEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDCINADCEnable.ForeColor = System.Drawing.Color.Blue
        chkDCINADCEnable.HiddenInGUI = False
        chkDCINADCEnable.SettingIndex = 0
        chkDCINADCEnable.InversePolarity = False
        chkDCINADCEnable.Location = New System.Drawing.Point(495, 231)
        chkDCINADCEnable.Name = "chkDCINADCEnable"
        chkDCINADCEnable.NumOfBits = 0
        chkDCINADCEnable.PartFamilyList = Nothing
        chkDCINADCEnable.PartModule = Nothing
        chkDCINADCEnable.Register = CType(0, Long)
        chkDCINADCEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        chkDCINADCEnable.SettingType = clsBadgerMain.SettingType.Configuration
        chkDCINADCEnable.Size = New System.Drawing.Size(141, 17)
        chkDCINADCEnable.StartingBit = 0
        chkDCINADCEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        chkDCINADCEnable.TabIndex = 220
        chkDCINADCEnable.Text = "chkDCINADCEnable"
        chkDCINADCEnable.UseVisualStyleBackColor = True
        '
        'chkAICLEntersSuspendOnICL_MIN
        '
        chkAICLEntersSuspendOnICL_MIN.AutoSize = True
        chkAICLEntersSuspendOnICL_MIN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkAICLEntersSuspendOnICL_MIN.ForeColor = System.Drawing.Color.Blue
        chkAICLEntersSuspendOnICL_MIN.HiddenInGUI = False
        chkAICLEntersSuspendOnICL_MIN.SettingIndex = 0
        chkAICLEntersSuspendOnICL_MIN.InversePolarity = False
        chkAICLEntersSuspendOnICL_MIN.Location = New System.Drawing.Point(6, 295)
        chkAICLEntersSuspendOnICL_MIN.Name = "chkAICLEntersSuspendOnICL_MIN"
        chkAICLEntersSuspendOnICL_MIN.NumOfBits = 0
        chkAICLEntersSuspendOnICL_MIN.PartFamilyList = Nothing
        chkAICLEntersSuspendOnICL_MIN.PartModule = Nothing
        chkAICLEntersSuspendOnICL_MIN.Register = CType(0, Long)
        chkAICLEntersSuspendOnICL_MIN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        chkAICLEntersSuspendOnICL_MIN.SettingType = clsBadgerMain.SettingType.Configuration
        chkAICLEntersSuspendOnICL_MIN.Size = New System.Drawing.Size(224, 17)
        chkAICLEntersSuspendOnICL_MIN.StartingBit = 0
        chkAICLEntersSuspendOnICL_MIN.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        chkAICLEntersSuspendOnICL_MIN.TabIndex = 217
        chkAICLEntersSuspendOnICL_MIN.Text = "chkAICLEntersSuspendOnICL_MIN"
        chkAICLEntersSuspendOnICL_MIN.UseVisualStyleBackColor = True
        '
        'chkDCRerunEnabled
        '
        chkDCRerunEnabled.Anchor = System.Windows.Forms.AnchorStyles.Left
        chkDCRerunEnabled.AutoSize = True
        chkDCRerunEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDCRerunEnabled.ForeColor = System.Drawing.Color.Blue
        chkDCRerunEnabled.HiddenInGUI = False
        chkDCRerunEnabled.SettingIndex = 0
        chkDCRerunEnabled.InversePolarity = False
        chkDCRerunEnabled.Location = New System.Drawing.Point(495, 261)
        chkDCRerunEnabled.Name = "chkDCRerunEnabled"
        chkDCRerunEnabled.NumOfBits = 0
        chkDCRerunEnabled.PartFamilyList = Nothing
        chkDCRerunEnabled.PartModule = Nothing
        chkDCRerunEnabled.Register = CType(0, Long)
        chkDCRerunEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        chkDCRerunEnabled.SettingType = clsBadgerMain.SettingType.Configuration
        chkDCRerunEnabled.Size = New System.Drawing.Size(143, 17)
        chkDCRerunEnabled.StartingBit = 0
        chkDCRerunEnabled.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        chkDCRerunEnabled.TabIndex = 218
        chkDCRerunEnabled.Text = "chkDCRerunEnabled"
        chkDCRerunEnabled.UseVisualStyleBackColor = True
        '
        'grpOutputSettings
        '
        grpOutputSettings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        grpOutputSettings.Controls.Add(cboDCINICL)
        grpOutputSettings.Controls.Add(chkEnableDCINAICL)
        grpOutputSettings.Controls.Add(lblDCINICL)
        grpOutputSettings.Controls.Add(Label51)
        grpOutputSettings.Controls.Add(pnlDCINAdapterAllowance)
        grpOutputSettings.Controls.Add(pnlDCIN5VAICLThreshold)
        grpOutputSettings.Controls.Add(pnlDCIN59AICLThreshold)
        grpOutputSettings.Location = New System.Drawing.Point(6, 6)
        grpOutputSettings.Name = "grpOutputSettings"
        grpOutputSettings.Padding = New System.Windows.Forms.Padding(3)
        grpOutputSettings.Size = New System.Drawing.Size(479, 206)
        grpOutputSettings.TabIndex = 194
        '
        'cboDCINICL
        '
        cboDCINICL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cboDCINICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cboDCINICL.ForeColor = System.Drawing.Color.Blue
        cboDCINICL.FormattingEnabled = True
        cboDCINICL.HiddenInGUI = False
        cboDCINICL.SettingIndex = 0
        cboDCINICL.Location = New System.Drawing.Point(377, 30)
        cboDCINICL.Name = "cboDCINICL"
        cboDCINICL.NumOfBits = 0
        cboDCINICL.PartFamilyList = Nothing
        cboDCINICL.PartModule = Nothing
        cboDCINICL.Register = CType(0, Long)
        cboDCINICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        cboDCINICL.SettingType = clsBadgerMain.SettingType.Configuration
        cboDCINICL.Size = New System.Drawing.Size(94, 21)
        cboDCINICL.StartingBit = 0
        cboDCINICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        cboDCINICL.TabIndex = 164
        '
        'chkEnableDCINAICL
        '
        chkEnableDCINAICL.AutoSize = True
        chkEnableDCINAICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkEnableDCINAICL.ForeColor = System.Drawing.Color.Blue
        chkEnableDCINAICL.HiddenInGUI = False
        chkEnableDCINAICL.SettingIndex = 0
        chkEnableDCINAICL.InversePolarity = False
        chkEnableDCINAICL.Location = New System.Drawing.Point(10, 33)
        chkEnableDCINAICL.Name = "chkEnableDCINAICL"
        chkEnableDCINAICL.NumOfBits = 0
        chkEnableDCINAICL.PartFamilyList = Nothing
        chkEnableDCINAICL.PartModule = Nothing
        chkEnableDCINAICL.Register = CType(0, Long)
        chkEnableDCINAICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        chkEnableDCINAICL.SettingType = clsBadgerMain.SettingType.Configuration
        chkEnableDCINAICL.Size = New System.Drawing.Size(131, 17)
        chkEnableDCINAICL.StartingBit = 0
        chkEnableDCINAICL.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        chkEnableDCINAICL.TabIndex = 185
        chkEnableDCINAICL.Text = "Enable DCIN AICL"
        chkEnableDCINAICL.UseVisualStyleBackColor = True
        '
        'lblDCINICL
        '
        lblDCINICL.AutoSize = True
        lblDCINICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblDCINICL.ForeColor = System.Drawing.Color.Blue
        lblDCINICL.Location = New System.Drawing.Point(230, 33)
        lblDCINICL.Name = "lblDCINICL"
        lblDCINICL.Size = New System.Drawing.Size(116, 13)
        lblDCINICL.TabIndex = 165
        lblDCINICL.Text = "Input Current Limit"
        '
        'Label51
        '
        Label51.BackColor = System.Drawing.Color.LightCyan
        Label51.Dock = System.Windows.Forms.DockStyle.Top
        Label51.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.ForeColor = System.Drawing.Color.Blue
        Label51.Location = New System.Drawing.Point(3, 3)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(471, 24)
        Label51.TabIndex = 8
        Label51.Text = "DCIN Settings"
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlDCINAdapterAllowance
        '
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance8)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance6)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance4)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance5)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance7)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance2)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance3)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance0)
        pnlDCINAdapterAllowance.Controls.Add(Label52)
        pnlDCINAdapterAllowance.Controls.Add(optDCINAdapterAllowance1)
        pnlDCINAdapterAllowance.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pnlDCINAdapterAllowance.HiddenInGUI = False
        pnlDCINAdapterAllowance.Location = New System.Drawing.Point(4, 55)
        pnlDCINAdapterAllowance.Name = "pnlDCINAdapterAllowance"
        pnlDCINAdapterAllowance.NumOfBits = 0
        pnlDCINAdapterAllowance.Padding = New System.Windows.Forms.Padding(3)
        pnlDCINAdapterAllowance.PartFamilyList = Nothing
        pnlDCINAdapterAllowance.PartModule = Nothing
        pnlDCINAdapterAllowance.Register = CType(0, Long)
        pnlDCINAdapterAllowance.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        pnlDCINAdapterAllowance.SettingIndex = 0
        pnlDCINAdapterAllowance.SettingType = clsBadgerMain.SettingType.Configuration
        pnlDCINAdapterAllowance.Size = New System.Drawing.Size(220, 141)
        pnlDCINAdapterAllowance.StartingBit = 0
        pnlDCINAdapterAllowance.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        pnlDCINAdapterAllowance.TabIndex = 163
        '
        'optDCINAdapterAllowance8
        '
        optDCINAdapterAllowance8.AutoSize = True
        optDCINAdapterAllowance8.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance8.HiddenInGUI = False
        optDCINAdapterAllowance8.SettingIndex = 0
        optDCINAdapterAllowance8.Location = New System.Drawing.Point(104, 99)
        optDCINAdapterAllowance8.Name = "optDCINAdapterAllowance8"
        optDCINAdapterAllowance8.NumOfBits = 0
        optDCINAdapterAllowance8.PartFamilyList = Nothing
        optDCINAdapterAllowance8.PartModule = Nothing
        optDCINAdapterAllowance8.Register = CType(0, Long)
        optDCINAdapterAllowance8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance8.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance8.Size = New System.Drawing.Size(70, 17)
        optDCINAdapterAllowance8.StartingBit = 0
        optDCINAdapterAllowance8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance8.TabIndex = 21
        optDCINAdapterAllowance8.TabStop = True
        optDCINAdapterAllowance8.Tag = "200"
        optDCINAdapterAllowance8.Text = "9V Only"
        optDCINAdapterAllowance8.UseVisualStyleBackColor = True
        '
        'optDCINAdapterAllowance6
        '
        optDCINAdapterAllowance6.AutoSize = True
        optDCINAdapterAllowance6.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance6.HiddenInGUI = False
        optDCINAdapterAllowance6.SettingIndex = 0
        optDCINAdapterAllowance6.Location = New System.Drawing.Point(104, 53)
        optDCINAdapterAllowance6.Name = "optDCINAdapterAllowance6"
        optDCINAdapterAllowance6.NumOfBits = 0
        optDCINAdapterAllowance6.PartFamilyList = Nothing
        optDCINAdapterAllowance6.PartModule = Nothing
        optDCINAdapterAllowance6.Register = CType(0, Long)
        optDCINAdapterAllowance6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance6.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance6.Size = New System.Drawing.Size(128, 17)
        optDCINAdapterAllowance6.StartingBit = 0
        optDCINAdapterAllowance6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance6.TabIndex = 20
        optDCINAdapterAllowance6.TabStop = True
        optDCINAdapterAllowance6.Tag = "100"
        optDCINAdapterAllowance6.Text = "5V-9V Continuous"
        optDCINAdapterAllowance6.UseVisualStyleBackColor = True
        '
        'optDCINAdapterAllowance4
        '
        optDCINAdapterAllowance4.AutoSize = True
        optDCINAdapterAllowance4.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance4.HiddenInGUI = False
        optDCINAdapterAllowance4.SettingIndex = 0
        optDCINAdapterAllowance4.Location = New System.Drawing.Point(8, 121)
        optDCINAdapterAllowance4.Name = "optDCINAdapterAllowance4"
        optDCINAdapterAllowance4.NumOfBits = 0
        optDCINAdapterAllowance4.PartFamilyList = Nothing
        optDCINAdapterAllowance4.PartModule = Nothing
        optDCINAdapterAllowance4.Register = CType(0, Long)
        optDCINAdapterAllowance4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance4.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance4.Size = New System.Drawing.Size(70, 17)
        optDCINAdapterAllowance4.StartingBit = 0
        optDCINAdapterAllowance4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance4.TabIndex = 18
        optDCINAdapterAllowance4.TabStop = True
        optDCINAdapterAllowance4.Tag = "100"
        optDCINAdapterAllowance4.Text = "5V Only"
        optDCINAdapterAllowance4.UseVisualStyleBackColor = True
        '
        'optDCINAdapterAllowance5
        '
        optDCINAdapterAllowance5.AutoSize = True
        optDCINAdapterAllowance5.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance5.HiddenInGUI = False
        optDCINAdapterAllowance5.SettingIndex = 0
        optDCINAdapterAllowance5.Location = New System.Drawing.Point(104, 30)
        optDCINAdapterAllowance5.Name = "optDCINAdapterAllowance5"
        optDCINAdapterAllowance5.NumOfBits = 0
        optDCINAdapterAllowance5.PartFamilyList = Nothing
        optDCINAdapterAllowance5.PartModule = Nothing
        optDCINAdapterAllowance5.Register = CType(0, Long)
        optDCINAdapterAllowance5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance5.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance5.Size = New System.Drawing.Size(112, 17)
        optDCINAdapterAllowance5.StartingBit = 0
        optDCINAdapterAllowance5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance5.TabIndex = 17
        optDCINAdapterAllowance5.TabStop = True
        optDCINAdapterAllowance5.Tag = "200"
        optDCINAdapterAllowance5.Text = "5V, 9V Discrete"
        optDCINAdapterAllowance5.UseVisualStyleBackColor = True
        '
        'optDCINAdapterAllowance7
        '
        optDCINAdapterAllowance7.AutoSize = True
        optDCINAdapterAllowance7.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance7.HiddenInGUI = False
        optDCINAdapterAllowance7.SettingIndex = 0
        optDCINAdapterAllowance7.Location = New System.Drawing.Point(104, 76)
        optDCINAdapterAllowance7.Name = "optDCINAdapterAllowance7"
        optDCINAdapterAllowance7.NumOfBits = 0
        optDCINAdapterAllowance7.PartFamilyList = Nothing
        optDCINAdapterAllowance7.PartModule = Nothing
        optDCINAdapterAllowance7.Register = CType(0, Long)
        optDCINAdapterAllowance7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance7.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance7.Size = New System.Drawing.Size(79, 17)
        optDCINAdapterAllowance7.StartingBit = 0
        optDCINAdapterAllowance7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance7.TabIndex = 16
        optDCINAdapterAllowance7.TabStop = True
        optDCINAdapterAllowance7.Tag = "200"
        optDCINAdapterAllowance7.Text = "Reserved"
        optDCINAdapterAllowance7.UseVisualStyleBackColor = True
        '
        'optDCINAdapterAllowance2
        '
        optDCINAdapterAllowance2.AutoSize = True
        optDCINAdapterAllowance2.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance2.HiddenInGUI = False
        optDCINAdapterAllowance2.SettingIndex = 0
        optDCINAdapterAllowance2.Location = New System.Drawing.Point(8, 76)
        optDCINAdapterAllowance2.Name = "optDCINAdapterAllowance2"
        optDCINAdapterAllowance2.NumOfBits = 0
        optDCINAdapterAllowance2.PartFamilyList = Nothing
        optDCINAdapterAllowance2.PartModule = Nothing
        optDCINAdapterAllowance2.Register = CType(0, Long)
        optDCINAdapterAllowance2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance2.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance2.Size = New System.Drawing.Size(128, 17)
        optDCINAdapterAllowance2.StartingBit = 0
        optDCINAdapterAllowance2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance2.TabIndex = 13
        optDCINAdapterAllowance2.TabStop = True
        optDCINAdapterAllowance2.Tag = "100"
        optDCINAdapterAllowance2.Text = "5V-9V Continuous"
        optDCINAdapterAllowance2.UseVisualStyleBackColor = True
        '
        'optDCINAdapterAllowance3
        '
        optDCINAdapterAllowance3.AutoSize = True
        optDCINAdapterAllowance3.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance3.HiddenInGUI = False
        optDCINAdapterAllowance3.SettingIndex = 0
        optDCINAdapterAllowance3.Location = New System.Drawing.Point(8, 99)
        optDCINAdapterAllowance3.Name = "optDCINAdapterAllowance3"
        optDCINAdapterAllowance3.NumOfBits = 0
        optDCINAdapterAllowance3.PartFamilyList = Nothing
        optDCINAdapterAllowance3.PartModule = Nothing
        optDCINAdapterAllowance3.Register = CType(0, Long)
        optDCINAdapterAllowance3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance3.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance3.Size = New System.Drawing.Size(70, 17)
        optDCINAdapterAllowance3.StartingBit = 0
        optDCINAdapterAllowance3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance3.TabIndex = 12
        optDCINAdapterAllowance3.TabStop = True
        optDCINAdapterAllowance3.Tag = "200"
        optDCINAdapterAllowance3.Text = "9V Only"
        optDCINAdapterAllowance3.UseVisualStyleBackColor = True
        '
        'optDCINAdapterAllowance0
        '
        optDCINAdapterAllowance0.AutoSize = True
        optDCINAdapterAllowance0.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance0.HiddenInGUI = False
        optDCINAdapterAllowance0.SettingIndex = 0
        optDCINAdapterAllowance0.Location = New System.Drawing.Point(8, 30)
        optDCINAdapterAllowance0.Name = "optDCINAdapterAllowance0"
        optDCINAdapterAllowance0.NumOfBits = 0
        optDCINAdapterAllowance0.PartFamilyList = Nothing
        optDCINAdapterAllowance0.PartModule = Nothing
        optDCINAdapterAllowance0.Register = CType(0, Long)
        optDCINAdapterAllowance0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance0.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance0.Size = New System.Drawing.Size(70, 17)
        optDCINAdapterAllowance0.StartingBit = 0
        optDCINAdapterAllowance0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance0.TabIndex = 11
        optDCINAdapterAllowance0.TabStop = True
        optDCINAdapterAllowance0.Tag = "100"
        optDCINAdapterAllowance0.Text = "5V Only"
        optDCINAdapterAllowance0.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Label52.BackColor = System.Drawing.Color.LightCyan
        Label52.Dock = System.Windows.Forms.DockStyle.Top
        Label52.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.ForeColor = System.Drawing.Color.Blue
        Label52.Location = New System.Drawing.Point(3, 3)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(214, 24)
        Label52.TabIndex = 8
        Label52.Text = "Allowed Adapters"
        Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optDCINAdapterAllowance1
        '
        optDCINAdapterAllowance1.AutoSize = True
        optDCINAdapterAllowance1.ForeColor = System.Drawing.Color.Blue
        optDCINAdapterAllowance1.HiddenInGUI = False
        optDCINAdapterAllowance1.SettingIndex = 0
        optDCINAdapterAllowance1.Location = New System.Drawing.Point(8, 53)
        optDCINAdapterAllowance1.Name = "optDCINAdapterAllowance1"
        optDCINAdapterAllowance1.NumOfBits = 0
        optDCINAdapterAllowance1.PartFamilyList = Nothing
        optDCINAdapterAllowance1.PartModule = Nothing
        optDCINAdapterAllowance1.Register = CType(0, Long)
        optDCINAdapterAllowance1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        optDCINAdapterAllowance1.SettingType = clsBadgerMain.SettingType.Configuration
        optDCINAdapterAllowance1.Size = New System.Drawing.Size(112, 17)
        optDCINAdapterAllowance1.StartingBit = 0
        optDCINAdapterAllowance1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        optDCINAdapterAllowance1.TabIndex = 0
        optDCINAdapterAllowance1.TabStop = True
        optDCINAdapterAllowance1.Tag = "200"
        optDCINAdapterAllowance1.Text = "5V, 9V Discrete"
        optDCINAdapterAllowance1.UseVisualStyleBackColor = True
        '
        'pnlDCIN5VAICLThreshold
        '
        pnlDCIN5VAICLThreshold.Controls.Add(optDCIN5VAICLThreshold0)
        pnlDCIN5VAICLThreshold.Controls.Add(Label7)
        pnlDCIN5VAICLThreshold.Controls.Add(optDCIN5VAICLThreshold1)
        pnlDCIN5VAICLThreshold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        pnlDCIN5VAICLThreshold.HiddenInGUI = False
        pnlDCIN5VAICLThreshold.Location = New System.Drawing.Point(233, 55)
        pnlDCIN5VAICLThreshold.Name = "pnlDCIN5VAICLThreshold"
        pnlDCIN5VAICLThreshold.NumOfBits = 0
        pnlDCIN5VAICLThreshold.Padding = New System.Windows.Forms.Padding(3)
        pnlDCIN5VAICLThreshold.PartFamilyList = Nothing
        pnlDCIN5VAICLThreshold.PartModule = Nothing
        pnlDCIN5VAICLThreshold.Register = CType(0, Long)
        pnlDCIN5VAICLThreshold.RegisterType = BadgerRegisterType.BadgerRegisterTypes.Status
        pnlDCIN5VAICLThreshold.SettingIndex = 0
        pnlDCIN5VAICLThreshold.SettingType = clsBadgerMain.SettingType.Configuration
        pnlDCIN5VAICLThreshold.Size = New System.Drawing.Size(240, 52)
        pnlDCIN5VAICLThreshold.StartingBit = 0
        pnlDCIN5VAICLThreshold.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        pnlDCIN5VAICLThreshold.TabIndex = 190
        '
        'optDCIN5VAICLThreshold0
        '
        optDCIN5VAICLThreshold0.AutoSize = True
        optDCIN5VAICLThreshold0.ForeColor = System.Drawing.Color.Blue
        optDCIN5VAICLThreshold0.HiddenInGUI = False
        optDCIN5VAICLThreshold0.SettingIndex = 0
        optDCIN5VAICLThreshold0.Location = New System.Drawing.Point(6, 30)
        optDCIN5VAICLThreshold0.Name = "optDCIN5VAICLThreshold0"
        optDCIN5VAICLThreshold0.NumOfBits = 0
        optDCIN5VAICLThreshold0.PartFamilyList = Nothing
    End Sub

End Class
