Partial Class frmADC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'ovlSWConversionDoneCH6
        '
        Me.ovlSWConversionDoneCH6.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH6.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH6.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWConversionDoneCH6.HiddenInGUI = False
        Me.ovlSWConversionDoneCH6.SettingIndex = 0
        Me.ovlSWConversionDoneCH6.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH6.Name = "ovlSWConversionDoneCH6"
        Me.ovlSWConversionDoneCH6.NumOfBits = 0
        Me.ovlSWConversionDoneCH6.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH6.PartModule = Nothing
        Me.ovlSWConversionDoneCH6.Register = 0
        Me.ovlSWConversionDoneCH6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH6.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH6.StartingBit = 0
        Me.ovlSWConversionDoneCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH6.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH7
        '
        Me.ovlSWConversionDoneCH7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlSWConversionDoneCH7.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH7.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH7.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWConversionDoneCH7.HiddenInGUI = False
        Me.ovlSWConversionDoneCH7.SettingIndex = 0
        Me.ovlSWConversionDoneCH7.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH7.Name = "ovlSWConversionDoneCH7"
        Me.ovlSWConversionDoneCH7.NumOfBits = 0
        Me.ovlSWConversionDoneCH7.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH7.PartModule = Nothing
        Me.ovlSWConversionDoneCH7.Register = 0
        Me.ovlSWConversionDoneCH7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH7.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH7.StartingBit = 0
        Me.ovlSWConversionDoneCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH7.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH8
        '
        Me.ovlSWConversionDoneCH8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlSWConversionDoneCH8.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH8.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH8.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWConversionDoneCH8.HiddenInGUI = False
        Me.ovlSWConversionDoneCH8.SettingIndex = 0
        Me.ovlSWConversionDoneCH8.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH8.Name = "ovlSWConversionDoneCH8"
        Me.ovlSWConversionDoneCH8.NumOfBits = 0
        Me.ovlSWConversionDoneCH8.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH8.PartModule = Nothing
        Me.ovlSWConversionDoneCH8.Register = 0
        Me.ovlSWConversionDoneCH8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH8.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH8.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH8.StartingBit = 0
        Me.ovlSWConversionDoneCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH8.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH5
        '
        Me.ovlSWConversionDoneCH5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlSWConversionDoneCH5.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH5.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH5.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWConversionDoneCH5.HiddenInGUI = False
        Me.ovlSWConversionDoneCH5.SettingIndex = 0
        Me.ovlSWConversionDoneCH5.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH5.Name = "ovlSWConversionDoneCH5"
        Me.ovlSWConversionDoneCH5.NumOfBits = 0
        Me.ovlSWConversionDoneCH5.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH5.PartModule = Nothing
        Me.ovlSWConversionDoneCH5.Register = 0
        Me.ovlSWConversionDoneCH5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH5.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH5.StartingBit = 0
        Me.ovlSWConversionDoneCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH5.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH3
        '
        Me.ovlSWConversionDoneCH3.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH3.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH3.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWConversionDoneCH3.HiddenInGUI = False
        Me.ovlSWConversionDoneCH3.SettingIndex = 0
        Me.ovlSWConversionDoneCH3.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH3.Name = "ovlSWConversionDoneCH3"
        Me.ovlSWConversionDoneCH3.NumOfBits = 0
        Me.ovlSWConversionDoneCH3.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH3.PartModule = Nothing
        Me.ovlSWConversionDoneCH3.Register = 0
        Me.ovlSWConversionDoneCH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH3.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH3.StartingBit = 0
        Me.ovlSWConversionDoneCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH3.TrueColor = System.Drawing.Color.Empty
        '
        'ovlSWConversionDoneCH4
        '
        Me.ovlSWConversionDoneCH4.BackColor = System.Drawing.Color.Transparent
        Me.ovlSWConversionDoneCH4.FalseColor = System.Drawing.Color.Empty
        Me.ovlSWConversionDoneCH4.FillColor = System.Drawing.Color.White
        Me.ovlSWConversionDoneCH4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlSWConversionDoneCH4.HiddenInGUI = False
        Me.ovlSWConversionDoneCH4.SettingIndex = 0
        Me.ovlSWConversionDoneCH4.Location = New System.Drawing.Point(10, 2)
        Me.ovlSWConversionDoneCH4.Name = "ovlSWConversionDoneCH4"
        Me.ovlSWConversionDoneCH4.NumOfBits = 0
        Me.ovlSWConversionDoneCH4.PartFamilyList = Nothing
        Me.ovlSWConversionDoneCH4.PartModule = Nothing
        Me.ovlSWConversionDoneCH4.Register = 0
        Me.ovlSWConversionDoneCH4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlSWConversionDoneCH4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlSWConversionDoneCH4.Size = New System.Drawing.Size(10, 10)
        Me.ovlSWConversionDoneCH4.StartingBit = 0
        Me.ovlSWConversionDoneCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlSWConversionDoneCH4.TrueColor = System.Drawing.Color.Empty
        '
        'ovlMBGError
        '
        Me.ovlMBGError.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlMBGError.BackColor = System.Drawing.Color.Transparent
        Me.ovlMBGError.FalseColor = System.Drawing.Color.Empty
        Me.ovlMBGError.FillColor = System.Drawing.Color.White
        Me.ovlMBGError.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlMBGError.HiddenInGUI = False
        Me.ovlMBGError.SettingIndex = 0
        Me.ovlMBGError.Location = New System.Drawing.Point(10, 2)
        Me.ovlMBGError.Name = "ovlMBGError"
        Me.ovlMBGError.NumOfBits = 0
        Me.ovlMBGError.PartFamilyList = Nothing
        Me.ovlMBGError.PartModule = Nothing
        Me.ovlMBGError.Register = 0
        Me.ovlMBGError.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlMBGError.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlMBGError.Size = New System.Drawing.Size(10, 10)
        Me.ovlMBGError.StartingBit = 0
        Me.ovlMBGError.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlMBGError.TrueColor = System.Drawing.Color.Empty
        '
        'ovlEOCRT
        '
        Me.ovlEOCRT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlEOCRT.BackColor = System.Drawing.Color.Transparent
        Me.ovlEOCRT.FalseColor = System.Drawing.Color.Empty
        Me.ovlEOCRT.FillColor = System.Drawing.Color.White
        Me.ovlEOCRT.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEOCRT.HiddenInGUI = False
        Me.ovlEOCRT.SettingIndex = 0
        Me.ovlEOCRT.Location = New System.Drawing.Point(10, 2)
        Me.ovlEOCRT.Name = "ovlEOCRT"
        Me.ovlEOCRT.NumOfBits = 0
        Me.ovlEOCRT.PartFamilyList = Nothing
        Me.ovlEOCRT.PartModule = Nothing
        Me.ovlEOCRT.Register = 0
        Me.ovlEOCRT.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEOCRT.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlEOCRT.Size = New System.Drawing.Size(10, 10)
        Me.ovlEOCRT.StartingBit = 0
        Me.ovlEOCRT.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEOCRT.TrueColor = System.Drawing.Color.Empty
        '
        'ovlEOCLatched
        '
        Me.ovlEOCLatched.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ovlEOCLatched.BackColor = System.Drawing.Color.Transparent
        Me.ovlEOCLatched.FalseColor = System.Drawing.Color.Empty
        Me.ovlEOCLatched.FillColor = System.Drawing.Color.White
        Me.ovlEOCLatched.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.ovlEOCLatched.HiddenInGUI = False
        Me.ovlEOCLatched.SettingIndex = 0
        Me.ovlEOCLatched.Location = New System.Drawing.Point(10, 2)
        Me.ovlEOCLatched.Name = "ovlEOCLatched"
        Me.ovlEOCLatched.NumOfBits = 0
        Me.ovlEOCLatched.PartFamilyList = Nothing
        Me.ovlEOCLatched.PartModule = Nothing
        Me.ovlEOCLatched.Register = 0
        Me.ovlEOCLatched.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.ovlEOCLatched.SettingType = clsBadgerMain.SettingType.Configuration
        Me.ovlEOCLatched.Size = New System.Drawing.Size(10, 10)
        Me.ovlEOCLatched.StartingBit = 0
        Me.ovlEOCLatched.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.ovlEOCLatched.TrueColor = System.Drawing.Color.Empty
        '
        'chkUseAntialiasFilterCH8
        '
        Me.chkUseAntialiasFilterCH8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH8.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH8.SettingIndex = 0
        Me.chkUseAntialiasFilterCH8.InversePolarity = False
        Me.chkUseAntialiasFilterCH8.Location = New System.Drawing.Point(591, 14)
        Me.chkUseAntialiasFilterCH8.Name = "chkUseAntialiasFilterCH8"
        Me.chkUseAntialiasFilterCH8.NumOfBits = 0
        Me.chkUseAntialiasFilterCH8.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH8.PartModule = Nothing
        Me.chkUseAntialiasFilterCH8.Register = 0
        Me.chkUseAntialiasFilterCH8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH8.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH8.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH8.StartingBit = 0
        Me.chkUseAntialiasFilterCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH8.TabIndex = 193
        Me.chkUseAntialiasFilterCH8.Text = "BadgerCheckBox33"
        Me.chkUseAntialiasFilterCH8.UseVisualStyleBackColor = True
        '
        'chkUseAntialiasFilterCH7
        '
        Me.chkUseAntialiasFilterCH7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH7.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH7.SettingIndex = 0
        Me.chkUseAntialiasFilterCH7.InversePolarity = False
        Me.chkUseAntialiasFilterCH7.Location = New System.Drawing.Point(3, 194)
        Me.chkUseAntialiasFilterCH7.Name = "chkUseAntialiasFilterCH7"
        Me.chkUseAntialiasFilterCH7.NumOfBits = 0
        Me.chkUseAntialiasFilterCH7.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH7.PartModule = Nothing
        Me.chkUseAntialiasFilterCH7.Register = 0
        Me.chkUseAntialiasFilterCH7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH7.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH7.StartingBit = 0
        Me.chkUseAntialiasFilterCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH7.TabIndex = 193
        Me.chkUseAntialiasFilterCH7.Text = "BadgerCheckBox34"
        Me.chkUseAntialiasFilterCH7.UseVisualStyleBackColor = True
        '
        'chkUseAntialiasFilterCH6
        '
        Me.chkUseAntialiasFilterCH6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH6.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH6.SettingIndex = 0
        Me.chkUseAntialiasFilterCH6.InversePolarity = False
        Me.chkUseAntialiasFilterCH6.Location = New System.Drawing.Point(3, 162)
        Me.chkUseAntialiasFilterCH6.Name = "chkUseAntialiasFilterCH6"
        Me.chkUseAntialiasFilterCH6.NumOfBits = 0
        Me.chkUseAntialiasFilterCH6.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH6.PartModule = Nothing
        Me.chkUseAntialiasFilterCH6.Register = 0
        Me.chkUseAntialiasFilterCH6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH6.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH6.StartingBit = 0
        Me.chkUseAntialiasFilterCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH6.TabIndex = 193
        Me.chkUseAntialiasFilterCH6.Text = "BadgerCheckBox35"
        Me.chkUseAntialiasFilterCH6.UseVisualStyleBackColor = True
        '
        'chkUseAntialiasFilterCH5
        '
        Me.chkUseAntialiasFilterCH5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH5.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH5.SettingIndex = 0
        Me.chkUseAntialiasFilterCH5.InversePolarity = False
        Me.chkUseAntialiasFilterCH5.Location = New System.Drawing.Point(3, 131)
        Me.chkUseAntialiasFilterCH5.Name = "chkUseAntialiasFilterCH5"
        Me.chkUseAntialiasFilterCH5.NumOfBits = 0
        Me.chkUseAntialiasFilterCH5.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH5.PartModule = Nothing
        Me.chkUseAntialiasFilterCH5.Register = 0
        Me.chkUseAntialiasFilterCH5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH5.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH5.StartingBit = 0
        Me.chkUseAntialiasFilterCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH5.TabIndex = 193
        Me.chkUseAntialiasFilterCH5.Text = "BadgerCheckBox36"
        Me.chkUseAntialiasFilterCH5.UseVisualStyleBackColor = True
        '
        'chkUseAntialiasFilterCH4
        '
        Me.chkUseAntialiasFilterCH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH4.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH4.SettingIndex = 0
        Me.chkUseAntialiasFilterCH4.InversePolarity = False
        Me.chkUseAntialiasFilterCH4.Location = New System.Drawing.Point(3, 100)
        Me.chkUseAntialiasFilterCH4.Name = "chkUseAntialiasFilterCH4"
        Me.chkUseAntialiasFilterCH4.NumOfBits = 0
        Me.chkUseAntialiasFilterCH4.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH4.PartModule = Nothing
        Me.chkUseAntialiasFilterCH4.Register = 0
        Me.chkUseAntialiasFilterCH4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH4.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH4.StartingBit = 0
        Me.chkUseAntialiasFilterCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH4.TabIndex = 193
        Me.chkUseAntialiasFilterCH4.Text = "BadgerCheckBox37"
        Me.chkUseAntialiasFilterCH4.UseVisualStyleBackColor = True
        '
        'chkUseAntialiasFilterCH3
        '
        Me.chkUseAntialiasFilterCH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH3.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH3.SettingIndex = 0
        Me.chkUseAntialiasFilterCH3.InversePolarity = False
        Me.chkUseAntialiasFilterCH3.Location = New System.Drawing.Point(3, 69)
        Me.chkUseAntialiasFilterCH3.Name = "chkUseAntialiasFilterCH3"
        Me.chkUseAntialiasFilterCH3.NumOfBits = 0
        Me.chkUseAntialiasFilterCH3.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH3.PartModule = Nothing
        Me.chkUseAntialiasFilterCH3.Register = 0
        Me.chkUseAntialiasFilterCH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH3.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH3.StartingBit = 0
        Me.chkUseAntialiasFilterCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH3.TabIndex = 193
        Me.chkUseAntialiasFilterCH3.Text = "BadgerCheckBox38"
        Me.chkUseAntialiasFilterCH3.UseVisualStyleBackColor = True
        '
        'chkUseAntialiasFilterCH2
        '
        Me.chkUseAntialiasFilterCH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH2.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH2.SettingIndex = 0
        Me.chkUseAntialiasFilterCH2.InversePolarity = False
        Me.chkUseAntialiasFilterCH2.Location = New System.Drawing.Point(3, 38)
        Me.chkUseAntialiasFilterCH2.Name = "chkUseAntialiasFilterCH2"
        Me.chkUseAntialiasFilterCH2.NumOfBits = 0
        Me.chkUseAntialiasFilterCH2.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH2.PartModule = Nothing
        Me.chkUseAntialiasFilterCH2.Register = 0
        Me.chkUseAntialiasFilterCH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH2.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH2.StartingBit = 0
        Me.chkUseAntialiasFilterCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH2.TabIndex = 193
        Me.chkUseAntialiasFilterCH2.Text = "BadgerCheckBox39"
        Me.chkUseAntialiasFilterCH2.UseVisualStyleBackColor = True
        '
        'chkUseAntialiasFilterCH1
        '
        Me.chkUseAntialiasFilterCH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseAntialiasFilterCH1.HiddenInGUI = False
        Me.chkUseAntialiasFilterCH1.SettingIndex = 0
        Me.chkUseAntialiasFilterCH1.InversePolarity = False
        Me.chkUseAntialiasFilterCH1.Location = New System.Drawing.Point(3, 7)
        Me.chkUseAntialiasFilterCH1.Name = "chkUseAntialiasFilterCH1"
        Me.chkUseAntialiasFilterCH1.NumOfBits = 0
        Me.chkUseAntialiasFilterCH1.PartFamilyList = Nothing
        Me.chkUseAntialiasFilterCH1.PartModule = Nothing
        Me.chkUseAntialiasFilterCH1.Register = 0
        Me.chkUseAntialiasFilterCH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseAntialiasFilterCH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseAntialiasFilterCH1.Size = New System.Drawing.Size(18, 17)
        Me.chkUseAntialiasFilterCH1.StartingBit = 0
        Me.chkUseAntialiasFilterCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseAntialiasFilterCH1.TabIndex = 1
        Me.chkUseAntialiasFilterCH1.Text = "BadgerCheckBox40"
        Me.chkUseAntialiasFilterCH1.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH8
        '
        Me.chkUseInputBufferCH8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH8.HiddenInGUI = False
        Me.chkUseInputBufferCH8.SettingIndex = 0
        Me.chkUseInputBufferCH8.InversePolarity = False
        Me.chkUseInputBufferCH8.Location = New System.Drawing.Point(505, 14)
        Me.chkUseInputBufferCH8.Name = "chkUseInputBufferCH8"
        Me.chkUseInputBufferCH8.NumOfBits = 0
        Me.chkUseInputBufferCH8.PartFamilyList = Nothing
        Me.chkUseInputBufferCH8.PartModule = Nothing
        Me.chkUseInputBufferCH8.Register = 0
        Me.chkUseInputBufferCH8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH8.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH8.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH8.StartingBit = 0
        Me.chkUseInputBufferCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH8.TabIndex = 193
        Me.chkUseInputBufferCH8.Text = "BadgerCheckBox25"
        Me.chkUseInputBufferCH8.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH7
        '
        Me.chkUseInputBufferCH7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH7.HiddenInGUI = False
        Me.chkUseInputBufferCH7.SettingIndex = 0
        Me.chkUseInputBufferCH7.InversePolarity = False
        Me.chkUseInputBufferCH7.Location = New System.Drawing.Point(3, 194)
        Me.chkUseInputBufferCH7.Name = "chkUseInputBufferCH7"
        Me.chkUseInputBufferCH7.NumOfBits = 0
        Me.chkUseInputBufferCH7.PartFamilyList = Nothing
        Me.chkUseInputBufferCH7.PartModule = Nothing
        Me.chkUseInputBufferCH7.Register = 0
        Me.chkUseInputBufferCH7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH7.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH7.StartingBit = 0
        Me.chkUseInputBufferCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH7.TabIndex = 193
        Me.chkUseInputBufferCH7.Text = "BadgerCheckBox26"
        Me.chkUseInputBufferCH7.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH6
        '
        Me.chkUseInputBufferCH6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH6.HiddenInGUI = False
        Me.chkUseInputBufferCH6.SettingIndex = 0
        Me.chkUseInputBufferCH6.InversePolarity = False
        Me.chkUseInputBufferCH6.Location = New System.Drawing.Point(3, 162)
        Me.chkUseInputBufferCH6.Name = "chkUseInputBufferCH6"
        Me.chkUseInputBufferCH6.NumOfBits = 0
        Me.chkUseInputBufferCH6.PartFamilyList = Nothing
        Me.chkUseInputBufferCH6.PartModule = Nothing
        Me.chkUseInputBufferCH6.Register = 0
        Me.chkUseInputBufferCH6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH6.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH6.StartingBit = 0
        Me.chkUseInputBufferCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH6.TabIndex = 193
        Me.chkUseInputBufferCH6.Text = "BadgerCheckBox27"
        Me.chkUseInputBufferCH6.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH5
        '
        Me.chkUseInputBufferCH5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH5.HiddenInGUI = False
        Me.chkUseInputBufferCH5.SettingIndex = 0
        Me.chkUseInputBufferCH5.InversePolarity = False
        Me.chkUseInputBufferCH5.Location = New System.Drawing.Point(3, 131)
        Me.chkUseInputBufferCH5.Name = "chkUseInputBufferCH5"
        Me.chkUseInputBufferCH5.NumOfBits = 0
        Me.chkUseInputBufferCH5.PartFamilyList = Nothing
        Me.chkUseInputBufferCH5.PartModule = Nothing
        Me.chkUseInputBufferCH5.Register = 0
        Me.chkUseInputBufferCH5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH5.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH5.StartingBit = 0
        Me.chkUseInputBufferCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH5.TabIndex = 193
        Me.chkUseInputBufferCH5.Text = "BadgerCheckBox28"
        Me.chkUseInputBufferCH5.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH4
        '
        Me.chkUseInputBufferCH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH4.HiddenInGUI = False
        Me.chkUseInputBufferCH4.SettingIndex = 0
        Me.chkUseInputBufferCH4.InversePolarity = False
        Me.chkUseInputBufferCH4.Location = New System.Drawing.Point(3, 100)
        Me.chkUseInputBufferCH4.Name = "chkUseInputBufferCH4"
        Me.chkUseInputBufferCH4.NumOfBits = 0
        Me.chkUseInputBufferCH4.PartFamilyList = Nothing
        Me.chkUseInputBufferCH4.PartModule = Nothing
        Me.chkUseInputBufferCH4.Register = 0
        Me.chkUseInputBufferCH4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH4.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH4.StartingBit = 0
        Me.chkUseInputBufferCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH4.TabIndex = 193
        Me.chkUseInputBufferCH4.Text = "BadgerCheckBox29"
        Me.chkUseInputBufferCH4.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH3
        '
        Me.chkUseInputBufferCH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH3.HiddenInGUI = False
        Me.chkUseInputBufferCH3.SettingIndex = 0
        Me.chkUseInputBufferCH3.InversePolarity = False
        Me.chkUseInputBufferCH3.Location = New System.Drawing.Point(3, 69)
        Me.chkUseInputBufferCH3.Name = "chkUseInputBufferCH3"
        Me.chkUseInputBufferCH3.NumOfBits = 0
        Me.chkUseInputBufferCH3.PartFamilyList = Nothing
        Me.chkUseInputBufferCH3.PartModule = Nothing
        Me.chkUseInputBufferCH3.Register = 0
        Me.chkUseInputBufferCH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH3.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH3.StartingBit = 0
        Me.chkUseInputBufferCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH3.TabIndex = 193
        Me.chkUseInputBufferCH3.Text = "BadgerCheckBox30"
        Me.chkUseInputBufferCH3.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH2
        '
        Me.chkUseInputBufferCH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH2.HiddenInGUI = False
        Me.chkUseInputBufferCH2.SettingIndex = 0
        Me.chkUseInputBufferCH2.InversePolarity = False
        Me.chkUseInputBufferCH2.Location = New System.Drawing.Point(3, 38)
        Me.chkUseInputBufferCH2.Name = "chkUseInputBufferCH2"
        Me.chkUseInputBufferCH2.NumOfBits = 0
        Me.chkUseInputBufferCH2.PartFamilyList = Nothing
        Me.chkUseInputBufferCH2.PartModule = Nothing
        Me.chkUseInputBufferCH2.Register = 0
        Me.chkUseInputBufferCH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH2.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH2.StartingBit = 0
        Me.chkUseInputBufferCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH2.TabIndex = 193
        Me.chkUseInputBufferCH2.Text = "BadgerCheckBox31"
        Me.chkUseInputBufferCH2.UseVisualStyleBackColor = True
        '
        'chkUseInputBufferCH1
        '
        Me.chkUseInputBufferCH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkUseInputBufferCH1.HiddenInGUI = False
        Me.chkUseInputBufferCH1.SettingIndex = 0
        Me.chkUseInputBufferCH1.InversePolarity = False
        Me.chkUseInputBufferCH1.Location = New System.Drawing.Point(3, 7)
        Me.chkUseInputBufferCH1.Name = "chkUseInputBufferCH1"
        Me.chkUseInputBufferCH1.NumOfBits = 0
        Me.chkUseInputBufferCH1.PartFamilyList = Nothing
        Me.chkUseInputBufferCH1.PartModule = Nothing
        Me.chkUseInputBufferCH1.Register = 0
        Me.chkUseInputBufferCH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkUseInputBufferCH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkUseInputBufferCH1.Size = New System.Drawing.Size(18, 17)
        Me.chkUseInputBufferCH1.StartingBit = 0
        Me.chkUseInputBufferCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkUseInputBufferCH1.TabIndex = 1
        Me.chkUseInputBufferCH1.Text = "BadgerCheckBox32"
        Me.chkUseInputBufferCH1.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH8
        '
        Me.chkConversionReqCH8.HiddenInGUI = False
        Me.chkConversionReqCH8.SettingIndex = 0
        Me.chkConversionReqCH8.InversePolarity = False
        Me.chkConversionReqCH8.Location = New System.Drawing.Point(219, 14)
        Me.chkConversionReqCH8.Name = "chkConversionReqCH8"
        Me.chkConversionReqCH8.NumOfBits = 0
        Me.chkConversionReqCH8.PartFamilyList = Nothing
        Me.chkConversionReqCH8.PartModule = Nothing
        Me.chkConversionReqCH8.Register = 0
        Me.chkConversionReqCH8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH8.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH8.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH8.StartingBit = 0
        Me.chkConversionReqCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH8.TabIndex = 193
        Me.chkConversionReqCH8.Text = "BadgerCheckBox8"
        Me.chkConversionReqCH8.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH7
        '
        Me.chkConversionReqCH7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkConversionReqCH7.HiddenInGUI = False
        Me.chkConversionReqCH7.SettingIndex = 0
        Me.chkConversionReqCH7.InversePolarity = False
        Me.chkConversionReqCH7.Location = New System.Drawing.Point(3, 194)
        Me.chkConversionReqCH7.Name = "chkConversionReqCH7"
        Me.chkConversionReqCH7.NumOfBits = 0
        Me.chkConversionReqCH7.PartFamilyList = Nothing
        Me.chkConversionReqCH7.PartModule = Nothing
        Me.chkConversionReqCH7.Register = 0
        Me.chkConversionReqCH7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH7.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH7.StartingBit = 0
        Me.chkConversionReqCH7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH7.TabIndex = 193
        Me.chkConversionReqCH7.Text = "BadgerCheckBox7"
        Me.chkConversionReqCH7.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH6
        '
        Me.chkConversionReqCH6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkConversionReqCH6.HiddenInGUI = False
        Me.chkConversionReqCH6.SettingIndex = 0
        Me.chkConversionReqCH6.InversePolarity = False
        Me.chkConversionReqCH6.Location = New System.Drawing.Point(3, 162)
        Me.chkConversionReqCH6.Name = "chkConversionReqCH6"
        Me.chkConversionReqCH6.NumOfBits = 0
        Me.chkConversionReqCH6.PartFamilyList = Nothing
        Me.chkConversionReqCH6.PartModule = Nothing
        Me.chkConversionReqCH6.Register = 0
        Me.chkConversionReqCH6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH6.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH6.StartingBit = 0
        Me.chkConversionReqCH6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH6.TabIndex = 193
        Me.chkConversionReqCH6.Text = "BadgerCheckBox6"
        Me.chkConversionReqCH6.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH5
        '
        Me.chkConversionReqCH5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkConversionReqCH5.HiddenInGUI = False
        Me.chkConversionReqCH5.SettingIndex = 0
        Me.chkConversionReqCH5.InversePolarity = False
        Me.chkConversionReqCH5.Location = New System.Drawing.Point(3, 131)
        Me.chkConversionReqCH5.Name = "chkConversionReqCH5"
        Me.chkConversionReqCH5.NumOfBits = 0
        Me.chkConversionReqCH5.PartFamilyList = Nothing
        Me.chkConversionReqCH5.PartModule = Nothing
        Me.chkConversionReqCH5.Register = 0
        Me.chkConversionReqCH5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH5.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH5.StartingBit = 0
        Me.chkConversionReqCH5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH5.TabIndex = 193
        Me.chkConversionReqCH5.Text = "BadgerCheckBox5"
        Me.chkConversionReqCH5.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH4
        '
        Me.chkConversionReqCH4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkConversionReqCH4.HiddenInGUI = False
        Me.chkConversionReqCH4.SettingIndex = 0
        Me.chkConversionReqCH4.InversePolarity = False
        Me.chkConversionReqCH4.Location = New System.Drawing.Point(3, 100)
        Me.chkConversionReqCH4.Name = "chkConversionReqCH4"
        Me.chkConversionReqCH4.NumOfBits = 0
        Me.chkConversionReqCH4.PartFamilyList = Nothing
        Me.chkConversionReqCH4.PartModule = Nothing
        Me.chkConversionReqCH4.Register = 0
        Me.chkConversionReqCH4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH4.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH4.StartingBit = 0
        Me.chkConversionReqCH4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH4.TabIndex = 193
        Me.chkConversionReqCH4.Text = "BadgerCheckBox4"
        Me.chkConversionReqCH4.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH3
        '
        Me.chkConversionReqCH3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkConversionReqCH3.HiddenInGUI = False
        Me.chkConversionReqCH3.SettingIndex = 0
        Me.chkConversionReqCH3.InversePolarity = False
        Me.chkConversionReqCH3.Location = New System.Drawing.Point(3, 69)
        Me.chkConversionReqCH3.Name = "chkConversionReqCH3"
        Me.chkConversionReqCH3.NumOfBits = 0
        Me.chkConversionReqCH3.PartFamilyList = Nothing
        Me.chkConversionReqCH3.PartModule = Nothing
        Me.chkConversionReqCH3.Register = 0
        Me.chkConversionReqCH3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH3.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH3.StartingBit = 0
        Me.chkConversionReqCH3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH3.TabIndex = 193
        Me.chkConversionReqCH3.Text = "BadgerCheckBox3"
        Me.chkConversionReqCH3.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH2
        '
        Me.chkConversionReqCH2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkConversionReqCH2.HiddenInGUI = False
        Me.chkConversionReqCH2.SettingIndex = 0
        Me.chkConversionReqCH2.InversePolarity = False
        Me.chkConversionReqCH2.Location = New System.Drawing.Point(3, 38)
        Me.chkConversionReqCH2.Name = "chkConversionReqCH2"
        Me.chkConversionReqCH2.NumOfBits = 0
        Me.chkConversionReqCH2.PartFamilyList = Nothing
        Me.chkConversionReqCH2.PartModule = Nothing
        Me.chkConversionReqCH2.Register = 0
        Me.chkConversionReqCH2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH2.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH2.StartingBit = 0
        Me.chkConversionReqCH2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH2.TabIndex = 193
        Me.chkConversionReqCH2.Text = "BadgerCheckBox1"
        Me.chkConversionReqCH2.UseVisualStyleBackColor = True
        '
        'chkConversionReqCH1
        '
        Me.chkConversionReqCH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkConversionReqCH1.HiddenInGUI = False
        Me.chkConversionReqCH1.SettingIndex = 0
        Me.chkConversionReqCH1.InversePolarity = False
        Me.chkConversionReqCH1.Location = New System.Drawing.Point(3, 7)
        Me.chkConversionReqCH1.Name = "chkConversionReqCH1"
        Me.chkConversionReqCH1.NumOfBits = 0
        Me.chkConversionReqCH1.PartFamilyList = Nothing
        Me.chkConversionReqCH1.PartModule = Nothing
        Me.chkConversionReqCH1.Register = 0
        Me.chkConversionReqCH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkConversionReqCH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkConversionReqCH1.Size = New System.Drawing.Size(19, 17)
        Me.chkConversionReqCH1.StartingBit = 0
        Me.chkConversionReqCH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkConversionReqCH1.TabIndex = 1
        Me.chkConversionReqCH1.Text = "chkConversionReqCH1"
        Me.chkConversionReqCH1.UseVisualStyleBackColor = True
        '
        'dudADCCh8
        '
        Me.dudADCCh8.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh8.HiddenInGUI = False
        Me.dudADCCh8.SettingIndex = 0
        Me.dudADCCh8.Location = New System.Drawing.Point(103, 13)
        Me.dudADCCh8.Name = "dudADCCh8"
        Me.dudADCCh8.NumOfBits = 0
        Me.dudADCCh8.PartFamilyList = Nothing
        Me.dudADCCh8.PartModule = Nothing
        Me.dudADCCh8.Register = 0
        Me.dudADCCh8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh8.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh8.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh8.StartingBit = 0
        Me.dudADCCh8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh8.TabIndex = 193
        Me.dudADCCh8.Text = "BadgerDomainUpDown8"
        '
        'dudADCCh7
        '
        Me.dudADCCh7.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh7.HiddenInGUI = False
        Me.dudADCCh7.SettingIndex = 0
        Me.dudADCCh7.Location = New System.Drawing.Point(3, 189)
        Me.dudADCCh7.Name = "dudADCCh7"
        Me.dudADCCh7.NumOfBits = 0
        Me.dudADCCh7.PartFamilyList = Nothing
        Me.dudADCCh7.PartModule = Nothing
        Me.dudADCCh7.Register = 0
        Me.dudADCCh7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh7.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh7.StartingBit = 0
        Me.dudADCCh7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh7.TabIndex = 193
        Me.dudADCCh7.Text = "BadgerDomainUpDown7"
        '
        'dudADCCh6
        '
        Me.dudADCCh6.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh6.HiddenInGUI = False
        Me.dudADCCh6.SettingIndex = 0
        Me.dudADCCh6.Location = New System.Drawing.Point(3, 158)
        Me.dudADCCh6.Name = "dudADCCh6"
        Me.dudADCCh6.NumOfBits = 0
        Me.dudADCCh6.PartFamilyList = Nothing
        Me.dudADCCh6.PartModule = Nothing
        Me.dudADCCh6.Register = 0
        Me.dudADCCh6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh6.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh6.StartingBit = 0
        Me.dudADCCh6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh6.TabIndex = 193
        Me.dudADCCh6.Text = "BadgerDomainUpDown6"
        '
        'dudADCCh5
        '
        Me.dudADCCh5.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh5.HiddenInGUI = False
        Me.dudADCCh5.SettingIndex = 0
        Me.dudADCCh5.Location = New System.Drawing.Point(3, 127)
        Me.dudADCCh5.Name = "dudADCCh5"
        Me.dudADCCh5.NumOfBits = 0
        Me.dudADCCh5.PartFamilyList = Nothing
        Me.dudADCCh5.PartModule = Nothing
        Me.dudADCCh5.Register = 0
        Me.dudADCCh5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh5.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh5.StartingBit = 0
        Me.dudADCCh5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh5.TabIndex = 193
        Me.dudADCCh5.Text = "BadgerDomainUpDown5"
        '
        'dudADCCh4
        '
        Me.dudADCCh4.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh4.HiddenInGUI = False
        Me.dudADCCh4.SettingIndex = 0
        Me.dudADCCh4.Location = New System.Drawing.Point(3, 96)
        Me.dudADCCh4.Name = "dudADCCh4"
        Me.dudADCCh4.NumOfBits = 0
        Me.dudADCCh4.PartFamilyList = Nothing
        Me.dudADCCh4.PartModule = Nothing
        Me.dudADCCh4.Register = 0
        Me.dudADCCh4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh4.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh4.StartingBit = 0
        Me.dudADCCh4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh4.TabIndex = 193
        Me.dudADCCh4.Text = "BadgerDomainUpDown4"
        '
        'dudADCCh3
        '
        Me.dudADCCh3.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh3.HiddenInGUI = False
        Me.dudADCCh3.SettingIndex = 0
        Me.dudADCCh3.Location = New System.Drawing.Point(3, 65)
        Me.dudADCCh3.Name = "dudADCCh3"
        Me.dudADCCh3.NumOfBits = 0
        Me.dudADCCh3.PartFamilyList = Nothing
        Me.dudADCCh3.PartModule = Nothing
        Me.dudADCCh3.Register = 0
        Me.dudADCCh3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh3.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh3.StartingBit = 0
        Me.dudADCCh3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh3.TabIndex = 193
        Me.dudADCCh3.Text = "BadgerDomainUpDown3"
        '
        'dudADCCh2
        '
        Me.dudADCCh2.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh2.HiddenInGUI = False
        Me.dudADCCh2.SettingIndex = 0
        Me.dudADCCh2.Location = New System.Drawing.Point(3, 34)
        Me.dudADCCh2.Name = "dudADCCh2"
        Me.dudADCCh2.NumOfBits = 0
        Me.dudADCCh2.PartFamilyList = Nothing
        Me.dudADCCh2.PartModule = Nothing
        Me.dudADCCh2.Register = 0
        Me.dudADCCh2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh2.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh2.StartingBit = 0
        Me.dudADCCh2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh2.TabIndex = 193
        Me.dudADCCh2.Text = "BadgerDomainUpDown2"
        '
        'dudADCCh1
        '
        Me.dudADCCh1.DataType = clsADCEncoding.DataType.NONE
        Me.dudADCCh1.HiddenInGUI = False
        Me.dudADCCh1.SettingIndex = 0
        Me.dudADCCh1.Location = New System.Drawing.Point(3, 3)
        Me.dudADCCh1.Name = "dudADCCh1"
        Me.dudADCCh1.NumOfBits = 0
        Me.dudADCCh1.PartFamilyList = Nothing
        Me.dudADCCh1.PartModule = Nothing
        Me.dudADCCh1.Register = 0
        Me.dudADCCh1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudADCCh1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.dudADCCh1.Size = New System.Drawing.Size(101, 21)
        Me.dudADCCh1.StartingBit = 0
        Me.dudADCCh1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.dudADCCh1.TabIndex = 0
        Me.dudADCCh1.Text = "BadgerDomainUpDown1"
        '
        'chkHWConvNeededCH8
        '
        Me.chkHWConvNeededCH8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkHWConvNeededCH8.Enabled = False
        Me.chkHWConvNeededCH8.HiddenInGUI = False
        Me.chkHWConvNeededCH8.SettingIndex = 0
        Me.chkHWConvNeededCH8.InversePolarity = False
        Me.chkHWConvNeededCH8.Location = New System.Drawing.Point(317, 14)
        Me.chkHWConvNeededCH8.Name = "chkHWConvNeededCH8"
        Me.chkHWConvNeededCH8.NumOfBits = 0
        Me.chkHWConvNeededCH8.PartFamilyList = Nothing
        Me.chkHWConvNeededCH8.PartModule = Nothing
        Me.chkHWConvNeededCH8.Register = 0
        Me.chkHWConvNeededCH8.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHWConvNeededCH8.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHWConvNeededCH8.Size = New System.Drawing.Size(18, 17)
        Me.chkHWConvNeededCH8.StartingBit = 0
        Me.chkHWConvNeededCH8.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHWConvNeededCH8.TabIndex = 193
        Me.chkHWConvNeededCH8.Text = "BadgerCheckBox9"
        Me.chkHWConvNeededCH8.UseVisualStyleBackColor = True
        '
        'chkHWConvNeededCH7
        '
        Me.chkHWConvNeededCH7.Anchor = System.Windows.Forms.AnchorStyles.None
    End Sub

End Class
