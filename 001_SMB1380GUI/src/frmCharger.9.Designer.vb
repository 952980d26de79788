Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'optUSBINContTrip2
        '
        Me.optUSBINContTrip2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINContTrip2.TabIndex = 0
        Me.optUSBINContTrip2.TabStop = True
        Me.optUSBINContTrip2.Tag = "200"
        Me.optUSBINContTrip2.Text = "2"
        Me.optUSBINContTrip2.UseVisualStyleBackColor = True
        '
        'pnlUSBIN5VTrip
        '
        Me.pnlUSBIN5VTrip.Controls.Add(Me.optUSBIN5VTrip0)
        Me.pnlUSBIN5VTrip.Controls.Add(Me.Label177)
        Me.pnlUSBIN5VTrip.Controls.Add(Me.optUSBIN5VTrip1)
        Me.pnlUSBIN5VTrip.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBIN5VTrip.HiddenInGUI = False
        Me.pnlUSBIN5VTrip.Location = New System.Drawing.Point(233, 55)
        Me.pnlUSBIN5VTrip.Name = "pnlUSBIN5VTrip"
        Me.pnlUSBIN5VTrip.NumOfBits = 0
        Me.pnlUSBIN5VTrip.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBIN5VTrip.PartFamilyList = Nothing
        Me.pnlUSBIN5VTrip.PartModule = Nothing
        Me.pnlUSBIN5VTrip.Register = CType(0, Long)
        Me.pnlUSBIN5VTrip.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBIN5VTrip.SettingIndex = 0
        Me.pnlUSBIN5VTrip.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlUSBIN5VTrip.Size = New System.Drawing.Size(238, 52)
        Me.pnlUSBIN5VTrip.StartingBit = 0
        Me.pnlUSBIN5VTrip.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBIN5VTrip.TabIndex = 218
        '
        'optUSBIN5VTrip0
        '
        Me.optUSBIN5VTrip0.AutoSize = True
        Me.optUSBIN5VTrip0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBIN5VTrip0.HiddenInGUI = False
        Me.optUSBIN5VTrip0.SettingIndex = 0
        Me.optUSBIN5VTrip0.Location = New System.Drawing.Point(8, 30)
        Me.optUSBIN5VTrip0.Name = "optUSBIN5VTrip0"
        Me.optUSBIN5VTrip0.NumOfBits = 0
        Me.optUSBIN5VTrip0.PartFamilyList = Nothing
        Me.optUSBIN5VTrip0.PartModule = Nothing
        Me.optUSBIN5VTrip0.Register = CType(0, Long)
        Me.optUSBIN5VTrip0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBIN5VTrip0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBIN5VTrip0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBIN5VTrip0.StartingBit = 0
        Me.optUSBIN5VTrip0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBIN5VTrip0.TabIndex = 11
        Me.optUSBIN5VTrip0.TabStop = True
        Me.optUSBIN5VTrip0.Tag = "100"
        Me.optUSBIN5VTrip0.Text = "0"
        Me.optUSBIN5VTrip0.UseVisualStyleBackColor = True
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.LightCyan
        Me.Label177.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label177.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Blue
        Me.Label177.Location = New System.Drawing.Point(3, 3)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(232, 24)
        Me.Label177.TabIndex = 8
        Me.Label177.Text = "pnlUSBIN5VTrip"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBIN5VTrip1
        '
        Me.optUSBIN5VTrip1.AutoSize = True
        Me.optUSBIN5VTrip1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBIN5VTrip1.HiddenInGUI = False
        Me.optUSBIN5VTrip1.SettingIndex = 0
        Me.optUSBIN5VTrip1.Location = New System.Drawing.Point(104, 30)
        Me.optUSBIN5VTrip1.Name = "optUSBIN5VTrip1"
        Me.optUSBIN5VTrip1.NumOfBits = 0
        Me.optUSBIN5VTrip1.PartFamilyList = Nothing
        Me.optUSBIN5VTrip1.PartModule = Nothing
        Me.optUSBIN5VTrip1.Register = CType(0, Long)
        Me.optUSBIN5VTrip1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBIN5VTrip1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBIN5VTrip1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBIN5VTrip1.StartingBit = 0
        Me.optUSBIN5VTrip1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBIN5VTrip1.TabIndex = 0
        Me.optUSBIN5VTrip1.TabStop = True
        Me.optUSBIN5VTrip1.Tag = "200"
        Me.optUSBIN5VTrip1.Text = "1"
        Me.optUSBIN5VTrip1.UseVisualStyleBackColor = True
        '
        'lblUSBINICL
        '
        Me.lblUSBINICL.AutoSize = True
        Me.lblUSBINICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUSBINICL.ForeColor = System.Drawing.Color.Blue
        Me.lblUSBINICL.Location = New System.Drawing.Point(230, 33)
        Me.lblUSBINICL.Name = "lblUSBINICL"
        Me.lblUSBINICL.Size = New System.Drawing.Size(116, 13)
        Me.lblUSBINICL.TabIndex = 189
        Me.lblUSBINICL.Text = "Input Current Limit"
        '
        'cboUSBINICL
        '
        Me.cboUSBINICL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUSBINICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUSBINICL.ForeColor = System.Drawing.Color.Blue
        Me.cboUSBINICL.FormattingEnabled = True
        Me.cboUSBINICL.HiddenInGUI = False
        Me.cboUSBINICL.SettingIndex = 0
        Me.cboUSBINICL.Location = New System.Drawing.Point(377, 30)
        Me.cboUSBINICL.Name = "cboUSBINICL"
        Me.cboUSBINICL.NumOfBits = 0
        Me.cboUSBINICL.PartFamilyList = Nothing
        Me.cboUSBINICL.PartModule = Nothing
        Me.cboUSBINICL.Register = CType(0, Long)
        Me.cboUSBINICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboUSBINICL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboUSBINICL.Size = New System.Drawing.Size(94, 21)
        Me.cboUSBINICL.StartingBit = 0
        Me.cboUSBINICL.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboUSBINICL.TabIndex = 188
        '
        'chkEnableUSBINAICL
        '
        Me.chkEnableUSBINAICL.AutoSize = True
        Me.chkEnableUSBINAICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableUSBINAICL.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableUSBINAICL.HiddenInGUI = False
        Me.chkEnableUSBINAICL.SettingIndex = 0
        Me.chkEnableUSBINAICL.InversePolarity = False
        Me.chkEnableUSBINAICL.Location = New System.Drawing.Point(10, 33)
        Me.chkEnableUSBINAICL.Name = "chkEnableUSBINAICL"
        Me.chkEnableUSBINAICL.NumOfBits = 0
        Me.chkEnableUSBINAICL.PartFamilyList = Nothing
        Me.chkEnableUSBINAICL.PartModule = Nothing
        Me.chkEnableUSBINAICL.Register = CType(0, Long)
        Me.chkEnableUSBINAICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableUSBINAICL.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkEnableUSBINAICL.Size = New System.Drawing.Size(137, 17)
        Me.chkEnableUSBINAICL.StartingBit = 0
        Me.chkEnableUSBINAICL.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableUSBINAICL.TabIndex = 185
        Me.chkEnableUSBINAICL.Text = "Enable USBIN AICL"
        Me.chkEnableUSBINAICL.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.LightCyan
        Me.Label85.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label85.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(3, 3)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(471, 24)
        Me.Label85.TabIndex = 8
        Me.Label85.Text = "USBIN Settings"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlUSBINAdapterAllowance
        '
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance8)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance6)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance7)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance4)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance5)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance2)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance3)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance0)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.Label128)
        Me.pnlUSBINAdapterAllowance.Controls.Add(Me.optUSBINAdapterAllowance1)
        Me.pnlUSBINAdapterAllowance.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlUSBINAdapterAllowance.HiddenInGUI = False
        Me.pnlUSBINAdapterAllowance.Location = New System.Drawing.Point(4, 55)
        Me.pnlUSBINAdapterAllowance.Name = "pnlUSBINAdapterAllowance"
        Me.pnlUSBINAdapterAllowance.NumOfBits = 0
        Me.pnlUSBINAdapterAllowance.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlUSBINAdapterAllowance.PartFamilyList = Nothing
        Me.pnlUSBINAdapterAllowance.PartModule = Nothing
        Me.pnlUSBINAdapterAllowance.Register = CType(0, Long)
        Me.pnlUSBINAdapterAllowance.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlUSBINAdapterAllowance.SettingIndex = 0
        Me.pnlUSBINAdapterAllowance.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlUSBINAdapterAllowance.Size = New System.Drawing.Size(220, 141)
        Me.pnlUSBINAdapterAllowance.StartingBit = 0
        Me.pnlUSBINAdapterAllowance.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlUSBINAdapterAllowance.TabIndex = 163
        '
        'optUSBINAdapterAllowance8
        '
        Me.optUSBINAdapterAllowance8.AutoSize = True
        Me.optUSBINAdapterAllowance8.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance8.HiddenInGUI = False
        Me.optUSBINAdapterAllowance8.SettingIndex = 0
        Me.optUSBINAdapterAllowance8.Location = New System.Drawing.Point(104, 99)
        Me.optUSBINAdapterAllowance8.Name = "optUSBINAdapterAllowance8"
        Me.optUSBINAdapterAllowance8.NumOfBits = 0
        Me.optUSBINAdapterAllowance8.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance8.PartModule = Nothing
        Me.optUSBINAdapterAllowance8.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance8.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance8.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance8.StartingBit = 0
        Me.optUSBINAdapterAllowance8.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance8.TabIndex = 18
        Me.optUSBINAdapterAllowance8.TabStop = True
        Me.optUSBINAdapterAllowance8.Tag = "200"
        Me.optUSBINAdapterAllowance8.Text = "8"
        Me.optUSBINAdapterAllowance8.UseVisualStyleBackColor = True
        '
        'optUSBINAdapterAllowance6
        '
        Me.optUSBINAdapterAllowance6.AutoSize = True
        Me.optUSBINAdapterAllowance6.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance6.HiddenInGUI = False
        Me.optUSBINAdapterAllowance6.SettingIndex = 0
        Me.optUSBINAdapterAllowance6.Location = New System.Drawing.Point(104, 53)
        Me.optUSBINAdapterAllowance6.Name = "optUSBINAdapterAllowance6"
        Me.optUSBINAdapterAllowance6.NumOfBits = 0
        Me.optUSBINAdapterAllowance6.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance6.PartModule = Nothing
        Me.optUSBINAdapterAllowance6.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance6.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance6.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance6.StartingBit = 0
        Me.optUSBINAdapterAllowance6.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance6.TabIndex = 17
        Me.optUSBINAdapterAllowance6.TabStop = True
        Me.optUSBINAdapterAllowance6.Tag = "100"
        Me.optUSBINAdapterAllowance6.Text = "6"
        Me.optUSBINAdapterAllowance6.UseVisualStyleBackColor = True
        '
        'optUSBINAdapterAllowance7
        '
        Me.optUSBINAdapterAllowance7.AutoSize = True
        Me.optUSBINAdapterAllowance7.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance7.HiddenInGUI = False
        Me.optUSBINAdapterAllowance7.SettingIndex = 0
        Me.optUSBINAdapterAllowance7.Location = New System.Drawing.Point(104, 76)
        Me.optUSBINAdapterAllowance7.Name = "optUSBINAdapterAllowance7"
        Me.optUSBINAdapterAllowance7.NumOfBits = 0
        Me.optUSBINAdapterAllowance7.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance7.PartModule = Nothing
        Me.optUSBINAdapterAllowance7.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance7.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance7.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance7.StartingBit = 0
        Me.optUSBINAdapterAllowance7.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance7.TabIndex = 16
        Me.optUSBINAdapterAllowance7.TabStop = True
        Me.optUSBINAdapterAllowance7.Tag = "200"
        Me.optUSBINAdapterAllowance7.Text = "7"
        Me.optUSBINAdapterAllowance7.UseVisualStyleBackColor = True
        '
        'optUSBINAdapterAllowance4
        '
        Me.optUSBINAdapterAllowance4.AutoSize = True
        Me.optUSBINAdapterAllowance4.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance4.HiddenInGUI = False
        Me.optUSBINAdapterAllowance4.SettingIndex = 0
        Me.optUSBINAdapterAllowance4.Location = New System.Drawing.Point(8, 121)
        Me.optUSBINAdapterAllowance4.Name = "optUSBINAdapterAllowance4"
        Me.optUSBINAdapterAllowance4.NumOfBits = 0
        Me.optUSBINAdapterAllowance4.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance4.PartModule = Nothing
        Me.optUSBINAdapterAllowance4.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance4.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance4.StartingBit = 0
        Me.optUSBINAdapterAllowance4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance4.TabIndex = 15
        Me.optUSBINAdapterAllowance4.TabStop = True
        Me.optUSBINAdapterAllowance4.Tag = "100"
        Me.optUSBINAdapterAllowance4.Text = "4"
        Me.optUSBINAdapterAllowance4.UseVisualStyleBackColor = True
        '
        'optUSBINAdapterAllowance5
        '
        Me.optUSBINAdapterAllowance5.AutoSize = True
        Me.optUSBINAdapterAllowance5.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance5.HiddenInGUI = False
        Me.optUSBINAdapterAllowance5.SettingIndex = 0
        Me.optUSBINAdapterAllowance5.Location = New System.Drawing.Point(104, 30)
        Me.optUSBINAdapterAllowance5.Name = "optUSBINAdapterAllowance5"
        Me.optUSBINAdapterAllowance5.NumOfBits = 0
        Me.optUSBINAdapterAllowance5.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance5.PartModule = Nothing
        Me.optUSBINAdapterAllowance5.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance5.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance5.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance5.StartingBit = 0
        Me.optUSBINAdapterAllowance5.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance5.TabIndex = 14
        Me.optUSBINAdapterAllowance5.TabStop = True
        Me.optUSBINAdapterAllowance5.Tag = "200"
        Me.optUSBINAdapterAllowance5.Text = "5"
        Me.optUSBINAdapterAllowance5.UseVisualStyleBackColor = True
        '
        'optUSBINAdapterAllowance2
        '
        Me.optUSBINAdapterAllowance2.AutoSize = True
        Me.optUSBINAdapterAllowance2.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance2.HiddenInGUI = False
        Me.optUSBINAdapterAllowance2.SettingIndex = 0
        Me.optUSBINAdapterAllowance2.Location = New System.Drawing.Point(8, 76)
        Me.optUSBINAdapterAllowance2.Name = "optUSBINAdapterAllowance2"
        Me.optUSBINAdapterAllowance2.NumOfBits = 0
        Me.optUSBINAdapterAllowance2.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance2.PartModule = Nothing
        Me.optUSBINAdapterAllowance2.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance2.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance2.StartingBit = 0
        Me.optUSBINAdapterAllowance2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance2.TabIndex = 13
        Me.optUSBINAdapterAllowance2.TabStop = True
        Me.optUSBINAdapterAllowance2.Tag = "100"
        Me.optUSBINAdapterAllowance2.Text = "2"
        Me.optUSBINAdapterAllowance2.UseVisualStyleBackColor = True
        '
        'optUSBINAdapterAllowance3
        '
        Me.optUSBINAdapterAllowance3.AutoSize = True
        Me.optUSBINAdapterAllowance3.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance3.HiddenInGUI = False
        Me.optUSBINAdapterAllowance3.SettingIndex = 0
        Me.optUSBINAdapterAllowance3.Location = New System.Drawing.Point(8, 99)
        Me.optUSBINAdapterAllowance3.Name = "optUSBINAdapterAllowance3"
        Me.optUSBINAdapterAllowance3.NumOfBits = 0
        Me.optUSBINAdapterAllowance3.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance3.PartModule = Nothing
        Me.optUSBINAdapterAllowance3.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance3.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance3.StartingBit = 0
        Me.optUSBINAdapterAllowance3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance3.TabIndex = 12
        Me.optUSBINAdapterAllowance3.TabStop = True
        Me.optUSBINAdapterAllowance3.Tag = "200"
        Me.optUSBINAdapterAllowance3.Text = "3"
        Me.optUSBINAdapterAllowance3.UseVisualStyleBackColor = True
        '
        'optUSBINAdapterAllowance0
        '
        Me.optUSBINAdapterAllowance0.AutoSize = True
        Me.optUSBINAdapterAllowance0.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance0.HiddenInGUI = False
        Me.optUSBINAdapterAllowance0.SettingIndex = 0
        Me.optUSBINAdapterAllowance0.Location = New System.Drawing.Point(8, 30)
        Me.optUSBINAdapterAllowance0.Name = "optUSBINAdapterAllowance0"
        Me.optUSBINAdapterAllowance0.NumOfBits = 0
        Me.optUSBINAdapterAllowance0.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance0.PartModule = Nothing
        Me.optUSBINAdapterAllowance0.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance0.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance0.StartingBit = 0
        Me.optUSBINAdapterAllowance0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance0.TabIndex = 11
        Me.optUSBINAdapterAllowance0.TabStop = True
        Me.optUSBINAdapterAllowance0.Tag = "100"
        Me.optUSBINAdapterAllowance0.Text = "0"
        Me.optUSBINAdapterAllowance0.UseVisualStyleBackColor = True
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.LightCyan
        Me.Label128.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label128.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Blue
        Me.Label128.Location = New System.Drawing.Point(3, 3)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(214, 24)
        Me.Label128.TabIndex = 8
        Me.Label128.Text = "Allowed Adapters"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optUSBINAdapterAllowance1
        '
        Me.optUSBINAdapterAllowance1.AutoSize = True
        Me.optUSBINAdapterAllowance1.ForeColor = System.Drawing.Color.Blue
        Me.optUSBINAdapterAllowance1.HiddenInGUI = False
        Me.optUSBINAdapterAllowance1.SettingIndex = 0
        Me.optUSBINAdapterAllowance1.Location = New System.Drawing.Point(8, 53)
        Me.optUSBINAdapterAllowance1.Name = "optUSBINAdapterAllowance1"
        Me.optUSBINAdapterAllowance1.NumOfBits = 0
        Me.optUSBINAdapterAllowance1.PartFamilyList = Nothing
        Me.optUSBINAdapterAllowance1.PartModule = Nothing
        Me.optUSBINAdapterAllowance1.Register = CType(0, Long)
        Me.optUSBINAdapterAllowance1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optUSBINAdapterAllowance1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optUSBINAdapterAllowance1.Size = New System.Drawing.Size(32, 17)
        Me.optUSBINAdapterAllowance1.StartingBit = 0
        Me.optUSBINAdapterAllowance1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optUSBINAdapterAllowance1.TabIndex = 0
        Me.optUSBINAdapterAllowance1.TabStop = True
        Me.optUSBINAdapterAllowance1.Tag = "200"
        Me.optUSBINAdapterAllowance1.Text = "1"
        Me.optUSBINAdapterAllowance1.UseVisualStyleBackColor = True
        '
        'chkAICLUsesADCForUSBIN
        '
        Me.chkAICLUsesADCForUSBIN.AutoSize = True
        Me.chkAICLUsesADCForUSBIN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAICLUsesADCForUSBIN.ForeColor = System.Drawing.Color.Blue
        Me.chkAICLUsesADCForUSBIN.HiddenInGUI = False
        Me.chkAICLUsesADCForUSBIN.SettingIndex = 0
        Me.chkAICLUsesADCForUSBIN.InversePolarity = False
        Me.chkAICLUsesADCForUSBIN.Location = New System.Drawing.Point(270, 255)
        Me.chkAICLUsesADCForUSBIN.Name = "chkAICLUsesADCForUSBIN"
        Me.chkAICLUsesADCForUSBIN.NumOfBits = 0
        Me.chkAICLUsesADCForUSBIN.PartFamilyList = Nothing
        Me.chkAICLUsesADCForUSBIN.PartModule = Nothing
        Me.chkAICLUsesADCForUSBIN.Register = CType(0, Long)
        Me.chkAICLUsesADCForUSBIN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAICLUsesADCForUSBIN.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkAICLUsesADCForUSBIN.Size = New System.Drawing.Size(182, 17)
        Me.chkAICLUsesADCForUSBIN.StartingBit = 0
        Me.chkAICLUsesADCForUSBIN.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAICLUsesADCForUSBIN.TabIndex = 232
        Me.chkAICLUsesADCForUSBIN.Text = "chkAICLUsesADCForUSBIN"
        Me.chkAICLUsesADCForUSBIN.UseVisualStyleBackColor = True
        '
        'chkUSBINAICLStartAtMax
        '
        Me.chkUSBINAICLStartAtMax.AutoSize = True
        Me.chkUSBINAICLStartAtMax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBINAICLStartAtMax.ForeColor = System.Drawing.Color.Blue
        Me.chkUSBINAICLStartAtMax.HiddenInGUI = False
        Me.chkUSBINAICLStartAtMax.SettingIndex = 0
        Me.chkUSBINAICLStartAtMax.InversePolarity = False
        Me.chkUSBINAICLStartAtMax.Location = New System.Drawing.Point(6, 276)
        Me.chkUSBINAICLStartAtMax.Name = "chkUSBINAICLStartAtMax"
        Me.chkUSBINAICLStartAtMax.NumOfBits = 0
        Me.chkUSBINAICLStartAtMax.PartFamilyList = Nothing
        Me.chkUSBINAICLStartAtMax.PartModule = Nothing
        Me.chkUSBINAICLStartAtMax.Register = CType(0, Long)
        Me.chkUSBINAICLStartAtMax.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUSBINAICLStartAtMax.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkUSBINAICLStartAtMax.Size = New System.Drawing.Size(174, 17)
        Me.chkUSBINAICLStartAtMax.StartingBit = 0
        Me.chkUSBINAICLStartAtMax.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUSBINAICLStartAtMax.TabIndex = 231
        Me.chkUSBINAICLStartAtMax.Text = "chkUSBINAICLStartAtMax"
        Me.chkUSBINAICLStartAtMax.UseVisualStyleBackColor = True
        '
        'chkUSBRerunEnabled
        '
        Me.chkUSBRerunEnabled.AutoSize = True
        Me.chkUSBRerunEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBRerunEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkUSBRerunEnabled.HiddenInGUI = False
        Me.chkUSBRerunEnabled.SettingIndex = 0
        Me.chkUSBRerunEnabled.InversePolarity = False
        Me.chkUSBRerunEnabled.Location = New System.Drawing.Point(270, 280)
        Me.chkUSBRerunEnabled.Name = "chkUSBRerunEnabled"
        Me.chkUSBRerunEnabled.NumOfBits = 0
        Me.chkUSBRerunEnabled.PartFamilyList = Nothing
        Me.chkUSBRerunEnabled.PartModule = Nothing
        Me.chkUSBRerunEnabled.Register = CType(0, Long)
        Me.chkUSBRerunEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUSBRerunEnabled.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkUSBRerunEnabled.Size = New System.Drawing.Size(149, 17)
        Me.chkUSBRerunEnabled.StartingBit = 0
        Me.chkUSBRerunEnabled.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUSBRerunEnabled.TabIndex = 217
        Me.chkUSBRerunEnabled.Text = "chkUSBRerunEnabled"
        Me.chkUSBRerunEnabled.UseVisualStyleBackColor = True
        '
        'chkSuspendOnCollapseUSBIN
        '
        Me.chkSuspendOnCollapseUSBIN.AutoSize = True
        Me.chkSuspendOnCollapseUSBIN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSuspendOnCollapseUSBIN.ForeColor = System.Drawing.Color.Blue
        Me.chkSuspendOnCollapseUSBIN.HiddenInGUI = False
        Me.chkSuspendOnCollapseUSBIN.SettingIndex = 0
        Me.chkSuspendOnCollapseUSBIN.InversePolarity = False
        Me.chkSuspendOnCollapseUSBIN.Location = New System.Drawing.Point(270, 227)
        Me.chkSuspendOnCollapseUSBIN.Name = "chkSuspendOnCollapseUSBIN"
        Me.chkSuspendOnCollapseUSBIN.NumOfBits = 0
        Me.chkSuspendOnCollapseUSBIN.PartFamilyList = Nothing
        Me.chkSuspendOnCollapseUSBIN.PartModule = Nothing
        Me.chkSuspendOnCollapseUSBIN.Register = CType(0, Long)
        Me.chkSuspendOnCollapseUSBIN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkSuspendOnCollapseUSBIN.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkSuspendOnCollapseUSBIN.Size = New System.Drawing.Size(197, 17)
        Me.chkSuspendOnCollapseUSBIN.StartingBit = 0
        Me.chkSuspendOnCollapseUSBIN.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkSuspendOnCollapseUSBIN.TabIndex = 229
        Me.chkSuspendOnCollapseUSBIN.Text = "chkSuspendOnCollapseUSBIN"
        Me.chkSuspendOnCollapseUSBIN.UseVisualStyleBackColor = True
        '
        'pnlInputPriority
        '
        Me.pnlInputPriority.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlInputPriority.Controls.Add(Me.optInputPriority0)
        Me.pnlInputPriority.Controls.Add(Me.Label74)
        Me.pnlInputPriority.Controls.Add(Me.optInputPriority1)
        Me.pnlInputPriority.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlInputPriority.HiddenInGUI = False
        Me.pnlInputPriority.Location = New System.Drawing.Point(7, 8)
        Me.pnlInputPriority.Name = "pnlInputPriority"
        Me.pnlInputPriority.NumOfBits = 0
        Me.pnlInputPriority.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlInputPriority.PartFamilyList = Nothing
        Me.pnlInputPriority.PartModule = Nothing
        Me.pnlInputPriority.Register = CType(0, Long)
        Me.pnlInputPriority.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlInputPriority.SettingIndex = 0
        Me.pnlInputPriority.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlInputPriority.Size = New System.Drawing.Size(186, 57)
        Me.pnlInputPriority.StartingBit = 0
        Me.pnlInputPriority.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlInputPriority.TabIndex = 203
        '
        'optInputPriority0
        '
        Me.optInputPriority0.AutoSize = True
        Me.optInputPriority0.ForeColor = System.Drawing.Color.Blue
        Me.optInputPriority0.HiddenInGUI = False
        Me.optInputPriority0.SettingIndex = 0
        Me.optInputPriority0.Location = New System.Drawing.Point(8, 30)
        Me.optInputPriority0.Name = "optInputPriority0"
        Me.optInputPriority0.NumOfBits = 0
        Me.optInputPriority0.PartFamilyList = Nothing
        Me.optInputPriority0.PartModule = Nothing
        Me.optInputPriority0.Register = CType(0, Long)
        Me.optInputPriority0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optInputPriority0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optInputPriority0.Size = New System.Drawing.Size(32, 17)
        Me.optInputPriority0.StartingBit = 0
        Me.optInputPriority0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optInputPriority0.TabIndex = 11
        Me.optInputPriority0.TabStop = True
        Me.optInputPriority0.Tag = "100"
        Me.optInputPriority0.Text = "0"
        Me.optInputPriority0.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.LightCyan
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label74.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Blue
        Me.Label74.Location = New System.Drawing.Point(3, 3)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(178, 24)
        Me.Label74.TabIndex = 8
        Me.Label74.Text = "Input Priority"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optInputPriority1
        '
        Me.optInputPriority1.AutoSize = True
        Me.optInputPriority1.ForeColor = System.Drawing.Color.Blue
        Me.optInputPriority1.HiddenInGUI = False
        Me.optInputPriority1.SettingIndex = 0
        Me.optInputPriority1.Location = New System.Drawing.Point(104, 30)
        Me.optInputPriority1.Name = "optInputPriority1"
        Me.optInputPriority1.NumOfBits = 0
        Me.optInputPriority1.PartFamilyList = Nothing
        Me.optInputPriority1.PartModule = Nothing
        Me.optInputPriority1.Register = CType(0, Long)
        Me.optInputPriority1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optInputPriority1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optInputPriority1.Size = New System.Drawing.Size(32, 17)
        Me.optInputPriority1.StartingBit = 0
        Me.optInputPriority1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optInputPriority1.TabIndex = 0
        Me.optInputPriority1.TabStop = True
        Me.optInputPriority1.Tag = "200"
        Me.optInputPriority1.Text = "1"
        Me.optInputPriority1.UseVisualStyleBackColor = True
        '
        'tabTypeC
        '
        Me.tabTypeC.Controls.Add(Me.GroupBox4)
        Me.tabTypeC.Controls.Add(Me.chkUSBFactoryModeEnable)
        Me.tabTypeC.Controls.Add(Me.chkTrySourceModeEnable)
        Me.tabTypeC.Controls.Add(Me.pnlCurrentSource)
        Me.tabTypeC.Controls.Add(Me.pnlUFP)
        Me.tabTypeC.Controls.Add(Me.pnlUSBMode)
        Me.tabTypeC.Controls.Add(Me.chkWaitForAPSD)
        Me.tabTypeC.Controls.Add(Me.pnlTerminateOnOC)
        Me.tabTypeC.Controls.Add(Me.chkSuspendNonCompliantChargeEnable)
        Me.tabTypeC.Controls.Add(Me.chkFactoryModeDetectable)
        Me.tabTypeC.Controls.Add(Me.chkFactoryModeDisablesCharging)
        Me.tabTypeC.Controls.Add(Me.pnlAPSDStart)
        Me.tabTypeC.Location = New System.Drawing.Point(4, 44)
        Me.tabTypeC.Name = "tabTypeC"
        Me.tabTypeC.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTypeC.Size = New System.Drawing.Size(788, 518)
        Me.tabTypeC.TabIndex = 28
        Me.tabTypeC.Text = "Type-C Config"
        Me.tabTypeC.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkVCONNEnableHigh)
        Me.GroupBox4.Controls.Add(Me.chkTypeCDisableTrue)
        Me.GroupBox4.Controls.Add(Me.pnlVCONNEnableBy)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(509, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(264, 196)
        Me.GroupBox4.TabIndex = 233
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Type-C Interrupt Enable Selections"
        '
        'chkVCONNEnableHigh
        '
        Me.chkVCONNEnableHigh.AutoSize = True
        Me.chkVCONNEnableHigh.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVCONNEnableHigh.ForeColor = System.Drawing.Color.Blue
        Me.chkVCONNEnableHigh.HiddenInGUI = False
        Me.chkVCONNEnableHigh.SettingIndex = 0
        Me.chkVCONNEnableHigh.InversePolarity = False
        Me.chkVCONNEnableHigh.Location = New System.Drawing.Point(21, 91)
        Me.chkVCONNEnableHigh.Name = "chkVCONNEnableHigh"
        Me.chkVCONNEnableHigh.NumOfBits = 0
        Me.chkVCONNEnableHigh.PartFamilyList = Nothing
        Me.chkVCONNEnableHigh.PartModule = Nothing
        Me.chkVCONNEnableHigh.Register = CType(0, Long)
        Me.chkVCONNEnableHigh.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkVCONNEnableHigh.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkVCONNEnableHigh.Size = New System.Drawing.Size(151, 17)
        Me.chkVCONNEnableHigh.StartingBit = 0
        Me.chkVCONNEnableHigh.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkVCONNEnableHigh.TabIndex = 237
        Me.chkVCONNEnableHigh.Text = "chkVCONNEnableHigh"
        Me.chkVCONNEnableHigh.UseVisualStyleBackColor = True
        '
        'chkTypeCDisableTrue
        '
        Me.chkTypeCDisableTrue.AutoSize = True
        Me.chkTypeCDisableTrue.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTypeCDisableTrue.ForeColor = System.Drawing.Color.Blue
        Me.chkTypeCDisableTrue.HiddenInGUI = False
        Me.chkTypeCDisableTrue.SettingIndex = 0
        Me.chkTypeCDisableTrue.InversePolarity = False
        Me.chkTypeCDisableTrue.Location = New System.Drawing.Point(21, 166)
        Me.chkTypeCDisableTrue.Name = "chkTypeCDisableTrue"
        Me.chkTypeCDisableTrue.NumOfBits = 0
        Me.chkTypeCDisableTrue.PartFamilyList = Nothing
        Me.chkTypeCDisableTrue.PartModule = Nothing
        Me.chkTypeCDisableTrue.Register = CType(0, Long)
        Me.chkTypeCDisableTrue.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTypeCDisableTrue.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkTypeCDisableTrue.Size = New System.Drawing.Size(148, 17)
        Me.chkTypeCDisableTrue.StartingBit = 0
        Me.chkTypeCDisableTrue.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTypeCDisableTrue.TabIndex = 240
        Me.chkTypeCDisableTrue.Text = "chkTypeCDisableTrue"
        Me.chkTypeCDisableTrue.UseVisualStyleBackColor = True
        '
        'pnlVCONNEnableBy
        '
        Me.pnlVCONNEnableBy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVCONNEnableBy.Controls.Add(Me.optVCONNEnableBy0)
        Me.pnlVCONNEnableBy.Controls.Add(Me.Label348)
        Me.pnlVCONNEnableBy.Controls.Add(Me.optVCONNEnableBy1)
        Me.pnlVCONNEnableBy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlVCONNEnableBy.HiddenInGUI = False
        Me.pnlVCONNEnableBy.Location = New System.Drawing.Point(11, 24)
        Me.pnlVCONNEnableBy.Name = "pnlVCONNEnableBy"
        Me.pnlVCONNEnableBy.NumOfBits = 0
        Me.pnlVCONNEnableBy.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlVCONNEnableBy.PartFamilyList = Nothing
        Me.pnlVCONNEnableBy.PartModule = Nothing
        Me.pnlVCONNEnableBy.Register = CType(0, Long)
        Me.pnlVCONNEnableBy.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlVCONNEnableBy.SettingIndex = 0
        Me.pnlVCONNEnableBy.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlVCONNEnableBy.Size = New System.Drawing.Size(243, 57)
        Me.pnlVCONNEnableBy.StartingBit = 0
        Me.pnlVCONNEnableBy.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlVCONNEnableBy.TabIndex = 236
        '
        'optVCONNEnableBy0
        '
        Me.optVCONNEnableBy0.AutoSize = True
        Me.optVCONNEnableBy0.ForeColor = System.Drawing.Color.Blue
        Me.optVCONNEnableBy0.HiddenInGUI = False
        Me.optVCONNEnableBy0.SettingIndex = 0
        Me.optVCONNEnableBy0.Location = New System.Drawing.Point(9, 30)
        Me.optVCONNEnableBy0.Name = "optVCONNEnableBy0"
        Me.optVCONNEnableBy0.NumOfBits = 0
        Me.optVCONNEnableBy0.PartFamilyList = Nothing
        Me.optVCONNEnableBy0.PartModule = Nothing
        Me.optVCONNEnableBy0.Register = CType(0, Long)
        Me.optVCONNEnableBy0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVCONNEnableBy0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optVCONNEnableBy0.Size = New System.Drawing.Size(32, 17)
        Me.optVCONNEnableBy0.StartingBit = 0
        Me.optVCONNEnableBy0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optVCONNEnableBy0.TabIndex = 11
        Me.optVCONNEnableBy0.TabStop = True
        Me.optVCONNEnableBy0.Tag = "100"
        Me.optVCONNEnableBy0.Text = "0"
        Me.optVCONNEnableBy0.UseVisualStyleBackColor = True
        '
        'Label348
        '
        Me.Label348.BackColor = System.Drawing.Color.LightCyan
        Me.Label348.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label348.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label348.ForeColor = System.Drawing.Color.Blue
        Me.Label348.Location = New System.Drawing.Point(3, 3)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(235, 24)
        Me.Label348.TabIndex = 8
        Me.Label348.Text = "pnlVCONNEnableBy"
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optVCONNEnableBy1
        '
        Me.optVCONNEnableBy1.AutoSize = True
        Me.optVCONNEnableBy1.ForeColor = System.Drawing.Color.Blue
        Me.optVCONNEnableBy1.HiddenInGUI = False
        Me.optVCONNEnableBy1.SettingIndex = 0
        Me.optVCONNEnableBy1.Location = New System.Drawing.Point(132, 30)
        Me.optVCONNEnableBy1.Name = "optVCONNEnableBy1"
        Me.optVCONNEnableBy1.NumOfBits = 0
        Me.optVCONNEnableBy1.PartFamilyList = Nothing
        Me.optVCONNEnableBy1.PartModule = Nothing
        Me.optVCONNEnableBy1.Register = CType(0, Long)
        Me.optVCONNEnableBy1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optVCONNEnableBy1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optVCONNEnableBy1.Size = New System.Drawing.Size(32, 17)
        Me.optVCONNEnableBy1.StartingBit = 0
        Me.optVCONNEnableBy1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optVCONNEnableBy1.TabIndex = 0
        Me.optVCONNEnableBy1.TabStop = True
        Me.optVCONNEnableBy1.Tag = "200"
        Me.optVCONNEnableBy1.Text = "1"
        Me.optVCONNEnableBy1.UseVisualStyleBackColor = True
        '
        'chkUSBFactoryModeEnable
        '
        Me.chkUSBFactoryModeEnable.AutoSize = True
        Me.chkUSBFactoryModeEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUSBFactoryModeEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkUSBFactoryModeEnable.HiddenInGUI = False
        Me.chkUSBFactoryModeEnable.SettingIndex = 0
        Me.chkUSBFactoryModeEnable.InversePolarity = False
        Me.chkUSBFactoryModeEnable.Location = New System.Drawing.Point(220, 372)
        Me.chkUSBFactoryModeEnable.Name = "chkUSBFactoryModeEnable"
        Me.chkUSBFactoryModeEnable.NumOfBits = 0
        Me.chkUSBFactoryModeEnable.PartFamilyList = Nothing
        Me.chkUSBFactoryModeEnable.PartModule = Nothing
        Me.chkUSBFactoryModeEnable.Register = CType(0, Long)
        Me.chkUSBFactoryModeEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUSBFactoryModeEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkUSBFactoryModeEnable.Size = New System.Drawing.Size(179, 17)
        Me.chkUSBFactoryModeEnable.StartingBit = 0
        Me.chkUSBFactoryModeEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUSBFactoryModeEnable.TabIndex = 232
        Me.chkUSBFactoryModeEnable.Text = "chkUSBFactoryModeEnable"
        Me.chkUSBFactoryModeEnable.UseVisualStyleBackColor = True
        '
        'chkTrySourceModeEnable
        '
        Me.chkTrySourceModeEnable.AutoSize = True
        Me.chkTrySourceModeEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTrySourceModeEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkTrySourceModeEnable.HiddenInGUI = False
        Me.chkTrySourceModeEnable.SettingIndex = 0
        Me.chkTrySourceModeEnable.InversePolarity = False
        Me.chkTrySourceModeEnable.Location = New System.Drawing.Point(220, 349)
        Me.chkTrySourceModeEnable.Name = "chkTrySourceModeEnable"
        Me.chkTrySourceModeEnable.NumOfBits = 0
        Me.chkTrySourceModeEnable.PartFamilyList = Nothing
        Me.chkTrySourceModeEnable.PartModule = Nothing
        Me.chkTrySourceModeEnable.Register = CType(0, Long)
        Me.chkTrySourceModeEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTrySourceModeEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkTrySourceModeEnable.Size = New System.Drawing.Size(172, 17)
        Me.chkTrySourceModeEnable.StartingBit = 0
        Me.chkTrySourceModeEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTrySourceModeEnable.TabIndex = 231
        Me.chkTrySourceModeEnable.Text = "chkTrySourceModeEnable"
        Me.chkTrySourceModeEnable.UseVisualStyleBackColor = True
        '
        'pnlCurrentSource
        '
        Me.pnlCurrentSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCurrentSource.Controls.Add(Me.optCurrentSource0)
        Me.pnlCurrentSource.Controls.Add(Me.Label317)
        Me.pnlCurrentSource.Controls.Add(Me.optCurrentSource1)
        Me.pnlCurrentSource.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCurrentSource.HiddenInGUI = False
        Me.pnlCurrentSource.Location = New System.Drawing.Point(220, 241)
        Me.pnlCurrentSource.Name = "pnlCurrentSource"
        Me.pnlCurrentSource.NumOfBits = 0
        Me.pnlCurrentSource.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlCurrentSource.PartFamilyList = Nothing
        Me.pnlCurrentSource.PartModule = Nothing
        Me.pnlCurrentSource.Register = CType(0, Long)
        Me.pnlCurrentSource.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlCurrentSource.SettingIndex = 0
        Me.pnlCurrentSource.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlCurrentSource.Size = New System.Drawing.Size(264, 87)
        Me.pnlCurrentSource.StartingBit = 0
        Me.pnlCurrentSource.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlCurrentSource.TabIndex = 230
        '
        'optCurrentSource0
        '
        Me.optCurrentSource0.AutoSize = True
        Me.optCurrentSource0.ForeColor = System.Drawing.Color.Blue
        Me.optCurrentSource0.HiddenInGUI = False
        Me.optCurrentSource0.SettingIndex = 0
        Me.optCurrentSource0.Location = New System.Drawing.Point(9, 36)
        Me.optCurrentSource0.Name = "optCurrentSource0"
        Me.optCurrentSource0.NumOfBits = 0
        Me.optCurrentSource0.PartFamilyList = Nothing
        Me.optCurrentSource0.PartModule = Nothing
        Me.optCurrentSource0.Register = CType(0, Long)
        Me.optCurrentSource0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurrentSource0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optCurrentSource0.Size = New System.Drawing.Size(32, 17)
        Me.optCurrentSource0.StartingBit = 0
        Me.optCurrentSource0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurrentSource0.TabIndex = 11
        Me.optCurrentSource0.TabStop = True
        Me.optCurrentSource0.Tag = "100"
        Me.optCurrentSource0.Text = "0"
        Me.optCurrentSource0.UseVisualStyleBackColor = True
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.LightCyan
        Me.Label317.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label317.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.Blue
        Me.Label317.Location = New System.Drawing.Point(3, 3)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(256, 24)
        Me.Label317.TabIndex = 8
        Me.Label317.Text = "pnlCurrentSource"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optCurrentSource1
        '
        Me.optCurrentSource1.AutoSize = True
        Me.optCurrentSource1.ForeColor = System.Drawing.Color.Blue
        Me.optCurrentSource1.HiddenInGUI = False
        Me.optCurrentSource1.SettingIndex = 0
    End Sub

End Class
