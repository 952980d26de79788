Partial Class frmADC
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'chkHWConvNeededCH7
        '
        chkHWConvNeededCH7.Enabled = False
        chkHWConvNeededCH7.HiddenInGUI = False
        chkHWConvNeededCH7.SettingIndex = 0
        chkHWConvNeededCH7.InversePolarity = False
        Me.chkHWConvNeededCH7.Location = New System.Drawing.Point(317, 14)
        Me.chkHWConvNeededCH7.Name = "chkHWConvNeededCH7"
        chkHWConvNeededCH7.NumOfBits = 0
        chkHWConvNeededCH7.PartFamilyList = Nothing
        chkHWConvNeededCH7.PartModule = Nothing
        chkHWConvNeededCH7.Register = 0
        chkHWConvNeededCH7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkHWConvNeededCH7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH7.Size = New System.Drawing.Size(18, 17)
        chkHWConvNeededCH7.StartingBit = 0
        chkHWConvNeededCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH7.TabIndex = 193
        Me.chkHWConvNeededCH7.Text = "BadgerCheckBox10"
        Me.chkHWConvNeededCH7.UseVisualStyleBackColor = True
        '
        'chkHWConvNeededCH6
        '
        Me.chkHWConvNeededCH6.Anchor = System.Windows.Forms.AnchorStyles.None
        chkHWConvNeededCH6.Enabled = False
        chkHWConvNeededCH6.HiddenInGUI = False
        chkHWConvNeededCH6.SettingIndex = 0
        chkHWConvNeededCH6.InversePolarity = False
        Me.chkHWConvNeededCH6.Location = New System.Drawing.Point(3, 194)
        Me.chkHWConvNeededCH6.Name = "chkHWConvNeededCH6"
        chkHWConvNeededCH6.NumOfBits = 0
        chkHWConvNeededCH6.PartFamilyList = Nothing
        chkHWConvNeededCH6.PartModule = Nothing
        chkHWConvNeededCH6.Register = 0
        chkHWConvNeededCH6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkHWConvNeededCH6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH6.Size = New System.Drawing.Size(18, 17)
        chkHWConvNeededCH6.StartingBit = 0
        chkHWConvNeededCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH6.TabIndex = 193
        Me.chkHWConvNeededCH6.Text = "BadgerCheckBox11"
        Me.chkHWConvNeededCH6.UseVisualStyleBackColor = True
        '
        'chkHWConvNeededCH5
        '
        Me.chkHWConvNeededCH5.Anchor = System.Windows.Forms.AnchorStyles.None
        chkHWConvNeededCH5.Enabled = False
        chkHWConvNeededCH5.HiddenInGUI = False
        chkHWConvNeededCH5.SettingIndex = 0
        chkHWConvNeededCH5.InversePolarity = False
        Me.chkHWConvNeededCH5.Location = New System.Drawing.Point(3, 162)
        Me.chkHWConvNeededCH5.Name = "chkHWConvNeededCH5"
        chkHWConvNeededCH5.NumOfBits = 0
        chkHWConvNeededCH5.PartFamilyList = Nothing
        chkHWConvNeededCH5.PartModule = Nothing
        chkHWConvNeededCH5.Register = 0
        chkHWConvNeededCH5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkHWConvNeededCH5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH5.Size = New System.Drawing.Size(18, 17)
        chkHWConvNeededCH5.StartingBit = 0
        chkHWConvNeededCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH5.TabIndex = 193
        Me.chkHWConvNeededCH5.Text = "BadgerCheckBox12"
        Me.chkHWConvNeededCH5.UseVisualStyleBackColor = True
        '
        'chkHWConvNeededCH4
        '
        Me.chkHWConvNeededCH4.Anchor = System.Windows.Forms.AnchorStyles.None
        chkHWConvNeededCH4.Enabled = False
        chkHWConvNeededCH4.HiddenInGUI = False
        chkHWConvNeededCH4.SettingIndex = 0
        chkHWConvNeededCH4.InversePolarity = False
        Me.chkHWConvNeededCH4.Location = New System.Drawing.Point(3, 131)
        Me.chkHWConvNeededCH4.Name = "chkHWConvNeededCH4"
        chkHWConvNeededCH4.NumOfBits = 0
        chkHWConvNeededCH4.PartFamilyList = Nothing
        chkHWConvNeededCH4.PartModule = Nothing
        chkHWConvNeededCH4.Register = 0
        chkHWConvNeededCH4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkHWConvNeededCH4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH4.Size = New System.Drawing.Size(18, 17)
        chkHWConvNeededCH4.StartingBit = 0
        chkHWConvNeededCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH4.TabIndex = 193
        Me.chkHWConvNeededCH4.Text = "BadgerCheckBox13"
        Me.chkHWConvNeededCH4.UseVisualStyleBackColor = True
        '
        'chkHWConvNeededCH3
        '
        Me.chkHWConvNeededCH3.Anchor = System.Windows.Forms.AnchorStyles.None
        chkHWConvNeededCH3.Enabled = False
        chkHWConvNeededCH3.HiddenInGUI = False
        chkHWConvNeededCH3.SettingIndex = 0
        chkHWConvNeededCH3.InversePolarity = False
        Me.chkHWConvNeededCH3.Location = New System.Drawing.Point(3, 100)
        Me.chkHWConvNeededCH3.Name = "chkHWConvNeededCH3"
        chkHWConvNeededCH3.NumOfBits = 0
        chkHWConvNeededCH3.PartFamilyList = Nothing
        chkHWConvNeededCH3.PartModule = Nothing
        chkHWConvNeededCH3.Register = 0
        chkHWConvNeededCH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkHWConvNeededCH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH3.Size = New System.Drawing.Size(18, 17)
        chkHWConvNeededCH3.StartingBit = 0
        chkHWConvNeededCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH3.TabIndex = 193
        Me.chkHWConvNeededCH3.Text = "BadgerCheckBox14"
        Me.chkHWConvNeededCH3.UseVisualStyleBackColor = True
        '
        'chkHWConvNeededCH2
        '
        Me.chkHWConvNeededCH2.Anchor = System.Windows.Forms.AnchorStyles.None
        chkHWConvNeededCH2.Enabled = False
        chkHWConvNeededCH2.HiddenInGUI = False
        chkHWConvNeededCH2.SettingIndex = 0
        chkHWConvNeededCH2.InversePolarity = False
        Me.chkHWConvNeededCH2.Location = New System.Drawing.Point(3, 69)
        Me.chkHWConvNeededCH2.Name = "chkHWConvNeededCH2"
        chkHWConvNeededCH2.NumOfBits = 0
        chkHWConvNeededCH2.PartFamilyList = Nothing
        chkHWConvNeededCH2.PartModule = Nothing
        chkHWConvNeededCH2.Register = 0
        chkHWConvNeededCH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkHWConvNeededCH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH2.Size = New System.Drawing.Size(18, 17)
        chkHWConvNeededCH2.StartingBit = 0
        chkHWConvNeededCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH2.TabIndex = 193
        Me.chkHWConvNeededCH2.Text = "BadgerCheckBox15"
        Me.chkHWConvNeededCH2.UseVisualStyleBackColor = True
        '
        'chkHWConvNeededCH1
        '
        Me.chkHWConvNeededCH1.Anchor = System.Windows.Forms.AnchorStyles.None
        chkHWConvNeededCH1.Enabled = False
        chkHWConvNeededCH1.HiddenInGUI = False
        chkHWConvNeededCH1.SettingIndex = 0
        chkHWConvNeededCH1.InversePolarity = False
        Me.chkHWConvNeededCH1.Location = New System.Drawing.Point(3, 7)
        Me.chkHWConvNeededCH1.Name = "chkHWConvNeededCH1"
        chkHWConvNeededCH1.NumOfBits = 0
        chkHWConvNeededCH1.PartFamilyList = Nothing
        chkHWConvNeededCH1.PartModule = Nothing
        chkHWConvNeededCH1.Register = 0
        chkHWConvNeededCH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkHWConvNeededCH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH1.Size = New System.Drawing.Size(18, 17)
        chkHWConvNeededCH1.StartingBit = 0
        chkHWConvNeededCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH1.TabIndex = 1
        Me.chkHWConvNeededCH1.Text = "BadgerCheckBox16"
        Me.chkHWConvNeededCH1.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH8
        '
        Me.chkLongHWSettlingEnableCH8.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH8.HiddenInGUI = False
        chkLongHWSettlingEnableCH8.SettingIndex = 0
        chkLongHWSettlingEnableCH8.InversePolarity = False
        Me.chkLongHWSettlingEnableCH8.Location = New System.Drawing.Point(413, 14)
        Me.chkLongHWSettlingEnableCH8.Name = "chkLongHWSettlingEnableCH8"
        chkLongHWSettlingEnableCH8.NumOfBits = 0
        chkLongHWSettlingEnableCH8.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH8.PartModule = Nothing
        chkLongHWSettlingEnableCH8.Register = 0
        chkLongHWSettlingEnableCH8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH8.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH8.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH8.StartingBit = 0
        chkLongHWSettlingEnableCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH8.TabIndex = 193
        Me.chkLongHWSettlingEnableCH8.Text = "BadgerCheckBox17"
        Me.chkLongHWSettlingEnableCH8.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH7
        '
        Me.chkLongHWSettlingEnableCH7.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH7.HiddenInGUI = False
        chkLongHWSettlingEnableCH7.SettingIndex = 0
        chkLongHWSettlingEnableCH7.InversePolarity = False
        Me.chkLongHWSettlingEnableCH7.Location = New System.Drawing.Point(3, 194)
        Me.chkLongHWSettlingEnableCH7.Name = "chkLongHWSettlingEnableCH7"
        chkLongHWSettlingEnableCH7.NumOfBits = 0
        chkLongHWSettlingEnableCH7.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH7.PartModule = Nothing
        chkLongHWSettlingEnableCH7.Register = 0
        chkLongHWSettlingEnableCH7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH7.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH7.StartingBit = 0
        chkLongHWSettlingEnableCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH7.TabIndex = 193
        Me.chkLongHWSettlingEnableCH7.Text = "BadgerCheckBox18"
        Me.chkLongHWSettlingEnableCH7.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH6
        '
        Me.chkLongHWSettlingEnableCH6.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH6.HiddenInGUI = False
        chkLongHWSettlingEnableCH6.SettingIndex = 0
        chkLongHWSettlingEnableCH6.InversePolarity = False
        Me.chkLongHWSettlingEnableCH6.Location = New System.Drawing.Point(3, 162)
        Me.chkLongHWSettlingEnableCH6.Name = "chkLongHWSettlingEnableCH6"
        chkLongHWSettlingEnableCH6.NumOfBits = 0
        chkLongHWSettlingEnableCH6.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH6.PartModule = Nothing
        chkLongHWSettlingEnableCH6.Register = 0
        chkLongHWSettlingEnableCH6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH6.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH6.StartingBit = 0
        chkLongHWSettlingEnableCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH6.TabIndex = 193
        Me.chkLongHWSettlingEnableCH6.Text = "BadgerCheckBox19"
        Me.chkLongHWSettlingEnableCH6.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH5
        '
        Me.chkLongHWSettlingEnableCH5.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH5.HiddenInGUI = False
        chkLongHWSettlingEnableCH5.SettingIndex = 0
        chkLongHWSettlingEnableCH5.InversePolarity = False
        Me.chkLongHWSettlingEnableCH5.Location = New System.Drawing.Point(3, 131)
        Me.chkLongHWSettlingEnableCH5.Name = "chkLongHWSettlingEnableCH5"
        chkLongHWSettlingEnableCH5.NumOfBits = 0
        chkLongHWSettlingEnableCH5.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH5.PartModule = Nothing
        chkLongHWSettlingEnableCH5.Register = 0
        chkLongHWSettlingEnableCH5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH5.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH5.StartingBit = 0
        chkLongHWSettlingEnableCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH5.TabIndex = 193
        Me.chkLongHWSettlingEnableCH5.Text = "BadgerCheckBox20"
        Me.chkLongHWSettlingEnableCH5.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH4
        '
        Me.chkLongHWSettlingEnableCH4.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH4.HiddenInGUI = False
        chkLongHWSettlingEnableCH4.SettingIndex = 0
        chkLongHWSettlingEnableCH4.InversePolarity = False
        Me.chkLongHWSettlingEnableCH4.Location = New System.Drawing.Point(3, 100)
        Me.chkLongHWSettlingEnableCH4.Name = "chkLongHWSettlingEnableCH4"
        chkLongHWSettlingEnableCH4.NumOfBits = 0
        chkLongHWSettlingEnableCH4.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH4.PartModule = Nothing
        chkLongHWSettlingEnableCH4.Register = 0
        chkLongHWSettlingEnableCH4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH4.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH4.StartingBit = 0
        chkLongHWSettlingEnableCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH4.TabIndex = 193
        Me.chkLongHWSettlingEnableCH4.Text = "BadgerCheckBox21"
        Me.chkLongHWSettlingEnableCH4.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH3
        '
        Me.chkLongHWSettlingEnableCH3.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH3.HiddenInGUI = False
        chkLongHWSettlingEnableCH3.SettingIndex = 0
        chkLongHWSettlingEnableCH3.InversePolarity = False
        Me.chkLongHWSettlingEnableCH3.Location = New System.Drawing.Point(3, 69)
        Me.chkLongHWSettlingEnableCH3.Name = "chkLongHWSettlingEnableCH3"
        chkLongHWSettlingEnableCH3.NumOfBits = 0
        chkLongHWSettlingEnableCH3.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH3.PartModule = Nothing
        chkLongHWSettlingEnableCH3.Register = 0
        chkLongHWSettlingEnableCH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH3.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH3.StartingBit = 0
        chkLongHWSettlingEnableCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH3.TabIndex = 193
        Me.chkLongHWSettlingEnableCH3.Text = "BadgerCheckBox22"
        Me.chkLongHWSettlingEnableCH3.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH2
        '
        Me.chkLongHWSettlingEnableCH2.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH2.HiddenInGUI = False
        chkLongHWSettlingEnableCH2.SettingIndex = 0
        chkLongHWSettlingEnableCH2.InversePolarity = False
        Me.chkLongHWSettlingEnableCH2.Location = New System.Drawing.Point(3, 38)
        Me.chkLongHWSettlingEnableCH2.Name = "chkLongHWSettlingEnableCH2"
        chkLongHWSettlingEnableCH2.NumOfBits = 0
        chkLongHWSettlingEnableCH2.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH2.PartModule = Nothing
        chkLongHWSettlingEnableCH2.Register = 0
        chkLongHWSettlingEnableCH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH2.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH2.StartingBit = 0
        chkLongHWSettlingEnableCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH2.TabIndex = 193
        Me.chkLongHWSettlingEnableCH2.Text = "BadgerCheckBox23"
        Me.chkLongHWSettlingEnableCH2.UseVisualStyleBackColor = True
        '
        'chkLongHWSettlingEnableCH1
        '
        Me.chkLongHWSettlingEnableCH1.Anchor = System.Windows.Forms.AnchorStyles.None
        chkLongHWSettlingEnableCH1.HiddenInGUI = False
        chkLongHWSettlingEnableCH1.SettingIndex = 0
        chkLongHWSettlingEnableCH1.InversePolarity = False
        Me.chkLongHWSettlingEnableCH1.Location = New System.Drawing.Point(3, 7)
        Me.chkLongHWSettlingEnableCH1.Name = "chkLongHWSettlingEnableCH1"
        chkLongHWSettlingEnableCH1.NumOfBits = 0
        chkLongHWSettlingEnableCH1.PartFamilyList = Nothing
        chkLongHWSettlingEnableCH1.PartModule = Nothing
        chkLongHWSettlingEnableCH1.Register = 0
        chkLongHWSettlingEnableCH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkLongHWSettlingEnableCH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkLongHWSettlingEnableCH1.Size = New System.Drawing.Size(18, 17)
        chkLongHWSettlingEnableCH1.StartingBit = 0
        chkLongHWSettlingEnableCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkLongHWSettlingEnableCH1.TabIndex = 1
        Me.chkLongHWSettlingEnableCH1.Text = "BadgerCheckBox24"
        Me.chkLongHWSettlingEnableCH1.UseVisualStyleBackColor = True
        '
        'cboLongHWSettleDelay
        '
        Me.cboLongHWSettleDelay.FormattingEnabled = True
        cboLongHWSettleDelay.HiddenInGUI = False
        cboLongHWSettleDelay.SettingIndex = 0
        Me.cboLongHWSettleDelay.Location = New System.Drawing.Point(238, 112)
        Me.cboLongHWSettleDelay.Name = "cboLongHWSettleDelay"
        cboLongHWSettleDelay.NumOfBits = 0
        cboLongHWSettleDelay.PartFamilyList = Nothing
        cboLongHWSettleDelay.PartModule = Nothing
        cboLongHWSettleDelay.Register = 0
        cboLongHWSettleDelay.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        cboLongHWSettleDelay.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboLongHWSettleDelay.Size = New System.Drawing.Size(82, 21)
        cboLongHWSettleDelay.StartingBit = 0
        cboLongHWSettleDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboLongHWSettleDelay.TabIndex = 194
        '
        'cboHWSettleDelay
        '
        Me.cboHWSettleDelay.FormattingEnabled = True
        cboHWSettleDelay.HiddenInGUI = False
        cboHWSettleDelay.SettingIndex = 0
        Me.cboHWSettleDelay.Location = New System.Drawing.Point(238, 142)
        Me.cboHWSettleDelay.Name = "cboHWSettleDelay"
        cboHWSettleDelay.NumOfBits = 0
        cboHWSettleDelay.PartFamilyList = Nothing
        cboHWSettleDelay.PartModule = Nothing
        cboHWSettleDelay.Register = 0
        cboHWSettleDelay.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        cboHWSettleDelay.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboHWSettleDelay.Size = New System.Drawing.Size(82, 21)
        cboHWSettleDelay.StartingBit = 0
        cboHWSettleDelay.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboHWSettleDelay.TabIndex = 193
        '
        'chkADCFromSWOnly
        '
        Me.chkADCFromSWOnly.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkADCFromSWOnly.AutoSize = True
        chkADCFromSWOnly.HiddenInGUI = False
        chkADCFromSWOnly.SettingIndex = 0
        chkADCFromSWOnly.InversePolarity = False
        Me.chkADCFromSWOnly.Location = New System.Drawing.Point(29, 86)
        Me.chkADCFromSWOnly.Name = "chkADCFromSWOnly"
        chkADCFromSWOnly.NumOfBits = 0
        chkADCFromSWOnly.PartFamilyList = Nothing
        chkADCFromSWOnly.PartModule = Nothing
        chkADCFromSWOnly.Register = 0
        chkADCFromSWOnly.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        chkADCFromSWOnly.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkADCFromSWOnly.Size = New System.Drawing.Size(146, 17)
        chkADCFromSWOnly.StartingBit = 0
        chkADCFromSWOnly.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkADCFromSWOnly.TabIndex = 196
        Me.chkADCFromSWOnly.Text = "chkADCFromSWOnly"
        Me.chkADCFromSWOnly.UseVisualStyleBackColor = True
        '
        'pnlDir_TH4_CH1
        '
        Me.pnlDir_TH4_CH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH4_CH1.Controls.Add(Me.optDirLTE_TH4_CH1)
        Me.pnlDir_TH4_CH1.Controls.Add(Me.optDirGT_TH4_CH1)
        pnlDir_TH4_CH1.HiddenInGUI = False
        Me.pnlDir_TH4_CH1.Location = New System.Drawing.Point(642, 33)
        Me.pnlDir_TH4_CH1.Name = "pnlDir_TH4_CH1"
        pnlDir_TH4_CH1.NumOfBits = 0
        pnlDir_TH4_CH1.PartFamilyList = Nothing
        pnlDir_TH4_CH1.PartModule = Nothing
        pnlDir_TH4_CH1.Register = 0
        pnlDir_TH4_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH4_CH1.SettingIndex = 0
        pnlDir_TH4_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH4_CH1.Size = New System.Drawing.Size(108, 24)
        pnlDir_TH4_CH1.StartingBit = 0
        pnlDir_TH4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH4_CH1.TabIndex = 12
        '
        'optDirLTE_TH4_CH1
        '
        Me.optDirLTE_TH4_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH4_CH1.AutoSize = True
        optDirLTE_TH4_CH1.HiddenInGUI = False
        optDirLTE_TH4_CH1.SettingIndex = 0
        Me.optDirLTE_TH4_CH1.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH4_CH1.Name = "optDirLTE_TH4_CH1"
        optDirLTE_TH4_CH1.NumOfBits = 0
        optDirLTE_TH4_CH1.PartFamilyList = Nothing
        optDirLTE_TH4_CH1.PartModule = Nothing
        optDirLTE_TH4_CH1.Register = 0
        optDirLTE_TH4_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH4_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH4_CH1.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH4_CH1.StartingBit = 0
        optDirLTE_TH4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH4_CH1.TabIndex = 4
        Me.optDirLTE_TH4_CH1.TabStop = True
        Me.optDirLTE_TH4_CH1.Text = "<="
        Me.optDirLTE_TH4_CH1.UseVisualStyleBackColor = True
        '
        'optDirGT_TH4_CH1
        '
        Me.optDirGT_TH4_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH4_CH1.AutoSize = True
        optDirGT_TH4_CH1.HiddenInGUI = False
        optDirGT_TH4_CH1.SettingIndex = 0
        Me.optDirGT_TH4_CH1.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH4_CH1.Name = "optDirGT_TH4_CH1"
        optDirGT_TH4_CH1.NumOfBits = 0
        optDirGT_TH4_CH1.PartFamilyList = Nothing
        optDirGT_TH4_CH1.PartModule = Nothing
        optDirGT_TH4_CH1.Register = 0
        optDirGT_TH4_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH4_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH4_CH1.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH4_CH1.StartingBit = 0
        optDirGT_TH4_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH4_CH1.TabIndex = 5
        Me.optDirGT_TH4_CH1.TabStop = True
        Me.optDirGT_TH4_CH1.Text = ">"
        Me.optDirGT_TH4_CH1.UseVisualStyleBackColor = True
        '
        'pnlDir_TH3_CH3
        '
        Me.pnlDir_TH3_CH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH3_CH3.Controls.Add(Me.optDirLTE_TH3_CH3)
        Me.pnlDir_TH3_CH3.Controls.Add(Me.optDirGT_TH3_CH3)
        pnlDir_TH3_CH3.HiddenInGUI = False
        Me.pnlDir_TH3_CH3.Location = New System.Drawing.Point(513, 93)
        Me.pnlDir_TH3_CH3.Name = "pnlDir_TH3_CH3"
        pnlDir_TH3_CH3.NumOfBits = 0
        pnlDir_TH3_CH3.PartFamilyList = Nothing
        pnlDir_TH3_CH3.PartModule = Nothing
        pnlDir_TH3_CH3.Register = 0
        pnlDir_TH3_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH3_CH3.SettingIndex = 0
        pnlDir_TH3_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH3_CH3.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH3_CH3.StartingBit = 0
        pnlDir_TH3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH3_CH3.TabIndex = 12
        '
        'optDirLTE_TH3_CH3
        '
        Me.optDirLTE_TH3_CH3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH3_CH3.AutoSize = True
        optDirLTE_TH3_CH3.HiddenInGUI = False
        optDirLTE_TH3_CH3.SettingIndex = 0
        Me.optDirLTE_TH3_CH3.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH3_CH3.Name = "optDirLTE_TH3_CH3"
        optDirLTE_TH3_CH3.NumOfBits = 0
        optDirLTE_TH3_CH3.PartFamilyList = Nothing
        optDirLTE_TH3_CH3.PartModule = Nothing
        optDirLTE_TH3_CH3.Register = 0
        optDirLTE_TH3_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH3_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH3_CH3.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH3_CH3.StartingBit = 0
        optDirLTE_TH3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH3_CH3.TabIndex = 4
        Me.optDirLTE_TH3_CH3.TabStop = True
        Me.optDirLTE_TH3_CH3.Text = "<="
        Me.optDirLTE_TH3_CH3.UseVisualStyleBackColor = True
        '
        'optDirGT_TH3_CH3
        '
        Me.optDirGT_TH3_CH3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH3_CH3.AutoSize = True
        optDirGT_TH3_CH3.HiddenInGUI = False
        optDirGT_TH3_CH3.SettingIndex = 0
        Me.optDirGT_TH3_CH3.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH3_CH3.Name = "optDirGT_TH3_CH3"
        optDirGT_TH3_CH3.NumOfBits = 0
        optDirGT_TH3_CH3.PartFamilyList = Nothing
        optDirGT_TH3_CH3.PartModule = Nothing
        optDirGT_TH3_CH3.Register = 0
        optDirGT_TH3_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH3_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH3_CH3.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH3_CH3.StartingBit = 0
        optDirGT_TH3_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH3_CH3.TabIndex = 5
        Me.optDirGT_TH3_CH3.TabStop = True
        Me.optDirGT_TH3_CH3.Text = ">"
        Me.optDirGT_TH3_CH3.UseVisualStyleBackColor = True
        '
        'pnlDir_TH3_CH2
        '
        Me.pnlDir_TH3_CH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH3_CH2.Controls.Add(Me.optDirLTE_TH3_CH2)
        Me.pnlDir_TH3_CH2.Controls.Add(Me.optDirGT_TH3_CH2)
        pnlDir_TH3_CH2.HiddenInGUI = False
        Me.pnlDir_TH3_CH2.Location = New System.Drawing.Point(513, 63)
        Me.pnlDir_TH3_CH2.Name = "pnlDir_TH3_CH2"
        pnlDir_TH3_CH2.NumOfBits = 0
        pnlDir_TH3_CH2.PartFamilyList = Nothing
        pnlDir_TH3_CH2.PartModule = Nothing
        pnlDir_TH3_CH2.Register = 0
        pnlDir_TH3_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH3_CH2.SettingIndex = 0
        pnlDir_TH3_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH3_CH2.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH3_CH2.StartingBit = 0
        pnlDir_TH3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH3_CH2.TabIndex = 12
        '
        'optDirLTE_TH3_CH2
        '
        Me.optDirLTE_TH3_CH2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH3_CH2.AutoSize = True
        optDirLTE_TH3_CH2.HiddenInGUI = False
        optDirLTE_TH3_CH2.SettingIndex = 0
        Me.optDirLTE_TH3_CH2.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH3_CH2.Name = "optDirLTE_TH3_CH2"
        optDirLTE_TH3_CH2.NumOfBits = 0
        optDirLTE_TH3_CH2.PartFamilyList = Nothing
        optDirLTE_TH3_CH2.PartModule = Nothing
        optDirLTE_TH3_CH2.Register = 0
        optDirLTE_TH3_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH3_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH3_CH2.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH3_CH2.StartingBit = 0
        optDirLTE_TH3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH3_CH2.TabIndex = 4
        Me.optDirLTE_TH3_CH2.TabStop = True
        Me.optDirLTE_TH3_CH2.Text = "<="
        Me.optDirLTE_TH3_CH2.UseVisualStyleBackColor = True
        '
        'optDirGT_TH3_CH2
        '
        Me.optDirGT_TH3_CH2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH3_CH2.AutoSize = True
        optDirGT_TH3_CH2.HiddenInGUI = False
        optDirGT_TH3_CH2.SettingIndex = 0
        Me.optDirGT_TH3_CH2.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH3_CH2.Name = "optDirGT_TH3_CH2"
        optDirGT_TH3_CH2.NumOfBits = 0
        optDirGT_TH3_CH2.PartFamilyList = Nothing
        optDirGT_TH3_CH2.PartModule = Nothing
        optDirGT_TH3_CH2.Register = 0
        optDirGT_TH3_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH3_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH3_CH2.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH3_CH2.StartingBit = 0
        optDirGT_TH3_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH3_CH2.TabIndex = 5
        Me.optDirGT_TH3_CH2.TabStop = True
        Me.optDirGT_TH3_CH2.Text = ">"
        Me.optDirGT_TH3_CH2.UseVisualStyleBackColor = True
        '
        'pnlDir_TH3_CH1
        '
        Me.pnlDir_TH3_CH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH3_CH1.Controls.Add(Me.optDirLTE_TH3_CH1)
        Me.pnlDir_TH3_CH1.Controls.Add(Me.optDirGT_TH3_CH1)
        pnlDir_TH3_CH1.HiddenInGUI = False
        Me.pnlDir_TH3_CH1.Location = New System.Drawing.Point(513, 33)
        Me.pnlDir_TH3_CH1.Name = "pnlDir_TH3_CH1"
        pnlDir_TH3_CH1.NumOfBits = 0
        pnlDir_TH3_CH1.PartFamilyList = Nothing
        pnlDir_TH3_CH1.PartModule = Nothing
        pnlDir_TH3_CH1.Register = 0
        pnlDir_TH3_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH3_CH1.SettingIndex = 0
        pnlDir_TH3_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH3_CH1.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH3_CH1.StartingBit = 0
        pnlDir_TH3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH3_CH1.TabIndex = 12
        '
        'optDirLTE_TH3_CH1
        '
        Me.optDirLTE_TH3_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH3_CH1.AutoSize = True
        optDirLTE_TH3_CH1.HiddenInGUI = False
        optDirLTE_TH3_CH1.SettingIndex = 0
        Me.optDirLTE_TH3_CH1.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH3_CH1.Name = "optDirLTE_TH3_CH1"
        optDirLTE_TH3_CH1.NumOfBits = 0
        optDirLTE_TH3_CH1.PartFamilyList = Nothing
        optDirLTE_TH3_CH1.PartModule = Nothing
        optDirLTE_TH3_CH1.Register = 0
        optDirLTE_TH3_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH3_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH3_CH1.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH3_CH1.StartingBit = 0
        optDirLTE_TH3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH3_CH1.TabIndex = 4
        Me.optDirLTE_TH3_CH1.TabStop = True
        Me.optDirLTE_TH3_CH1.Text = "<="
        Me.optDirLTE_TH3_CH1.UseVisualStyleBackColor = True
        '
        'optDirGT_TH3_CH1
        '
        Me.optDirGT_TH3_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH3_CH1.AutoSize = True
        optDirGT_TH3_CH1.HiddenInGUI = False
        optDirGT_TH3_CH1.SettingIndex = 0
        Me.optDirGT_TH3_CH1.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH3_CH1.Name = "optDirGT_TH3_CH1"
        optDirGT_TH3_CH1.NumOfBits = 0
        optDirGT_TH3_CH1.PartFamilyList = Nothing
        optDirGT_TH3_CH1.PartModule = Nothing
        optDirGT_TH3_CH1.Register = 0
        optDirGT_TH3_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH3_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH3_CH1.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH3_CH1.StartingBit = 0
        optDirGT_TH3_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH3_CH1.TabIndex = 5
        Me.optDirGT_TH3_CH1.TabStop = True
        Me.optDirGT_TH3_CH1.Text = ">"
        Me.optDirGT_TH3_CH1.UseVisualStyleBackColor = True
        '
        'pnlDir_TH2_CH3
        '
        Me.pnlDir_TH2_CH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH2_CH3.Controls.Add(Me.optDirLTE_TH2_CH3)
        Me.pnlDir_TH2_CH3.Controls.Add(Me.optDirGT_TH2_CH3)
        pnlDir_TH2_CH3.HiddenInGUI = False
        Me.pnlDir_TH2_CH3.Location = New System.Drawing.Point(384, 93)
        Me.pnlDir_TH2_CH3.Name = "pnlDir_TH2_CH3"
        pnlDir_TH2_CH3.NumOfBits = 0
        pnlDir_TH2_CH3.PartFamilyList = Nothing
        pnlDir_TH2_CH3.PartModule = Nothing
        pnlDir_TH2_CH3.Register = 0
        pnlDir_TH2_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH2_CH3.SettingIndex = 0
        pnlDir_TH2_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH2_CH3.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH2_CH3.StartingBit = 0
        pnlDir_TH2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH2_CH3.TabIndex = 12
        '
        'optDirLTE_TH2_CH3
        '
        Me.optDirLTE_TH2_CH3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH2_CH3.AutoSize = True
        optDirLTE_TH2_CH3.HiddenInGUI = False
        optDirLTE_TH2_CH3.SettingIndex = 0
        Me.optDirLTE_TH2_CH3.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH2_CH3.Name = "optDirLTE_TH2_CH3"
        optDirLTE_TH2_CH3.NumOfBits = 0
        optDirLTE_TH2_CH3.PartFamilyList = Nothing
        optDirLTE_TH2_CH3.PartModule = Nothing
        optDirLTE_TH2_CH3.Register = 0
        optDirLTE_TH2_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH2_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH2_CH3.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH2_CH3.StartingBit = 0
        optDirLTE_TH2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH2_CH3.TabIndex = 4
        Me.optDirLTE_TH2_CH3.TabStop = True
        Me.optDirLTE_TH2_CH3.Text = "<="
        Me.optDirLTE_TH2_CH3.UseVisualStyleBackColor = True
        '
        'optDirGT_TH2_CH3
        '
        Me.optDirGT_TH2_CH3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH2_CH3.AutoSize = True
        optDirGT_TH2_CH3.HiddenInGUI = False
        optDirGT_TH2_CH3.SettingIndex = 0
        Me.optDirGT_TH2_CH3.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH2_CH3.Name = "optDirGT_TH2_CH3"
        optDirGT_TH2_CH3.NumOfBits = 0
        optDirGT_TH2_CH3.PartFamilyList = Nothing
        optDirGT_TH2_CH3.PartModule = Nothing
        optDirGT_TH2_CH3.Register = 0
        optDirGT_TH2_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH2_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH2_CH3.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH2_CH3.StartingBit = 0
        optDirGT_TH2_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH2_CH3.TabIndex = 5
        Me.optDirGT_TH2_CH3.TabStop = True
        Me.optDirGT_TH2_CH3.Text = ">"
        Me.optDirGT_TH2_CH3.UseVisualStyleBackColor = True
        '
        'pnlDir_TH2_CH2
        '
        Me.pnlDir_TH2_CH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH2_CH2.Controls.Add(Me.optDirLTE_TH2_CH2)
        Me.pnlDir_TH2_CH2.Controls.Add(Me.optDirGT_TH2_CH2)
        pnlDir_TH2_CH2.HiddenInGUI = False
        Me.pnlDir_TH2_CH2.Location = New System.Drawing.Point(384, 63)
        Me.pnlDir_TH2_CH2.Name = "pnlDir_TH2_CH2"
        pnlDir_TH2_CH2.NumOfBits = 0
        pnlDir_TH2_CH2.PartFamilyList = Nothing
        pnlDir_TH2_CH2.PartModule = Nothing
        pnlDir_TH2_CH2.Register = 0
        pnlDir_TH2_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH2_CH2.SettingIndex = 0
        pnlDir_TH2_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH2_CH2.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH2_CH2.StartingBit = 0
        pnlDir_TH2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH2_CH2.TabIndex = 12
        '
        'optDirLTE_TH2_CH2
        '
        Me.optDirLTE_TH2_CH2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH2_CH2.AutoSize = True
        optDirLTE_TH2_CH2.HiddenInGUI = False
        optDirLTE_TH2_CH2.SettingIndex = 0
        Me.optDirLTE_TH2_CH2.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH2_CH2.Name = "optDirLTE_TH2_CH2"
        optDirLTE_TH2_CH2.NumOfBits = 0
        optDirLTE_TH2_CH2.PartFamilyList = Nothing
        optDirLTE_TH2_CH2.PartModule = Nothing
        optDirLTE_TH2_CH2.Register = 0
        optDirLTE_TH2_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH2_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH2_CH2.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH2_CH2.StartingBit = 0
        optDirLTE_TH2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH2_CH2.TabIndex = 4
        Me.optDirLTE_TH2_CH2.TabStop = True
        Me.optDirLTE_TH2_CH2.Text = "<="
        Me.optDirLTE_TH2_CH2.UseVisualStyleBackColor = True
        '
        'optDirGT_TH2_CH2
        '
        Me.optDirGT_TH2_CH2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH2_CH2.AutoSize = True
        optDirGT_TH2_CH2.HiddenInGUI = False
        optDirGT_TH2_CH2.SettingIndex = 0
        Me.optDirGT_TH2_CH2.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH2_CH2.Name = "optDirGT_TH2_CH2"
        optDirGT_TH2_CH2.NumOfBits = 0
        optDirGT_TH2_CH2.PartFamilyList = Nothing
        optDirGT_TH2_CH2.PartModule = Nothing
        optDirGT_TH2_CH2.Register = 0
        optDirGT_TH2_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH2_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH2_CH2.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH2_CH2.StartingBit = 0
        optDirGT_TH2_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH2_CH2.TabIndex = 5
        Me.optDirGT_TH2_CH2.TabStop = True
        Me.optDirGT_TH2_CH2.Text = ">"
        Me.optDirGT_TH2_CH2.UseVisualStyleBackColor = True
        '
        'pnlDir_TH2_CH1
        '
        Me.pnlDir_TH2_CH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH2_CH1.Controls.Add(Me.optDirLTE_TH2_CH1)
        Me.pnlDir_TH2_CH1.Controls.Add(Me.optDirGT_TH2_CH1)
        pnlDir_TH2_CH1.HiddenInGUI = False
        Me.pnlDir_TH2_CH1.Location = New System.Drawing.Point(384, 33)
        Me.pnlDir_TH2_CH1.Name = "pnlDir_TH2_CH1"
        pnlDir_TH2_CH1.NumOfBits = 0
        pnlDir_TH2_CH1.PartFamilyList = Nothing
        pnlDir_TH2_CH1.PartModule = Nothing
        pnlDir_TH2_CH1.Register = 0
        pnlDir_TH2_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH2_CH1.SettingIndex = 0
        pnlDir_TH2_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH2_CH1.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH2_CH1.StartingBit = 0
        pnlDir_TH2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH2_CH1.TabIndex = 12
        '
        'optDirLTE_TH2_CH1
        '
        Me.optDirLTE_TH2_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH2_CH1.AutoSize = True
        optDirLTE_TH2_CH1.HiddenInGUI = False
        optDirLTE_TH2_CH1.SettingIndex = 0
        Me.optDirLTE_TH2_CH1.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH2_CH1.Name = "optDirLTE_TH2_CH1"
        optDirLTE_TH2_CH1.NumOfBits = 0
        optDirLTE_TH2_CH1.PartFamilyList = Nothing
        optDirLTE_TH2_CH1.PartModule = Nothing
        optDirLTE_TH2_CH1.Register = 0
        optDirLTE_TH2_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH2_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH2_CH1.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH2_CH1.StartingBit = 0
        optDirLTE_TH2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH2_CH1.TabIndex = 4
        Me.optDirLTE_TH2_CH1.TabStop = True
        Me.optDirLTE_TH2_CH1.Text = "<="
        Me.optDirLTE_TH2_CH1.UseVisualStyleBackColor = True
        '
        'optDirGT_TH2_CH1
        '
        Me.optDirGT_TH2_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH2_CH1.AutoSize = True
        optDirGT_TH2_CH1.HiddenInGUI = False
        optDirGT_TH2_CH1.SettingIndex = 0
        Me.optDirGT_TH2_CH1.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH2_CH1.Name = "optDirGT_TH2_CH1"
        optDirGT_TH2_CH1.NumOfBits = 0
        optDirGT_TH2_CH1.PartFamilyList = Nothing
        optDirGT_TH2_CH1.PartModule = Nothing
        optDirGT_TH2_CH1.Register = 0
        optDirGT_TH2_CH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH2_CH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH2_CH1.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH2_CH1.StartingBit = 0
        optDirGT_TH2_CH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH2_CH1.TabIndex = 5
        Me.optDirGT_TH2_CH1.TabStop = True
        Me.optDirGT_TH2_CH1.Text = ">"
        Me.optDirGT_TH2_CH1.UseVisualStyleBackColor = True
        '
        'pnlDir_TH1_CH3
        '
        Me.pnlDir_TH1_CH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH1_CH3.Controls.Add(Me.optDirLTE_TH1_CH3)
        Me.pnlDir_TH1_CH3.Controls.Add(Me.optDirGT_TH1_CH3)
        pnlDir_TH1_CH3.HiddenInGUI = False
        Me.pnlDir_TH1_CH3.Location = New System.Drawing.Point(255, 93)
        Me.pnlDir_TH1_CH3.Name = "pnlDir_TH1_CH3"
        pnlDir_TH1_CH3.NumOfBits = 0
        pnlDir_TH1_CH3.PartFamilyList = Nothing
        pnlDir_TH1_CH3.PartModule = Nothing
        pnlDir_TH1_CH3.Register = 0
        pnlDir_TH1_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH1_CH3.SettingIndex = 0
        pnlDir_TH1_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH1_CH3.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH1_CH3.StartingBit = 0
        pnlDir_TH1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH1_CH3.TabIndex = 12
        '
        'optDirLTE_TH1_CH3
        '
        Me.optDirLTE_TH1_CH3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH1_CH3.AutoSize = True
        optDirLTE_TH1_CH3.HiddenInGUI = False
        optDirLTE_TH1_CH3.SettingIndex = 0
        Me.optDirLTE_TH1_CH3.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH1_CH3.Name = "optDirLTE_TH1_CH3"
        optDirLTE_TH1_CH3.NumOfBits = 0
        optDirLTE_TH1_CH3.PartFamilyList = Nothing
        optDirLTE_TH1_CH3.PartModule = Nothing
        optDirLTE_TH1_CH3.Register = 0
        optDirLTE_TH1_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH1_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH1_CH3.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH1_CH3.StartingBit = 0
        optDirLTE_TH1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH1_CH3.TabIndex = 4
        Me.optDirLTE_TH1_CH3.TabStop = True
        Me.optDirLTE_TH1_CH3.Text = "<="
        Me.optDirLTE_TH1_CH3.UseVisualStyleBackColor = True
        '
        'optDirGT_TH1_CH3
        '
        Me.optDirGT_TH1_CH3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH1_CH3.AutoSize = True
        optDirGT_TH1_CH3.HiddenInGUI = False
        optDirGT_TH1_CH3.SettingIndex = 0
        Me.optDirGT_TH1_CH3.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH1_CH3.Name = "optDirGT_TH1_CH3"
        optDirGT_TH1_CH3.NumOfBits = 0
        optDirGT_TH1_CH3.PartFamilyList = Nothing
        optDirGT_TH1_CH3.PartModule = Nothing
        optDirGT_TH1_CH3.Register = 0
        optDirGT_TH1_CH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirGT_TH1_CH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH1_CH3.Size = New System.Drawing.Size(34, 17)
        optDirGT_TH1_CH3.StartingBit = 0
        optDirGT_TH1_CH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH1_CH3.TabIndex = 5
        Me.optDirGT_TH1_CH3.TabStop = True
        Me.optDirGT_TH1_CH3.Text = ">"
        Me.optDirGT_TH1_CH3.UseVisualStyleBackColor = True
        '
        'pnlDir_TH1_CH2
        '
        Me.pnlDir_TH1_CH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH1_CH2.Controls.Add(Me.optDirLTE_TH1_CH2)
        Me.pnlDir_TH1_CH2.Controls.Add(Me.optDirGT_TH1_CH2)
        pnlDir_TH1_CH2.HiddenInGUI = False
        Me.pnlDir_TH1_CH2.Location = New System.Drawing.Point(255, 63)
        Me.pnlDir_TH1_CH2.Name = "pnlDir_TH1_CH2"
        pnlDir_TH1_CH2.NumOfBits = 0
        pnlDir_TH1_CH2.PartFamilyList = Nothing
        pnlDir_TH1_CH2.PartModule = Nothing
        pnlDir_TH1_CH2.Register = 0
        pnlDir_TH1_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        pnlDir_TH1_CH2.SettingIndex = 0
        pnlDir_TH1_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH1_CH2.Size = New System.Drawing.Size(105, 24)
        pnlDir_TH1_CH2.StartingBit = 0
        pnlDir_TH1_CH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH1_CH2.TabIndex = 12
        '
        'optDirLTE_TH1_CH2
        '
        Me.optDirLTE_TH1_CH2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH1_CH2.AutoSize = True
        optDirLTE_TH1_CH2.HiddenInGUI = False
        optDirLTE_TH1_CH2.SettingIndex = 0
        Me.optDirLTE_TH1_CH2.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH1_CH2.Name = "optDirLTE_TH1_CH2"
        optDirLTE_TH1_CH2.NumOfBits = 0
        optDirLTE_TH1_CH2.PartFamilyList = Nothing
        optDirLTE_TH1_CH2.PartModule = Nothing
        optDirLTE_TH1_CH2.Register = 0
        optDirLTE_TH1_CH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        optDirLTE_TH1_CH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH1_CH2.Size = New System.Drawing.Size(43, 17)
        optDirLTE_TH1_CH2.StartingBit = 0
    End Sub
End Class
