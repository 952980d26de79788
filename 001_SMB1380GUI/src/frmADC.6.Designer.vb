Partial Class frmADC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(frmADC))
        Me.optDirLTE_TH1_CH2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH1_CH2.TabIndex = 4
        Me.optDirLTE_TH1_CH2.TabStop = True
        Me.optDirLTE_TH1_CH2.Text = "<="
        Me.optDirLTE_TH1_CH2.UseVisualStyleBackColor = True
        Me.optDirGT_TH1_CH2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH1_CH2.AutoSize = True
        Me.optDirGT_TH1_CH2.HiddenInGUI = False
        Me.optDirGT_TH1_CH2.SettingIndex = 0
        Me.optDirGT_TH1_CH2.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH1_CH2.Name = "optDirGT_TH1_CH2"
        Me.optDirGT_TH1_CH2.NumOfBits = 0
        Me.optDirGT_TH1_CH2.PartFamilyList = Nothing
        Me.optDirGT_TH1_CH2.PartModule = Nothing
        Me.optDirGT_TH1_CH2.Register = CType(0, Long)
        Me.optDirGT_TH1_CH2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDirGT_TH1_CH2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH1_CH2.Size = New System.Drawing.Size(34, 17)
        Me.optDirGT_TH1_CH2.StartingBit = 0
        Me.optDirGT_TH1_CH2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH1_CH2.TabIndex = 5
        Me.optDirGT_TH1_CH2.TabStop = True
        Me.optDirGT_TH1_CH2.Text = ">"
        Me.optDirGT_TH1_CH2.UseVisualStyleBackColor = True
        Me.dudThreshold3_CH1_Hyst.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold3_CH1_Hyst.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold3_CH1_Hyst.HiddenInGUI = False
        Me.dudThreshold3_CH1_Hyst.SettingIndex = 0
        Me.dudThreshold3_CH1_Hyst.Location = New System.Drawing.Point(525, 253)
        Me.dudThreshold3_CH1_Hyst.Name = "dudThreshold3_CH1_Hyst"
        Me.dudThreshold3_CH1_Hyst.NumOfBits = 0
        Me.dudThreshold3_CH1_Hyst.PartFamilyList = Nothing
        Me.dudThreshold3_CH1_Hyst.PartModule = Nothing
        Me.dudThreshold3_CH1_Hyst.Register = CType(0, Long)
        Me.dudThreshold3_CH1_Hyst.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold3_CH1_Hyst.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold3_CH1_Hyst.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold3_CH1_Hyst.StartingBit = 0
        Me.dudThreshold3_CH1_Hyst.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold3_CH1_Hyst.TabIndex = 12
        Me.dudThreshold3_CH1_Hyst.Text = "BadgerDomainUpDown13"
        Me.dudThreshold2_CH1_Hyst.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold2_CH1_Hyst.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold2_CH1_Hyst.HiddenInGUI = False
        Me.dudThreshold2_CH1_Hyst.SettingIndex = 0
        Me.dudThreshold2_CH1_Hyst.Location = New System.Drawing.Point(396, 253)
        Me.dudThreshold2_CH1_Hyst.Name = "dudThreshold2_CH1_Hyst"
        Me.dudThreshold2_CH1_Hyst.NumOfBits = 0
        Me.dudThreshold2_CH1_Hyst.PartFamilyList = Nothing
        Me.dudThreshold2_CH1_Hyst.PartModule = Nothing
        Me.dudThreshold2_CH1_Hyst.Register = CType(0, Long)
        Me.dudThreshold2_CH1_Hyst.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold2_CH1_Hyst.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold2_CH1_Hyst.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold2_CH1_Hyst.StartingBit = 0
        Me.dudThreshold2_CH1_Hyst.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold2_CH1_Hyst.TabIndex = 12
        Me.dudThreshold2_CH1_Hyst.Text = "BadgerDomainUpDown12"
        Me.dudThreshold4_CH1_Hyst.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold4_CH1_Hyst.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold4_CH1_Hyst.HiddenInGUI = False
        Me.dudThreshold4_CH1_Hyst.SettingIndex = 0
        Me.dudThreshold4_CH1_Hyst.Location = New System.Drawing.Point(654, 253)
        Me.dudThreshold4_CH1_Hyst.Name = "dudThreshold4_CH1_Hyst"
        Me.dudThreshold4_CH1_Hyst.NumOfBits = 0
        Me.dudThreshold4_CH1_Hyst.PartFamilyList = Nothing
        Me.dudThreshold4_CH1_Hyst.PartModule = Nothing
        Me.dudThreshold4_CH1_Hyst.Register = CType(0, Long)
        Me.dudThreshold4_CH1_Hyst.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold4_CH1_Hyst.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold4_CH1_Hyst.Size = New System.Drawing.Size(83, 21)
        Me.dudThreshold4_CH1_Hyst.StartingBit = 0
        Me.dudThreshold4_CH1_Hyst.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold4_CH1_Hyst.TabIndex = 10
        Me.dudThreshold4_CH1_Hyst.Text = "BadgerDomainUpDown14"
        Me.dudThreshold3_CH3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold3_CH3.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold3_CH3.HiddenInGUI = False
        Me.dudThreshold3_CH3.SettingIndex = 0
        Me.dudThreshold3_CH3.Location = New System.Drawing.Point(525, 203)
        Me.dudThreshold3_CH3.Name = "dudThreshold3_CH3"
        Me.dudThreshold3_CH3.NumOfBits = 0
        Me.dudThreshold3_CH3.PartFamilyList = Nothing
        Me.dudThreshold3_CH3.PartModule = Nothing
        Me.dudThreshold3_CH3.Register = CType(0, Long)
        Me.dudThreshold3_CH3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold3_CH3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold3_CH3.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold3_CH3.StartingBit = 0
        Me.dudThreshold3_CH3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold3_CH3.TabIndex = 11
        Me.dudThreshold3_CH3.Text = "BadgerDomainUpDown10"
        Me.dudThreshold1_CH1_Hyst.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold1_CH1_Hyst.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold1_CH1_Hyst.HiddenInGUI = False
        Me.dudThreshold1_CH1_Hyst.SettingIndex = 0
        Me.dudThreshold1_CH1_Hyst.Location = New System.Drawing.Point(267, 253)
        Me.dudThreshold1_CH1_Hyst.Name = "dudThreshold1_CH1_Hyst"
        Me.dudThreshold1_CH1_Hyst.NumOfBits = 0
        Me.dudThreshold1_CH1_Hyst.PartFamilyList = Nothing
        Me.dudThreshold1_CH1_Hyst.PartModule = Nothing
        Me.dudThreshold1_CH1_Hyst.Register = CType(0, Long)
        Me.dudThreshold1_CH1_Hyst.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold1_CH1_Hyst.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold1_CH1_Hyst.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold1_CH1_Hyst.StartingBit = 0
        Me.dudThreshold1_CH1_Hyst.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold1_CH1_Hyst.TabIndex = 12
        Me.dudThreshold1_CH1_Hyst.Text = "BadgerDomainUpDown11"
        Me.dudThreshold3_CH2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold3_CH2.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold3_CH2.HiddenInGUI = False
        Me.dudThreshold3_CH2.SettingIndex = 0
        Me.dudThreshold3_CH2.Location = New System.Drawing.Point(525, 173)
        Me.dudThreshold3_CH2.Name = "dudThreshold3_CH2"
        Me.dudThreshold3_CH2.NumOfBits = 0
        Me.dudThreshold3_CH2.PartFamilyList = Nothing
        Me.dudThreshold3_CH2.PartModule = Nothing
        Me.dudThreshold3_CH2.Register = CType(0, Long)
        Me.dudThreshold3_CH2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold3_CH2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold3_CH2.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold3_CH2.StartingBit = 0
        Me.dudThreshold3_CH2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold3_CH2.TabIndex = 10
        Me.dudThreshold3_CH2.Text = "BadgerDomainUpDown7"
        Me.dudThreshold2_CH3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold2_CH3.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold2_CH3.HiddenInGUI = False
        Me.dudThreshold2_CH3.SettingIndex = 0
        Me.dudThreshold2_CH3.Location = New System.Drawing.Point(396, 203)
        Me.dudThreshold2_CH3.Name = "dudThreshold2_CH3"
        Me.dudThreshold2_CH3.NumOfBits = 0
        Me.dudThreshold2_CH3.PartFamilyList = Nothing
        Me.dudThreshold2_CH3.PartModule = Nothing
        Me.dudThreshold2_CH3.Register = CType(0, Long)
        Me.dudThreshold2_CH3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold2_CH3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold2_CH3.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold2_CH3.StartingBit = 0
        Me.dudThreshold2_CH3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold2_CH3.TabIndex = 11
        Me.dudThreshold2_CH3.Text = "BadgerDomainUpDown9"
        Me.dudThreshold2_CH2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold2_CH2.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold2_CH2.HiddenInGUI = False
        Me.dudThreshold2_CH2.SettingIndex = 0
        Me.dudThreshold2_CH2.Location = New System.Drawing.Point(396, 173)
        Me.dudThreshold2_CH2.Name = "dudThreshold2_CH2"
        Me.dudThreshold2_CH2.NumOfBits = 0
        Me.dudThreshold2_CH2.PartFamilyList = Nothing
        Me.dudThreshold2_CH2.PartModule = Nothing
        Me.dudThreshold2_CH2.Register = CType(0, Long)
        Me.dudThreshold2_CH2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold2_CH2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold2_CH2.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold2_CH2.StartingBit = 0
        Me.dudThreshold2_CH2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold2_CH2.TabIndex = 10
        Me.dudThreshold2_CH2.Text = "BadgerDomainUpDown6"
        Me.dudThreshold1_CH3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold1_CH3.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold1_CH3.HiddenInGUI = False
        Me.dudThreshold1_CH3.SettingIndex = 0
        Me.dudThreshold1_CH3.Location = New System.Drawing.Point(267, 203)
        Me.dudThreshold1_CH3.Name = "dudThreshold1_CH3"
        Me.dudThreshold1_CH3.NumOfBits = 0
        Me.dudThreshold1_CH3.PartFamilyList = Nothing
        Me.dudThreshold1_CH3.PartModule = Nothing
        Me.dudThreshold1_CH3.Register = CType(0, Long)
        Me.dudThreshold1_CH3.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold1_CH3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold1_CH3.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold1_CH3.StartingBit = 0
        Me.dudThreshold1_CH3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold1_CH3.TabIndex = 11
        Me.dudThreshold1_CH3.Text = "BadgerDomainUpDown8"
        Me.dudThreshold1_CH2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold1_CH2.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold1_CH2.HiddenInGUI = False
        Me.dudThreshold1_CH2.SettingIndex = 0
        Me.dudThreshold1_CH2.Location = New System.Drawing.Point(267, 173)
        Me.dudThreshold1_CH2.Name = "dudThreshold1_CH2"
        Me.dudThreshold1_CH2.NumOfBits = 0
        Me.dudThreshold1_CH2.PartFamilyList = Nothing
        Me.dudThreshold1_CH2.PartModule = Nothing
        Me.dudThreshold1_CH2.Register = CType(0, Long)
        Me.dudThreshold1_CH2.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold1_CH2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold1_CH2.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold1_CH2.StartingBit = 0
        Me.dudThreshold1_CH2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold1_CH2.TabIndex = 10
        Me.dudThreshold1_CH2.Text = "BadgerDomainUpDown5"
        Me.dudThreshold4_CH1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold4_CH1.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold4_CH1.HiddenInGUI = False
        Me.dudThreshold4_CH1.SettingIndex = 0
        Me.dudThreshold4_CH1.Location = New System.Drawing.Point(654, 143)
        Me.dudThreshold4_CH1.Name = "dudThreshold4_CH1"
        Me.dudThreshold4_CH1.NumOfBits = 0
        Me.dudThreshold4_CH1.PartFamilyList = Nothing
        Me.dudThreshold4_CH1.PartModule = Nothing
        Me.dudThreshold4_CH1.Register = CType(0, Long)
        Me.dudThreshold4_CH1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold4_CH1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold4_CH1.Size = New System.Drawing.Size(83, 21)
        Me.dudThreshold4_CH1.StartingBit = 0
        Me.dudThreshold4_CH1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold4_CH1.TabIndex = 2
        Me.dudThreshold4_CH1.Text = "BadgerDomainUpDown4"
        Me.dudThreshold2_CH1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold2_CH1.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold2_CH1.HiddenInGUI = False
        Me.dudThreshold2_CH1.SettingIndex = 0
        Me.dudThreshold2_CH1.Location = New System.Drawing.Point(396, 143)
        Me.dudThreshold2_CH1.Name = "dudThreshold2_CH1"
        Me.dudThreshold2_CH1.NumOfBits = 0
        Me.dudThreshold2_CH1.PartFamilyList = Nothing
        Me.dudThreshold2_CH1.PartModule = Nothing
        Me.dudThreshold2_CH1.Register = CType(0, Long)
        Me.dudThreshold2_CH1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold2_CH1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold2_CH1.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold2_CH1.StartingBit = 0
        Me.dudThreshold2_CH1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold2_CH1.TabIndex = 2
        Me.dudThreshold2_CH1.Text = "BadgerDomainUpDown2"
        Me.dudThreshold3_CH1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold3_CH1.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold3_CH1.HiddenInGUI = False
        Me.dudThreshold3_CH1.SettingIndex = 0
        Me.dudThreshold3_CH1.Location = New System.Drawing.Point(525, 143)
        Me.dudThreshold3_CH1.Name = "dudThreshold3_CH1"
        Me.dudThreshold3_CH1.NumOfBits = 0
        Me.dudThreshold3_CH1.PartFamilyList = Nothing
        Me.dudThreshold3_CH1.PartModule = Nothing
        Me.dudThreshold3_CH1.Register = CType(0, Long)
        Me.dudThreshold3_CH1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold3_CH1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold3_CH1.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold3_CH1.StartingBit = 0
        Me.dudThreshold3_CH1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold3_CH1.TabIndex = 2
        Me.dudThreshold3_CH1.Text = "BadgerDomainUpDown3"
        Me.dudThreshold1_CH1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.dudThreshold1_CH1.DataType = SMB1380GUI.clsADCEncoding.DataType.NONE
        Me.dudThreshold1_CH1.HiddenInGUI = False
        Me.dudThreshold1_CH1.SettingIndex = 0
        Me.dudThreshold1_CH1.Location = New System.Drawing.Point(267, 143)
        Me.dudThreshold1_CH1.Name = "dudThreshold1_CH1"
        Me.dudThreshold1_CH1.NumOfBits = 0
        Me.dudThreshold1_CH1.PartFamilyList = Nothing
        Me.dudThreshold1_CH1.PartModule = Nothing
        Me.dudThreshold1_CH1.Register = CType(0, Long)
        Me.dudThreshold1_CH1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.CONTROL
        Me.dudThreshold1_CH1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.dudThreshold1_CH1.Size = New System.Drawing.Size(81, 21)
        Me.dudThreshold1_CH1.StartingBit = 0
        Me.dudThreshold1_CH1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.dudThreshold1_CH1.TabIndex = 1
        Me.dudThreshold1_CH1.Text = "BadgerDomainUpDown1"
        Me.pnlDir_TH1_CH1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.pnlDir_TH1_CH1.Controls.Add(Me.optDirLTE_TH1_CH1)
        Me.pnlDir_TH1_CH1.Controls.Add(Me.optDirGT_TH1_CH1)
        Me.pnlDir_TH1_CH1.HiddenInGUI = False
        Me.pnlDir_TH1_CH1.Location = New System.Drawing.Point(255, 33)
        Me.pnlDir_TH1_CH1.Name = "pnlDir_TH1_CH1"
        Me.pnlDir_TH1_CH1.NumOfBits = 0
        Me.pnlDir_TH1_CH1.PartFamilyList = Nothing
        Me.pnlDir_TH1_CH1.PartModule = Nothing
        Me.pnlDir_TH1_CH1.Register = CType(0, Long)
        Me.pnlDir_TH1_CH1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlDir_TH1_CH1.SettingIndex = 0
        Me.pnlDir_TH1_CH1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlDir_TH1_CH1.Size = New System.Drawing.Size(105, 24)
        Me.pnlDir_TH1_CH1.StartingBit = 0
        Me.pnlDir_TH1_CH1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlDir_TH1_CH1.TabIndex = 11
        Me.optDirLTE_TH1_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirLTE_TH1_CH1.AutoSize = True
        Me.optDirLTE_TH1_CH1.HiddenInGUI = False
        Me.optDirLTE_TH1_CH1.SettingIndex = 0
        Me.optDirLTE_TH1_CH1.Location = New System.Drawing.Point(13, 5)
        Me.optDirLTE_TH1_CH1.Name = "optDirLTE_TH1_CH1"
        Me.optDirLTE_TH1_CH1.NumOfBits = 0
        Me.optDirLTE_TH1_CH1.PartFamilyList = Nothing
        Me.optDirLTE_TH1_CH1.PartModule = Nothing
        Me.optDirLTE_TH1_CH1.Register = CType(0, Long)
        Me.optDirLTE_TH1_CH1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDirLTE_TH1_CH1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDirLTE_TH1_CH1.Size = New System.Drawing.Size(43, 17)
        Me.optDirLTE_TH1_CH1.StartingBit = 0
        Me.optDirLTE_TH1_CH1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirLTE_TH1_CH1.TabIndex = 4
        Me.optDirLTE_TH1_CH1.TabStop = True
        Me.optDirLTE_TH1_CH1.Text = "<="
        Me.optDirLTE_TH1_CH1.UseVisualStyleBackColor = True
        Me.optDirGT_TH1_CH1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.optDirGT_TH1_CH1.AutoSize = True
        Me.optDirGT_TH1_CH1.HiddenInGUI = False
        Me.optDirGT_TH1_CH1.SettingIndex = 0
        Me.optDirGT_TH1_CH1.Location = New System.Drawing.Point(69, 5)
        Me.optDirGT_TH1_CH1.Name = "optDirGT_TH1_CH1"
        Me.optDirGT_TH1_CH1.NumOfBits = 0
        Me.optDirGT_TH1_CH1.PartFamilyList = Nothing
        Me.optDirGT_TH1_CH1.PartModule = Nothing
        Me.optDirGT_TH1_CH1.Register = CType(0, Long)
        Me.optDirGT_TH1_CH1.RegisterType = SMB1380GUI.BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optDirGT_TH1_CH1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optDirGT_TH1_CH1.Size = New System.Drawing.Size(34, 17)
        Me.optDirGT_TH1_CH1.StartingBit = 0
        Me.optDirGT_TH1_CH1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optDirGT_TH1_CH1.TabIndex = 5
        Me.optDirGT_TH1_CH1.TabStop = True
        Me.optDirGT_TH1_CH1.Text = ">"
        Me.optDirGT_TH1_CH1.UseVisualStyleBackColor = True
        Me.SearchDescriptions1.BackColor = System.Drawing.Color.Transparent
        Me.SearchDescriptions1.Location = New System.Drawing.Point(350, 331)
        Me.SearchDescriptions1.Name = "SearchDescriptions1"
        Me.SearchDescriptions1.Size = New System.Drawing.Size(461, 305)
        Me.SearchDescriptions1.TabIndex = 62
        Me.grpChannel8.Controls.Add(Me.dudADCCh8)
        Me.grpChannel8.Controls.Add(Me.chkUseAntialiasFilterCH8)
        Me.grpChannel8.Controls.Add(Me.chkUseInputBufferCH8)
        Me.grpChannel8.Controls.Add(Me.chkLongHWSettlingEnableCH8)
        Me.grpChannel8.Controls.Add(Me.chkConversionReqCH8)
        Me.grpChannel8.Controls.Add(Me.chkHWConvNeededCH8)
        Me.grpChannel8.Controls.Add(Me.Label16)
        Me.grpChannel8.Controls.Add(Me.Panel2)
        Me.grpChannel8.Controls.Add(Me.Label273)
        Me.grpChannel8.Location = New System.Drawing.Point(16, 471)
        Me.grpChannel8.Name = "grpChannel8"
        Me.grpChannel8.Size = New System.Drawing.Size(634, 62)
        Me.grpChannel8.TabIndex = 235
        Me.grpChannel8.TabStop = False
        Me.grpChannel8.Text = "OTG Current"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1054, 664)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.fraConfigRegs)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.SearchDescriptions1)
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmADC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ADC Module"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.fraConfigRegs.ResumeLayout(False)
        Me.fraConfigRegs.PerformLayout()
        CType(Me.grdRegisters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTADCConfig.ResumeLayout(False)
        Me.tabTADCConfig.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpStatusNoTab.ResumeLayout(False)
        Me.grpStatusNoTab.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.grpStatusNoTab1.ResumeLayout(False)
        Me.grpStatusNoTab1.PerformLayout()
        Me.Panel364.ResumeLayout(False)
        Me.Panel365.ResumeLayout(False)
        Me.Panel360.ResumeLayout(False)
        Me.Panel359.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel361.ResumeLayout(False)
        Me.Panel363.ResumeLayout(False)
        Me.Panel362.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.txtBatteryThermBeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatteryThermR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatteryThermRT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMain.ResumeLayout(False)
        Me.tabThresholds.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.txtSkinThermBeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSkinThermR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSkinThermRT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.pnlDir_TH4_CH1.ResumeLayout(False)
        Me.pnlDir_TH4_CH1.PerformLayout()
        Me.pnlDir_TH3_CH3.ResumeLayout(False)
        Me.pnlDir_TH3_CH3.PerformLayout()
        Me.pnlDir_TH3_CH2.ResumeLayout(False)
        Me.pnlDir_TH3_CH2.PerformLayout()
        Me.pnlDir_TH3_CH1.ResumeLayout(False)
        Me.pnlDir_TH3_CH1.PerformLayout()
        Me.pnlDir_TH2_CH3.ResumeLayout(False)
        Me.pnlDir_TH2_CH3.PerformLayout()
        Me.pnlDir_TH2_CH2.ResumeLayout(False)
        Me.pnlDir_TH2_CH2.PerformLayout()
        Me.pnlDir_TH2_CH1.ResumeLayout(False)
        Me.pnlDir_TH2_CH1.PerformLayout()
        Me.pnlDir_TH1_CH3.ResumeLayout(False)
        Me.pnlDir_TH1_CH3.PerformLayout()
        Me.pnlDir_TH1_CH2.ResumeLayout(False)
        Me.pnlDir_TH1_CH2.PerformLayout()
        Me.pnlDir_TH1_CH1.ResumeLayout(False)
        Me.pnlDir_TH1_CH1.PerformLayout()
        Me.grpChannel8.ResumeLayout(False)
        Me.grpChannel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
