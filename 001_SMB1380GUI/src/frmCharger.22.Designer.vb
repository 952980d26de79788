Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'optBuckSoftStartTime7
        '
        Me.optBuckSoftStartTime7.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime7.StartingBit = 0
        Me.optBuckSoftStartTime7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime7.TabIndex = 16
        Me.optBuckSoftStartTime7.TabStop = True
        Me.optBuckSoftStartTime7.Tag = "200"
        Me.optBuckSoftStartTime7.Text = "7"
        Me.optBuckSoftStartTime7.UseVisualStyleBackColor = True
        '
        'optBuckSoftStartTime2
        '
        Me.optBuckSoftStartTime2.AutoSize = True
        Me.optBuckSoftStartTime2.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime2.HiddenInGUI = False
        Me.optBuckSoftStartTime2.SettingIndex = 0
        Me.optBuckSoftStartTime2.Location = New System.Drawing.Point(8, 78)
        Me.optBuckSoftStartTime2.Name = "optBuckSoftStartTime2"
        Me.optBuckSoftStartTime2.NumOfBits = 0
        Me.optBuckSoftStartTime2.PartFamilyList = Nothing
        Me.optBuckSoftStartTime2.PartModule = Nothing
        Me.optBuckSoftStartTime2.Register = 0
        Me.optBuckSoftStartTime2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckSoftStartTime2.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime2.StartingBit = 0
        Me.optBuckSoftStartTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime2.TabIndex = 15
        Me.optBuckSoftStartTime2.TabStop = True
        Me.optBuckSoftStartTime2.Tag = "100"
        Me.optBuckSoftStartTime2.Text = "2"
        Me.optBuckSoftStartTime2.UseVisualStyleBackColor = True
        '
        'optBuckSoftStartTime3
        '
        Me.optBuckSoftStartTime3.AutoSize = True
        Me.optBuckSoftStartTime3.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime3.HiddenInGUI = False
        Me.optBuckSoftStartTime3.SettingIndex = 0
        Me.optBuckSoftStartTime3.Location = New System.Drawing.Point(8, 101)
        Me.optBuckSoftStartTime3.Name = "optBuckSoftStartTime3"
        Me.optBuckSoftStartTime3.NumOfBits = 0
        Me.optBuckSoftStartTime3.PartFamilyList = Nothing
        Me.optBuckSoftStartTime3.PartModule = Nothing
        Me.optBuckSoftStartTime3.Register = 0
        Me.optBuckSoftStartTime3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckSoftStartTime3.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime3.StartingBit = 0
        Me.optBuckSoftStartTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime3.TabIndex = 14
        Me.optBuckSoftStartTime3.TabStop = True
        Me.optBuckSoftStartTime3.Tag = "200"
        Me.optBuckSoftStartTime3.Text = "3"
        Me.optBuckSoftStartTime3.UseVisualStyleBackColor = True
        '
        'optBuckSoftStartTime4
        '
        Me.optBuckSoftStartTime4.AutoSize = True
        Me.optBuckSoftStartTime4.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime4.HiddenInGUI = False
        Me.optBuckSoftStartTime4.SettingIndex = 0
        Me.optBuckSoftStartTime4.Location = New System.Drawing.Point(105, 32)
        Me.optBuckSoftStartTime4.Name = "optBuckSoftStartTime4"
        Me.optBuckSoftStartTime4.NumOfBits = 0
        Me.optBuckSoftStartTime4.PartFamilyList = Nothing
        Me.optBuckSoftStartTime4.PartModule = Nothing
        Me.optBuckSoftStartTime4.Register = 0
        Me.optBuckSoftStartTime4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckSoftStartTime4.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime4.StartingBit = 0
        Me.optBuckSoftStartTime4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime4.TabIndex = 13
        Me.optBuckSoftStartTime4.TabStop = True
        Me.optBuckSoftStartTime4.Tag = "100"
        Me.optBuckSoftStartTime4.Text = "4"
        Me.optBuckSoftStartTime4.UseVisualStyleBackColor = True
        '
        'optBuckSoftStartTime5
        '
        Me.optBuckSoftStartTime5.AutoSize = True
        Me.optBuckSoftStartTime5.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime5.HiddenInGUI = False
        Me.optBuckSoftStartTime5.SettingIndex = 0
        Me.optBuckSoftStartTime5.Location = New System.Drawing.Point(105, 55)
        Me.optBuckSoftStartTime5.Name = "optBuckSoftStartTime5"
        Me.optBuckSoftStartTime5.NumOfBits = 0
        Me.optBuckSoftStartTime5.PartFamilyList = Nothing
        Me.optBuckSoftStartTime5.PartModule = Nothing
        Me.optBuckSoftStartTime5.Register = 0
        Me.optBuckSoftStartTime5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckSoftStartTime5.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime5.StartingBit = 0
        Me.optBuckSoftStartTime5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime5.TabIndex = 12
        Me.optBuckSoftStartTime5.TabStop = True
        Me.optBuckSoftStartTime5.Tag = "200"
        Me.optBuckSoftStartTime5.Text = "5"
        Me.optBuckSoftStartTime5.UseVisualStyleBackColor = True
        '
        'optBuckSoftStartTime0
        '
        Me.optBuckSoftStartTime0.AutoSize = True
        Me.optBuckSoftStartTime0.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime0.HiddenInGUI = False
        Me.optBuckSoftStartTime0.SettingIndex = 0
        Me.optBuckSoftStartTime0.Location = New System.Drawing.Point(8, 32)
        Me.optBuckSoftStartTime0.Name = "optBuckSoftStartTime0"
        Me.optBuckSoftStartTime0.NumOfBits = 0
        Me.optBuckSoftStartTime0.PartFamilyList = Nothing
        Me.optBuckSoftStartTime0.PartModule = Nothing
        Me.optBuckSoftStartTime0.Register = 0
        Me.optBuckSoftStartTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckSoftStartTime0.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime0.StartingBit = 0
        Me.optBuckSoftStartTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime0.TabIndex = 11
        Me.optBuckSoftStartTime0.TabStop = True
        Me.optBuckSoftStartTime0.Tag = "100"
        Me.optBuckSoftStartTime0.Text = "0"
        Me.optBuckSoftStartTime0.UseVisualStyleBackColor = True
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.LightCyan
        Me.Label123.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label123.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Blue
        Me.Label123.Location = New System.Drawing.Point(3, 3)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(192, 24)
        Me.Label123.TabIndex = 8
        Me.Label123.Text = "pnlBuckSoftStartTime"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBuckSoftStartTime1
        '
        Me.optBuckSoftStartTime1.AutoSize = True
        Me.optBuckSoftStartTime1.ForeColor = System.Drawing.Color.Blue
        Me.optBuckSoftStartTime1.HiddenInGUI = False
        Me.optBuckSoftStartTime1.SettingIndex = 0
        Me.optBuckSoftStartTime1.Location = New System.Drawing.Point(8, 55)
        Me.optBuckSoftStartTime1.Name = "optBuckSoftStartTime1"
        Me.optBuckSoftStartTime1.NumOfBits = 0
        Me.optBuckSoftStartTime1.PartFamilyList = Nothing
        Me.optBuckSoftStartTime1.PartModule = Nothing
        Me.optBuckSoftStartTime1.Register = 0
        Me.optBuckSoftStartTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBuckSoftStartTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBuckSoftStartTime1.Size = New System.Drawing.Size(32, 17)
        Me.optBuckSoftStartTime1.StartingBit = 0
        Me.optBuckSoftStartTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBuckSoftStartTime1.TabIndex = 0
        Me.optBuckSoftStartTime1.TabStop = True
        Me.optBuckSoftStartTime1.Tag = "200"
        Me.optBuckSoftStartTime1.Text = "1"
        Me.optBuckSoftStartTime1.UseVisualStyleBackColor = True
        '
        'chkDisableBuckSoftStart
        '
        Me.chkDisableBuckSoftStart.AutoSize = True
        Me.chkDisableBuckSoftStart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableBuckSoftStart.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableBuckSoftStart.HiddenInGUI = False
        Me.chkDisableBuckSoftStart.SettingIndex = 0
        Me.chkDisableBuckSoftStart.InversePolarity = False
        Me.chkDisableBuckSoftStart.Location = New System.Drawing.Point(6, 245)
        Me.chkDisableBuckSoftStart.Name = "chkDisableBuckSoftStart"
        Me.chkDisableBuckSoftStart.NumOfBits = 0
        Me.chkDisableBuckSoftStart.PartFamilyList = Nothing
        Me.chkDisableBuckSoftStart.PartModule = Nothing
        Me.chkDisableBuckSoftStart.Register = 0
        Me.chkDisableBuckSoftStart.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableBuckSoftStart.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableBuckSoftStart.Size = New System.Drawing.Size(167, 17)
        Me.chkDisableBuckSoftStart.StartingBit = 0
        Me.chkDisableBuckSoftStart.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableBuckSoftStart.TabIndex = 253
        Me.chkDisableBuckSoftStart.Text = "chkDisableBuckSoftStart"
        Me.chkDisableBuckSoftStart.UseVisualStyleBackColor = True
        '
        'pnlBostSoftStartTime
        '
        Me.pnlBostSoftStartTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime6)
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime7)
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime2)
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime3)
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime4)
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime5)
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime0)
        Me.pnlBostSoftStartTime.Controls.Add(Me.Label122)
        Me.pnlBostSoftStartTime.Controls.Add(Me.optBostSoftStartTime1)
        Me.pnlBostSoftStartTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBostSoftStartTime.HiddenInGUI = False
        Me.pnlBostSoftStartTime.Location = New System.Drawing.Point(6, 115)
        Me.pnlBostSoftStartTime.Name = "pnlBostSoftStartTime"
        Me.pnlBostSoftStartTime.NumOfBits = 0
        Me.pnlBostSoftStartTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBostSoftStartTime.PartFamilyList = Nothing
        Me.pnlBostSoftStartTime.PartModule = Nothing
        Me.pnlBostSoftStartTime.Register = 0
        Me.pnlBostSoftStartTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBostSoftStartTime.SettingIndex = 0
        Me.pnlBostSoftStartTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBostSoftStartTime.Size = New System.Drawing.Size(200, 124)
        Me.pnlBostSoftStartTime.StartingBit = 0
        Me.pnlBostSoftStartTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBostSoftStartTime.TabIndex = 252
        '
        'optBostSoftStartTime6
        '
        Me.optBostSoftStartTime6.AutoSize = True
        Me.optBostSoftStartTime6.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime6.HiddenInGUI = False
        Me.optBostSoftStartTime6.SettingIndex = 0
        Me.optBostSoftStartTime6.Location = New System.Drawing.Point(105, 78)
        Me.optBostSoftStartTime6.Name = "optBostSoftStartTime6"
        Me.optBostSoftStartTime6.NumOfBits = 0
        Me.optBostSoftStartTime6.PartFamilyList = Nothing
        Me.optBostSoftStartTime6.PartModule = Nothing
        Me.optBostSoftStartTime6.Register = 0
        Me.optBostSoftStartTime6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime6.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime6.StartingBit = 0
        Me.optBostSoftStartTime6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime6.TabIndex = 17
        Me.optBostSoftStartTime6.TabStop = True
        Me.optBostSoftStartTime6.Tag = "100"
        Me.optBostSoftStartTime6.Text = "6"
        Me.optBostSoftStartTime6.UseVisualStyleBackColor = True
        '
        'optBostSoftStartTime7
        '
        Me.optBostSoftStartTime7.AutoSize = True
        Me.optBostSoftStartTime7.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime7.HiddenInGUI = False
        Me.optBostSoftStartTime7.SettingIndex = 0
        Me.optBostSoftStartTime7.Location = New System.Drawing.Point(105, 101)
        Me.optBostSoftStartTime7.Name = "optBostSoftStartTime7"
        Me.optBostSoftStartTime7.NumOfBits = 0
        Me.optBostSoftStartTime7.PartFamilyList = Nothing
        Me.optBostSoftStartTime7.PartModule = Nothing
        Me.optBostSoftStartTime7.Register = 0
        Me.optBostSoftStartTime7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime7.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime7.StartingBit = 0
        Me.optBostSoftStartTime7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime7.TabIndex = 16
        Me.optBostSoftStartTime7.TabStop = True
        Me.optBostSoftStartTime7.Tag = "200"
        Me.optBostSoftStartTime7.Text = "7"
        Me.optBostSoftStartTime7.UseVisualStyleBackColor = True
        '
        'optBostSoftStartTime2
        '
        Me.optBostSoftStartTime2.AutoSize = True
        Me.optBostSoftStartTime2.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime2.HiddenInGUI = False
        Me.optBostSoftStartTime2.SettingIndex = 0
        Me.optBostSoftStartTime2.Location = New System.Drawing.Point(8, 78)
        Me.optBostSoftStartTime2.Name = "optBostSoftStartTime2"
        Me.optBostSoftStartTime2.NumOfBits = 0
        Me.optBostSoftStartTime2.PartFamilyList = Nothing
        Me.optBostSoftStartTime2.PartModule = Nothing
        Me.optBostSoftStartTime2.Register = 0
        Me.optBostSoftStartTime2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime2.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime2.StartingBit = 0
        Me.optBostSoftStartTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime2.TabIndex = 15
        Me.optBostSoftStartTime2.TabStop = True
        Me.optBostSoftStartTime2.Tag = "100"
        Me.optBostSoftStartTime2.Text = "2"
        Me.optBostSoftStartTime2.UseVisualStyleBackColor = True
        '
        'optBostSoftStartTime3
        '
        Me.optBostSoftStartTime3.AutoSize = True
        Me.optBostSoftStartTime3.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime3.HiddenInGUI = False
        Me.optBostSoftStartTime3.SettingIndex = 0
        Me.optBostSoftStartTime3.Location = New System.Drawing.Point(8, 101)
        Me.optBostSoftStartTime3.Name = "optBostSoftStartTime3"
        Me.optBostSoftStartTime3.NumOfBits = 0
        Me.optBostSoftStartTime3.PartFamilyList = Nothing
        Me.optBostSoftStartTime3.PartModule = Nothing
        Me.optBostSoftStartTime3.Register = 0
        Me.optBostSoftStartTime3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime3.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime3.StartingBit = 0
        Me.optBostSoftStartTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime3.TabIndex = 14
        Me.optBostSoftStartTime3.TabStop = True
        Me.optBostSoftStartTime3.Tag = "200"
        Me.optBostSoftStartTime3.Text = "3"
        Me.optBostSoftStartTime3.UseVisualStyleBackColor = True
        '
        'optBostSoftStartTime4
        '
        Me.optBostSoftStartTime4.AutoSize = True
        Me.optBostSoftStartTime4.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime4.HiddenInGUI = False
        Me.optBostSoftStartTime4.SettingIndex = 0
        Me.optBostSoftStartTime4.Location = New System.Drawing.Point(105, 32)
        Me.optBostSoftStartTime4.Name = "optBostSoftStartTime4"
        Me.optBostSoftStartTime4.NumOfBits = 0
        Me.optBostSoftStartTime4.PartFamilyList = Nothing
        Me.optBostSoftStartTime4.PartModule = Nothing
        Me.optBostSoftStartTime4.Register = 0
        Me.optBostSoftStartTime4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime4.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime4.StartingBit = 0
        Me.optBostSoftStartTime4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime4.TabIndex = 13
        Me.optBostSoftStartTime4.TabStop = True
        Me.optBostSoftStartTime4.Tag = "100"
        Me.optBostSoftStartTime4.Text = "4"
        Me.optBostSoftStartTime4.UseVisualStyleBackColor = True
        '
        'optBostSoftStartTime5
        '
        Me.optBostSoftStartTime5.AutoSize = True
        Me.optBostSoftStartTime5.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime5.HiddenInGUI = False
        Me.optBostSoftStartTime5.SettingIndex = 0
        Me.optBostSoftStartTime5.Location = New System.Drawing.Point(105, 55)
        Me.optBostSoftStartTime5.Name = "optBostSoftStartTime5"
        Me.optBostSoftStartTime5.NumOfBits = 0
        Me.optBostSoftStartTime5.PartFamilyList = Nothing
        Me.optBostSoftStartTime5.PartModule = Nothing
        Me.optBostSoftStartTime5.Register = 0
        Me.optBostSoftStartTime5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime5.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime5.StartingBit = 0
        Me.optBostSoftStartTime5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime5.TabIndex = 12
        Me.optBostSoftStartTime5.TabStop = True
        Me.optBostSoftStartTime5.Tag = "200"
        Me.optBostSoftStartTime5.Text = "5"
        Me.optBostSoftStartTime5.UseVisualStyleBackColor = True
        '
        'optBostSoftStartTime0
        '
        Me.optBostSoftStartTime0.AutoSize = True
        Me.optBostSoftStartTime0.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime0.HiddenInGUI = False
        Me.optBostSoftStartTime0.SettingIndex = 0
        Me.optBostSoftStartTime0.Location = New System.Drawing.Point(8, 32)
        Me.optBostSoftStartTime0.Name = "optBostSoftStartTime0"
        Me.optBostSoftStartTime0.NumOfBits = 0
        Me.optBostSoftStartTime0.PartFamilyList = Nothing
        Me.optBostSoftStartTime0.PartModule = Nothing
        Me.optBostSoftStartTime0.Register = 0
        Me.optBostSoftStartTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime0.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime0.StartingBit = 0
        Me.optBostSoftStartTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime0.TabIndex = 11
        Me.optBostSoftStartTime0.TabStop = True
        Me.optBostSoftStartTime0.Tag = "100"
        Me.optBostSoftStartTime0.Text = "0"
        Me.optBostSoftStartTime0.UseVisualStyleBackColor = True
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.LightCyan
        Me.Label122.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label122.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Blue
        Me.Label122.Location = New System.Drawing.Point(3, 3)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(192, 24)
        Me.Label122.TabIndex = 8
        Me.Label122.Text = "pnlBostSoftStartTime"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBostSoftStartTime1
        '
        Me.optBostSoftStartTime1.AutoSize = True
        Me.optBostSoftStartTime1.ForeColor = System.Drawing.Color.Blue
        Me.optBostSoftStartTime1.HiddenInGUI = False
        Me.optBostSoftStartTime1.SettingIndex = 0
        Me.optBostSoftStartTime1.Location = New System.Drawing.Point(8, 55)
        Me.optBostSoftStartTime1.Name = "optBostSoftStartTime1"
        Me.optBostSoftStartTime1.NumOfBits = 0
        Me.optBostSoftStartTime1.PartFamilyList = Nothing
        Me.optBostSoftStartTime1.PartModule = Nothing
        Me.optBostSoftStartTime1.Register = 0
        Me.optBostSoftStartTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBostSoftStartTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBostSoftStartTime1.Size = New System.Drawing.Size(32, 17)
        Me.optBostSoftStartTime1.StartingBit = 0
        Me.optBostSoftStartTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBostSoftStartTime1.TabIndex = 0
        Me.optBostSoftStartTime1.TabStop = True
        Me.optBostSoftStartTime1.Tag = "200"
        Me.optBostSoftStartTime1.Text = "1"
        Me.optBostSoftStartTime1.UseVisualStyleBackColor = True
        '
        'pnlRisingEdgeDeadTime
        '
        Me.pnlRisingEdgeDeadTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRisingEdgeDeadTime.Controls.Add(Me.optRisingEdgeDeadTime1)
        Me.pnlRisingEdgeDeadTime.Controls.Add(Me.optRisingEdgeDeadTime3)
        Me.pnlRisingEdgeDeadTime.Controls.Add(Me.optRisingEdgeDeadTime0)
        Me.pnlRisingEdgeDeadTime.Controls.Add(Me.Label120)
        Me.pnlRisingEdgeDeadTime.Controls.Add(Me.optRisingEdgeDeadTime2)
        Me.pnlRisingEdgeDeadTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlRisingEdgeDeadTime.ForeColor = System.Drawing.Color.Blue
        Me.pnlRisingEdgeDeadTime.HiddenInGUI = False
        Me.pnlRisingEdgeDeadTime.Location = New System.Drawing.Point(219, 187)
        Me.pnlRisingEdgeDeadTime.Name = "pnlRisingEdgeDeadTime"
        Me.pnlRisingEdgeDeadTime.NumOfBits = 0
        Me.pnlRisingEdgeDeadTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlRisingEdgeDeadTime.PartFamilyList = Nothing
        Me.pnlRisingEdgeDeadTime.PartModule = Nothing
        Me.pnlRisingEdgeDeadTime.Register = 0
        Me.pnlRisingEdgeDeadTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlRisingEdgeDeadTime.SettingIndex = 0
        Me.pnlRisingEdgeDeadTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlRisingEdgeDeadTime.Size = New System.Drawing.Size(281, 60)
        Me.pnlRisingEdgeDeadTime.StartingBit = 0
        Me.pnlRisingEdgeDeadTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlRisingEdgeDeadTime.TabIndex = 244
        '
        'optRisingEdgeDeadTime1
        '
        Me.optRisingEdgeDeadTime1.AutoSize = True
        Me.optRisingEdgeDeadTime1.ForeColor = System.Drawing.Color.Blue
        Me.optRisingEdgeDeadTime1.HiddenInGUI = False
        Me.optRisingEdgeDeadTime1.SettingIndex = 0
        Me.optRisingEdgeDeadTime1.Location = New System.Drawing.Point(75, 30)
        Me.optRisingEdgeDeadTime1.Name = "optRisingEdgeDeadTime1"
        Me.optRisingEdgeDeadTime1.NumOfBits = 0
        Me.optRisingEdgeDeadTime1.PartFamilyList = Nothing
        Me.optRisingEdgeDeadTime1.PartModule = Nothing
        Me.optRisingEdgeDeadTime1.Register = 0
        Me.optRisingEdgeDeadTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRisingEdgeDeadTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRisingEdgeDeadTime1.Size = New System.Drawing.Size(32, 17)
        Me.optRisingEdgeDeadTime1.StartingBit = 0
        Me.optRisingEdgeDeadTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRisingEdgeDeadTime1.TabIndex = 13
        Me.optRisingEdgeDeadTime1.TabStop = True
        Me.optRisingEdgeDeadTime1.Tag = "100"
        Me.optRisingEdgeDeadTime1.Text = "1"
        Me.optRisingEdgeDeadTime1.UseVisualStyleBackColor = True
        '
        'optRisingEdgeDeadTime3
        '
        Me.optRisingEdgeDeadTime3.AutoSize = True
        Me.optRisingEdgeDeadTime3.ForeColor = System.Drawing.Color.Blue
        Me.optRisingEdgeDeadTime3.HiddenInGUI = False
        Me.optRisingEdgeDeadTime3.SettingIndex = 0
        Me.optRisingEdgeDeadTime3.Location = New System.Drawing.Point(209, 30)
        Me.optRisingEdgeDeadTime3.Name = "optRisingEdgeDeadTime3"
        Me.optRisingEdgeDeadTime3.NumOfBits = 0
        Me.optRisingEdgeDeadTime3.PartFamilyList = Nothing
        Me.optRisingEdgeDeadTime3.PartModule = Nothing
        Me.optRisingEdgeDeadTime3.Register = 0
        Me.optRisingEdgeDeadTime3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRisingEdgeDeadTime3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRisingEdgeDeadTime3.Size = New System.Drawing.Size(32, 17)
        Me.optRisingEdgeDeadTime3.StartingBit = 0
        Me.optRisingEdgeDeadTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRisingEdgeDeadTime3.TabIndex = 12
        Me.optRisingEdgeDeadTime3.TabStop = True
        Me.optRisingEdgeDeadTime3.Tag = "200"
        Me.optRisingEdgeDeadTime3.Text = "3"
        Me.optRisingEdgeDeadTime3.UseVisualStyleBackColor = True
        '
        'optRisingEdgeDeadTime0
        '
        Me.optRisingEdgeDeadTime0.AutoSize = True
        Me.optRisingEdgeDeadTime0.ForeColor = System.Drawing.Color.Blue
        Me.optRisingEdgeDeadTime0.HiddenInGUI = False
        Me.optRisingEdgeDeadTime0.SettingIndex = 0
        Me.optRisingEdgeDeadTime0.Location = New System.Drawing.Point(8, 30)
        Me.optRisingEdgeDeadTime0.Name = "optRisingEdgeDeadTime0"
        Me.optRisingEdgeDeadTime0.NumOfBits = 0
        Me.optRisingEdgeDeadTime0.PartFamilyList = Nothing
        Me.optRisingEdgeDeadTime0.PartModule = Nothing
        Me.optRisingEdgeDeadTime0.Register = 0
        Me.optRisingEdgeDeadTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRisingEdgeDeadTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRisingEdgeDeadTime0.Size = New System.Drawing.Size(32, 17)
        Me.optRisingEdgeDeadTime0.StartingBit = 0
        Me.optRisingEdgeDeadTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRisingEdgeDeadTime0.TabIndex = 11
        Me.optRisingEdgeDeadTime0.TabStop = True
        Me.optRisingEdgeDeadTime0.Tag = "100"
        Me.optRisingEdgeDeadTime0.Text = "0"
        Me.optRisingEdgeDeadTime0.UseVisualStyleBackColor = True
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.LightCyan
        Me.Label120.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label120.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(3, 3)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(273, 24)
        Me.Label120.TabIndex = 8
        Me.Label120.Text = "pnlRisingEdgeDeadTime"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optRisingEdgeDeadTime2
        '
        Me.optRisingEdgeDeadTime2.AutoSize = True
        Me.optRisingEdgeDeadTime2.ForeColor = System.Drawing.Color.Blue
        Me.optRisingEdgeDeadTime2.HiddenInGUI = False
        Me.optRisingEdgeDeadTime2.SettingIndex = 0
        Me.optRisingEdgeDeadTime2.Location = New System.Drawing.Point(142, 30)
        Me.optRisingEdgeDeadTime2.Name = "optRisingEdgeDeadTime2"
        Me.optRisingEdgeDeadTime2.NumOfBits = 0
        Me.optRisingEdgeDeadTime2.PartFamilyList = Nothing
        Me.optRisingEdgeDeadTime2.PartModule = Nothing
        Me.optRisingEdgeDeadTime2.Register = 0
        Me.optRisingEdgeDeadTime2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optRisingEdgeDeadTime2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optRisingEdgeDeadTime2.Size = New System.Drawing.Size(32, 17)
        Me.optRisingEdgeDeadTime2.StartingBit = 0
        Me.optRisingEdgeDeadTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optRisingEdgeDeadTime2.TabIndex = 0
        Me.optRisingEdgeDeadTime2.TabStop = True
        Me.optRisingEdgeDeadTime2.Tag = "200"
        Me.optRisingEdgeDeadTime2.Text = "2"
        Me.optRisingEdgeDeadTime2.UseVisualStyleBackColor = True
        '
        'pnlFallingEdgeDeadTime
        '
        Me.pnlFallingEdgeDeadTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFallingEdgeDeadTime.Controls.Add(Me.optFallingEdgeDeadTime1)
        Me.pnlFallingEdgeDeadTime.Controls.Add(Me.optFallingEdgeDeadTime3)
        Me.pnlFallingEdgeDeadTime.Controls.Add(Me.optFallingEdgeDeadTime0)
        Me.pnlFallingEdgeDeadTime.Controls.Add(Me.Label119)
        Me.pnlFallingEdgeDeadTime.Controls.Add(Me.optFallingEdgeDeadTime2)
        Me.pnlFallingEdgeDeadTime.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlFallingEdgeDeadTime.ForeColor = System.Drawing.Color.Blue
        Me.pnlFallingEdgeDeadTime.HiddenInGUI = False
        Me.pnlFallingEdgeDeadTime.Location = New System.Drawing.Point(219, 123)
        Me.pnlFallingEdgeDeadTime.Name = "pnlFallingEdgeDeadTime"
        Me.pnlFallingEdgeDeadTime.NumOfBits = 0
        Me.pnlFallingEdgeDeadTime.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlFallingEdgeDeadTime.PartFamilyList = Nothing
        Me.pnlFallingEdgeDeadTime.PartModule = Nothing
        Me.pnlFallingEdgeDeadTime.Register = 0
        Me.pnlFallingEdgeDeadTime.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlFallingEdgeDeadTime.SettingIndex = 0
        Me.pnlFallingEdgeDeadTime.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlFallingEdgeDeadTime.Size = New System.Drawing.Size(281, 53)
        Me.pnlFallingEdgeDeadTime.StartingBit = 0
        Me.pnlFallingEdgeDeadTime.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlFallingEdgeDeadTime.TabIndex = 243
        '
        'optFallingEdgeDeadTime1
        '
        Me.optFallingEdgeDeadTime1.AutoSize = True
        Me.optFallingEdgeDeadTime1.ForeColor = System.Drawing.Color.Blue
        Me.optFallingEdgeDeadTime1.HiddenInGUI = False
        Me.optFallingEdgeDeadTime1.SettingIndex = 0
        Me.optFallingEdgeDeadTime1.Location = New System.Drawing.Point(75, 30)
        Me.optFallingEdgeDeadTime1.Name = "optFallingEdgeDeadTime1"
        Me.optFallingEdgeDeadTime1.NumOfBits = 0
        Me.optFallingEdgeDeadTime1.PartFamilyList = Nothing
        Me.optFallingEdgeDeadTime1.PartModule = Nothing
        Me.optFallingEdgeDeadTime1.Register = 0
        Me.optFallingEdgeDeadTime1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFallingEdgeDeadTime1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFallingEdgeDeadTime1.Size = New System.Drawing.Size(32, 17)
        Me.optFallingEdgeDeadTime1.StartingBit = 0
        Me.optFallingEdgeDeadTime1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFallingEdgeDeadTime1.TabIndex = 13
        Me.optFallingEdgeDeadTime1.TabStop = True
        Me.optFallingEdgeDeadTime1.Tag = "100"
        Me.optFallingEdgeDeadTime1.Text = "1"
        Me.optFallingEdgeDeadTime1.UseVisualStyleBackColor = True
        '
        'optFallingEdgeDeadTime3
        '
        Me.optFallingEdgeDeadTime3.AutoSize = True
        Me.optFallingEdgeDeadTime3.ForeColor = System.Drawing.Color.Blue
        Me.optFallingEdgeDeadTime3.HiddenInGUI = False
        Me.optFallingEdgeDeadTime3.SettingIndex = 0
        Me.optFallingEdgeDeadTime3.Location = New System.Drawing.Point(209, 30)
        Me.optFallingEdgeDeadTime3.Name = "optFallingEdgeDeadTime3"
        Me.optFallingEdgeDeadTime3.NumOfBits = 0
        Me.optFallingEdgeDeadTime3.PartFamilyList = Nothing
        Me.optFallingEdgeDeadTime3.PartModule = Nothing
        Me.optFallingEdgeDeadTime3.Register = 0
        Me.optFallingEdgeDeadTime3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFallingEdgeDeadTime3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFallingEdgeDeadTime3.Size = New System.Drawing.Size(32, 17)
        Me.optFallingEdgeDeadTime3.StartingBit = 0
        Me.optFallingEdgeDeadTime3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFallingEdgeDeadTime3.TabIndex = 12
        Me.optFallingEdgeDeadTime3.TabStop = True
        Me.optFallingEdgeDeadTime3.Tag = "200"
        Me.optFallingEdgeDeadTime3.Text = "3"
        Me.optFallingEdgeDeadTime3.UseVisualStyleBackColor = True
        '
        'optFallingEdgeDeadTime0
        '
        Me.optFallingEdgeDeadTime0.AutoSize = True
        Me.optFallingEdgeDeadTime0.ForeColor = System.Drawing.Color.Blue
        Me.optFallingEdgeDeadTime0.HiddenInGUI = False
        Me.optFallingEdgeDeadTime0.SettingIndex = 0
        Me.optFallingEdgeDeadTime0.Location = New System.Drawing.Point(8, 30)
        Me.optFallingEdgeDeadTime0.Name = "optFallingEdgeDeadTime0"
        Me.optFallingEdgeDeadTime0.NumOfBits = 0
        Me.optFallingEdgeDeadTime0.PartFamilyList = Nothing
        Me.optFallingEdgeDeadTime0.PartModule = Nothing
        Me.optFallingEdgeDeadTime0.Register = 0
        Me.optFallingEdgeDeadTime0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFallingEdgeDeadTime0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFallingEdgeDeadTime0.Size = New System.Drawing.Size(32, 17)
        Me.optFallingEdgeDeadTime0.StartingBit = 0
        Me.optFallingEdgeDeadTime0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFallingEdgeDeadTime0.TabIndex = 11
        Me.optFallingEdgeDeadTime0.TabStop = True
        Me.optFallingEdgeDeadTime0.Tag = "100"
        Me.optFallingEdgeDeadTime0.Text = "0"
        Me.optFallingEdgeDeadTime0.UseVisualStyleBackColor = True
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.LightCyan
        Me.Label119.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label119.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(3, 3)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(273, 24)
        Me.Label119.TabIndex = 8
        Me.Label119.Text = "pnlFallingEdgeDeadTime"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFallingEdgeDeadTime2
        '
        Me.optFallingEdgeDeadTime2.AutoSize = True
        Me.optFallingEdgeDeadTime2.ForeColor = System.Drawing.Color.Blue
        Me.optFallingEdgeDeadTime2.HiddenInGUI = False
        Me.optFallingEdgeDeadTime2.SettingIndex = 0
        Me.optFallingEdgeDeadTime2.Location = New System.Drawing.Point(142, 30)
        Me.optFallingEdgeDeadTime2.Name = "optFallingEdgeDeadTime2"
        Me.optFallingEdgeDeadTime2.NumOfBits = 0
        Me.optFallingEdgeDeadTime2.PartFamilyList = Nothing
        Me.optFallingEdgeDeadTime2.PartModule = Nothing
        Me.optFallingEdgeDeadTime2.Register = 0
        Me.optFallingEdgeDeadTime2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFallingEdgeDeadTime2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFallingEdgeDeadTime2.Size = New System.Drawing.Size(32, 17)
        Me.optFallingEdgeDeadTime2.StartingBit = 0
        Me.optFallingEdgeDeadTime2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFallingEdgeDeadTime2.TabIndex = 0
        Me.optFallingEdgeDeadTime2.TabStop = True
        Me.optFallingEdgeDeadTime2.Tag = "200"
        Me.optFallingEdgeDeadTime2.Text = "2"
        Me.optFallingEdgeDeadTime2.UseVisualStyleBackColor = True
        '
        'tpEngConfigV2
        '
        Me.tpEngConfigV2.Controls.Add(Me.GroupBox3)
        Me.tpEngConfigV2.Controls.Add(Me.cmdLoadDumpFile)
        Me.tpEngConfigV2.Controls.Add(Me.cmdLoadDumpFileHex)
        Me.tpEngConfigV2.Controls.Add(Me.chkI2CSID0)
        Me.tpEngConfigV2.Controls.Add(Me.chkI2CSID1)
        Me.tpEngConfigV2.Controls.Add(Me.chkI2CSID2)
        Me.tpEngConfigV2.Controls.Add(Me.chkI2CSID3)
        Me.tpEngConfigV2.Location = New System.Drawing.Point(4, 22)
        Me.tpEngConfigV2.Name = "tpEngConfigV2"
        Me.tpEngConfigV2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpEngConfigV2.Size = New System.Drawing.Size(772, 481)
        Me.tpEngConfigV2.TabIndex = 2
        Me.tpEngConfigV2.Text = "Engg Cfg2"
        Me.tpEngConfigV2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.optSlaveId_DumpFile1)
        Me.GroupBox3.Controls.Add(Me.optSlaveId_DumpFile0)
        Me.GroupBox3.Location = New System.Drawing.Point(558, 45)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(188, 48)
        Me.GroupBox3.TabIndex = 238
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Slave Id used in dump file"
        '
        'optSlaveId_DumpFile1
        '
        Me.optSlaveId_DumpFile1.AutoSize = True
        Me.optSlaveId_DumpFile1.Location = New System.Drawing.Point(114, 24)
        Me.optSlaveId_DumpFile1.Name = "optSlaveId_DumpFile1"
        Me.optSlaveId_DumpFile1.Size = New System.Drawing.Size(68, 17)
        Me.optSlaveId_DumpFile1.TabIndex = 2
        Me.optSlaveId_DumpFile1.Text = "2 and 3"
        Me.optSlaveId_DumpFile1.UseVisualStyleBackColor = True
        '
        'optSlaveId_DumpFile0
        '
        Me.optSlaveId_DumpFile0.AutoSize = True
        Me.optSlaveId_DumpFile0.Checked = True
        Me.optSlaveId_DumpFile0.Location = New System.Drawing.Point(22, 22)
        Me.optSlaveId_DumpFile0.Name = "optSlaveId_DumpFile0"
        Me.optSlaveId_DumpFile0.Size = New System.Drawing.Size(68, 17)
        Me.optSlaveId_DumpFile0.TabIndex = 1
        Me.optSlaveId_DumpFile0.TabStop = True
        Me.optSlaveId_DumpFile0.Text = "0 and 1"
        Me.optSlaveId_DumpFile0.UseVisualStyleBackColor = True
        '
        'cmdLoadDumpFile
        '
        Me.cmdLoadDumpFile.Location = New System.Drawing.Point(558, 112)
        Me.cmdLoadDumpFile.Name = "cmdLoadDumpFile"
        Me.cmdLoadDumpFile.Size = New System.Drawing.Size(167, 40)
        Me.cmdLoadDumpFile.TabIndex = 0
        Me.cmdLoadDumpFile.Text = "Load PMIC Dump File"
        Me.cmdLoadDumpFile.UseVisualStyleBackColor = True
        '
        'cmdLoadDumpFileHex
        '
        Me.cmdLoadDumpFileHex.Location = New System.Drawing.Point(558, 186)
        Me.cmdLoadDumpFileHex.Name = "cmdLoadDumpFileHex"
        Me.cmdLoadDumpFileHex.Size = New System.Drawing.Size(167, 35)
        Me.cmdLoadDumpFileHex.TabIndex = 2
        Me.cmdLoadDumpFileHex.Text = "Load Dump File (2)"
        Me.cmdLoadDumpFileHex.UseVisualStyleBackColor = True
        '
        'chkI2CSID0
        '
        Me.chkI2CSID0.AutoSize = True
        Me.chkI2CSID0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI2CSID0.ForeColor = System.Drawing.Color.Blue
        Me.chkI2CSID0.HiddenInGUI = False
        Me.chkI2CSID0.SettingIndex = 0
        Me.chkI2CSID0.InversePolarity = False
        Me.chkI2CSID0.Location = New System.Drawing.Point(21, 91)
        Me.chkI2CSID0.Name = "chkI2CSID0"
        Me.chkI2CSID0.NumOfBits = 0
        Me.chkI2CSID0.PartFamilyList = Nothing
        Me.chkI2CSID0.PartModule = Nothing
        Me.chkI2CSID0.Register = 0
        Me.chkI2CSID0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkI2CSID0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkI2CSID0.Size = New System.Drawing.Size(96, 17)
        Me.chkI2CSID0.StartingBit = 0
        Me.chkI2CSID0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkI2CSID0.TabIndex = 242
        Me.chkI2CSID0.Text = "chkI2CSID0"
        Me.chkI2CSID0.UseVisualStyleBackColor = True
        '
        'chkI2CSID1
        '
        Me.chkI2CSID1.AutoSize = True
        Me.chkI2CSID1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI2CSID1.ForeColor = System.Drawing.Color.Blue
        Me.chkI2CSID1.HiddenInGUI = False
        Me.chkI2CSID1.SettingIndex = 0
        Me.chkI2CSID1.InversePolarity = False
        Me.chkI2CSID1.Location = New System.Drawing.Point(21, 68)
        Me.chkI2CSID1.Name = "chkI2CSID1"
        Me.chkI2CSID1.NumOfBits = 0
        Me.chkI2CSID1.PartFamilyList = Nothing
        Me.chkI2CSID1.PartModule = Nothing
        Me.chkI2CSID1.Register = 0
        Me.chkI2CSID1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkI2CSID1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkI2CSID1.Size = New System.Drawing.Size(96, 17)
        Me.chkI2CSID1.StartingBit = 0
        Me.chkI2CSID1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkI2CSID1.TabIndex = 241
        Me.chkI2CSID1.Text = "chkI2CSID1"
        Me.chkI2CSID1.UseVisualStyleBackColor = True
        '
        'chkI2CSID2
        '
        Me.chkI2CSID2.AutoSize = True
        Me.chkI2CSID2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI2CSID2.ForeColor = System.Drawing.Color.Blue
        Me.chkI2CSID2.HiddenInGUI = False
        Me.chkI2CSID2.SettingIndex = 0
        Me.chkI2CSID2.InversePolarity = False
        Me.chkI2CSID2.Location = New System.Drawing.Point(21, 45)
        Me.chkI2CSID2.Name = "chkI2CSID2"
        Me.chkI2CSID2.NumOfBits = 0
        Me.chkI2CSID2.PartFamilyList = Nothing
        Me.chkI2CSID2.PartModule = Nothing
        Me.chkI2CSID2.Register = 0
        Me.chkI2CSID2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkI2CSID2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkI2CSID2.Size = New System.Drawing.Size(96, 17)
        Me.chkI2CSID2.StartingBit = 0
        Me.chkI2CSID2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkI2CSID2.TabIndex = 240
        Me.chkI2CSID2.Text = "chkI2CSID2"
        Me.chkI2CSID2.UseVisualStyleBackColor = True
        '
        'chkI2CSID3
        '
        Me.chkI2CSID3.AutoSize = True
        Me.chkI2CSID3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkI2CSID3.ForeColor = System.Drawing.Color.Blue
        Me.chkI2CSID3.HiddenInGUI = False
        Me.chkI2CSID3.SettingIndex = 0
        Me.chkI2CSID3.InversePolarity = False
        Me.chkI2CSID3.Location = New System.Drawing.Point(21, 22)
        Me.chkI2CSID3.Name = "chkI2CSID3"
        Me.chkI2CSID3.NumOfBits = 0
        Me.chkI2CSID3.PartFamilyList = Nothing
        Me.chkI2CSID3.PartModule = Nothing
        Me.chkI2CSID3.Register = 0
        Me.chkI2CSID3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkI2CSID3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkI2CSID3.Size = New System.Drawing.Size(96, 17)
        Me.chkI2CSID3.StartingBit = 0
        Me.chkI2CSID3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkI2CSID3.TabIndex = 239
        Me.chkI2CSID3.Text = "chkI2CSID3"
        Me.chkI2CSID3.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.pnlI2CSampleEdge)
        Me.TabPage5.Controls.Add(Me.Panel11)
        Me.TabPage5.Controls.Add(Me.Panel289)
        Me.TabPage5.Controls.Add(Me.Panel12)
        Me.TabPage5.Controls.Add(Me.chkI2CLOWIDisable)
        Me.TabPage5.Controls.Add(Me.pnlLEDBlinkingDC)
        Me.TabPage5.Controls.Add(Me.pnlSTATType)
        Me.TabPage5.Controls.Add(Me.pnlLEDBlinkingPeriod)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(772, 481)
        Me.TabPage5.TabIndex = 8
        Me.TabPage5.Text = "Golden x"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'pnlI2CSampleEdge
        '
        Me.pnlI2CSampleEdge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlI2CSampleEdge.Controls.Add(Me.optI2CSampleEdge0)
        Me.pnlI2CSampleEdge.Controls.Add(Me.Label13)
        Me.pnlI2CSampleEdge.Controls.Add(Me.optI2CSampleEdge1)
        Me.pnlI2CSampleEdge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlI2CSampleEdge.HiddenInGUI = False
        Me.pnlI2CSampleEdge.Location = New System.Drawing.Point(559, 329)
        Me.pnlI2CSampleEdge.Name = "pnlI2CSampleEdge"
        Me.pnlI2CSampleEdge.NumOfBits = 0
        Me.pnlI2CSampleEdge.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlI2CSampleEdge.PartFamilyList = Nothing
        Me.pnlI2CSampleEdge.PartModule = Nothing
        Me.pnlI2CSampleEdge.Register = 0
        Me.pnlI2CSampleEdge.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlI2CSampleEdge.SettingIndex = 0
        Me.pnlI2CSampleEdge.SettingType = clsBadgerMain.SettingType.Configuration
    End Sub

End Class
