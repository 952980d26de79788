Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Me.optFoldbackCount0.Name = "optFoldbackCount0"
        Me.optFoldbackCount0.NumOfBits = 0
        Me.optFoldbackCount0.PartFamilyList = Nothing
        Me.optFoldbackCount0.PartModule = Nothing
        Me.optFoldbackCount0.Register = 0
        Me.optFoldbackCount0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackCount0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackCount0.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackCount0.StartingBit = 0
        Me.optFoldbackCount0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackCount0.TabIndex = 11
        Me.optFoldbackCount0.TabStop = True
        Me.optFoldbackCount0.Tag = "100"
        Me.optFoldbackCount0.Text = "0"
        Me.optFoldbackCount0.UseVisualStyleBackColor = True
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.LightCyan
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label82.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(3, 3)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(217, 24)
        Me.Label82.TabIndex = 8
        Me.Label82.Text = "pnlFoldbackCount"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optFoldbackCount2
        '
        Me.optFoldbackCount2.AutoSize = True
        Me.optFoldbackCount2.ForeColor = System.Drawing.Color.Blue
        Me.optFoldbackCount2.HiddenInGUI = False
        Me.optFoldbackCount2.SettingIndex = 0
        Me.optFoldbackCount2.Location = New System.Drawing.Point(121, 28)
        Me.optFoldbackCount2.Name = "optFoldbackCount2"
        Me.optFoldbackCount2.NumOfBits = 0
        Me.optFoldbackCount2.PartFamilyList = Nothing
        Me.optFoldbackCount2.PartModule = Nothing
        Me.optFoldbackCount2.Register = 0
        Me.optFoldbackCount2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optFoldbackCount2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optFoldbackCount2.Size = New System.Drawing.Size(32, 17)
        Me.optFoldbackCount2.StartingBit = 0
        Me.optFoldbackCount2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optFoldbackCount2.TabIndex = 0
        Me.optFoldbackCount2.TabStop = True
        Me.optFoldbackCount2.Tag = "200"
        Me.optFoldbackCount2.Text = "2"
        Me.optFoldbackCount2.UseVisualStyleBackColor = True
        '
        'pnlCurrentSenseSlopeGain
        '
        Me.pnlCurrentSenseSlopeGain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCurrentSenseSlopeGain.Controls.Add(Me.optCurrentSenseSlopeGain0)
        Me.pnlCurrentSenseSlopeGain.Controls.Add(Me.Label47)
        Me.pnlCurrentSenseSlopeGain.Controls.Add(Me.optCurrentSenseSlopeGain1)
        Me.pnlCurrentSenseSlopeGain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCurrentSenseSlopeGain.HiddenInGUI = False
        Me.pnlCurrentSenseSlopeGain.Location = New System.Drawing.Point(533, 7)
        Me.pnlCurrentSenseSlopeGain.Name = "pnlCurrentSenseSlopeGain"
        Me.pnlCurrentSenseSlopeGain.NumOfBits = 0
        Me.pnlCurrentSenseSlopeGain.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlCurrentSenseSlopeGain.PartFamilyList = Nothing
        Me.pnlCurrentSenseSlopeGain.PartModule = Nothing
        Me.pnlCurrentSenseSlopeGain.Register = 0
        Me.pnlCurrentSenseSlopeGain.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlCurrentSenseSlopeGain.SettingIndex = 0
        Me.pnlCurrentSenseSlopeGain.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlCurrentSenseSlopeGain.Size = New System.Drawing.Size(225, 74)
        Me.pnlCurrentSenseSlopeGain.StartingBit = 0
        Me.pnlCurrentSenseSlopeGain.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlCurrentSenseSlopeGain.TabIndex = 226
        '
        'optCurrentSenseSlopeGain0
        '
        Me.optCurrentSenseSlopeGain0.AutoSize = True
        Me.optCurrentSenseSlopeGain0.ForeColor = System.Drawing.Color.Blue
        Me.optCurrentSenseSlopeGain0.HiddenInGUI = False
        Me.optCurrentSenseSlopeGain0.SettingIndex = 0
        Me.optCurrentSenseSlopeGain0.Location = New System.Drawing.Point(8, 30)
        Me.optCurrentSenseSlopeGain0.Name = "optCurrentSenseSlopeGain0"
        Me.optCurrentSenseSlopeGain0.NumOfBits = 0
        Me.optCurrentSenseSlopeGain0.PartFamilyList = Nothing
        Me.optCurrentSenseSlopeGain0.PartModule = Nothing
        Me.optCurrentSenseSlopeGain0.Register = 0
        Me.optCurrentSenseSlopeGain0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurrentSenseSlopeGain0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCurrentSenseSlopeGain0.Size = New System.Drawing.Size(32, 17)
        Me.optCurrentSenseSlopeGain0.StartingBit = 0
        Me.optCurrentSenseSlopeGain0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurrentSenseSlopeGain0.TabIndex = 11
        Me.optCurrentSenseSlopeGain0.TabStop = True
        Me.optCurrentSenseSlopeGain0.Tag = "100"
        Me.optCurrentSenseSlopeGain0.Text = "0"
        Me.optCurrentSenseSlopeGain0.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.LightCyan
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label47.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(3, 3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(217, 24)
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "pnlCurrentSenseSlopeGain"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optCurrentSenseSlopeGain1
        '
        Me.optCurrentSenseSlopeGain1.AutoSize = True
        Me.optCurrentSenseSlopeGain1.ForeColor = System.Drawing.Color.Blue
        Me.optCurrentSenseSlopeGain1.HiddenInGUI = False
        Me.optCurrentSenseSlopeGain1.SettingIndex = 0
        Me.optCurrentSenseSlopeGain1.Location = New System.Drawing.Point(8, 53)
        Me.optCurrentSenseSlopeGain1.Name = "optCurrentSenseSlopeGain1"
        Me.optCurrentSenseSlopeGain1.NumOfBits = 0
        Me.optCurrentSenseSlopeGain1.PartFamilyList = Nothing
        Me.optCurrentSenseSlopeGain1.PartModule = Nothing
        Me.optCurrentSenseSlopeGain1.Register = 0
        Me.optCurrentSenseSlopeGain1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCurrentSenseSlopeGain1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optCurrentSenseSlopeGain1.Size = New System.Drawing.Size(32, 17)
        Me.optCurrentSenseSlopeGain1.StartingBit = 0
        Me.optCurrentSenseSlopeGain1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optCurrentSenseSlopeGain1.TabIndex = 0
        Me.optCurrentSenseSlopeGain1.TabStop = True
        Me.optCurrentSenseSlopeGain1.Tag = "200"
        Me.optCurrentSenseSlopeGain1.Text = "1"
        Me.optCurrentSenseSlopeGain1.UseVisualStyleBackColor = True
        '
        'chkStrongEnable
        '
        Me.chkStrongEnable.AutoSize = True
        Me.chkStrongEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStrongEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkStrongEnable.HiddenInGUI = False
        Me.chkStrongEnable.SettingIndex = 0
        Me.chkStrongEnable.InversePolarity = False
        Me.chkStrongEnable.Location = New System.Drawing.Point(13, 460)
        Me.chkStrongEnable.Name = "chkStrongEnable"
        Me.chkStrongEnable.NumOfBits = 0
        Me.chkStrongEnable.PartFamilyList = Nothing
        Me.chkStrongEnable.PartModule = Nothing
        Me.chkStrongEnable.Register = 0
        Me.chkStrongEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkStrongEnable.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkStrongEnable.Size = New System.Drawing.Size(122, 17)
        Me.chkStrongEnable.StartingBit = 0
        Me.chkStrongEnable.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkStrongEnable.TabIndex = 241
        Me.chkStrongEnable.Text = "chkStrongEnable"
        Me.chkStrongEnable.UseVisualStyleBackColor = True
        '
        'pnlBSTBW
        '
        Me.pnlBSTBW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBSTBW.Controls.Add(Me.optBSTBW2)
        Me.pnlBSTBW.Controls.Add(Me.optBSTBW3)
        Me.pnlBSTBW.Controls.Add(Me.optBSTBW0)
        Me.pnlBSTBW.Controls.Add(Me.Label42)
        Me.pnlBSTBW.Controls.Add(Me.optBSTBW1)
        Me.pnlBSTBW.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBSTBW.HiddenInGUI = False
        Me.pnlBSTBW.Location = New System.Drawing.Point(13, 358)
        Me.pnlBSTBW.Name = "pnlBSTBW"
        Me.pnlBSTBW.NumOfBits = 0
        Me.pnlBSTBW.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBSTBW.PartFamilyList = Nothing
        Me.pnlBSTBW.PartModule = Nothing
        Me.pnlBSTBW.Register = 0
        Me.pnlBSTBW.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBSTBW.SettingIndex = 0
        Me.pnlBSTBW.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBSTBW.Size = New System.Drawing.Size(283, 74)
        Me.pnlBSTBW.StartingBit = 0
        Me.pnlBSTBW.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBSTBW.TabIndex = 225
        '
        'optBSTBW2
        '
        Me.optBSTBW2.AutoSize = True
        Me.optBSTBW2.ForeColor = System.Drawing.Color.Blue
        Me.optBSTBW2.HiddenInGUI = False
        Me.optBSTBW2.SettingIndex = 0
        Me.optBSTBW2.Location = New System.Drawing.Point(8, 51)
        Me.optBSTBW2.Name = "optBSTBW2"
        Me.optBSTBW2.NumOfBits = 0
        Me.optBSTBW2.PartFamilyList = Nothing
        Me.optBSTBW2.PartModule = Nothing
        Me.optBSTBW2.Register = 0
        Me.optBSTBW2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBSTBW2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBSTBW2.Size = New System.Drawing.Size(32, 17)
        Me.optBSTBW2.StartingBit = 0
        Me.optBSTBW2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBSTBW2.TabIndex = 13
        Me.optBSTBW2.TabStop = True
        Me.optBSTBW2.Tag = "100"
        Me.optBSTBW2.Text = "2"
        Me.optBSTBW2.UseVisualStyleBackColor = True
        '
        'optBSTBW3
        '
        Me.optBSTBW3.AutoSize = True
        Me.optBSTBW3.ForeColor = System.Drawing.Color.Blue
        Me.optBSTBW3.HiddenInGUI = False
        Me.optBSTBW3.SettingIndex = 0
        Me.optBSTBW3.Location = New System.Drawing.Point(154, 51)
        Me.optBSTBW3.Name = "optBSTBW3"
        Me.optBSTBW3.NumOfBits = 0
        Me.optBSTBW3.PartFamilyList = Nothing
        Me.optBSTBW3.PartModule = Nothing
        Me.optBSTBW3.Register = 0
        Me.optBSTBW3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBSTBW3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBSTBW3.Size = New System.Drawing.Size(32, 17)
        Me.optBSTBW3.StartingBit = 0
        Me.optBSTBW3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBSTBW3.TabIndex = 12
        Me.optBSTBW3.TabStop = True
        Me.optBSTBW3.Tag = "200"
        Me.optBSTBW3.Text = "3"
        Me.optBSTBW3.UseVisualStyleBackColor = True
        '
        'optBSTBW0
        '
        Me.optBSTBW0.AutoSize = True
        Me.optBSTBW0.ForeColor = System.Drawing.Color.Blue
        Me.optBSTBW0.HiddenInGUI = False
        Me.optBSTBW0.SettingIndex = 0
        Me.optBSTBW0.Location = New System.Drawing.Point(8, 28)
        Me.optBSTBW0.Name = "optBSTBW0"
        Me.optBSTBW0.NumOfBits = 0
        Me.optBSTBW0.PartFamilyList = Nothing
        Me.optBSTBW0.PartModule = Nothing
        Me.optBSTBW0.Register = 0
        Me.optBSTBW0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBSTBW0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBSTBW0.Size = New System.Drawing.Size(32, 17)
        Me.optBSTBW0.StartingBit = 0
        Me.optBSTBW0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBSTBW0.TabIndex = 11
        Me.optBSTBW0.TabStop = True
        Me.optBSTBW0.Tag = "100"
        Me.optBSTBW0.Text = "0"
        Me.optBSTBW0.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.LightCyan
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label42.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(3, 3)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(275, 24)
        Me.Label42.TabIndex = 8
        Me.Label42.Text = "pnlBSTBW"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBSTBW1
        '
        Me.optBSTBW1.AutoSize = True
        Me.optBSTBW1.ForeColor = System.Drawing.Color.Blue
        Me.optBSTBW1.HiddenInGUI = False
        Me.optBSTBW1.SettingIndex = 0
        Me.optBSTBW1.Location = New System.Drawing.Point(154, 28)
        Me.optBSTBW1.Name = "optBSTBW1"
        Me.optBSTBW1.NumOfBits = 0
        Me.optBSTBW1.PartFamilyList = Nothing
        Me.optBSTBW1.PartModule = Nothing
        Me.optBSTBW1.Register = 0
        Me.optBSTBW1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBSTBW1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBSTBW1.Size = New System.Drawing.Size(32, 17)
        Me.optBSTBW1.StartingBit = 0
        Me.optBSTBW1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBSTBW1.TabIndex = 0
        Me.optBSTBW1.TabStop = True
        Me.optBSTBW1.Tag = "200"
        Me.optBSTBW1.Text = "1"
        Me.optBSTBW1.UseVisualStyleBackColor = True
        '
        'pnlOOBVTH
        '
        Me.pnlOOBVTH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOOBVTH.Controls.Add(Me.optOOBVTH0)
        Me.pnlOOBVTH.Controls.Add(Me.Label78)
        Me.pnlOOBVTH.Controls.Add(Me.optOOBVTH1)
        Me.pnlOOBVTH.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOOBVTH.HiddenInGUI = False
        Me.pnlOOBVTH.Location = New System.Drawing.Point(533, 87)
        Me.pnlOOBVTH.Name = "pnlOOBVTH"
        Me.pnlOOBVTH.NumOfBits = 0
        Me.pnlOOBVTH.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlOOBVTH.PartFamilyList = Nothing
        Me.pnlOOBVTH.PartModule = Nothing
        Me.pnlOOBVTH.Register = 0
        Me.pnlOOBVTH.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlOOBVTH.SettingIndex = 0
        Me.pnlOOBVTH.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlOOBVTH.Size = New System.Drawing.Size(225, 51)
        Me.pnlOOBVTH.StartingBit = 0
        Me.pnlOOBVTH.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlOOBVTH.TabIndex = 228
        '
        'optOOBVTH0
        '
        Me.optOOBVTH0.AutoSize = True
        Me.optOOBVTH0.ForeColor = System.Drawing.Color.Blue
        Me.optOOBVTH0.HiddenInGUI = False
        Me.optOOBVTH0.SettingIndex = 0
        Me.optOOBVTH0.Location = New System.Drawing.Point(8, 30)
        Me.optOOBVTH0.Name = "optOOBVTH0"
        Me.optOOBVTH0.NumOfBits = 0
        Me.optOOBVTH0.PartFamilyList = Nothing
        Me.optOOBVTH0.PartModule = Nothing
        Me.optOOBVTH0.Register = 0
        Me.optOOBVTH0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOOBVTH0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOOBVTH0.Size = New System.Drawing.Size(32, 17)
        Me.optOOBVTH0.StartingBit = 0
        Me.optOOBVTH0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOOBVTH0.TabIndex = 11
        Me.optOOBVTH0.TabStop = True
        Me.optOOBVTH0.Tag = "100"
        Me.optOOBVTH0.Text = "0"
        Me.optOOBVTH0.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.LightCyan
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label78.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Blue
        Me.Label78.Location = New System.Drawing.Point(3, 3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(217, 24)
        Me.Label78.TabIndex = 8
        Me.Label78.Text = "pnlOOBVTH"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optOOBVTH1
        '
        Me.optOOBVTH1.AutoSize = True
        Me.optOOBVTH1.ForeColor = System.Drawing.Color.Blue
        Me.optOOBVTH1.HiddenInGUI = False
        Me.optOOBVTH1.SettingIndex = 0
        Me.optOOBVTH1.Location = New System.Drawing.Point(90, 30)
        Me.optOOBVTH1.Name = "optOOBVTH1"
        Me.optOOBVTH1.NumOfBits = 0
        Me.optOOBVTH1.PartFamilyList = Nothing
        Me.optOOBVTH1.PartModule = Nothing
        Me.optOOBVTH1.Register = 0
        Me.optOOBVTH1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optOOBVTH1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optOOBVTH1.Size = New System.Drawing.Size(32, 17)
        Me.optOOBVTH1.StartingBit = 0
        Me.optOOBVTH1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optOOBVTH1.TabIndex = 0
        Me.optOOBVTH1.TabStop = True
        Me.optOOBVTH1.Tag = "200"
        Me.optOOBVTH1.Text = "1"
        Me.optOOBVTH1.UseVisualStyleBackColor = True
        '
        'pnlLoopBWBuckCtrlLoop
        '
        Me.pnlLoopBWBuckCtrlLoop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop6)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop7)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop2)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop3)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop4)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop5)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop0)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.Label41)
        Me.pnlLoopBWBuckCtrlLoop.Controls.Add(Me.optLoopBWBuckCtrlLoop1)
        Me.pnlLoopBWBuckCtrlLoop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlLoopBWBuckCtrlLoop.HiddenInGUI = False
        Me.pnlLoopBWBuckCtrlLoop.Location = New System.Drawing.Point(13, 272)
        Me.pnlLoopBWBuckCtrlLoop.Name = "pnlLoopBWBuckCtrlLoop"
        Me.pnlLoopBWBuckCtrlLoop.NumOfBits = 0
        Me.pnlLoopBWBuckCtrlLoop.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlLoopBWBuckCtrlLoop.PartFamilyList = Nothing
        Me.pnlLoopBWBuckCtrlLoop.PartModule = Nothing
        Me.pnlLoopBWBuckCtrlLoop.Register = 0
        Me.pnlLoopBWBuckCtrlLoop.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlLoopBWBuckCtrlLoop.SettingIndex = 0
        Me.pnlLoopBWBuckCtrlLoop.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlLoopBWBuckCtrlLoop.Size = New System.Drawing.Size(283, 76)
        Me.pnlLoopBWBuckCtrlLoop.StartingBit = 0
        Me.pnlLoopBWBuckCtrlLoop.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlLoopBWBuckCtrlLoop.TabIndex = 224
        '
        'optLoopBWBuckCtrlLoop6
        '
        Me.optLoopBWBuckCtrlLoop6.AutoSize = True
        Me.optLoopBWBuckCtrlLoop6.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop6.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop6.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop6.Location = New System.Drawing.Point(221, 30)
        Me.optLoopBWBuckCtrlLoop6.Name = "optLoopBWBuckCtrlLoop6"
        Me.optLoopBWBuckCtrlLoop6.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop6.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop6.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop6.Register = 0
        Me.optLoopBWBuckCtrlLoop6.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop6.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop6.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop6.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop6.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop6.TabIndex = 17
        Me.optLoopBWBuckCtrlLoop6.TabStop = True
        Me.optLoopBWBuckCtrlLoop6.Tag = "100"
        Me.optLoopBWBuckCtrlLoop6.Text = "6"
        Me.optLoopBWBuckCtrlLoop6.UseVisualStyleBackColor = True
        '
        'optLoopBWBuckCtrlLoop7
        '
        Me.optLoopBWBuckCtrlLoop7.AutoSize = True
        Me.optLoopBWBuckCtrlLoop7.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop7.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop7.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop7.Location = New System.Drawing.Point(221, 53)
        Me.optLoopBWBuckCtrlLoop7.Name = "optLoopBWBuckCtrlLoop7"
        Me.optLoopBWBuckCtrlLoop7.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop7.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop7.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop7.Register = 0
        Me.optLoopBWBuckCtrlLoop7.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop7.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop7.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop7.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop7.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop7.TabIndex = 16
        Me.optLoopBWBuckCtrlLoop7.TabStop = True
        Me.optLoopBWBuckCtrlLoop7.Tag = "200"
        Me.optLoopBWBuckCtrlLoop7.Text = "7"
        Me.optLoopBWBuckCtrlLoop7.UseVisualStyleBackColor = True
        '
        'optLoopBWBuckCtrlLoop2
        '
        Me.optLoopBWBuckCtrlLoop2.AutoSize = True
        Me.optLoopBWBuckCtrlLoop2.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop2.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop2.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop2.Location = New System.Drawing.Point(79, 30)
        Me.optLoopBWBuckCtrlLoop2.Name = "optLoopBWBuckCtrlLoop2"
        Me.optLoopBWBuckCtrlLoop2.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop2.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop2.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop2.Register = 0
        Me.optLoopBWBuckCtrlLoop2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop2.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop2.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop2.TabIndex = 15
        Me.optLoopBWBuckCtrlLoop2.TabStop = True
        Me.optLoopBWBuckCtrlLoop2.Tag = "100"
        Me.optLoopBWBuckCtrlLoop2.Text = "2"
        Me.optLoopBWBuckCtrlLoop2.UseVisualStyleBackColor = True
        '
        'optLoopBWBuckCtrlLoop3
        '
        Me.optLoopBWBuckCtrlLoop3.AutoSize = True
        Me.optLoopBWBuckCtrlLoop3.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop3.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop3.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop3.Location = New System.Drawing.Point(79, 53)
        Me.optLoopBWBuckCtrlLoop3.Name = "optLoopBWBuckCtrlLoop3"
        Me.optLoopBWBuckCtrlLoop3.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop3.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop3.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop3.Register = 0
        Me.optLoopBWBuckCtrlLoop3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop3.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop3.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop3.TabIndex = 14
        Me.optLoopBWBuckCtrlLoop3.TabStop = True
        Me.optLoopBWBuckCtrlLoop3.Tag = "200"
        Me.optLoopBWBuckCtrlLoop3.Text = "3"
        Me.optLoopBWBuckCtrlLoop3.UseVisualStyleBackColor = True
        '
        'optLoopBWBuckCtrlLoop4
        '
        Me.optLoopBWBuckCtrlLoop4.AutoSize = True
        Me.optLoopBWBuckCtrlLoop4.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop4.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop4.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop4.Location = New System.Drawing.Point(154, 30)
        Me.optLoopBWBuckCtrlLoop4.Name = "optLoopBWBuckCtrlLoop4"
        Me.optLoopBWBuckCtrlLoop4.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop4.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop4.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop4.Register = 0
        Me.optLoopBWBuckCtrlLoop4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop4.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop4.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop4.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop4.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop4.TabIndex = 13
        Me.optLoopBWBuckCtrlLoop4.TabStop = True
        Me.optLoopBWBuckCtrlLoop4.Tag = "100"
        Me.optLoopBWBuckCtrlLoop4.Text = "4"
        Me.optLoopBWBuckCtrlLoop4.UseVisualStyleBackColor = True
        '
        'optLoopBWBuckCtrlLoop5
        '
        Me.optLoopBWBuckCtrlLoop5.AutoSize = True
        Me.optLoopBWBuckCtrlLoop5.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop5.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop5.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop5.Location = New System.Drawing.Point(154, 53)
        Me.optLoopBWBuckCtrlLoop5.Name = "optLoopBWBuckCtrlLoop5"
        Me.optLoopBWBuckCtrlLoop5.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop5.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop5.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop5.Register = 0
        Me.optLoopBWBuckCtrlLoop5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop5.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop5.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop5.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop5.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop5.TabIndex = 12
        Me.optLoopBWBuckCtrlLoop5.TabStop = True
        Me.optLoopBWBuckCtrlLoop5.Tag = "200"
        Me.optLoopBWBuckCtrlLoop5.Text = "5"
        Me.optLoopBWBuckCtrlLoop5.UseVisualStyleBackColor = True
        '
        'optLoopBWBuckCtrlLoop0
        '
        Me.optLoopBWBuckCtrlLoop0.AutoSize = True
        Me.optLoopBWBuckCtrlLoop0.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop0.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop0.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop0.Location = New System.Drawing.Point(8, 30)
        Me.optLoopBWBuckCtrlLoop0.Name = "optLoopBWBuckCtrlLoop0"
        Me.optLoopBWBuckCtrlLoop0.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop0.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop0.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop0.Register = 0
        Me.optLoopBWBuckCtrlLoop0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop0.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop0.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop0.TabIndex = 11
        Me.optLoopBWBuckCtrlLoop0.TabStop = True
        Me.optLoopBWBuckCtrlLoop0.Tag = "100"
        Me.optLoopBWBuckCtrlLoop0.Text = "0"
        Me.optLoopBWBuckCtrlLoop0.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.LightCyan
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(3, 3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(275, 24)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "pnlLoopBWBuckCtrlLoop"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optLoopBWBuckCtrlLoop1
        '
        Me.optLoopBWBuckCtrlLoop1.AutoSize = True
        Me.optLoopBWBuckCtrlLoop1.ForeColor = System.Drawing.Color.Blue
        Me.optLoopBWBuckCtrlLoop1.HiddenInGUI = False
        Me.optLoopBWBuckCtrlLoop1.SettingIndex = 0
        Me.optLoopBWBuckCtrlLoop1.Location = New System.Drawing.Point(8, 53)
        Me.optLoopBWBuckCtrlLoop1.Name = "optLoopBWBuckCtrlLoop1"
        Me.optLoopBWBuckCtrlLoop1.NumOfBits = 0
        Me.optLoopBWBuckCtrlLoop1.PartFamilyList = Nothing
        Me.optLoopBWBuckCtrlLoop1.PartModule = Nothing
        Me.optLoopBWBuckCtrlLoop1.Register = 0
        Me.optLoopBWBuckCtrlLoop1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optLoopBWBuckCtrlLoop1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optLoopBWBuckCtrlLoop1.Size = New System.Drawing.Size(32, 17)
        Me.optLoopBWBuckCtrlLoop1.StartingBit = 0
        Me.optLoopBWBuckCtrlLoop1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optLoopBWBuckCtrlLoop1.TabIndex = 0
        Me.optLoopBWBuckCtrlLoop1.TabStop = True
        Me.optLoopBWBuckCtrlLoop1.Tag = "200"
        Me.optLoopBWBuckCtrlLoop1.Text = "1"
        Me.optLoopBWBuckCtrlLoop1.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.chkScale10)
        Me.TabPage11.Controls.Add(Me.chkScale20)
        Me.TabPage11.Controls.Add(Me.chkScale33)
        Me.TabPage11.Controls.Add(Me.chkEnableScaling)
        Me.TabPage11.Controls.Add(Me.chkEnableHSUVLOCircuit)
        Me.TabPage11.Controls.Add(Me.chkDisableZeroCrossCompOTG)
        Me.TabPage11.Controls.Add(Me.pnlBoostSetPointConcurrentOTG)
        Me.TabPage11.Controls.Add(Me.chkDisableAZCL)
        Me.TabPage11.Controls.Add(Me.pnlBoostRefConcurrentOTG)
        Me.TabPage11.Controls.Add(Me.chkDisableBypassSoftStart)
        Me.TabPage11.Controls.Add(Me.pnlIsenseGainOTG)
        Me.TabPage11.Controls.Add(Me.pnlPartSelect)
        Me.TabPage11.Controls.Add(Me.lblOTGSlopeCompAdj)
        Me.TabPage11.Controls.Add(Me.chkDisableAZZC)
        Me.TabPage11.Controls.Add(Me.pnlReduceEAMPBW)
        Me.TabPage11.Controls.Add(Me.chkBypassDriverDelayLSON)
        Me.TabPage11.Controls.Add(Me.chkDisableAZPWM)
        Me.TabPage11.Controls.Add(Me.chkDisableVDDCAPReady)
        Me.TabPage11.Controls.Add(Me.cboOTGSlopeCompAdj)
        Me.TabPage11.Controls.Add(Me.pnlBypassCapRCBW)
        Me.TabPage11.Controls.Add(Me.pnlBuckSoftStartTime)
        Me.TabPage11.Controls.Add(Me.chkDisableBuckSoftStart)
        Me.TabPage11.Controls.Add(Me.pnlBostSoftStartTime)
        Me.TabPage11.Controls.Add(Me.pnlRisingEdgeDeadTime)
        Me.TabPage11.Controls.Add(Me.pnlFallingEdgeDeadTime)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(772, 481)
        Me.TabPage11.TabIndex = 6
        Me.TabPage11.Text = "Golden 4"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'chkScale10
        '
        Me.chkScale10.AutoSize = True
        Me.chkScale10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScale10.ForeColor = System.Drawing.Color.Blue
        Me.chkScale10.HiddenInGUI = False
        Me.chkScale10.SettingIndex = 0
        Me.chkScale10.InversePolarity = False
        Me.chkScale10.Location = New System.Drawing.Point(507, 460)
        Me.chkScale10.Name = "chkScale10"
        Me.chkScale10.NumOfBits = 0
        Me.chkScale10.PartFamilyList = Nothing
        Me.chkScale10.PartModule = Nothing
        Me.chkScale10.Register = 0
        Me.chkScale10.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkScale10.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkScale10.Size = New System.Drawing.Size(91, 17)
        Me.chkScale10.StartingBit = 0
        Me.chkScale10.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkScale10.TabIndex = 273
        Me.chkScale10.Text = "chkScale10"
        Me.chkScale10.UseVisualStyleBackColor = True
        '
        'chkScale20
        '
        Me.chkScale20.AutoSize = True
        Me.chkScale20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScale20.ForeColor = System.Drawing.Color.Blue
        Me.chkScale20.HiddenInGUI = False
        Me.chkScale20.SettingIndex = 0
        Me.chkScale20.InversePolarity = False
        Me.chkScale20.Location = New System.Drawing.Point(507, 436)
        Me.chkScale20.Name = "chkScale20"
        Me.chkScale20.NumOfBits = 0
        Me.chkScale20.PartFamilyList = Nothing
        Me.chkScale20.PartModule = Nothing
        Me.chkScale20.Register = 0
        Me.chkScale20.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkScale20.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkScale20.Size = New System.Drawing.Size(91, 17)
        Me.chkScale20.StartingBit = 0
        Me.chkScale20.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkScale20.TabIndex = 272
        Me.chkScale20.Text = "chkScale20"
        Me.chkScale20.UseVisualStyleBackColor = True
        '
        'chkScale33
        '
        Me.chkScale33.AutoSize = True
        Me.chkScale33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkScale33.ForeColor = System.Drawing.Color.Blue
        Me.chkScale33.HiddenInGUI = False
        Me.chkScale33.SettingIndex = 0
        Me.chkScale33.InversePolarity = False
        Me.chkScale33.Location = New System.Drawing.Point(507, 413)
        Me.chkScale33.Name = "chkScale33"
        Me.chkScale33.NumOfBits = 0
        Me.chkScale33.PartFamilyList = Nothing
        Me.chkScale33.PartModule = Nothing
        Me.chkScale33.Register = 0
        Me.chkScale33.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkScale33.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkScale33.Size = New System.Drawing.Size(91, 17)
        Me.chkScale33.StartingBit = 0
        Me.chkScale33.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkScale33.TabIndex = 271
        Me.chkScale33.Text = "chkScale33"
        Me.chkScale33.UseVisualStyleBackColor = True
        '
        'chkEnableScaling
        '
        Me.chkEnableScaling.AutoSize = True
        Me.chkEnableScaling.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableScaling.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableScaling.HiddenInGUI = False
        Me.chkEnableScaling.SettingIndex = 0
        Me.chkEnableScaling.InversePolarity = False
        Me.chkEnableScaling.Location = New System.Drawing.Point(507, 393)
        Me.chkEnableScaling.Name = "chkEnableScaling"
        Me.chkEnableScaling.NumOfBits = 0
        Me.chkEnableScaling.PartFamilyList = Nothing
        Me.chkEnableScaling.PartModule = Nothing
        Me.chkEnableScaling.Register = 0
        Me.chkEnableScaling.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableScaling.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEnableScaling.Size = New System.Drawing.Size(125, 17)
        Me.chkEnableScaling.StartingBit = 0
        Me.chkEnableScaling.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableScaling.TabIndex = 270
        Me.chkEnableScaling.Text = "chkEnableScaling"
        Me.chkEnableScaling.UseVisualStyleBackColor = True
        '
        'chkEnableHSUVLOCircuit
        '
        Me.chkEnableHSUVLOCircuit.AutoSize = True
        Me.chkEnableHSUVLOCircuit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnableHSUVLOCircuit.ForeColor = System.Drawing.Color.Blue
        Me.chkEnableHSUVLOCircuit.HiddenInGUI = False
        Me.chkEnableHSUVLOCircuit.SettingIndex = 0
        Me.chkEnableHSUVLOCircuit.InversePolarity = False
        Me.chkEnableHSUVLOCircuit.Location = New System.Drawing.Point(6, 464)
        Me.chkEnableHSUVLOCircuit.Name = "chkEnableHSUVLOCircuit"
        Me.chkEnableHSUVLOCircuit.NumOfBits = 0
        Me.chkEnableHSUVLOCircuit.PartFamilyList = Nothing
        Me.chkEnableHSUVLOCircuit.PartModule = Nothing
        Me.chkEnableHSUVLOCircuit.Register = 0
        Me.chkEnableHSUVLOCircuit.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkEnableHSUVLOCircuit.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkEnableHSUVLOCircuit.Size = New System.Drawing.Size(168, 17)
        Me.chkEnableHSUVLOCircuit.StartingBit = 0
        Me.chkEnableHSUVLOCircuit.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkEnableHSUVLOCircuit.TabIndex = 269
        Me.chkEnableHSUVLOCircuit.Text = "chkEnableHSUVLOCircuit"
        Me.chkEnableHSUVLOCircuit.UseVisualStyleBackColor = True
        '
        'chkDisableZeroCrossCompOTG
        '
        Me.chkDisableZeroCrossCompOTG.AutoSize = True
        Me.chkDisableZeroCrossCompOTG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableZeroCrossCompOTG.ForeColor = System.Drawing.Color.Blue
        Me.chkDisableZeroCrossCompOTG.HiddenInGUI = False
        Me.chkDisableZeroCrossCompOTG.SettingIndex = 0
        Me.chkDisableZeroCrossCompOTG.InversePolarity = False
        Me.chkDisableZeroCrossCompOTG.Location = New System.Drawing.Point(6, 440)
        Me.chkDisableZeroCrossCompOTG.Name = "chkDisableZeroCrossCompOTG"
        Me.chkDisableZeroCrossCompOTG.NumOfBits = 0
        Me.chkDisableZeroCrossCompOTG.PartFamilyList = Nothing
        Me.chkDisableZeroCrossCompOTG.PartModule = Nothing
        Me.chkDisableZeroCrossCompOTG.Register = 0
        Me.chkDisableZeroCrossCompOTG.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkDisableZeroCrossCompOTG.SettingType = clsBadgerMain.SettingType.Configuration
        Me.chkDisableZeroCrossCompOTG.Size = New System.Drawing.Size(207, 17)
        Me.chkDisableZeroCrossCompOTG.StartingBit = 0
        Me.chkDisableZeroCrossCompOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.chkDisableZeroCrossCompOTG.TabIndex = 268
        Me.chkDisableZeroCrossCompOTG.Text = "chkDisableZeroCrossCompOTG"
        Me.chkDisableZeroCrossCompOTG.UseVisualStyleBackColor = True
        '
        'pnlBoostSetPointConcurrentOTG
        '
        Me.pnlBoostSetPointConcurrentOTG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBoostSetPointConcurrentOTG.Controls.Add(Me.optBoostSetPointConcurrentOTG1)
        Me.pnlBoostSetPointConcurrentOTG.Controls.Add(Me.optBoostSetPointConcurrentOTG3)
        Me.pnlBoostSetPointConcurrentOTG.Controls.Add(Me.optBoostSetPointConcurrentOTG0)
        Me.pnlBoostSetPointConcurrentOTG.Controls.Add(Me.Label129)
        Me.pnlBoostSetPointConcurrentOTG.Controls.Add(Me.optBoostSetPointConcurrentOTG2)
        Me.pnlBoostSetPointConcurrentOTG.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlBoostSetPointConcurrentOTG.ForeColor = System.Drawing.Color.Blue
        Me.pnlBoostSetPointConcurrentOTG.HiddenInGUI = False
        Me.pnlBoostSetPointConcurrentOTG.Location = New System.Drawing.Point(219, 343)
        Me.pnlBoostSetPointConcurrentOTG.Name = "pnlBoostSetPointConcurrentOTG"
        Me.pnlBoostSetPointConcurrentOTG.NumOfBits = 0
        Me.pnlBoostSetPointConcurrentOTG.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlBoostSetPointConcurrentOTG.PartFamilyList = Nothing
        Me.pnlBoostSetPointConcurrentOTG.PartModule = Nothing
        Me.pnlBoostSetPointConcurrentOTG.Register = 0
        Me.pnlBoostSetPointConcurrentOTG.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlBoostSetPointConcurrentOTG.SettingIndex = 0
        Me.pnlBoostSetPointConcurrentOTG.SettingType = clsBadgerMain.SettingType.Configuration
        Me.pnlBoostSetPointConcurrentOTG.Size = New System.Drawing.Size(281, 55)
        Me.pnlBoostSetPointConcurrentOTG.StartingBit = 0
        Me.pnlBoostSetPointConcurrentOTG.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlBoostSetPointConcurrentOTG.TabIndex = 257
        '
        'optBoostSetPointConcurrentOTG1
        '
        Me.optBoostSetPointConcurrentOTG1.AutoSize = True
        Me.optBoostSetPointConcurrentOTG1.ForeColor = System.Drawing.Color.Blue
        Me.optBoostSetPointConcurrentOTG1.HiddenInGUI = False
        Me.optBoostSetPointConcurrentOTG1.SettingIndex = 0
        Me.optBoostSetPointConcurrentOTG1.Location = New System.Drawing.Point(73, 30)
        Me.optBoostSetPointConcurrentOTG1.Name = "optBoostSetPointConcurrentOTG1"
        Me.optBoostSetPointConcurrentOTG1.NumOfBits = 0
        Me.optBoostSetPointConcurrentOTG1.PartFamilyList = Nothing
        Me.optBoostSetPointConcurrentOTG1.PartModule = Nothing
        Me.optBoostSetPointConcurrentOTG1.Register = 0
        Me.optBoostSetPointConcurrentOTG1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostSetPointConcurrentOTG1.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostSetPointConcurrentOTG1.Size = New System.Drawing.Size(32, 17)
        Me.optBoostSetPointConcurrentOTG1.StartingBit = 0
        Me.optBoostSetPointConcurrentOTG1.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostSetPointConcurrentOTG1.TabIndex = 13
        Me.optBoostSetPointConcurrentOTG1.TabStop = True
        Me.optBoostSetPointConcurrentOTG1.Tag = "100"
        Me.optBoostSetPointConcurrentOTG1.Text = "1"
        Me.optBoostSetPointConcurrentOTG1.UseVisualStyleBackColor = True
        '
        'optBoostSetPointConcurrentOTG3
        '
        Me.optBoostSetPointConcurrentOTG3.AutoSize = True
        Me.optBoostSetPointConcurrentOTG3.ForeColor = System.Drawing.Color.Blue
        Me.optBoostSetPointConcurrentOTG3.HiddenInGUI = False
        Me.optBoostSetPointConcurrentOTG3.SettingIndex = 0
        Me.optBoostSetPointConcurrentOTG3.Location = New System.Drawing.Point(209, 30)
        Me.optBoostSetPointConcurrentOTG3.Name = "optBoostSetPointConcurrentOTG3"
        Me.optBoostSetPointConcurrentOTG3.NumOfBits = 0
        Me.optBoostSetPointConcurrentOTG3.PartFamilyList = Nothing
        Me.optBoostSetPointConcurrentOTG3.PartModule = Nothing
        Me.optBoostSetPointConcurrentOTG3.Register = 0
        Me.optBoostSetPointConcurrentOTG3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostSetPointConcurrentOTG3.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostSetPointConcurrentOTG3.Size = New System.Drawing.Size(32, 17)
        Me.optBoostSetPointConcurrentOTG3.StartingBit = 0
        Me.optBoostSetPointConcurrentOTG3.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostSetPointConcurrentOTG3.TabIndex = 12
        Me.optBoostSetPointConcurrentOTG3.TabStop = True
        Me.optBoostSetPointConcurrentOTG3.Tag = "200"
        Me.optBoostSetPointConcurrentOTG3.Text = "3"
        Me.optBoostSetPointConcurrentOTG3.UseVisualStyleBackColor = True
        '
        'optBoostSetPointConcurrentOTG0
        '
        Me.optBoostSetPointConcurrentOTG0.AutoSize = True
        Me.optBoostSetPointConcurrentOTG0.ForeColor = System.Drawing.Color.Blue
        Me.optBoostSetPointConcurrentOTG0.HiddenInGUI = False
        Me.optBoostSetPointConcurrentOTG0.SettingIndex = 0
        Me.optBoostSetPointConcurrentOTG0.Location = New System.Drawing.Point(8, 30)
        Me.optBoostSetPointConcurrentOTG0.Name = "optBoostSetPointConcurrentOTG0"
        Me.optBoostSetPointConcurrentOTG0.NumOfBits = 0
        Me.optBoostSetPointConcurrentOTG0.PartFamilyList = Nothing
        Me.optBoostSetPointConcurrentOTG0.PartModule = Nothing
        Me.optBoostSetPointConcurrentOTG0.Register = 0
        Me.optBoostSetPointConcurrentOTG0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostSetPointConcurrentOTG0.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostSetPointConcurrentOTG0.Size = New System.Drawing.Size(32, 17)
        Me.optBoostSetPointConcurrentOTG0.StartingBit = 0
        Me.optBoostSetPointConcurrentOTG0.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostSetPointConcurrentOTG0.TabIndex = 11
        Me.optBoostSetPointConcurrentOTG0.TabStop = True
        Me.optBoostSetPointConcurrentOTG0.Tag = "100"
        Me.optBoostSetPointConcurrentOTG0.Text = "0"
        Me.optBoostSetPointConcurrentOTG0.UseVisualStyleBackColor = True
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.LightCyan
        Me.Label129.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label129.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.Location = New System.Drawing.Point(3, 3)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(225, 24)
        Me.Label129.TabIndex = 8
        Me.Label129.Text = "pnlBoostSetPointConcurrentOTG"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optBoostSetPointConcurrentOTG2
        '
        Me.optBoostSetPointConcurrentOTG2.AutoSize = True
        Me.optBoostSetPointConcurrentOTG2.ForeColor = System.Drawing.Color.Blue
        Me.optBoostSetPointConcurrentOTG2.HiddenInGUI = False
        Me.optBoostSetPointConcurrentOTG2.Location = New System.Drawing.Point(209, 51)
        Me.optBoostSetPointConcurrentOTG2.Name = "optBoostSetPointConcurrentOTG2"
        Me.optBoostSetPointConcurrentOTG2.NumOfBits = 0
        Me.optBoostSetPointConcurrentOTG2.PartFamilyList = Nothing
        Me.optBoostSetPointConcurrentOTG2.PartModule = Nothing
        Me.optBoostSetPointConcurrentOTG2.Register = 0
        Me.optBoostSetPointConcurrentOTG2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optBoostSetPointConcurrentOTG2.SettingType = clsBadgerMain.SettingType.Configuration
        Me.optBoostSetPointConcurrentOTG2.Size = New System.Drawing.Size(32, 17)
        Me.optBoostSetPointConcurrentOTG2.StartingBit = 0
        Me.optBoostSetPointConcurrentOTG2.SummitRegisterType = clsBadgerMain.SummitRegisterType.Configuration
        Me.optBoostSetPointConcurrentOTG2.TabIndex = 0
        Me.optBoostSetPointConcurrentOTG2.TabStop = True
        Me.optBoostSetPointConcurrentOTG2.Tag = "200"
        Me.optBoostSetPointConcurrentOTG2.Text = "2"
        Me.optBoostSetPointConcurrentOTG2.UseVisualStyleBackColor = True
        '
    End Sub

End Class
