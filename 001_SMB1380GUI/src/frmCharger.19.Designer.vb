Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        '
        'optShortMinOffTime6
        '
        Me.optShortMinOffTime6.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime6.StartingBit = 0
        Me.optShortMinOffTime6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime6.TabIndex = 17
        Me.optShortMinOffTime6.TabStop = True
        Me.optShortMinOffTime6.Tag = "100"
        Me.optShortMinOffTime6.Text = "6"
        Me.optShortMinOffTime6.UseVisualStyleBackColor = True
        '
        'optShortMinOffTime7
        '
        Me.optShortMinOffTime7.AutoSize = True
        Me.optShortMinOffTime7.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime7.HiddenInGUI = False
        Me.optShortMinOffTime7.SettingIndex = 0
        Me.optShortMinOffTime7.Location = New System.Drawing.Point(75, 101)
        Me.optShortMinOffTime7.Name = "optShortMinOffTime7"
        Me.optShortMinOffTime7.NumOfBits = 0
        Me.optShortMinOffTime7.PartFamilyList = Nothing
        Me.optShortMinOffTime7.PartModule = Nothing
        Me.optShortMinOffTime7.Register = 0
        Me.optShortMinOffTime7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOffTime7.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime7.StartingBit = 0
        Me.optShortMinOffTime7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime7.TabIndex = 16
        Me.optShortMinOffTime7.TabStop = True
        Me.optShortMinOffTime7.Tag = "200"
        Me.optShortMinOffTime7.Text = "7"
        Me.optShortMinOffTime7.UseVisualStyleBackColor = True
        '
        'optShortMinOffTime4
        '
        Me.optShortMinOffTime4.AutoSize = True
        Me.optShortMinOffTime4.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime4.HiddenInGUI = False
        Me.optShortMinOffTime4.SettingIndex = 0
        Me.optShortMinOffTime4.Location = New System.Drawing.Point(75, 32)
        Me.optShortMinOffTime4.Name = "optShortMinOffTime4"
        Me.optShortMinOffTime4.NumOfBits = 0
        Me.optShortMinOffTime4.PartFamilyList = Nothing
        Me.optShortMinOffTime4.PartModule = Nothing
        Me.optShortMinOffTime4.Register = 0
        Me.optShortMinOffTime4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOffTime4.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime4.StartingBit = 0
        Me.optShortMinOffTime4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime4.TabIndex = 15
        Me.optShortMinOffTime4.TabStop = True
        Me.optShortMinOffTime4.Tag = "100"
        Me.optShortMinOffTime4.Text = "4"
        Me.optShortMinOffTime4.UseVisualStyleBackColor = True
        '
        'optShortMinOffTime5
        '
        Me.optShortMinOffTime5.AutoSize = True
        Me.optShortMinOffTime5.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime5.HiddenInGUI = False
        Me.optShortMinOffTime5.SettingIndex = 0
        Me.optShortMinOffTime5.Location = New System.Drawing.Point(75, 54)
        Me.optShortMinOffTime5.Name = "optShortMinOffTime5"
        Me.optShortMinOffTime5.NumOfBits = 0
        Me.optShortMinOffTime5.PartFamilyList = Nothing
        Me.optShortMinOffTime5.PartModule = Nothing
        Me.optShortMinOffTime5.Register = 0
        Me.optShortMinOffTime5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOffTime5.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime5.StartingBit = 0
        Me.optShortMinOffTime5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime5.TabIndex = 14
        Me.optShortMinOffTime5.TabStop = True
        Me.optShortMinOffTime5.Tag = "200"
        Me.optShortMinOffTime5.Text = "5"
        Me.optShortMinOffTime5.UseVisualStyleBackColor = True
        '
        'optShortMinOffTime2
        '
        Me.optShortMinOffTime2.AutoSize = True
        Me.optShortMinOffTime2.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime2.HiddenInGUI = False
        Me.optShortMinOffTime2.SettingIndex = 0
        Me.optShortMinOffTime2.Location = New System.Drawing.Point(8, 78)
        Me.optShortMinOffTime2.Name = "optShortMinOffTime2"
        Me.optShortMinOffTime2.NumOfBits = 0
        Me.optShortMinOffTime2.PartFamilyList = Nothing
        Me.optShortMinOffTime2.PartModule = Nothing
        Me.optShortMinOffTime2.Register = 0
        Me.optShortMinOffTime2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOffTime2.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime2.StartingBit = 0
        Me.optShortMinOffTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime2.TabIndex = 13
        Me.optShortMinOffTime2.TabStop = True
        Me.optShortMinOffTime2.Tag = "100"
        Me.optShortMinOffTime2.Text = "2"
        Me.optShortMinOffTime2.UseVisualStyleBackColor = True
        '
        'optShortMinOffTime3
        '
        Me.optShortMinOffTime3.AutoSize = True
        Me.optShortMinOffTime3.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime3.HiddenInGUI = False
        Me.optShortMinOffTime3.SettingIndex = 0
        Me.optShortMinOffTime3.Location = New System.Drawing.Point(8, 101)
        Me.optShortMinOffTime3.Name = "optShortMinOffTime3"
        Me.optShortMinOffTime3.NumOfBits = 0
        Me.optShortMinOffTime3.PartFamilyList = Nothing
        Me.optShortMinOffTime3.PartModule = Nothing
        Me.optShortMinOffTime3.Register = 0
        Me.optShortMinOffTime3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOffTime3.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime3.StartingBit = 0
        Me.optShortMinOffTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime3.TabIndex = 12
        Me.optShortMinOffTime3.TabStop = True
        Me.optShortMinOffTime3.Tag = "200"
        Me.optShortMinOffTime3.Text = "3"
        Me.optShortMinOffTime3.UseVisualStyleBackColor = True
        '
        'optShortMinOffTime0
        '
        Me.optShortMinOffTime0.AutoSize = True
        Me.optShortMinOffTime0.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime0.HiddenInGUI = False
        Me.optShortMinOffTime0.SettingIndex = 0
        Me.optShortMinOffTime0.Location = New System.Drawing.Point(8, 32)
        Me.optShortMinOffTime0.Name = "optShortMinOffTime0"
        Me.optShortMinOffTime0.NumOfBits = 0
        Me.optShortMinOffTime0.PartFamilyList = Nothing
        Me.optShortMinOffTime0.PartModule = Nothing
        Me.optShortMinOffTime0.Register = 0
        Me.optShortMinOffTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOffTime0.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime0.StartingBit = 0
        Me.optShortMinOffTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime0.TabIndex = 11
        Me.optShortMinOffTime0.TabStop = True
        Me.optShortMinOffTime0.Tag = "100"
        Me.optShortMinOffTime0.Text = "0"
        Me.optShortMinOffTime0.UseVisualStyleBackColor = True
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.LightCyan
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label73.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Blue
        Me.Label73.Location = New System.Drawing.Point(3, 3)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(164, 24)
        Me.Label73.TabIndex = 8
        Me.Label73.Text = "pnlShortMinOffTime"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optShortMinOffTime1
        '
        Me.optShortMinOffTime1.AutoSize = True
        Me.optShortMinOffTime1.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOffTime1.HiddenInGUI = False
        Me.optShortMinOffTime1.SettingIndex = 0
        Me.optShortMinOffTime1.Location = New System.Drawing.Point(8, 55)
        Me.optShortMinOffTime1.Name = "optShortMinOffTime1"
        Me.optShortMinOffTime1.NumOfBits = 0
        Me.optShortMinOffTime1.PartFamilyList = Nothing
        Me.optShortMinOffTime1.PartModule = Nothing
        Me.optShortMinOffTime1.Register = 0
        Me.optShortMinOffTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOffTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOffTime1.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOffTime1.StartingBit = 0
        Me.optShortMinOffTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOffTime1.TabIndex = 0
        Me.optShortMinOffTime1.TabStop = True
        Me.optShortMinOffTime1.Tag = "200"
        Me.optShortMinOffTime1.Text = "1"
        Me.optShortMinOffTime1.UseVisualStyleBackColor = True
        '
        'pnlShortMinOnTime
        '
        Me.pnlShortMinOnTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlShortMinOnTime.Controls.Add(Me.optShortMinOnTime0)
        Me.pnlShortMinOnTime.Controls.Add(Me.Label58)
        Me.pnlShortMinOnTime.Controls.Add(Me.optShortMinOnTime1)
        Me.pnlShortMinOnTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlShortMinOnTime.HiddenInGUI = False
        Me.pnlShortMinOnTime.Location = New System.Drawing.Point(327, 119)
        Me.pnlShortMinOnTime.Name = "pnlShortMinOnTime"
        Me.pnlShortMinOnTime.NumOfBits = 0
        Me.pnlShortMinOnTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlShortMinOnTime.PartFamilyList = Nothing
        Me.pnlShortMinOnTime.PartModule = Nothing
        Me.pnlShortMinOnTime.Register = 0
        Me.pnlShortMinOnTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlShortMinOnTime.SettingIndex = 0
        Me.pnlShortMinOnTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlShortMinOnTime.Size = New System.Drawing.Size(172, 56)
        Me.pnlShortMinOnTime.StartingBit = 0
        Me.pnlShortMinOnTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlShortMinOnTime.TabIndex = 227
        '
        'optShortMinOnTime0
        '
        Me.optShortMinOnTime0.AutoSize = True
        Me.optShortMinOnTime0.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOnTime0.HiddenInGUI = False
        Me.optShortMinOnTime0.SettingIndex = 0
        Me.optShortMinOnTime0.Location = New System.Drawing.Point(8, 30)
        Me.optShortMinOnTime0.Name = "optShortMinOnTime0"
        Me.optShortMinOnTime0.NumOfBits = 0
        Me.optShortMinOnTime0.PartFamilyList = Nothing
        Me.optShortMinOnTime0.PartModule = Nothing
        Me.optShortMinOnTime0.Register = 0
        Me.optShortMinOnTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOnTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOnTime0.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOnTime0.StartingBit = 0
        Me.optShortMinOnTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOnTime0.TabIndex = 11
        Me.optShortMinOnTime0.TabStop = True
        Me.optShortMinOnTime0.Tag = "100"
        Me.optShortMinOnTime0.Text = "0"
        Me.optShortMinOnTime0.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.LightCyan
        Me.Label58.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label58.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(3, 3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(164, 24)
        Me.Label58.TabIndex = 8
        Me.Label58.Text = "pnlShortMinOnTime"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optShortMinOnTime1
        '
        Me.optShortMinOnTime1.AutoSize = True
        Me.optShortMinOnTime1.ForeColor = System.Drawing.Color.Blue
        Me.optShortMinOnTime1.HiddenInGUI = False
        Me.optShortMinOnTime1.SettingIndex = 0
        Me.optShortMinOnTime1.Location = New System.Drawing.Point(75, 30)
        Me.optShortMinOnTime1.Name = "optShortMinOnTime1"
        Me.optShortMinOnTime1.NumOfBits = 0
        Me.optShortMinOnTime1.PartFamilyList = Nothing
        Me.optShortMinOnTime1.PartModule = Nothing
        Me.optShortMinOnTime1.Register = 0
        Me.optShortMinOnTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optShortMinOnTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optShortMinOnTime1.Size = New System.Drawing.Size(32, 17)
        Me.optShortMinOnTime1.StartingBit = 0
        Me.optShortMinOnTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optShortMinOnTime1.TabIndex = 0
        Me.optShortMinOnTime1.TabStop = True
        Me.optShortMinOnTime1.Tag = "200"
        Me.optShortMinOnTime1.Text = "1"
        Me.optShortMinOnTime1.UseVisualStyleBackColor = True
        '
        'cboSlopeCompGain
        '
        Me.cboSlopeCompGain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSlopeCompGain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSlopeCompGain.ForeColor = System.Drawing.Color.Blue
        Me.cboSlopeCompGain.FormattingEnabled = True
        Me.cboSlopeCompGain.HiddenInGUI = False
        Me.cboSlopeCompGain.SettingIndex = 0
        Me.cboSlopeCompGain.Location = New System.Drawing.Point(437, 399)
        Me.cboSlopeCompGain.Name = "cboSlopeCompGain"
        Me.cboSlopeCompGain.NumOfBits = 0
        Me.cboSlopeCompGain.PartFamilyList = Nothing
        Me.cboSlopeCompGain.PartModule = Nothing
        Me.cboSlopeCompGain.Register = 0
        Me.cboSlopeCompGain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboSlopeCompGain.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboSlopeCompGain.Size = New System.Drawing.Size(90, 21)
        Me.cboSlopeCompGain.StartingBit = 0
        Me.cboSlopeCompGain.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboSlopeCompGain.TabIndex = 249
        '
        'pnlRefreshCycleLSON
        '
        Me.pnlRefreshCycleLSON.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON6)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON7)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON2)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON3)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON4)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON5)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON0)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.Label28)
        Me.pnlRefreshCycleLSON.Controls.Add(Me.optRefreshCycleLSON1)
        Me.pnlRefreshCycleLSON.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlRefreshCycleLSON.HiddenInGUI = False
        Me.pnlRefreshCycleLSON.Location = New System.Drawing.Point(13, 190)
        Me.pnlRefreshCycleLSON.Name = "pnlRefreshCycleLSON"
        Me.pnlRefreshCycleLSON.NumOfBits = 0
        Me.pnlRefreshCycleLSON.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlRefreshCycleLSON.PartFamilyList = Nothing
        Me.pnlRefreshCycleLSON.PartModule = Nothing
        Me.pnlRefreshCycleLSON.Register = 0
        Me.pnlRefreshCycleLSON.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlRefreshCycleLSON.SettingIndex = 0
        Me.pnlRefreshCycleLSON.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlRefreshCycleLSON.Size = New System.Drawing.Size(283, 73)
        Me.pnlRefreshCycleLSON.StartingBit = 0
        Me.pnlRefreshCycleLSON.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlRefreshCycleLSON.TabIndex = 223
        '
        'optRefreshCycleLSON6
        '
        Me.optRefreshCycleLSON6.AutoSize = True
        Me.optRefreshCycleLSON6.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON6.HiddenInGUI = False
        Me.optRefreshCycleLSON6.SettingIndex = 0
        Me.optRefreshCycleLSON6.Location = New System.Drawing.Point(154, 53)
        Me.optRefreshCycleLSON6.Name = "optRefreshCycleLSON6"
        Me.optRefreshCycleLSON6.NumOfBits = 0
        Me.optRefreshCycleLSON6.PartFamilyList = Nothing
        Me.optRefreshCycleLSON6.PartModule = Nothing
        Me.optRefreshCycleLSON6.Register = 0
        Me.optRefreshCycleLSON6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON6.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON6.StartingBit = 0
        Me.optRefreshCycleLSON6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON6.TabIndex = 17
        Me.optRefreshCycleLSON6.TabStop = True
        Me.optRefreshCycleLSON6.Tag = "100"
        Me.optRefreshCycleLSON6.Text = "6"
        Me.optRefreshCycleLSON6.UseVisualStyleBackColor = True
        '
        'optRefreshCycleLSON7
        '
        Me.optRefreshCycleLSON7.AutoSize = True
        Me.optRefreshCycleLSON7.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON7.HiddenInGUI = False
        Me.optRefreshCycleLSON7.SettingIndex = 0
        Me.optRefreshCycleLSON7.Location = New System.Drawing.Point(221, 53)
        Me.optRefreshCycleLSON7.Name = "optRefreshCycleLSON7"
        Me.optRefreshCycleLSON7.NumOfBits = 0
        Me.optRefreshCycleLSON7.PartFamilyList = Nothing
        Me.optRefreshCycleLSON7.PartModule = Nothing
        Me.optRefreshCycleLSON7.Register = 0
        Me.optRefreshCycleLSON7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON7.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON7.StartingBit = 0
        Me.optRefreshCycleLSON7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON7.TabIndex = 16
        Me.optRefreshCycleLSON7.TabStop = True
        Me.optRefreshCycleLSON7.Tag = "200"
        Me.optRefreshCycleLSON7.Text = "7"
        Me.optRefreshCycleLSON7.UseVisualStyleBackColor = True
        '
        'optRefreshCycleLSON2
        '
        Me.optRefreshCycleLSON2.AutoSize = True
        Me.optRefreshCycleLSON2.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON2.HiddenInGUI = False
        Me.optRefreshCycleLSON2.SettingIndex = 0
        Me.optRefreshCycleLSON2.Location = New System.Drawing.Point(154, 30)
        Me.optRefreshCycleLSON2.Name = "optRefreshCycleLSON2"
        Me.optRefreshCycleLSON2.NumOfBits = 0
        Me.optRefreshCycleLSON2.PartFamilyList = Nothing
        Me.optRefreshCycleLSON2.PartModule = Nothing
        Me.optRefreshCycleLSON2.Register = 0
        Me.optRefreshCycleLSON2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON2.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON2.StartingBit = 0
        Me.optRefreshCycleLSON2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON2.TabIndex = 15
        Me.optRefreshCycleLSON2.TabStop = True
        Me.optRefreshCycleLSON2.Tag = "100"
        Me.optRefreshCycleLSON2.Text = "2"
        Me.optRefreshCycleLSON2.UseVisualStyleBackColor = True
        '
        'optRefreshCycleLSON3
        '
        Me.optRefreshCycleLSON3.AutoSize = True
        Me.optRefreshCycleLSON3.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON3.HiddenInGUI = False
        Me.optRefreshCycleLSON3.SettingIndex = 0
        Me.optRefreshCycleLSON3.Location = New System.Drawing.Point(221, 30)
        Me.optRefreshCycleLSON3.Name = "optRefreshCycleLSON3"
        Me.optRefreshCycleLSON3.NumOfBits = 0
        Me.optRefreshCycleLSON3.PartFamilyList = Nothing
        Me.optRefreshCycleLSON3.PartModule = Nothing
        Me.optRefreshCycleLSON3.Register = 0
        Me.optRefreshCycleLSON3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON3.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON3.StartingBit = 0
        Me.optRefreshCycleLSON3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON3.TabIndex = 14
        Me.optRefreshCycleLSON3.TabStop = True
        Me.optRefreshCycleLSON3.Tag = "200"
        Me.optRefreshCycleLSON3.Text = "3"
        Me.optRefreshCycleLSON3.UseVisualStyleBackColor = True
        '
        'optRefreshCycleLSON4
        '
        Me.optRefreshCycleLSON4.AutoSize = True
        Me.optRefreshCycleLSON4.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON4.HiddenInGUI = False
        Me.optRefreshCycleLSON4.SettingIndex = 0
        Me.optRefreshCycleLSON4.Location = New System.Drawing.Point(8, 53)
        Me.optRefreshCycleLSON4.Name = "optRefreshCycleLSON4"
        Me.optRefreshCycleLSON4.NumOfBits = 0
        Me.optRefreshCycleLSON4.PartFamilyList = Nothing
        Me.optRefreshCycleLSON4.PartModule = Nothing
        Me.optRefreshCycleLSON4.Register = 0
        Me.optRefreshCycleLSON4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON4.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON4.StartingBit = 0
        Me.optRefreshCycleLSON4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON4.TabIndex = 13
        Me.optRefreshCycleLSON4.TabStop = True
        Me.optRefreshCycleLSON4.Tag = "100"
        Me.optRefreshCycleLSON4.Text = "4"
        Me.optRefreshCycleLSON4.UseVisualStyleBackColor = True
        '
        'optRefreshCycleLSON5
        '
        Me.optRefreshCycleLSON5.AutoSize = True
        Me.optRefreshCycleLSON5.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON5.HiddenInGUI = False
        Me.optRefreshCycleLSON5.SettingIndex = 0
        Me.optRefreshCycleLSON5.Location = New System.Drawing.Point(79, 53)
        Me.optRefreshCycleLSON5.Name = "optRefreshCycleLSON5"
        Me.optRefreshCycleLSON5.NumOfBits = 0
        Me.optRefreshCycleLSON5.PartFamilyList = Nothing
        Me.optRefreshCycleLSON5.PartModule = Nothing
        Me.optRefreshCycleLSON5.Register = 0
        Me.optRefreshCycleLSON5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON5.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON5.StartingBit = 0
        Me.optRefreshCycleLSON5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON5.TabIndex = 12
        Me.optRefreshCycleLSON5.TabStop = True
        Me.optRefreshCycleLSON5.Tag = "200"
        Me.optRefreshCycleLSON5.Text = "5"
        Me.optRefreshCycleLSON5.UseVisualStyleBackColor = True
        '
        'optRefreshCycleLSON0
        '
        Me.optRefreshCycleLSON0.AutoSize = True
        Me.optRefreshCycleLSON0.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON0.HiddenInGUI = False
        Me.optRefreshCycleLSON0.SettingIndex = 0
        Me.optRefreshCycleLSON0.Location = New System.Drawing.Point(8, 30)
        Me.optRefreshCycleLSON0.Name = "optRefreshCycleLSON0"
        Me.optRefreshCycleLSON0.NumOfBits = 0
        Me.optRefreshCycleLSON0.PartFamilyList = Nothing
        Me.optRefreshCycleLSON0.PartModule = Nothing
        Me.optRefreshCycleLSON0.Register = 0
        Me.optRefreshCycleLSON0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON0.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON0.StartingBit = 0
        Me.optRefreshCycleLSON0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON0.TabIndex = 11
        Me.optRefreshCycleLSON0.TabStop = True
        Me.optRefreshCycleLSON0.Tag = "100"
        Me.optRefreshCycleLSON0.Text = "0"
        Me.optRefreshCycleLSON0.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.LightCyan
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(3, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(275, 24)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "pnlRefreshCycleLSON"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optRefreshCycleLSON1
        '
        Me.optRefreshCycleLSON1.AutoSize = True
        Me.optRefreshCycleLSON1.ForeColor = System.Drawing.Color.Blue
        Me.optRefreshCycleLSON1.HiddenInGUI = False
        Me.optRefreshCycleLSON1.SettingIndex = 0
        Me.optRefreshCycleLSON1.Location = New System.Drawing.Point(79, 30)
        Me.optRefreshCycleLSON1.Name = "optRefreshCycleLSON1"
        Me.optRefreshCycleLSON1.NumOfBits = 0
        Me.optRefreshCycleLSON1.PartFamilyList = Nothing
        Me.optRefreshCycleLSON1.PartModule = Nothing
        Me.optRefreshCycleLSON1.Register = 0
        Me.optRefreshCycleLSON1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRefreshCycleLSON1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRefreshCycleLSON1.Size = New System.Drawing.Size(32, 17)
        Me.optRefreshCycleLSON1.StartingBit = 0
        Me.optRefreshCycleLSON1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRefreshCycleLSON1.TabIndex = 0
        Me.optRefreshCycleLSON1.TabStop = True
        Me.optRefreshCycleLSON1.Tag = "200"
        Me.optRefreshCycleLSON1.Text = "1"
        Me.optRefreshCycleLSON1.UseVisualStyleBackColor = True
        '
        'chkHSUVLOEnable
        '
        Me.chkHSUVLOEnable.AutoSize = True
        Me.chkHSUVLOEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkHSUVLOEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkHSUVLOEnable.HiddenInGUI = False
        Me.chkHSUVLOEnable.SettingIndex = 0
        Me.chkHSUVLOEnable.InversePolarity = False
        Me.chkHSUVLOEnable.Location = New System.Drawing.Point(13, 438)
        Me.chkHSUVLOEnable.Name = "chkHSUVLOEnable"
        Me.chkHSUVLOEnable.NumOfBits = 0
        Me.chkHSUVLOEnable.PartFamilyList = Nothing
        Me.chkHSUVLOEnable.PartModule = Nothing
        Me.chkHSUVLOEnable.Register = 0
        Me.chkHSUVLOEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkHSUVLOEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkHSUVLOEnable.Size = New System.Drawing.Size(131, 17)
        Me.chkHSUVLOEnable.StartingBit = 0
        Me.chkHSUVLOEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkHSUVLOEnable.TabIndex = 240
        Me.chkHSUVLOEnable.Text = "chkHSUVLOEnable"
        Me.chkHSUVLOEnable.UseVisualStyleBackColor = True
        '
        'pnlSwitcherILIM
        '
        Me.pnlSwitcherILIM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSwitcherILIM.Controls.Add(Me.optSwitcherILIM1)
        Me.pnlSwitcherILIM.Controls.Add(Me.optSwitcherILIM3)
        Me.pnlSwitcherILIM.Controls.Add(Me.optSwitcherILIM0)
        Me.pnlSwitcherILIM.Controls.Add(Me.Label189)
        Me.pnlSwitcherILIM.Controls.Add(Me.optSwitcherILIM2)
        Me.pnlSwitcherILIM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSwitcherILIM.ForeColor = System.Drawing.Color.Blue
        Me.pnlSwitcherILIM.HiddenInGUI = False
        Me.pnlSwitcherILIM.Location = New System.Drawing.Point(13, 125)
        Me.pnlSwitcherILIM.Name = "pnlSwitcherILIM"
        Me.pnlSwitcherILIM.NumOfBits = 0
        Me.pnlSwitcherILIM.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSwitcherILIM.PartFamilyList = Nothing
        Me.pnlSwitcherILIM.PartModule = Nothing
        Me.pnlSwitcherILIM.Register = 0
        Me.pnlSwitcherILIM.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSwitcherILIM.SettingIndex = 0
        Me.pnlSwitcherILIM.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSwitcherILIM.Size = New System.Drawing.Size(283, 56)
        Me.pnlSwitcherILIM.StartingBit = 0
        Me.pnlSwitcherILIM.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSwitcherILIM.TabIndex = 238
        '
        'optSwitcherILIM1
        '
        Me.optSwitcherILIM1.AutoSize = True
        Me.optSwitcherILIM1.ForeColor = System.Drawing.Color.Blue
        Me.optSwitcherILIM1.HiddenInGUI = False
        Me.optSwitcherILIM1.SettingIndex = 0
        Me.optSwitcherILIM1.Location = New System.Drawing.Point(72, 30)
        Me.optSwitcherILIM1.Name = "optSwitcherILIM1"
        Me.optSwitcherILIM1.NumOfBits = 0
        Me.optSwitcherILIM1.PartFamilyList = Nothing
        Me.optSwitcherILIM1.PartModule = Nothing
        Me.optSwitcherILIM1.Register = 0
        Me.optSwitcherILIM1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitcherILIM1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitcherILIM1.Size = New System.Drawing.Size(32, 17)
        Me.optSwitcherILIM1.StartingBit = 0
        Me.optSwitcherILIM1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitcherILIM1.TabIndex = 13
        Me.optSwitcherILIM1.TabStop = True
        Me.optSwitcherILIM1.Tag = "100"
        Me.optSwitcherILIM1.Text = "1"
        Me.optSwitcherILIM1.UseVisualStyleBackColor = True
        '
        'optSwitcherILIM3
        '
        Me.optSwitcherILIM3.AutoSize = True
        Me.optSwitcherILIM3.ForeColor = System.Drawing.Color.Blue
        Me.optSwitcherILIM3.HiddenInGUI = False
        Me.optSwitcherILIM3.SettingIndex = 0
        Me.optSwitcherILIM3.Location = New System.Drawing.Point(200, 30)
        Me.optSwitcherILIM3.Name = "optSwitcherILIM3"
        Me.optSwitcherILIM3.NumOfBits = 0
        Me.optSwitcherILIM3.PartFamilyList = Nothing
        Me.optSwitcherILIM3.PartModule = Nothing
        Me.optSwitcherILIM3.Register = 0
        Me.optSwitcherILIM3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitcherILIM3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitcherILIM3.Size = New System.Drawing.Size(32, 17)
        Me.optSwitcherILIM3.StartingBit = 0
        Me.optSwitcherILIM3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitcherILIM3.TabIndex = 12
        Me.optSwitcherILIM3.TabStop = True
        Me.optSwitcherILIM3.Tag = "200"
        Me.optSwitcherILIM3.Text = "3"
        Me.optSwitcherILIM3.UseVisualStyleBackColor = True
        '
        'optSwitcherILIM0
        '
        Me.optSwitcherILIM0.AutoSize = True
        Me.optSwitcherILIM0.ForeColor = System.Drawing.Color.Blue
        Me.optSwitcherILIM0.HiddenInGUI = False
        Me.optSwitcherILIM0.SettingIndex = 0
        Me.optSwitcherILIM0.Location = New System.Drawing.Point(8, 30)
        Me.optSwitcherILIM0.Name = "optSwitcherILIM0"
        Me.optSwitcherILIM0.NumOfBits = 0
        Me.optSwitcherILIM0.PartFamilyList = Nothing
        Me.optSwitcherILIM0.PartModule = Nothing
        Me.optSwitcherILIM0.Register = 0
        Me.optSwitcherILIM0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitcherILIM0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitcherILIM0.Size = New System.Drawing.Size(32, 17)
        Me.optSwitcherILIM0.StartingBit = 0
        Me.optSwitcherILIM0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitcherILIM0.TabIndex = 11
        Me.optSwitcherILIM0.TabStop = True
        Me.optSwitcherILIM0.Tag = "100"
        Me.optSwitcherILIM0.Text = "0"
        Me.optSwitcherILIM0.UseVisualStyleBackColor = True
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.LightCyan
        Me.Label189.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label189.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(3, 3)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(275, 24)
        Me.Label189.TabIndex = 8
        Me.Label189.Text = "pnlSwitcherILIM"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSwitcherILIM2
        '
        Me.optSwitcherILIM2.AutoSize = True
        Me.optSwitcherILIM2.ForeColor = System.Drawing.Color.Blue
        Me.optSwitcherILIM2.HiddenInGUI = False
        Me.optSwitcherILIM2.SettingIndex = 0
        Me.optSwitcherILIM2.Location = New System.Drawing.Point(141, 30)
        Me.optSwitcherILIM2.Name = "optSwitcherILIM2"
        Me.optSwitcherILIM2.NumOfBits = 0
        Me.optSwitcherILIM2.PartFamilyList = Nothing
        Me.optSwitcherILIM2.PartModule = Nothing
        Me.optSwitcherILIM2.Register = 0
        Me.optSwitcherILIM2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSwitcherILIM2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSwitcherILIM2.Size = New System.Drawing.Size(32, 17)
        Me.optSwitcherILIM2.StartingBit = 0
        Me.optSwitcherILIM2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSwitcherILIM2.TabIndex = 0
        Me.optSwitcherILIM2.TabStop = True
        Me.optSwitcherILIM2.Tag = "200"
        Me.optSwitcherILIM2.Text = "2"
        Me.optSwitcherILIM2.UseVisualStyleBackColor = True
        '
        'cboLSControlLimit
        '
        Me.cboLSControlLimit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLSControlLimit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLSControlLimit.ForeColor = System.Drawing.Color.Blue
        Me.cboLSControlLimit.FormattingEnabled = True
        Me.cboLSControlLimit.HiddenInGUI = False
        Me.cboLSControlLimit.SettingIndex = 0
        Me.cboLSControlLimit.Location = New System.Drawing.Point(238, 96)
        Me.cboLSControlLimit.Name = "cboLSControlLimit"
        Me.cboLSControlLimit.NumOfBits = 0
        Me.cboLSControlLimit.PartFamilyList = Nothing
        Me.cboLSControlLimit.PartModule = Nothing
        Me.cboLSControlLimit.Register = 0
        Me.cboLSControlLimit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboLSControlLimit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.cboLSControlLimit.Size = New System.Drawing.Size(65, 21)
        Me.cboLSControlLimit.StartingBit = 0
        Me.cboLSControlLimit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.cboLSControlLimit.TabIndex = 264
        '
        'pnlSysonIBIAS
        '
        Me.pnlSysonIBIAS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlSysonIBIAS.Controls.Add(Me.optSysonIBIAS1)
        Me.pnlSysonIBIAS.Controls.Add(Me.optSysonIBIAS3)
        Me.pnlSysonIBIAS.Controls.Add(Me.optSysonIBIAS0)
        Me.pnlSysonIBIAS.Controls.Add(Me.Label118)
        Me.pnlSysonIBIAS.Controls.Add(Me.optSysonIBIAS2)
        Me.pnlSysonIBIAS.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSysonIBIAS.ForeColor = System.Drawing.Color.Blue
        Me.pnlSysonIBIAS.HiddenInGUI = False
        Me.pnlSysonIBIAS.Location = New System.Drawing.Point(533, 292)
        Me.pnlSysonIBIAS.Name = "pnlSysonIBIAS"
        Me.pnlSysonIBIAS.NumOfBits = 0
        Me.pnlSysonIBIAS.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlSysonIBIAS.PartFamilyList = Nothing
        Me.pnlSysonIBIAS.PartModule = Nothing
        Me.pnlSysonIBIAS.Register = 0
        Me.pnlSysonIBIAS.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlSysonIBIAS.SettingIndex = 0
        Me.pnlSysonIBIAS.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlSysonIBIAS.Size = New System.Drawing.Size(225, 78)
        Me.pnlSysonIBIAS.StartingBit = 0
        Me.pnlSysonIBIAS.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlSysonIBIAS.TabIndex = 242
        '
        'optSysonIBIAS1
        '
        Me.optSysonIBIAS1.AutoSize = True
        Me.optSysonIBIAS1.ForeColor = System.Drawing.Color.Blue
        Me.optSysonIBIAS1.HiddenInGUI = False
        Me.optSysonIBIAS1.SettingIndex = 0
        Me.optSysonIBIAS1.Location = New System.Drawing.Point(105, 28)
        Me.optSysonIBIAS1.Name = "optSysonIBIAS1"
        Me.optSysonIBIAS1.NumOfBits = 0
        Me.optSysonIBIAS1.PartFamilyList = Nothing
        Me.optSysonIBIAS1.PartModule = Nothing
        Me.optSysonIBIAS1.Register = 0
        Me.optSysonIBIAS1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonIBIAS1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonIBIAS1.Size = New System.Drawing.Size(32, 17)
        Me.optSysonIBIAS1.StartingBit = 0
        Me.optSysonIBIAS1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonIBIAS1.TabIndex = 13
        Me.optSysonIBIAS1.TabStop = True
        Me.optSysonIBIAS1.Tag = "100"
        Me.optSysonIBIAS1.Text = "1"
        Me.optSysonIBIAS1.UseVisualStyleBackColor = True
        '
        'optSysonIBIAS3
        '
        Me.optSysonIBIAS3.AutoSize = True
        Me.optSysonIBIAS3.ForeColor = System.Drawing.Color.Blue
        Me.optSysonIBIAS3.HiddenInGUI = False
        Me.optSysonIBIAS3.SettingIndex = 0
        Me.optSysonIBIAS3.Location = New System.Drawing.Point(105, 53)
        Me.optSysonIBIAS3.Name = "optSysonIBIAS3"
        Me.optSysonIBIAS3.NumOfBits = 0
        Me.optSysonIBIAS3.PartFamilyList = Nothing
        Me.optSysonIBIAS3.PartModule = Nothing
        Me.optSysonIBIAS3.Register = 0
        Me.optSysonIBIAS3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonIBIAS3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonIBIAS3.Size = New System.Drawing.Size(32, 17)
        Me.optSysonIBIAS3.StartingBit = 0
        Me.optSysonIBIAS3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonIBIAS3.TabIndex = 12
        Me.optSysonIBIAS3.TabStop = True
        Me.optSysonIBIAS3.Tag = "200"
        Me.optSysonIBIAS3.Text = "3"
        Me.optSysonIBIAS3.UseVisualStyleBackColor = True
        '
        'optSysonIBIAS0
        '
        Me.optSysonIBIAS0.AutoSize = True
        Me.optSysonIBIAS0.ForeColor = System.Drawing.Color.Blue
        Me.optSysonIBIAS0.HiddenInGUI = False
        Me.optSysonIBIAS0.SettingIndex = 0
        Me.optSysonIBIAS0.Location = New System.Drawing.Point(8, 28)
        Me.optSysonIBIAS0.Name = "optSysonIBIAS0"
        Me.optSysonIBIAS0.NumOfBits = 0
        Me.optSysonIBIAS0.PartFamilyList = Nothing
        Me.optSysonIBIAS0.PartModule = Nothing
        Me.optSysonIBIAS0.Register = 0
        Me.optSysonIBIAS0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonIBIAS0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonIBIAS0.Size = New System.Drawing.Size(32, 17)
        Me.optSysonIBIAS0.StartingBit = 0
        Me.optSysonIBIAS0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonIBIAS0.TabIndex = 11
        Me.optSysonIBIAS0.TabStop = True
        Me.optSysonIBIAS0.Tag = "100"
        Me.optSysonIBIAS0.Text = "0"
        Me.optSysonIBIAS0.UseVisualStyleBackColor = True
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.LightCyan
        Me.Label118.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label118.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(3, 3)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(217, 24)
        Me.Label118.TabIndex = 8
        Me.Label118.Text = "pnlSysonIBIAS"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optSysonIBIAS2
        '
        Me.optSysonIBIAS2.AutoSize = True
        Me.optSysonIBIAS2.ForeColor = System.Drawing.Color.Blue
        Me.optSysonIBIAS2.HiddenInGUI = False
        Me.optSysonIBIAS2.SettingIndex = 0
        Me.optSysonIBIAS2.Location = New System.Drawing.Point(8, 53)
        Me.optSysonIBIAS2.Name = "optSysonIBIAS2"
        Me.optSysonIBIAS2.NumOfBits = 0
        Me.optSysonIBIAS2.PartFamilyList = Nothing
        Me.optSysonIBIAS2.PartModule = Nothing
        Me.optSysonIBIAS2.Register = 0
        Me.optSysonIBIAS2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optSysonIBIAS2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optSysonIBIAS2.Size = New System.Drawing.Size(32, 17)
        Me.optSysonIBIAS2.StartingBit = 0
        Me.optSysonIBIAS2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optSysonIBIAS2.TabIndex = 0
        Me.optSysonIBIAS2.TabStop = True
        Me.optSysonIBIAS2.Tag = "200"
        Me.optSysonIBIAS2.Text = "2"
        Me.optSysonIBIAS2.UseVisualStyleBackColor = True
        '
        'pnlFoldbackCount
        '
        Me.pnlFoldbackCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFoldbackCount.Controls.Add(Me.optFoldbackCount1)
        Me.pnlFoldbackCount.Controls.Add(Me.optFoldbackCount3)
        Me.pnlFoldbackCount.Controls.Add(Me.optFoldbackCount0)
        Me.pnlFoldbackCount.Controls.Add(Me.Label82)
        Me.pnlFoldbackCount.Controls.Add(Me.optFoldbackCount2)
        Me.pnlFoldbackCount.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFoldbackCount.ForeColor = System.Drawing.Color.Blue
        Me.pnlFoldbackCount.HiddenInGUI = False
        Me.pnlFoldbackCount.Location = New System.Drawing.Point(533, 145)
        Me.pnlFoldbackCount.Name = "pnlFoldbackCount"
        Me.pnlFoldbackCount.NumOfBits = 0
        Me.pnlFoldbackCount.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFoldbackCount.PartFamilyList = Nothing
        Me.pnlFoldbackCount.PartModule = Nothing
        Me.pnlFoldbackCount.Register = 0
        Me.pnlFoldbackCount.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFoldbackCount.SettingIndex = 0
        Me.pnlFoldbackCount.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlFoldbackCount.Size = New System.Drawing.Size(225, 53)
        Me.pnlFoldbackCount.StartingBit = 0
        Me.pnlFoldbackCount.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFoldbackCount.TabIndex = 239
        '
        'optFoldbackCount1
        '
        Me.optFoldbackCount1.AutoSize = True
        Me.optFoldbackCount1.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackCount1.HiddenInGUI = False
        Me.optFoldbackCount1.SettingIndex = 0
        Me.optFoldbackCount1.Location = New System.Drawing.Point(64, 28)
        Me.optFoldbackCount1.Name = "optFoldbackCount1"
        Me.optFoldbackCount1.NumOfBits = 0
        Me.optFoldbackCount1.PartFamilyList = Nothing
        Me.optFoldbackCount1.PartModule = Nothing
        Me.optFoldbackCount1.Register = 0
        Me.optFoldbackCount1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackCount1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackCount1.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackCount1.StartingBit = 0
        Me.optFoldbackCount1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackCount1.TabIndex = 13
        Me.optFoldbackCount1.TabStop = True
        Me.optFoldbackCount1.Tag = "100"
        Me.optFoldbackCount1.Text = "1"
        Me.optFoldbackCount1.UseVisualStyleBackColor = True
        '
        'optFoldbackCount3
        '
        Me.optFoldbackCount3.AutoSize = True
        Me.optFoldbackCount3.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackCount3.HiddenInGUI = False
        Me.optFoldbackCount3.SettingIndex = 0
        Me.optFoldbackCount3.Location = New System.Drawing.Point(177, 28)
        Me.optFoldbackCount3.Name = "optFoldbackCount3"
        Me.optFoldbackCount3.NumOfBits = 0
        Me.optFoldbackCount3.PartFamilyList = Nothing
        Me.optFoldbackCount3.PartModule = Nothing
        Me.optFoldbackCount3.Register = 0
        Me.optFoldbackCount3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackCount3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackCount3.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackCount3.StartingBit = 0
        Me.optFoldbackCount3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackCount3.TabIndex = 12
        Me.optFoldbackCount3.TabStop = True
        Me.optFoldbackCount3.Tag = "200"
        Me.optFoldbackCount3.Text = "3"
        Me.optFoldbackCount3.UseVisualStyleBackColor = True
        '
        'optFoldbackCount0
        '
        Me.optFoldbackCount0.AutoSize = True
        Me.optFoldbackCount0.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackCount0.HiddenInGUI = False
        Me.optFoldbackCount0.SettingIndex = 0
        Me.optFoldbackCount0.Location = New System.Drawing.Point(8, 28)
    End Sub

End Class
