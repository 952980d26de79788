Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.optInhibit2.AutoSize = True
        Me.optInhibit2.ForeColor = System.Drawing.Color.Blue
        Me.optInhibit2.HiddenInGUI = False
        Me.optInhibit2.SettingIndex = 0
        Me.optInhibit2.Location = New System.Drawing.Point(8, 49)
        Me.optInhibit2.Name = "optInhibit2"
        Me.optInhibit2.NumOfBits = 0
        Me.optInhibit2.PartFamilyList = Nothing
        Me.optInhibit2.PartModule = Nothing
        Me.optInhibit2.Register = CType(0, Long)
        Me.optInhibit2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optInhibit2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optInhibit2.Size = New System.Drawing.Size(32, 17)
        Me.optInhibit2.StartingBit = 0
        Me.optInhibit2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optInhibit2.TabIndex = 1
        Me.optInhibit2.TabStop = True
        Me.optInhibit2.Tag = "300"
        Me.optInhibit2.Text = "2"
        Me.optInhibit2.UseVisualStyleBackColor = True
        '
        'optInhibit1
        '
        Me.optInhibit1.AutoSize = True
        Me.optInhibit1.ForeColor = System.Drawing.Color.Blue
        Me.optInhibit1.HiddenInGUI = False
        Me.optInhibit1.SettingIndex = 0
        Me.optInhibit1.Location = New System.Drawing.Point(176, 29)
        Me.optInhibit1.Name = "optInhibit1"
        Me.optInhibit1.NumOfBits = 0
        Me.optInhibit1.PartFamilyList = Nothing
        Me.optInhibit1.PartModule = Nothing
        Me.optInhibit1.Register = CType(0, Long)
        Me.optInhibit1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optInhibit1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optInhibit1.Size = New System.Drawing.Size(32, 17)
        Me.optInhibit1.StartingBit = 0
        Me.optInhibit1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optInhibit1.TabIndex = 0
        Me.optInhibit1.TabStop = True
        Me.optInhibit1.Tag = "200"
        Me.optInhibit1.Text = "1"
        Me.optInhibit1.UseVisualStyleBackColor = True
        '
        'cboPreChargeCurrent
        '
        Me.cboPreChargeCurrent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPreChargeCurrent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPreChargeCurrent.ForeColor = System.Drawing.Color.Blue
        Me.cboPreChargeCurrent.FormattingEnabled = True
        Me.cboPreChargeCurrent.HiddenInGUI = False
        Me.cboPreChargeCurrent.SettingIndex = 0
        Me.cboPreChargeCurrent.Location = New System.Drawing.Point(130, 9)
        Me.cboPreChargeCurrent.Name = "cboPreChargeCurrent"
        Me.cboPreChargeCurrent.NumOfBits = 0
        Me.cboPreChargeCurrent.PartFamilyList = Nothing
        Me.cboPreChargeCurrent.PartModule = Nothing
        Me.cboPreChargeCurrent.Register = CType(0, Long)
        Me.cboPreChargeCurrent.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboPreChargeCurrent.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboPreChargeCurrent.Size = New System.Drawing.Size(77, 21)
        Me.cboPreChargeCurrent.StartingBit = 0
        Me.cboPreChargeCurrent.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboPreChargeCurrent.TabIndex = 221
        '
        'lblPreChargeCurrent
        '
        Me.lblPreChargeCurrent.AutoSize = True
        Me.lblPreChargeCurrent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreChargeCurrent.ForeColor = System.Drawing.Color.Blue
        Me.lblPreChargeCurrent.Location = New System.Drawing.Point(6, 12)
        Me.lblPreChargeCurrent.Name = "lblPreChargeCurrent"
        Me.lblPreChargeCurrent.Size = New System.Drawing.Size(121, 13)
        Me.lblPreChargeCurrent.TabIndex = 222
        Me.lblPreChargeCurrent.Text = "Pre-Charge Current"
        '
        'pnlAFVC
        '
        Me.pnlAFVC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAFVC.Controls.Add(Me.optAFVC4)
        Me.pnlAFVC.Controls.Add(Me.optAFVC7)
        Me.pnlAFVC.Controls.Add(Me.optAFVC6)
        Me.pnlAFVC.Controls.Add(Me.optAFVC5)
        Me.pnlAFVC.Controls.Add(Me.chkTaperModeDisablesAFVC)
        Me.pnlAFVC.Controls.Add(Me.optAFVC0)
        Me.pnlAFVC.Controls.Add(Me.optAFVC3)
        Me.pnlAFVC.Controls.Add(Me.Label6)
        Me.pnlAFVC.Controls.Add(Me.optAFVC2)
        Me.pnlAFVC.Controls.Add(Me.optAFVC1)
        Me.pnlAFVC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAFVC.HiddenInGUI = False
        Me.pnlAFVC.Location = New System.Drawing.Point(8, 414)
        Me.pnlAFVC.Name = "pnlAFVC"
        Me.pnlAFVC.NumOfBits = 0
        Me.pnlAFVC.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlAFVC.PartFamilyList = Nothing
        Me.pnlAFVC.PartModule = Nothing
        Me.pnlAFVC.Register = CType(0, Long)
        Me.pnlAFVC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlAFVC.SettingIndex = 0
        Me.pnlAFVC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlAFVC.Size = New System.Drawing.Size(404, 96)
        Me.pnlAFVC.StartingBit = 0
        Me.pnlAFVC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlAFVC.TabIndex = 206
        '
        'optAFVC4
        '
        Me.optAFVC4.AutoSize = True
        Me.optAFVC4.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC4.HiddenInGUI = False
        Me.optAFVC4.SettingIndex = 0
        Me.optAFVC4.Location = New System.Drawing.Point(8, 74)
        Me.optAFVC4.Name = "optAFVC4"
        Me.optAFVC4.NumOfBits = 0
        Me.optAFVC4.PartFamilyList = Nothing
        Me.optAFVC4.PartModule = Nothing
        Me.optAFVC4.Register = CType(0, Long)
        Me.optAFVC4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC4.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC4.StartingBit = 0
        Me.optAFVC4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC4.TabIndex = 15
        Me.optAFVC4.TabStop = True
        Me.optAFVC4.Tag = "100"
        Me.optAFVC4.Text = "4"
        Me.optAFVC4.UseVisualStyleBackColor = True
        '
        'optAFVC7
        '
        Me.optAFVC7.AutoSize = True
        Me.optAFVC7.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC7.HiddenInGUI = False
        Me.optAFVC7.SettingIndex = 0
        Me.optAFVC7.Location = New System.Drawing.Point(320, 74)
        Me.optAFVC7.Name = "optAFVC7"
        Me.optAFVC7.NumOfBits = 0
        Me.optAFVC7.PartFamilyList = Nothing
        Me.optAFVC7.PartModule = Nothing
        Me.optAFVC7.Register = CType(0, Long)
        Me.optAFVC7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC7.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC7.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC7.StartingBit = 0
        Me.optAFVC7.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC7.TabIndex = 14
        Me.optAFVC7.TabStop = True
        Me.optAFVC7.Tag = "400"
        Me.optAFVC7.Text = "7"
        Me.optAFVC7.UseVisualStyleBackColor = True
        '
        'optAFVC6
        '
        Me.optAFVC6.AutoSize = True
        Me.optAFVC6.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC6.HiddenInGUI = False
        Me.optAFVC6.SettingIndex = 0
        Me.optAFVC6.Location = New System.Drawing.Point(216, 74)
        Me.optAFVC6.Name = "optAFVC6"
        Me.optAFVC6.NumOfBits = 0
        Me.optAFVC6.PartFamilyList = Nothing
        Me.optAFVC6.PartModule = Nothing
        Me.optAFVC6.Register = CType(0, Long)
        Me.optAFVC6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC6.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC6.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC6.StartingBit = 0
        Me.optAFVC6.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC6.TabIndex = 13
        Me.optAFVC6.TabStop = True
        Me.optAFVC6.Tag = "300"
        Me.optAFVC6.Text = "6"
        Me.optAFVC6.UseVisualStyleBackColor = True
        '
        'optAFVC5
        '
        Me.optAFVC5.AutoSize = True
        Me.optAFVC5.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC5.HiddenInGUI = False
        Me.optAFVC5.SettingIndex = 0
        Me.optAFVC5.Location = New System.Drawing.Point(112, 74)
        Me.optAFVC5.Name = "optAFVC5"
        Me.optAFVC5.NumOfBits = 0
        Me.optAFVC5.PartFamilyList = Nothing
        Me.optAFVC5.PartModule = Nothing
        Me.optAFVC5.Register = CType(0, Long)
        Me.optAFVC5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC5.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC5.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC5.StartingBit = 0
        Me.optAFVC5.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC5.TabIndex = 12
        Me.optAFVC5.TabStop = True
        Me.optAFVC5.Tag = "200"
        Me.optAFVC5.Text = "5"
        Me.optAFVC5.UseVisualStyleBackColor = True
        '
        'chkTaperModeDisablesAFVC
        '
        Me.chkTaperModeDisablesAFVC.AutoSize = True
        Me.chkTaperModeDisablesAFVC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTaperModeDisablesAFVC.ForeColor = System.Drawing.Color.Blue
        Me.chkTaperModeDisablesAFVC.HiddenInGUI = False
        Me.chkTaperModeDisablesAFVC.SettingIndex = 0
        Me.chkTaperModeDisablesAFVC.SetValueOnPopulate = False
        Me.chkTaperModeDisablesAFVC.Location = New System.Drawing.Point(8, 32)
        Me.chkTaperModeDisablesAFVC.Name = "chkTaperModeDisablesAFVC"
        Me.chkTaperModeDisablesAFVC.NumOfBits = 0
        Me.chkTaperModeDisablesAFVC.PartFamilyList = Nothing
        Me.chkTaperModeDisablesAFVC.PartModule = Nothing
        Me.chkTaperModeDisablesAFVC.Register = CType(0, Long)
        Me.chkTaperModeDisablesAFVC.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTaperModeDisablesAFVC.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkTaperModeDisablesAFVC.Size = New System.Drawing.Size(189, 17)
        Me.chkTaperModeDisablesAFVC.StartingBit = 0
        Me.chkTaperModeDisablesAFVC.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkTaperModeDisablesAFVC.TabIndex = 181
        Me.chkTaperModeDisablesAFVC.Text = "Disable AFVC In Taper Mode"
        Me.chkTaperModeDisablesAFVC.UseVisualStyleBackColor = True
        '
        'optAFVC0
        '
        Me.optAFVC0.AutoSize = True
        Me.optAFVC0.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC0.HiddenInGUI = False
        Me.optAFVC0.SettingIndex = 0
        Me.optAFVC0.Location = New System.Drawing.Point(8, 50)
        Me.optAFVC0.Name = "optAFVC0"
        Me.optAFVC0.NumOfBits = 0
        Me.optAFVC0.PartFamilyList = Nothing
        Me.optAFVC0.PartModule = Nothing
        Me.optAFVC0.Register = CType(0, Long)
        Me.optAFVC0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC0.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC0.StartingBit = 0
        Me.optAFVC0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC0.TabIndex = 11
        Me.optAFVC0.TabStop = True
        Me.optAFVC0.Tag = "100"
        Me.optAFVC0.Text = "0"
        Me.optAFVC0.UseVisualStyleBackColor = True
        '
        'optAFVC3
        '
        Me.optAFVC3.AutoSize = True
        Me.optAFVC3.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC3.HiddenInGUI = False
        Me.optAFVC3.SettingIndex = 0
        Me.optAFVC3.Location = New System.Drawing.Point(320, 49)
        Me.optAFVC3.Name = "optAFVC3"
        Me.optAFVC3.NumOfBits = 0
        Me.optAFVC3.PartFamilyList = Nothing
        Me.optAFVC3.PartModule = Nothing
        Me.optAFVC3.Register = CType(0, Long)
        Me.optAFVC3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC3.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC3.StartingBit = 0
        Me.optAFVC3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC3.TabIndex = 2
        Me.optAFVC3.TabStop = True
        Me.optAFVC3.Tag = "400"
        Me.optAFVC3.Text = "3"
        Me.optAFVC3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightCyan
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(3, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(396, 24)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Auto Float Voltage Compensation"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optAFVC2
        '
        Me.optAFVC2.AutoSize = True
        Me.optAFVC2.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC2.HiddenInGUI = False
        Me.optAFVC2.SettingIndex = 0
        Me.optAFVC2.Location = New System.Drawing.Point(216, 49)
        Me.optAFVC2.Name = "optAFVC2"
        Me.optAFVC2.NumOfBits = 0
        Me.optAFVC2.PartFamilyList = Nothing
        Me.optAFVC2.PartModule = Nothing
        Me.optAFVC2.Register = CType(0, Long)
        Me.optAFVC2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC2.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC2.StartingBit = 0
        Me.optAFVC2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC2.TabIndex = 1
        Me.optAFVC2.TabStop = True
        Me.optAFVC2.Tag = "300"
        Me.optAFVC2.Text = "2"
        Me.optAFVC2.UseVisualStyleBackColor = True
        '
        'optAFVC1
        '
        Me.optAFVC1.AutoSize = True
        Me.optAFVC1.ForeColor = System.Drawing.Color.Blue
        Me.optAFVC1.HiddenInGUI = False
        Me.optAFVC1.SettingIndex = 0
        Me.optAFVC1.Location = New System.Drawing.Point(112, 49)
        Me.optAFVC1.Name = "optAFVC1"
        Me.optAFVC1.NumOfBits = 0
        Me.optAFVC1.PartFamilyList = Nothing
        Me.optAFVC1.PartModule = Nothing
        Me.optAFVC1.Register = CType(0, Long)
        Me.optAFVC1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optAFVC1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optAFVC1.Size = New System.Drawing.Size(32, 17)
        Me.optAFVC1.StartingBit = 0
        Me.optAFVC1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optAFVC1.TabIndex = 0
        Me.optAFVC1.TabStop = True
        Me.optAFVC1.Tag = "200"
        Me.optAFVC1.Text = "1"
        Me.optAFVC1.UseVisualStyleBackColor = True
        '
        'pnlMinVSYS
        '
        Me.pnlMinVSYS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMinVSYS.Controls.Add(Me.optMinVSYS0)
        Me.pnlMinVSYS.Controls.Add(Me.optMinVSYS3)
        Me.pnlMinVSYS.Controls.Add(Me.Label137)
        Me.pnlMinVSYS.Controls.Add(Me.optMinVSYS2)
        Me.pnlMinVSYS.Controls.Add(Me.optMinVSYS1)
        Me.pnlMinVSYS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMinVSYS.HiddenInGUI = False
        Me.pnlMinVSYS.Location = New System.Drawing.Point(9, 289)
        Me.pnlMinVSYS.Name = "pnlMinVSYS"
        Me.pnlMinVSYS.NumOfBits = 0
        Me.pnlMinVSYS.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlMinVSYS.PartFamilyList = Nothing
        Me.pnlMinVSYS.PartModule = Nothing
        Me.pnlMinVSYS.Register = CType(0, Long)
        Me.pnlMinVSYS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlMinVSYS.SettingIndex = 0
        Me.pnlMinVSYS.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlMinVSYS.Size = New System.Drawing.Size(403, 56)
        Me.pnlMinVSYS.StartingBit = 0
        Me.pnlMinVSYS.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlMinVSYS.TabIndex = 199
        '
        'optMinVSYS0
        '
        Me.optMinVSYS0.AutoSize = True
        Me.optMinVSYS0.ForeColor = System.Drawing.Color.Blue
        Me.optMinVSYS0.HiddenInGUI = False
        Me.optMinVSYS0.SettingIndex = 0
        Me.optMinVSYS0.Location = New System.Drawing.Point(8, 30)
        Me.optMinVSYS0.Name = "optMinVSYS0"
        Me.optMinVSYS0.NumOfBits = 0
        Me.optMinVSYS0.PartFamilyList = Nothing
        Me.optMinVSYS0.PartModule = Nothing
        Me.optMinVSYS0.Register = CType(0, Long)
        Me.optMinVSYS0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optMinVSYS0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optMinVSYS0.Size = New System.Drawing.Size(32, 17)
        Me.optMinVSYS0.StartingBit = 0
        Me.optMinVSYS0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optMinVSYS0.TabIndex = 11
        Me.optMinVSYS0.TabStop = True
        Me.optMinVSYS0.Tag = "100"
        Me.optMinVSYS0.Text = "0"
        Me.optMinVSYS0.UseVisualStyleBackColor = True
        '
        'optMinVSYS3
        '
        Me.optMinVSYS3.AutoSize = True
        Me.optMinVSYS3.ForeColor = System.Drawing.Color.Blue
        Me.optMinVSYS3.HiddenInGUI = False
        Me.optMinVSYS3.SettingIndex = 0
        Me.optMinVSYS3.Location = New System.Drawing.Point(319, 31)
        Me.optMinVSYS3.Name = "optMinVSYS3"
        Me.optMinVSYS3.NumOfBits = 0
        Me.optMinVSYS3.PartFamilyList = Nothing
        Me.optMinVSYS3.PartModule = Nothing
        Me.optMinVSYS3.Register = CType(0, Long)
        Me.optMinVSYS3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optMinVSYS3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optMinVSYS3.Size = New System.Drawing.Size(32, 17)
        Me.optMinVSYS3.StartingBit = 0
        Me.optMinVSYS3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optMinVSYS3.TabIndex = 2
        Me.optMinVSYS3.TabStop = True
        Me.optMinVSYS3.Tag = "400"
        Me.optMinVSYS3.Text = "3"
        Me.optMinVSYS3.UseVisualStyleBackColor = True
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.LightCyan
        Me.Label137.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label137.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Blue
        Me.Label137.Location = New System.Drawing.Point(3, 3)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(395, 24)
        Me.Label137.TabIndex = 8
        Me.Label137.Text = "Minimum System Voltage"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optMinVSYS2
        '
        Me.optMinVSYS2.AutoSize = True
        Me.optMinVSYS2.ForeColor = System.Drawing.Color.Blue
        Me.optMinVSYS2.HiddenInGUI = False
        Me.optMinVSYS2.SettingIndex = 0
        Me.optMinVSYS2.Location = New System.Drawing.Point(222, 31)
        Me.optMinVSYS2.Name = "optMinVSYS2"
        Me.optMinVSYS2.NumOfBits = 0
        Me.optMinVSYS2.PartFamilyList = Nothing
        Me.optMinVSYS2.PartModule = Nothing
        Me.optMinVSYS2.Register = CType(0, Long)
        Me.optMinVSYS2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optMinVSYS2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optMinVSYS2.Size = New System.Drawing.Size(32, 17)
        Me.optMinVSYS2.StartingBit = 0
        Me.optMinVSYS2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optMinVSYS2.TabIndex = 1
        Me.optMinVSYS2.TabStop = True
        Me.optMinVSYS2.Tag = "300"
        Me.optMinVSYS2.Text = "2"
        Me.optMinVSYS2.UseVisualStyleBackColor = True
        '
        'optMinVSYS1
        '
        Me.optMinVSYS1.AutoSize = True
        Me.optMinVSYS1.ForeColor = System.Drawing.Color.Blue
        Me.optMinVSYS1.HiddenInGUI = False
        Me.optMinVSYS1.SettingIndex = 0
        Me.optMinVSYS1.Location = New System.Drawing.Point(115, 30)
        Me.optMinVSYS1.Name = "optMinVSYS1"
        Me.optMinVSYS1.NumOfBits = 0
        Me.optMinVSYS1.PartFamilyList = Nothing
        Me.optMinVSYS1.PartModule = Nothing
        Me.optMinVSYS1.Register = CType(0, Long)
        Me.optMinVSYS1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optMinVSYS1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optMinVSYS1.Size = New System.Drawing.Size(32, 17)
        Me.optMinVSYS1.StartingBit = 0
        Me.optMinVSYS1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optMinVSYS1.TabIndex = 0
        Me.optMinVSYS1.TabStop = True
        Me.optMinVSYS1.Tag = "200"
        Me.optMinVSYS1.Text = "1"
        Me.optMinVSYS1.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.chkCurrentTerminationEnabled)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.pnlTerminationCurrent)
        Me.Panel4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(8, 152)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel4.Size = New System.Drawing.Size(404, 128)
        Me.Panel4.TabIndex = 219
        '
        'chkCurrentTerminationEnabled
        '
        Me.chkCurrentTerminationEnabled.AutoSize = True
        Me.chkCurrentTerminationEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCurrentTerminationEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkCurrentTerminationEnabled.HiddenInGUI = False
        Me.chkCurrentTerminationEnabled.SettingIndex = 0
        Me.chkCurrentTerminationEnabled.SetValueOnPopulate = False
        Me.chkCurrentTerminationEnabled.Location = New System.Drawing.Point(12, 32)
        Me.chkCurrentTerminationEnabled.Name = "chkCurrentTerminationEnabled"
        Me.chkCurrentTerminationEnabled.NumOfBits = 0
        Me.chkCurrentTerminationEnabled.PartFamilyList = Nothing
        Me.chkCurrentTerminationEnabled.PartModule = Nothing
        Me.chkCurrentTerminationEnabled.Register = CType(0, Long)
        Me.chkCurrentTerminationEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCurrentTerminationEnabled.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkCurrentTerminationEnabled.Size = New System.Drawing.Size(271, 17)
        Me.chkCurrentTerminationEnabled.StartingBit = 0
        Me.chkCurrentTerminationEnabled.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkCurrentTerminationEnabled.TabIndex = 186
        Me.chkCurrentTerminationEnabled.Text = "Current Temination Ends A Charging Cycle"
        Me.chkCurrentTerminationEnabled.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.LightCyan
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(3, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(396, 24)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "Termination Current Settings"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlTerminationCurrent
        '
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent4)
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent7)
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent6)
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent5)
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent0)
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent3)
        Me.pnlTerminationCurrent.Controls.Add(Me.Label16)
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent2)
        Me.pnlTerminationCurrent.Controls.Add(Me.optTerminationCurrent1)
        Me.pnlTerminationCurrent.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlTerminationCurrent.HiddenInGUI = False
        Me.pnlTerminationCurrent.Location = New System.Drawing.Point(3, 52)
        Me.pnlTerminationCurrent.Name = "pnlTerminationCurrent"
        Me.pnlTerminationCurrent.NumOfBits = 0
        Me.pnlTerminationCurrent.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlTerminationCurrent.PartFamilyList = Nothing
        Me.pnlTerminationCurrent.PartModule = Nothing
        Me.pnlTerminationCurrent.Register = CType(0, Long)
        Me.pnlTerminationCurrent.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlTerminationCurrent.SettingIndex = 0
        Me.pnlTerminationCurrent.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlTerminationCurrent.Size = New System.Drawing.Size(396, 70)
        Me.pnlTerminationCurrent.StartingBit = 0
        Me.pnlTerminationCurrent.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlTerminationCurrent.TabIndex = 159
        '
        'optTerminationCurrent4
        '
        Me.optTerminationCurrent4.AutoSize = True
        Me.optTerminationCurrent4.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent4.HiddenInGUI = False
        Me.optTerminationCurrent4.SettingIndex = 0
        Me.optTerminationCurrent4.Location = New System.Drawing.Point(192, 30)
        Me.optTerminationCurrent4.Name = "optTerminationCurrent4"
        Me.optTerminationCurrent4.NumOfBits = 0
        Me.optTerminationCurrent4.PartFamilyList = Nothing
        Me.optTerminationCurrent4.PartModule = Nothing
        Me.optTerminationCurrent4.Register = CType(0, Long)
        Me.optTerminationCurrent4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent4.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent4.StartingBit = 0
        Me.optTerminationCurrent4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent4.TabIndex = 15
        Me.optTerminationCurrent4.TabStop = True
        Me.optTerminationCurrent4.Tag = "100"
        Me.optTerminationCurrent4.Text = "4"
        Me.optTerminationCurrent4.UseVisualStyleBackColor = True
        '
        'optTerminationCurrent7
        '
        Me.optTerminationCurrent7.AutoSize = True
        Me.optTerminationCurrent7.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent7.HiddenInGUI = False
        Me.optTerminationCurrent7.SettingIndex = 0
        Me.optTerminationCurrent7.Location = New System.Drawing.Point(284, 50)
        Me.optTerminationCurrent7.Name = "optTerminationCurrent7"
        Me.optTerminationCurrent7.NumOfBits = 0
        Me.optTerminationCurrent7.PartFamilyList = Nothing
        Me.optTerminationCurrent7.PartModule = Nothing
        Me.optTerminationCurrent7.Register = CType(0, Long)
        Me.optTerminationCurrent7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent7.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent7.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent7.StartingBit = 0
        Me.optTerminationCurrent7.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent7.TabIndex = 14
        Me.optTerminationCurrent7.TabStop = True
        Me.optTerminationCurrent7.Tag = "400"
        Me.optTerminationCurrent7.Text = "7"
        Me.optTerminationCurrent7.UseVisualStyleBackColor = True
        '
        'optTerminationCurrent6
        '
        Me.optTerminationCurrent6.AutoSize = True
        Me.optTerminationCurrent6.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent6.HiddenInGUI = False
        Me.optTerminationCurrent6.SettingIndex = 0
        Me.optTerminationCurrent6.Location = New System.Drawing.Point(284, 30)
        Me.optTerminationCurrent6.Name = "optTerminationCurrent6"
        Me.optTerminationCurrent6.NumOfBits = 0
        Me.optTerminationCurrent6.PartFamilyList = Nothing
        Me.optTerminationCurrent6.PartModule = Nothing
        Me.optTerminationCurrent6.Register = CType(0, Long)
        Me.optTerminationCurrent6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent6.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent6.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent6.StartingBit = 0
        Me.optTerminationCurrent6.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent6.TabIndex = 13
        Me.optTerminationCurrent6.TabStop = True
        Me.optTerminationCurrent6.Tag = "300"
        Me.optTerminationCurrent6.Text = "6"
        Me.optTerminationCurrent6.UseVisualStyleBackColor = True
        '
        'optTerminationCurrent5
        '
        Me.optTerminationCurrent5.AutoSize = True
        Me.optTerminationCurrent5.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent5.HiddenInGUI = False
        Me.optTerminationCurrent5.SettingIndex = 0
        Me.optTerminationCurrent5.Location = New System.Drawing.Point(192, 50)
        Me.optTerminationCurrent5.Name = "optTerminationCurrent5"
        Me.optTerminationCurrent5.NumOfBits = 0
        Me.optTerminationCurrent5.PartFamilyList = Nothing
        Me.optTerminationCurrent5.PartModule = Nothing
        Me.optTerminationCurrent5.Register = CType(0, Long)
        Me.optTerminationCurrent5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent5.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent5.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent5.StartingBit = 0
        Me.optTerminationCurrent5.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent5.TabIndex = 12
        Me.optTerminationCurrent5.TabStop = True
        Me.optTerminationCurrent5.Tag = "200"
        Me.optTerminationCurrent5.Text = "5"
        Me.optTerminationCurrent5.UseVisualStyleBackColor = True
        '
        'optTerminationCurrent0
        '
        Me.optTerminationCurrent0.AutoSize = True
        Me.optTerminationCurrent0.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent0.HiddenInGUI = False
        Me.optTerminationCurrent0.SettingIndex = 0
        Me.optTerminationCurrent0.Location = New System.Drawing.Point(8, 30)
        Me.optTerminationCurrent0.Name = "optTerminationCurrent0"
        Me.optTerminationCurrent0.NumOfBits = 0
        Me.optTerminationCurrent0.PartFamilyList = Nothing
        Me.optTerminationCurrent0.PartModule = Nothing
        Me.optTerminationCurrent0.Register = CType(0, Long)
        Me.optTerminationCurrent0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent0.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent0.StartingBit = 0
        Me.optTerminationCurrent0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent0.TabIndex = 11
        Me.optTerminationCurrent0.TabStop = True
        Me.optTerminationCurrent0.Tag = "100"
        Me.optTerminationCurrent0.Text = "0"
        Me.optTerminationCurrent0.UseVisualStyleBackColor = True
        '
        'optTerminationCurrent3
        '
        Me.optTerminationCurrent3.AutoSize = True
        Me.optTerminationCurrent3.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent3.HiddenInGUI = False
        Me.optTerminationCurrent3.SettingIndex = 0
        Me.optTerminationCurrent3.Location = New System.Drawing.Point(100, 50)
        Me.optTerminationCurrent3.Name = "optTerminationCurrent3"
        Me.optTerminationCurrent3.NumOfBits = 0
        Me.optTerminationCurrent3.PartFamilyList = Nothing
        Me.optTerminationCurrent3.PartModule = Nothing
        Me.optTerminationCurrent3.Register = CType(0, Long)
        Me.optTerminationCurrent3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent3.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent3.StartingBit = 0
        Me.optTerminationCurrent3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent3.TabIndex = 2
        Me.optTerminationCurrent3.TabStop = True
        Me.optTerminationCurrent3.Tag = "400"
        Me.optTerminationCurrent3.Text = "3"
        Me.optTerminationCurrent3.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.LightCyan
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(3, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(390, 24)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Termination Current"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optTerminationCurrent2
        '
        Me.optTerminationCurrent2.AutoSize = True
        Me.optTerminationCurrent2.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent2.HiddenInGUI = False
        Me.optTerminationCurrent2.SettingIndex = 0
        Me.optTerminationCurrent2.Location = New System.Drawing.Point(100, 30)
        Me.optTerminationCurrent2.Name = "optTerminationCurrent2"
        Me.optTerminationCurrent2.NumOfBits = 0
        Me.optTerminationCurrent2.PartFamilyList = Nothing
        Me.optTerminationCurrent2.PartModule = Nothing
        Me.optTerminationCurrent2.Register = CType(0, Long)
        Me.optTerminationCurrent2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent2.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent2.StartingBit = 0
        Me.optTerminationCurrent2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent2.TabIndex = 1
        Me.optTerminationCurrent2.TabStop = True
        Me.optTerminationCurrent2.Tag = "300"
        Me.optTerminationCurrent2.Text = "2"
        Me.optTerminationCurrent2.UseVisualStyleBackColor = True
        '
        'optTerminationCurrent1
        '
        Me.optTerminationCurrent1.AutoSize = True
        Me.optTerminationCurrent1.ForeColor = System.Drawing.Color.Blue
        Me.optTerminationCurrent1.HiddenInGUI = False
        Me.optTerminationCurrent1.SettingIndex = 0
        Me.optTerminationCurrent1.Location = New System.Drawing.Point(8, 50)
        Me.optTerminationCurrent1.Name = "optTerminationCurrent1"
        Me.optTerminationCurrent1.NumOfBits = 0
        Me.optTerminationCurrent1.PartFamilyList = Nothing
        Me.optTerminationCurrent1.PartModule = Nothing
        Me.optTerminationCurrent1.Register = CType(0, Long)
        Me.optTerminationCurrent1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optTerminationCurrent1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optTerminationCurrent1.Size = New System.Drawing.Size(32, 17)
        Me.optTerminationCurrent1.StartingBit = 0
        Me.optTerminationCurrent1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optTerminationCurrent1.TabIndex = 0
        Me.optTerminationCurrent1.TabStop = True
        Me.optTerminationCurrent1.Tag = "200"
        Me.optTerminationCurrent1.Text = "1"
        Me.optTerminationCurrent1.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(507, 233)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(118, 13)
        Me.Label22.TabIndex = 218
        Me.Label22.Text = "Vin (For chart only)"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.chkAutoRechargeEnabled)
        Me.Panel7.Controls.Add(Me.pnlRechargeThreshold)
        Me.Panel7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(428, 254)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel7.Size = New System.Drawing.Size(345, 126)
        Me.Panel7.TabIndex = 211
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.LightCyan
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(3, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(337, 24)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "Recharge Threshold Settings"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAutoRechargeEnabled
        '
        Me.chkAutoRechargeEnabled.AutoSize = True
        Me.chkAutoRechargeEnabled.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutoRechargeEnabled.ForeColor = System.Drawing.Color.Blue
        Me.chkAutoRechargeEnabled.HiddenInGUI = False
        Me.chkAutoRechargeEnabled.SettingIndex = 0
        Me.chkAutoRechargeEnabled.SetValueOnPopulate = False
        Me.chkAutoRechargeEnabled.Location = New System.Drawing.Point(9, 32)
        Me.chkAutoRechargeEnabled.Name = "chkAutoRechargeEnabled"
        Me.chkAutoRechargeEnabled.NumOfBits = 0
        Me.chkAutoRechargeEnabled.PartFamilyList = Nothing
        Me.chkAutoRechargeEnabled.PartModule = Nothing
        Me.chkAutoRechargeEnabled.Register = CType(0, Long)
        Me.chkAutoRechargeEnabled.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkAutoRechargeEnabled.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkAutoRechargeEnabled.Size = New System.Drawing.Size(190, 17)
        Me.chkAutoRechargeEnabled.StartingBit = 0
        Me.chkAutoRechargeEnabled.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkAutoRechargeEnabled.TabIndex = 186
        Me.chkAutoRechargeEnabled.Text = "Automatic Recharge Enabled"
        Me.chkAutoRechargeEnabled.UseVisualStyleBackColor = True
        '
        'pnlRechargeThreshold
        '
        Me.pnlRechargeThreshold.Controls.Add(Me.optRechargeThreshold2)
        Me.pnlRechargeThreshold.Controls.Add(Me.optRechargeThreshold3)
        Me.pnlRechargeThreshold.Controls.Add(Me.optRechargeThreshold0)
        Me.pnlRechargeThreshold.Controls.Add(Me.Label33)
        Me.pnlRechargeThreshold.Controls.Add(Me.optRechargeThreshold1)
        Me.pnlRechargeThreshold.ForeColor = System.Drawing.Color.Red
        Me.pnlRechargeThreshold.HiddenInGUI = False
        Me.pnlRechargeThreshold.Location = New System.Drawing.Point(2, 50)
        Me.pnlRechargeThreshold.Name = "pnlRechargeThreshold"
        Me.pnlRechargeThreshold.NumOfBits = 0
        Me.pnlRechargeThreshold.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlRechargeThreshold.PartFamilyList = Nothing
        Me.pnlRechargeThreshold.PartModule = Nothing
        Me.pnlRechargeThreshold.Register = CType(0, Long)
        Me.pnlRechargeThreshold.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlRechargeThreshold.SettingIndex = 0
        Me.pnlRechargeThreshold.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlRechargeThreshold.Size = New System.Drawing.Size(337, 72)
        Me.pnlRechargeThreshold.StartingBit = 0
        Me.pnlRechargeThreshold.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlRechargeThreshold.TabIndex = 163
        '
        'optRechargeThreshold2
        '
        Me.optRechargeThreshold2.AutoSize = True
        Me.optRechargeThreshold2.ForeColor = System.Drawing.Color.Blue
        Me.optRechargeThreshold2.HiddenInGUI = False
        Me.optRechargeThreshold2.SettingIndex = 0
        Me.optRechargeThreshold2.Location = New System.Drawing.Point(9, 49)
        Me.optRechargeThreshold2.Name = "optRechargeThreshold2"
        Me.optRechargeThreshold2.NumOfBits = 0
        Me.optRechargeThreshold2.PartFamilyList = Nothing
        Me.optRechargeThreshold2.PartModule = Nothing
        Me.optRechargeThreshold2.Register = CType(0, Long)
        Me.optRechargeThreshold2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRechargeThreshold2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optRechargeThreshold2.Size = New System.Drawing.Size(32, 17)
        Me.optRechargeThreshold2.StartingBit = 0
        Me.optRechargeThreshold2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optRechargeThreshold2.TabIndex = 13
        Me.optRechargeThreshold2.TabStop = True
        Me.optRechargeThreshold2.Tag = "100"
        Me.optRechargeThreshold2.Text = "2"
        Me.optRechargeThreshold2.UseVisualStyleBackColor = True
        '
        'optRechargeThreshold3
        '
        Me.optRechargeThreshold3.AutoSize = True
        Me.optRechargeThreshold3.ForeColor = System.Drawing.Color.Blue
        Me.optRechargeThreshold3.HiddenInGUI = False
        Me.optRechargeThreshold3.SettingIndex = 0
        Me.optRechargeThreshold3.Location = New System.Drawing.Point(177, 49)
        Me.optRechargeThreshold3.Name = "optRechargeThreshold3"
        Me.optRechargeThreshold3.NumOfBits = 0
        Me.optRechargeThreshold3.PartFamilyList = Nothing
        Me.optRechargeThreshold3.PartModule = Nothing
        Me.optRechargeThreshold3.Register = CType(0, Long)
        Me.optRechargeThreshold3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRechargeThreshold3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optRechargeThreshold3.Size = New System.Drawing.Size(32, 17)
        Me.optRechargeThreshold3.StartingBit = 0
        Me.optRechargeThreshold3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optRechargeThreshold3.TabIndex = 12
        Me.optRechargeThreshold3.TabStop = True
        Me.optRechargeThreshold3.Tag = "200"
        Me.optRechargeThreshold3.Text = "3"
        Me.optRechargeThreshold3.UseVisualStyleBackColor = True
        '
        'optRechargeThreshold0
        '
        Me.optRechargeThreshold0.AutoSize = True
        Me.optRechargeThreshold0.ForeColor = System.Drawing.Color.Blue
        Me.optRechargeThreshold0.HiddenInGUI = False
        Me.optRechargeThreshold0.SettingIndex = 0
        Me.optRechargeThreshold0.Location = New System.Drawing.Point(9, 30)
        Me.optRechargeThreshold0.Name = "optRechargeThreshold0"
        Me.optRechargeThreshold0.NumOfBits = 0
        Me.optRechargeThreshold0.PartFamilyList = Nothing
        Me.optRechargeThreshold0.PartModule = Nothing
        Me.optRechargeThreshold0.Register = CType(0, Long)
        Me.optRechargeThreshold0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRechargeThreshold0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optRechargeThreshold0.Size = New System.Drawing.Size(32, 17)
        Me.optRechargeThreshold0.StartingBit = 0
        Me.optRechargeThreshold0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optRechargeThreshold0.TabIndex = 11
        Me.optRechargeThreshold0.TabStop = True
        Me.optRechargeThreshold0.Tag = "100"
        Me.optRechargeThreshold0.Text = "0"
        Me.optRechargeThreshold0.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.LightCyan
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(3, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(331, 24)
        Me.Label33.TabIndex = 8
        Me.Label33.Text = "Automatic Recharge Threshold"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optRechargeThreshold1
        '
        Me.optRechargeThreshold1.AutoSize = True
        Me.optRechargeThreshold1.ForeColor = System.Drawing.Color.Blue
        Me.optRechargeThreshold1.HiddenInGUI = False
        Me.optRechargeThreshold1.SettingIndex = 0
        Me.optRechargeThreshold1.Location = New System.Drawing.Point(177, 30)
        Me.optRechargeThreshold1.Name = "optRechargeThreshold1"
        Me.optRechargeThreshold1.NumOfBits = 0
        Me.optRechargeThreshold1.PartFamilyList = Nothing
        Me.optRechargeThreshold1.PartModule = Nothing
        Me.optRechargeThreshold1.Register = CType(0, Long)
        Me.optRechargeThreshold1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRechargeThreshold1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optRechargeThreshold1.Size = New System.Drawing.Size(32, 17)
        Me.optRechargeThreshold1.StartingBit = 0
        Me.optRechargeThreshold1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optRechargeThreshold1.TabIndex = 0
        Me.optRechargeThreshold1.TabStop = True
        Me.optRechargeThreshold1.Tag = "200"
        Me.optRechargeThreshold1.Text = "1"
        '
    End Sub

End Class
