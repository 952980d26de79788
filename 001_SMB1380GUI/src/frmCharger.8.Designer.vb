Partial Class frmCharger
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(471, 398)
        Me.TableLayoutPanel1.TabIndex = 243
        '
        'lblChargingCurrentSum5
        '
        Me.lblChargingCurrentSum5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChargingCurrentSum5.AutoSize = True
        Me.lblChargingCurrentSum5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargingCurrentSum5.ForeColor = System.Drawing.Color.Red
        Me.lblChargingCurrentSum5.Location = New System.Drawing.Point(337, 120)
        Me.lblChargingCurrentSum5.Name = "lblChargingCurrentSum5"
        Me.lblChargingCurrentSum5.Size = New System.Drawing.Size(131, 25)
        Me.lblChargingCurrentSum5.TabIndex = 252
        Me.lblChargingCurrentSum5.Text = "lblChargingCurrentSum5"
        Me.lblChargingCurrentSum5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStepChargingCurrentDelta1
        '
        Me.lblStepChargingCurrentDelta1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingCurrentDelta1.AutoSize = True
        Me.lblStepChargingCurrentDelta1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingCurrentDelta1.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingCurrentDelta1.Location = New System.Drawing.Point(61, 26)
        Me.lblStepChargingCurrentDelta1.Name = "lblStepChargingCurrentDelta1"
        Me.lblStepChargingCurrentDelta1.Size = New System.Drawing.Size(186, 13)
        Me.lblStepChargingCurrentDelta1.TabIndex = 225
        Me.lblStepChargingCurrentDelta1.Text = "cboStepChargingCurrentDelta1"
        '
        'lblChargingCurrentSum4
        '
        Me.lblChargingCurrentSum4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChargingCurrentSum4.AutoSize = True
        Me.lblChargingCurrentSum4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargingCurrentSum4.ForeColor = System.Drawing.Color.Red
        Me.lblChargingCurrentSum4.Location = New System.Drawing.Point(337, 95)
        Me.lblChargingCurrentSum4.Name = "lblChargingCurrentSum4"
        Me.lblChargingCurrentSum4.Size = New System.Drawing.Size(131, 25)
        Me.lblChargingCurrentSum4.TabIndex = 251
        Me.lblChargingCurrentSum4.Text = "lblChargingCurrentSum4"
        Me.lblChargingCurrentSum4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStepChargingCurrentDelta2
        '
        Me.lblStepChargingCurrentDelta2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingCurrentDelta2.AutoSize = True
        Me.lblStepChargingCurrentDelta2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingCurrentDelta2.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingCurrentDelta2.Location = New System.Drawing.Point(61, 51)
        Me.lblStepChargingCurrentDelta2.Name = "lblStepChargingCurrentDelta2"
        Me.lblStepChargingCurrentDelta2.Size = New System.Drawing.Size(186, 13)
        Me.lblStepChargingCurrentDelta2.TabIndex = 227
        Me.lblStepChargingCurrentDelta2.Text = "cboStepChargingCurrentDelta2"
        '
        'lblChargingCurrentSum3
        '
        Me.lblChargingCurrentSum3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChargingCurrentSum3.AutoSize = True
        Me.lblChargingCurrentSum3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargingCurrentSum3.ForeColor = System.Drawing.Color.Red
        Me.lblChargingCurrentSum3.Location = New System.Drawing.Point(337, 70)
        Me.lblChargingCurrentSum3.Name = "lblChargingCurrentSum3"
        Me.lblChargingCurrentSum3.Size = New System.Drawing.Size(131, 25)
        Me.lblChargingCurrentSum3.TabIndex = 250
        Me.lblChargingCurrentSum3.Text = "lblChargingCurrentSum3"
        Me.lblChargingCurrentSum3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboStepChargingVBATT_SOC_Threshold4
        '
        Me.cboStepChargingVBATT_SOC_Threshold4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingVBATT_SOC_Threshold4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingVBATT_SOC_Threshold4.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingVBATT_SOC_Threshold4.FormattingEnabled = True
        Me.cboStepChargingVBATT_SOC_Threshold4.HiddenInGUI = False
        Me.cboStepChargingVBATT_SOC_Threshold4.SettingIndex = 0
        Me.cboStepChargingVBATT_SOC_Threshold4.Location = New System.Drawing.Point(253, 373)
        Me.cboStepChargingVBATT_SOC_Threshold4.Name = "cboStepChargingVBATT_SOC_Threshold4"
        Me.cboStepChargingVBATT_SOC_Threshold4.NumOfBits = 0
        Me.cboStepChargingVBATT_SOC_Threshold4.PartFamilyList = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold4.PartModule = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold4.Register = CType(0, Long)
        Me.cboStepChargingVBATT_SOC_Threshold4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingVBATT_SOC_Threshold4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold4.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingVBATT_SOC_Threshold4.StartingBit = 0
        Me.cboStepChargingVBATT_SOC_Threshold4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold4.TabIndex = 222
        '
        'lblChargingCurrentSum2
        '
        Me.lblChargingCurrentSum2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChargingCurrentSum2.AutoSize = True
        Me.lblChargingCurrentSum2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargingCurrentSum2.ForeColor = System.Drawing.Color.Red
        Me.lblChargingCurrentSum2.Location = New System.Drawing.Point(337, 45)
        Me.lblChargingCurrentSum2.Name = "lblChargingCurrentSum2"
        Me.lblChargingCurrentSum2.Size = New System.Drawing.Size(131, 25)
        Me.lblChargingCurrentSum2.TabIndex = 249
        Me.lblChargingCurrentSum2.Text = "lblChargingCurrentSum1"
        Me.lblChargingCurrentSum2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStepChargingVBATT_SOC_Threshold4
        '
        Me.lblStepChargingVBATT_SOC_Threshold4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingVBATT_SOC_Threshold4.AutoSize = True
        Me.lblStepChargingVBATT_SOC_Threshold4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingVBATT_SOC_Threshold4.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingVBATT_SOC_Threshold4.Location = New System.Drawing.Point(9, 370)
        Me.lblStepChargingVBATT_SOC_Threshold4.Name = "lblStepChargingVBATT_SOC_Threshold4"
        Me.lblStepChargingVBATT_SOC_Threshold4.Size = New System.Drawing.Size(238, 25)
        Me.lblStepChargingVBATT_SOC_Threshold4.TabIndex = 223
        Me.lblStepChargingVBATT_SOC_Threshold4.Text = "cboStepChargingVBATT_SOC_Threshold4"
        '
        'lblChargingCurrentSum1
        '
        Me.lblChargingCurrentSum1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChargingCurrentSum1.AutoSize = True
        Me.lblChargingCurrentSum1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChargingCurrentSum1.ForeColor = System.Drawing.Color.Red
        Me.lblChargingCurrentSum1.Location = New System.Drawing.Point(337, 20)
        Me.lblChargingCurrentSum1.Name = "lblChargingCurrentSum1"
        Me.lblChargingCurrentSum1.Size = New System.Drawing.Size(131, 25)
        Me.lblChargingCurrentSum1.TabIndex = 248
        Me.lblChargingCurrentSum1.Text = "lblChargingCurrentSum1"
        Me.lblChargingCurrentSum1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboStepChargingVBATT_SOC_Threshold3
        '
        Me.cboStepChargingVBATT_SOC_Threshold3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingVBATT_SOC_Threshold3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingVBATT_SOC_Threshold3.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingVBATT_SOC_Threshold3.FormattingEnabled = True
        Me.cboStepChargingVBATT_SOC_Threshold3.HiddenInGUI = False
        Me.cboStepChargingVBATT_SOC_Threshold3.SettingIndex = 0
        Me.cboStepChargingVBATT_SOC_Threshold3.Location = New System.Drawing.Point(253, 348)
        Me.cboStepChargingVBATT_SOC_Threshold3.Name = "cboStepChargingVBATT_SOC_Threshold3"
        Me.cboStepChargingVBATT_SOC_Threshold3.NumOfBits = 0
        Me.cboStepChargingVBATT_SOC_Threshold3.PartFamilyList = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold3.PartModule = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold3.Register = CType(0, Long)
        Me.cboStepChargingVBATT_SOC_Threshold3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingVBATT_SOC_Threshold3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold3.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingVBATT_SOC_Threshold3.StartingBit = 0
        Me.cboStepChargingVBATT_SOC_Threshold3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold3.TabIndex = 220
        '
        'lblStepChargingFVDelta4
        '
        Me.lblStepChargingFVDelta4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingFVDelta4.AutoSize = True
        Me.lblStepChargingFVDelta4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingFVDelta4.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingFVDelta4.Location = New System.Drawing.Point(91, 251)
        Me.lblStepChargingFVDelta4.Name = "lblStepChargingFVDelta4"
        Me.lblStepChargingFVDelta4.Size = New System.Drawing.Size(156, 13)
        Me.lblStepChargingFVDelta4.TabIndex = 241
        Me.lblStepChargingFVDelta4.Text = "cboStepChargingFVDelta4"
        '
        'cboStepChargingVBATT_SOC_Threshold2
        '
        Me.cboStepChargingVBATT_SOC_Threshold2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingVBATT_SOC_Threshold2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingVBATT_SOC_Threshold2.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingVBATT_SOC_Threshold2.FormattingEnabled = True
        Me.cboStepChargingVBATT_SOC_Threshold2.HiddenInGUI = False
        Me.cboStepChargingVBATT_SOC_Threshold2.SettingIndex = 0
        Me.cboStepChargingVBATT_SOC_Threshold2.Location = New System.Drawing.Point(253, 323)
        Me.cboStepChargingVBATT_SOC_Threshold2.Name = "cboStepChargingVBATT_SOC_Threshold2"
        Me.cboStepChargingVBATT_SOC_Threshold2.NumOfBits = 0
        Me.cboStepChargingVBATT_SOC_Threshold2.PartFamilyList = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold2.PartModule = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold2.Register = CType(0, Long)
        Me.cboStepChargingVBATT_SOC_Threshold2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingVBATT_SOC_Threshold2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold2.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingVBATT_SOC_Threshold2.StartingBit = 0
        Me.cboStepChargingVBATT_SOC_Threshold2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold2.TabIndex = 218
        '
        'lblStepChargingVBATT_SOC_Threshold3
        '
        Me.lblStepChargingVBATT_SOC_Threshold3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingVBATT_SOC_Threshold3.AutoSize = True
        Me.lblStepChargingVBATT_SOC_Threshold3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingVBATT_SOC_Threshold3.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingVBATT_SOC_Threshold3.Location = New System.Drawing.Point(9, 345)
        Me.lblStepChargingVBATT_SOC_Threshold3.Name = "lblStepChargingVBATT_SOC_Threshold3"
        Me.lblStepChargingVBATT_SOC_Threshold3.Size = New System.Drawing.Size(238, 25)
        Me.lblStepChargingVBATT_SOC_Threshold3.TabIndex = 221
        Me.lblStepChargingVBATT_SOC_Threshold3.Text = "cboStepChargingVBATT_SOC_Threshold3"
        '
        'cboStepChargingVBATT_SOC_Threshold1
        '
        Me.cboStepChargingVBATT_SOC_Threshold1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingVBATT_SOC_Threshold1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingVBATT_SOC_Threshold1.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingVBATT_SOC_Threshold1.FormattingEnabled = True
        Me.cboStepChargingVBATT_SOC_Threshold1.HiddenInGUI = False
        Me.cboStepChargingVBATT_SOC_Threshold1.SettingIndex = 0
        Me.cboStepChargingVBATT_SOC_Threshold1.Location = New System.Drawing.Point(253, 298)
        Me.cboStepChargingVBATT_SOC_Threshold1.Name = "cboStepChargingVBATT_SOC_Threshold1"
        Me.cboStepChargingVBATT_SOC_Threshold1.NumOfBits = 0
        Me.cboStepChargingVBATT_SOC_Threshold1.PartFamilyList = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold1.PartModule = Nothing
        Me.cboStepChargingVBATT_SOC_Threshold1.Register = CType(0, Long)
        Me.cboStepChargingVBATT_SOC_Threshold1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingVBATT_SOC_Threshold1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold1.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingVBATT_SOC_Threshold1.StartingBit = 0
        Me.cboStepChargingVBATT_SOC_Threshold1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingVBATT_SOC_Threshold1.TabIndex = 216
        '
        'lblStepChargingCurrentDelta3
        '
        Me.lblStepChargingCurrentDelta3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingCurrentDelta3.AutoSize = True
        Me.lblStepChargingCurrentDelta3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingCurrentDelta3.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingCurrentDelta3.Location = New System.Drawing.Point(61, 76)
        Me.lblStepChargingCurrentDelta3.Name = "lblStepChargingCurrentDelta3"
        Me.lblStepChargingCurrentDelta3.Size = New System.Drawing.Size(186, 13)
        Me.lblStepChargingCurrentDelta3.TabIndex = 229
        Me.lblStepChargingCurrentDelta3.Text = "cboStepChargingCurrentDelta3"
        '
        'lblStepChargingVBATT_SOC_Threshold2
        '
        Me.lblStepChargingVBATT_SOC_Threshold2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingVBATT_SOC_Threshold2.AutoSize = True
        Me.lblStepChargingVBATT_SOC_Threshold2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingVBATT_SOC_Threshold2.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingVBATT_SOC_Threshold2.Location = New System.Drawing.Point(9, 320)
        Me.lblStepChargingVBATT_SOC_Threshold2.Name = "lblStepChargingVBATT_SOC_Threshold2"
        Me.lblStepChargingVBATT_SOC_Threshold2.Size = New System.Drawing.Size(238, 25)
        Me.lblStepChargingVBATT_SOC_Threshold2.TabIndex = 219
        Me.lblStepChargingVBATT_SOC_Threshold2.Text = "cboStepChargingVBATT_SOC_Threshold2"
        '
        'lblStepChargingFVDelta3
        '
        Me.lblStepChargingFVDelta3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingFVDelta3.AutoSize = True
        Me.lblStepChargingFVDelta3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingFVDelta3.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingFVDelta3.Location = New System.Drawing.Point(91, 226)
        Me.lblStepChargingFVDelta3.Name = "lblStepChargingFVDelta3"
        Me.lblStepChargingFVDelta3.Size = New System.Drawing.Size(156, 13)
        Me.lblStepChargingFVDelta3.TabIndex = 239
        Me.lblStepChargingFVDelta3.Text = "cboStepChargingFVDelta3"
        '
        'lblStepChargingVBATT_SOC_Threshold1
        '
        Me.lblStepChargingVBATT_SOC_Threshold1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingVBATT_SOC_Threshold1.AutoSize = True
        Me.lblStepChargingVBATT_SOC_Threshold1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingVBATT_SOC_Threshold1.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingVBATT_SOC_Threshold1.Location = New System.Drawing.Point(9, 295)
        Me.lblStepChargingVBATT_SOC_Threshold1.Name = "lblStepChargingVBATT_SOC_Threshold1"
        Me.lblStepChargingVBATT_SOC_Threshold1.Size = New System.Drawing.Size(238, 25)
        Me.lblStepChargingVBATT_SOC_Threshold1.TabIndex = 217
        Me.lblStepChargingVBATT_SOC_Threshold1.Text = "cboStepChargingVBATT_SOC_Threshold1"
        '
        'lblStepChargingCurrentDelta4
        '
        Me.lblStepChargingCurrentDelta4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingCurrentDelta4.AutoSize = True
        Me.lblStepChargingCurrentDelta4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingCurrentDelta4.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingCurrentDelta4.Location = New System.Drawing.Point(61, 101)
        Me.lblStepChargingCurrentDelta4.Name = "lblStepChargingCurrentDelta4"
        Me.lblStepChargingCurrentDelta4.Size = New System.Drawing.Size(186, 13)
        Me.lblStepChargingCurrentDelta4.TabIndex = 231
        Me.lblStepChargingCurrentDelta4.Text = "cboStepChargingCurrentDelta4"
        '
        'cboStepChargingFVDelta4
        '
        Me.cboStepChargingFVDelta4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingFVDelta4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingFVDelta4.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingFVDelta4.FormattingEnabled = True
        Me.cboStepChargingFVDelta4.HiddenInGUI = False
        Me.cboStepChargingFVDelta4.SettingIndex = 0
        Me.cboStepChargingFVDelta4.Location = New System.Drawing.Point(253, 248)
        Me.cboStepChargingFVDelta4.Name = "cboStepChargingFVDelta4"
        Me.cboStepChargingFVDelta4.NumOfBits = 0
        Me.cboStepChargingFVDelta4.PartFamilyList = Nothing
        Me.cboStepChargingFVDelta4.PartModule = Nothing
        Me.cboStepChargingFVDelta4.Register = CType(0, Long)
        Me.cboStepChargingFVDelta4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingFVDelta4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingFVDelta4.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingFVDelta4.StartingBit = 0
        Me.cboStepChargingFVDelta4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingFVDelta4.TabIndex = 240
        '
        'lblStepChargingFVDelta2
        '
        Me.lblStepChargingFVDelta2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingFVDelta2.AutoSize = True
        Me.lblStepChargingFVDelta2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingFVDelta2.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingFVDelta2.Location = New System.Drawing.Point(91, 201)
        Me.lblStepChargingFVDelta2.Name = "lblStepChargingFVDelta2"
        Me.lblStepChargingFVDelta2.Size = New System.Drawing.Size(156, 13)
        Me.lblStepChargingFVDelta2.TabIndex = 237
        Me.lblStepChargingFVDelta2.Text = "cboStepChargingFVDelta2"
        '
        'cboStepChargingFVDelta3
        '
        Me.cboStepChargingFVDelta3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingFVDelta3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingFVDelta3.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingFVDelta3.FormattingEnabled = True
        Me.cboStepChargingFVDelta3.HiddenInGUI = False
        Me.cboStepChargingFVDelta3.SettingIndex = 0
        Me.cboStepChargingFVDelta3.Location = New System.Drawing.Point(253, 223)
        Me.cboStepChargingFVDelta3.Name = "cboStepChargingFVDelta3"
        Me.cboStepChargingFVDelta3.NumOfBits = 0
        Me.cboStepChargingFVDelta3.PartFamilyList = Nothing
        Me.cboStepChargingFVDelta3.PartModule = Nothing
        Me.cboStepChargingFVDelta3.Register = CType(0, Long)
        Me.cboStepChargingFVDelta3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingFVDelta3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingFVDelta3.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingFVDelta3.StartingBit = 0
        Me.cboStepChargingFVDelta3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingFVDelta3.TabIndex = 238
        '
        'lblStepChargingCurrentDelta5
        '
        Me.lblStepChargingCurrentDelta5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingCurrentDelta5.AutoSize = True
        Me.lblStepChargingCurrentDelta5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingCurrentDelta5.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingCurrentDelta5.Location = New System.Drawing.Point(61, 126)
        Me.lblStepChargingCurrentDelta5.Name = "lblStepChargingCurrentDelta5"
        Me.lblStepChargingCurrentDelta5.Size = New System.Drawing.Size(186, 13)
        Me.lblStepChargingCurrentDelta5.TabIndex = 233
        Me.lblStepChargingCurrentDelta5.Text = "cboStepChargingCurrentDelta5"
        '
        'cboStepChargingFVDelta2
        '
        Me.cboStepChargingFVDelta2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingFVDelta2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingFVDelta2.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingFVDelta2.FormattingEnabled = True
        Me.cboStepChargingFVDelta2.HiddenInGUI = False
        Me.cboStepChargingFVDelta2.SettingIndex = 0
        Me.cboStepChargingFVDelta2.Location = New System.Drawing.Point(253, 198)
        Me.cboStepChargingFVDelta2.Name = "cboStepChargingFVDelta2"
        Me.cboStepChargingFVDelta2.NumOfBits = 0
        Me.cboStepChargingFVDelta2.PartFamilyList = Nothing
        Me.cboStepChargingFVDelta2.PartModule = Nothing
        Me.cboStepChargingFVDelta2.Register = CType(0, Long)
        Me.cboStepChargingFVDelta2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingFVDelta2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingFVDelta2.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingFVDelta2.StartingBit = 0
        Me.cboStepChargingFVDelta2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingFVDelta2.TabIndex = 236
        '
        'lblStepChargingFVDelta1
        '
        Me.lblStepChargingFVDelta1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblStepChargingFVDelta1.AutoSize = True
        Me.lblStepChargingFVDelta1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepChargingFVDelta1.ForeColor = System.Drawing.Color.Blue
        Me.lblStepChargingFVDelta1.Location = New System.Drawing.Point(91, 176)
        Me.lblStepChargingFVDelta1.Name = "lblStepChargingFVDelta1"
        Me.lblStepChargingFVDelta1.Size = New System.Drawing.Size(156, 13)
        Me.lblStepChargingFVDelta1.TabIndex = 235
        Me.lblStepChargingFVDelta1.Text = "cboStepChargingFVDelta1"
        '
        'cboStepChargingFVDelta1
        '
        Me.cboStepChargingFVDelta1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingFVDelta1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingFVDelta1.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingFVDelta1.FormattingEnabled = True
        Me.cboStepChargingFVDelta1.HiddenInGUI = False
        Me.cboStepChargingFVDelta1.SettingIndex = 0
        Me.cboStepChargingFVDelta1.Location = New System.Drawing.Point(253, 173)
        Me.cboStepChargingFVDelta1.Name = "cboStepChargingFVDelta1"
        Me.cboStepChargingFVDelta1.NumOfBits = 0
        Me.cboStepChargingFVDelta1.PartFamilyList = Nothing
        Me.cboStepChargingFVDelta1.PartModule = Nothing
        Me.cboStepChargingFVDelta1.Register = CType(0, Long)
        Me.cboStepChargingFVDelta1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingFVDelta1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingFVDelta1.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingFVDelta1.StartingBit = 0
        Me.cboStepChargingFVDelta1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingFVDelta1.TabIndex = 234
        '
        'cboStepChargingCurrentDelta1
        '
        Me.cboStepChargingCurrentDelta1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingCurrentDelta1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingCurrentDelta1.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingCurrentDelta1.FormattingEnabled = True
        Me.cboStepChargingCurrentDelta1.HiddenInGUI = False
        Me.cboStepChargingCurrentDelta1.SettingIndex = 0
        Me.cboStepChargingCurrentDelta1.Location = New System.Drawing.Point(253, 23)
        Me.cboStepChargingCurrentDelta1.Name = "cboStepChargingCurrentDelta1"
        Me.cboStepChargingCurrentDelta1.NumOfBits = 0
        Me.cboStepChargingCurrentDelta1.PartFamilyList = Nothing
        Me.cboStepChargingCurrentDelta1.PartModule = Nothing
        Me.cboStepChargingCurrentDelta1.Register = CType(0, Long)
        Me.cboStepChargingCurrentDelta1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingCurrentDelta1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingCurrentDelta1.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingCurrentDelta1.StartingBit = 0
        Me.cboStepChargingCurrentDelta1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingCurrentDelta1.TabIndex = 224
        '
        'cboStepChargingCurrentDelta2
        '
        Me.cboStepChargingCurrentDelta2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingCurrentDelta2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingCurrentDelta2.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingCurrentDelta2.FormattingEnabled = True
        Me.cboStepChargingCurrentDelta2.HiddenInGUI = False
        Me.cboStepChargingCurrentDelta2.SettingIndex = 0
        Me.cboStepChargingCurrentDelta2.Location = New System.Drawing.Point(253, 48)
        Me.cboStepChargingCurrentDelta2.Name = "cboStepChargingCurrentDelta2"
        Me.cboStepChargingCurrentDelta2.NumOfBits = 0
        Me.cboStepChargingCurrentDelta2.PartFamilyList = Nothing
        Me.cboStepChargingCurrentDelta2.PartModule = Nothing
        Me.cboStepChargingCurrentDelta2.Register = CType(0, Long)
        Me.cboStepChargingCurrentDelta2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingCurrentDelta2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingCurrentDelta2.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingCurrentDelta2.StartingBit = 0
        Me.cboStepChargingCurrentDelta2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingCurrentDelta2.TabIndex = 226
        '
        'cboStepChargingCurrentDelta3
        '
        Me.cboStepChargingCurrentDelta3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingCurrentDelta3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingCurrentDelta3.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingCurrentDelta3.FormattingEnabled = True
        Me.cboStepChargingCurrentDelta3.HiddenInGUI = False
        Me.cboStepChargingCurrentDelta3.SettingIndex = 0
        Me.cboStepChargingCurrentDelta3.Location = New System.Drawing.Point(253, 73)
        Me.cboStepChargingCurrentDelta3.Name = "cboStepChargingCurrentDelta3"
        Me.cboStepChargingCurrentDelta3.NumOfBits = 0
        Me.cboStepChargingCurrentDelta3.PartFamilyList = Nothing
        Me.cboStepChargingCurrentDelta3.PartModule = Nothing
        Me.cboStepChargingCurrentDelta3.Register = CType(0, Long)
        Me.cboStepChargingCurrentDelta3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingCurrentDelta3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingCurrentDelta3.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingCurrentDelta3.StartingBit = 0
        Me.cboStepChargingCurrentDelta3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingCurrentDelta3.TabIndex = 228
        '
        'cboStepChargingCurrentDelta4
        '
        Me.cboStepChargingCurrentDelta4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingCurrentDelta4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingCurrentDelta4.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingCurrentDelta4.FormattingEnabled = True
        Me.cboStepChargingCurrentDelta4.HiddenInGUI = False
        Me.cboStepChargingCurrentDelta4.SettingIndex = 0
        Me.cboStepChargingCurrentDelta4.Location = New System.Drawing.Point(253, 98)
        Me.cboStepChargingCurrentDelta4.Name = "cboStepChargingCurrentDelta4"
        Me.cboStepChargingCurrentDelta4.NumOfBits = 0
        Me.cboStepChargingCurrentDelta4.PartFamilyList = Nothing
        Me.cboStepChargingCurrentDelta4.PartModule = Nothing
        Me.cboStepChargingCurrentDelta4.Register = CType(0, Long)
        Me.cboStepChargingCurrentDelta4.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingCurrentDelta4.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingCurrentDelta4.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingCurrentDelta4.StartingBit = 0
        Me.cboStepChargingCurrentDelta4.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingCurrentDelta4.TabIndex = 230
        '
        'cboStepChargingCurrentDelta5
        '
        Me.cboStepChargingCurrentDelta5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStepChargingCurrentDelta5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboStepChargingCurrentDelta5.ForeColor = System.Drawing.Color.Blue
        Me.cboStepChargingCurrentDelta5.FormattingEnabled = True
        Me.cboStepChargingCurrentDelta5.HiddenInGUI = False
        Me.cboStepChargingCurrentDelta5.SettingIndex = 0
        Me.cboStepChargingCurrentDelta5.Location = New System.Drawing.Point(253, 123)
        Me.cboStepChargingCurrentDelta5.Name = "cboStepChargingCurrentDelta5"
        Me.cboStepChargingCurrentDelta5.NumOfBits = 0
        Me.cboStepChargingCurrentDelta5.PartFamilyList = Nothing
        Me.cboStepChargingCurrentDelta5.PartModule = Nothing
        Me.cboStepChargingCurrentDelta5.Register = CType(0, Long)
        Me.cboStepChargingCurrentDelta5.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.cboStepChargingCurrentDelta5.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.cboStepChargingCurrentDelta5.Size = New System.Drawing.Size(74, 21)
        Me.cboStepChargingCurrentDelta5.StartingBit = 0
        Me.cboStepChargingCurrentDelta5.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.cboStepChargingCurrentDelta5.TabIndex = 232
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(390, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 13)
        Me.Label18.TabIndex = 253
        Me.Label18.Text = "FCC + Delta"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkStepChargingEnable
        '
        Me.chkStepChargingEnable.AutoSize = True
        Me.chkStepChargingEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStepChargingEnable.ForeColor = System.Drawing.Color.Blue
        Me.chkStepChargingEnable.HiddenInGUI = False
        Me.chkStepChargingEnable.SettingIndex = 0
        Me.chkStepChargingEnable.InversePolarity = False
        Me.chkStepChargingEnable.Location = New System.Drawing.Point(12, 15)
        Me.chkStepChargingEnable.Name = "chkStepChargingEnable"
        Me.chkStepChargingEnable.NumOfBits = 0
        Me.chkStepChargingEnable.PartFamilyList = Nothing
        Me.chkStepChargingEnable.PartModule = Nothing
        Me.chkStepChargingEnable.Register = CType(0, Long)
        Me.chkStepChargingEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkStepChargingEnable.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.chkStepChargingEnable.Size = New System.Drawing.Size(162, 17)
        Me.chkStepChargingEnable.StartingBit = 0
        Me.chkStepChargingEnable.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.chkStepChargingEnable.TabIndex = 242
        Me.chkStepChargingEnable.Text = "chkStepChargingEnable"
        Me.chkStepChargingEnable.UseVisualStyleBackColor = True
        '
        'pnlStepChargingUpdateRequestTimeout
        '
        Me.pnlStepChargingUpdateRequestTimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStepChargingUpdateRequestTimeout.Controls.Add(Me.optStepChargingUpdateRequestTimeout0)
        Me.pnlStepChargingUpdateRequestTimeout.Controls.Add(Me.optStepChargingUpdateRequestTimeout3)
        Me.pnlStepChargingUpdateRequestTimeout.Controls.Add(Me.Label248)
        Me.pnlStepChargingUpdateRequestTimeout.Controls.Add(Me.optStepChargingUpdateRequestTimeout2)
        Me.pnlStepChargingUpdateRequestTimeout.Controls.Add(Me.optStepChargingUpdateRequestTimeout1)
        Me.pnlStepChargingUpdateRequestTimeout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlStepChargingUpdateRequestTimeout.HiddenInGUI = False
        Me.pnlStepChargingUpdateRequestTimeout.Location = New System.Drawing.Point(12, 297)
        Me.pnlStepChargingUpdateRequestTimeout.Name = "pnlStepChargingUpdateRequestTimeout"
        Me.pnlStepChargingUpdateRequestTimeout.NumOfBits = 0
        Me.pnlStepChargingUpdateRequestTimeout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlStepChargingUpdateRequestTimeout.PartFamilyList = Nothing
        Me.pnlStepChargingUpdateRequestTimeout.PartModule = Nothing
        Me.pnlStepChargingUpdateRequestTimeout.Register = CType(0, Long)
        Me.pnlStepChargingUpdateRequestTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlStepChargingUpdateRequestTimeout.SettingIndex = 0
        Me.pnlStepChargingUpdateRequestTimeout.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlStepChargingUpdateRequestTimeout.Size = New System.Drawing.Size(268, 78)
        Me.pnlStepChargingUpdateRequestTimeout.StartingBit = 0
        Me.pnlStepChargingUpdateRequestTimeout.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlStepChargingUpdateRequestTimeout.TabIndex = 214
        '
        'optStepChargingUpdateRequestTimeout0
        '
        Me.optStepChargingUpdateRequestTimeout0.AutoSize = True
        Me.optStepChargingUpdateRequestTimeout0.ForeColor = System.Drawing.Color.Blue
        Me.optStepChargingUpdateRequestTimeout0.HiddenInGUI = False
        Me.optStepChargingUpdateRequestTimeout0.SettingIndex = 0
        Me.optStepChargingUpdateRequestTimeout0.Location = New System.Drawing.Point(8, 30)
        Me.optStepChargingUpdateRequestTimeout0.Name = "optStepChargingUpdateRequestTimeout0"
        Me.optStepChargingUpdateRequestTimeout0.NumOfBits = 0
        Me.optStepChargingUpdateRequestTimeout0.PartFamilyList = Nothing
        Me.optStepChargingUpdateRequestTimeout0.PartModule = Nothing
        Me.optStepChargingUpdateRequestTimeout0.Register = CType(0, Long)
        Me.optStepChargingUpdateRequestTimeout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optStepChargingUpdateRequestTimeout0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optStepChargingUpdateRequestTimeout0.Size = New System.Drawing.Size(32, 17)
        Me.optStepChargingUpdateRequestTimeout0.StartingBit = 0
        Me.optStepChargingUpdateRequestTimeout0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optStepChargingUpdateRequestTimeout0.TabIndex = 11
        Me.optStepChargingUpdateRequestTimeout0.TabStop = True
        Me.optStepChargingUpdateRequestTimeout0.Tag = "100"
        Me.optStepChargingUpdateRequestTimeout0.Text = "0"
        Me.optStepChargingUpdateRequestTimeout0.UseVisualStyleBackColor = True
        '
        'optStepChargingUpdateRequestTimeout3
        '
        Me.optStepChargingUpdateRequestTimeout3.AutoSize = True
        Me.optStepChargingUpdateRequestTimeout3.ForeColor = System.Drawing.Color.Blue
        Me.optStepChargingUpdateRequestTimeout3.HiddenInGUI = False
        Me.optStepChargingUpdateRequestTimeout3.SettingIndex = 0
        Me.optStepChargingUpdateRequestTimeout3.Location = New System.Drawing.Point(152, 53)
        Me.optStepChargingUpdateRequestTimeout3.Name = "optStepChargingUpdateRequestTimeout3"
        Me.optStepChargingUpdateRequestTimeout3.NumOfBits = 0
        Me.optStepChargingUpdateRequestTimeout3.PartFamilyList = Nothing
        Me.optStepChargingUpdateRequestTimeout3.PartModule = Nothing
        Me.optStepChargingUpdateRequestTimeout3.Register = CType(0, Long)
        Me.optStepChargingUpdateRequestTimeout3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optStepChargingUpdateRequestTimeout3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optStepChargingUpdateRequestTimeout3.Size = New System.Drawing.Size(32, 17)
        Me.optStepChargingUpdateRequestTimeout3.StartingBit = 0
        Me.optStepChargingUpdateRequestTimeout3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optStepChargingUpdateRequestTimeout3.TabIndex = 2
        Me.optStepChargingUpdateRequestTimeout3.TabStop = True
        Me.optStepChargingUpdateRequestTimeout3.Tag = "400"
        Me.optStepChargingUpdateRequestTimeout3.Text = "3"
        Me.optStepChargingUpdateRequestTimeout3.UseVisualStyleBackColor = True
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.LightCyan
        Me.Label248.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label248.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Blue
        Me.Label248.Location = New System.Drawing.Point(3, 3)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(260, 24)
        Me.Label248.TabIndex = 8
        Me.Label248.Text = "optStepChargingUpdateRequestTimeout0"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optStepChargingUpdateRequestTimeout2
        '
        Me.optStepChargingUpdateRequestTimeout2.AutoSize = True
        Me.optStepChargingUpdateRequestTimeout2.ForeColor = System.Drawing.Color.Blue
        Me.optStepChargingUpdateRequestTimeout2.HiddenInGUI = False
        Me.optStepChargingUpdateRequestTimeout2.SettingIndex = 0
        Me.optStepChargingUpdateRequestTimeout2.Location = New System.Drawing.Point(152, 30)
        Me.optStepChargingUpdateRequestTimeout2.Name = "optStepChargingUpdateRequestTimeout2"
        Me.optStepChargingUpdateRequestTimeout2.NumOfBits = 0
        Me.optStepChargingUpdateRequestTimeout2.PartFamilyList = Nothing
        Me.optStepChargingUpdateRequestTimeout2.PartModule = Nothing
        Me.optStepChargingUpdateRequestTimeout2.Register = CType(0, Long)
        Me.optStepChargingUpdateRequestTimeout2.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optStepChargingUpdateRequestTimeout2.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optStepChargingUpdateRequestTimeout2.Size = New System.Drawing.Size(32, 17)
        Me.optStepChargingUpdateRequestTimeout2.StartingBit = 0
        Me.optStepChargingUpdateRequestTimeout2.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optStepChargingUpdateRequestTimeout2.TabIndex = 1
        Me.optStepChargingUpdateRequestTimeout2.TabStop = True
        Me.optStepChargingUpdateRequestTimeout2.Tag = "300"
        Me.optStepChargingUpdateRequestTimeout2.Text = "2"
        Me.optStepChargingUpdateRequestTimeout2.UseVisualStyleBackColor = True
        '
        'optStepChargingUpdateRequestTimeout1
        '
        Me.optStepChargingUpdateRequestTimeout1.AutoSize = True
        Me.optStepChargingUpdateRequestTimeout1.ForeColor = System.Drawing.Color.Blue
        Me.optStepChargingUpdateRequestTimeout1.HiddenInGUI = False
        Me.optStepChargingUpdateRequestTimeout1.SettingIndex = 0
        Me.optStepChargingUpdateRequestTimeout1.Location = New System.Drawing.Point(8, 53)
        Me.optStepChargingUpdateRequestTimeout1.Name = "optStepChargingUpdateRequestTimeout1"
        Me.optStepChargingUpdateRequestTimeout1.NumOfBits = 0
        Me.optStepChargingUpdateRequestTimeout1.PartFamilyList = Nothing
        Me.optStepChargingUpdateRequestTimeout1.PartModule = Nothing
        Me.optStepChargingUpdateRequestTimeout1.Register = CType(0, Long)
        Me.optStepChargingUpdateRequestTimeout1.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optStepChargingUpdateRequestTimeout1.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optStepChargingUpdateRequestTimeout1.Size = New System.Drawing.Size(32, 17)
        Me.optStepChargingUpdateRequestTimeout1.StartingBit = 0
        Me.optStepChargingUpdateRequestTimeout1.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optStepChargingUpdateRequestTimeout1.TabIndex = 0
        Me.optStepChargingUpdateRequestTimeout1.TabStop = True
        Me.optStepChargingUpdateRequestTimeout1.Tag = "200"
        Me.optStepChargingUpdateRequestTimeout1.Text = "1"
        Me.optStepChargingUpdateRequestTimeout1.UseVisualStyleBackColor = True
        '
        'pnlStepChargingUpdateFailTimeout
        '
        Me.pnlStepChargingUpdateFailTimeout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStepChargingUpdateFailTimeout.Controls.Add(Me.optStepChargingUpdateFailTimeout0)
        Me.pnlStepChargingUpdateFailTimeout.Controls.Add(Me.optStepChargingUpdateFailTimeout3)
        Me.pnlStepChargingUpdateFailTimeout.Controls.Add(Me.Label247)
        Me.pnlStepChargingUpdateFailTimeout.Controls.Add(Me.optStepChargingUpdateFailTimeout2)
        Me.pnlStepChargingUpdateFailTimeout.Controls.Add(Me.optStepChargingUpdateFailTimeout1)
        Me.pnlStepChargingUpdateFailTimeout.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlStepChargingUpdateFailTimeout.HiddenInGUI = False
        Me.pnlStepChargingUpdateFailTimeout.Location = New System.Drawing.Point(12, 391)
        Me.pnlStepChargingUpdateFailTimeout.Name = "pnlStepChargingUpdateFailTimeout"
        Me.pnlStepChargingUpdateFailTimeout.NumOfBits = 0
        Me.pnlStepChargingUpdateFailTimeout.Padding = New System.Windows.Forms.Padding(3)
        Me.pnlStepChargingUpdateFailTimeout.PartFamilyList = Nothing
        Me.pnlStepChargingUpdateFailTimeout.PartModule = Nothing
        Me.pnlStepChargingUpdateFailTimeout.Register = CType(0, Long)
        Me.pnlStepChargingUpdateFailTimeout.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlStepChargingUpdateFailTimeout.SettingIndex = 0
        Me.pnlStepChargingUpdateFailTimeout.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.pnlStepChargingUpdateFailTimeout.Size = New System.Drawing.Size(268, 80)
        Me.pnlStepChargingUpdateFailTimeout.StartingBit = 0
        Me.pnlStepChargingUpdateFailTimeout.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.pnlStepChargingUpdateFailTimeout.TabIndex = 213
        '
        'optStepChargingUpdateFailTimeout0
        '
        Me.optStepChargingUpdateFailTimeout0.AutoSize = True
        Me.optStepChargingUpdateFailTimeout0.ForeColor = System.Drawing.Color.Blue
        Me.optStepChargingUpdateFailTimeout0.HiddenInGUI = False
        Me.optStepChargingUpdateFailTimeout0.SettingIndex = 0
        Me.optStepChargingUpdateFailTimeout0.Location = New System.Drawing.Point(8, 30)
        Me.optStepChargingUpdateFailTimeout0.Name = "optStepChargingUpdateFailTimeout0"
        Me.optStepChargingUpdateFailTimeout0.NumOfBits = 0
        Me.optStepChargingUpdateFailTimeout0.PartFamilyList = Nothing
        Me.optStepChargingUpdateFailTimeout0.PartModule = Nothing
        Me.optStepChargingUpdateFailTimeout0.Register = CType(0, Long)
        Me.optStepChargingUpdateFailTimeout0.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optStepChargingUpdateFailTimeout0.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optStepChargingUpdateFailTimeout0.Size = New System.Drawing.Size(32, 17)
        Me.optStepChargingUpdateFailTimeout0.StartingBit = 0
        Me.optStepChargingUpdateFailTimeout0.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optStepChargingUpdateFailTimeout0.TabIndex = 11
        Me.optStepChargingUpdateFailTimeout0.TabStop = True
        Me.optStepChargingUpdateFailTimeout0.Tag = "100"
        Me.optStepChargingUpdateFailTimeout0.Text = "0"
        Me.optStepChargingUpdateFailTimeout0.UseVisualStyleBackColor = True
        '
        'optStepChargingUpdateFailTimeout3
        '
        Me.optStepChargingUpdateFailTimeout3.AutoSize = True
        Me.optStepChargingUpdateFailTimeout3.ForeColor = System.Drawing.Color.Blue
        Me.optStepChargingUpdateFailTimeout3.HiddenInGUI = False
        Me.optStepChargingUpdateFailTimeout3.SettingIndex = 0
        Me.optStepChargingUpdateFailTimeout3.Location = New System.Drawing.Point(152, 53)
        Me.optStepChargingUpdateFailTimeout3.Name = "optStepChargingUpdateFailTimeout3"
        Me.optStepChargingUpdateFailTimeout3.NumOfBits = 0
        Me.optStepChargingUpdateFailTimeout3.PartFamilyList = Nothing
        Me.optStepChargingUpdateFailTimeout3.PartModule = Nothing
        Me.optStepChargingUpdateFailTimeout3.Register = CType(0, Long)
        Me.optStepChargingUpdateFailTimeout3.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optStepChargingUpdateFailTimeout3.SettingType = SMB1380GUI.clsBadgerMain.SettingType.Configuration
        Me.optStepChargingUpdateFailTimeout3.Size = New System.Drawing.Size(32, 17)
        Me.optStepChargingUpdateFailTimeout3.StartingBit = 0
        Me.optStepChargingUpdateFailTimeout3.SummitRegisterType = SMB1380GUI.clsBadgerMain.SummitRegisterType.Configuration
        Me.optStepChargingUpdateFailTimeout3.TabIndex = 2
        Me.optStepChargingUpdateFailTimeout3.TabStop = True
        Me.optStepChargingUpdateFailTimeout3.Tag = "400"
        Me.optStepChargingUpdateFailTimeout3.Text = "3"
        Me.optStepChargingUpdateFailTimeout3.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.LightCyan
    End Sub

End Class
