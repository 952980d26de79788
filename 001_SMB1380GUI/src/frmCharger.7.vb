Option Strict On

Imports SMB1380GUI.clsBadgerMain

Partial Public Class frmCharger
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart52()
        Me.chkCommandClearShutdownLatch.Location = New System.Drawing.Point(18, 55)
        Me.chkCommandClearShutdownLatch.Name = "chkCommandClearShutdownLatch"
        Me.chkCommandClearShutdownLatch.NumOfBits = 0
        Me.chkCommandClearShutdownLatch.PartFamilyList = Nothing
        Me.chkCommandClearShutdownLatch.PartModule = Nothing
        Me.chkCommandClearShutdownLatch.Register = CType(0UL, Long)
        Me.chkCommandClearShutdownLatch.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandClearShutdownLatch.SettingType = SettingType.Configuration
        Me.chkCommandClearShutdownLatch.Size = New System.Drawing.Size(151, 17)
        Me.chkCommandClearShutdownLatch.StartingBit = 0
        Me.chkCommandClearShutdownLatch.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandClearShutdownLatch.TabIndex = 14
        Me.chkCommandClearShutdownLatch.Text = "Clear Shutdown Latch"
        Me.chkCommandClearShutdownLatch.UseVisualStyleBackColor = True
        '
        'chkCommandDCINCmdSD
        '
        Me.chkCommandDCINCmdSD.AutoSize = True
        Me.chkCommandDCINCmdSD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandDCINCmdSD.HiddenInGUI = False
        Me.chkCommandDCINCmdSD.SettingIndex = 0
        Me.chkCommandDCINCmdSD.InversePolarity = False
        Me.chkCommandDCINCmdSD.Location = New System.Drawing.Point(18, 34)
        Me.chkCommandDCINCmdSD.Name = "chkCommandDCINCmdSD"
        Me.chkCommandDCINCmdSD.NumOfBits = 0
        Me.chkCommandDCINCmdSD.PartFamilyList = Nothing
        Me.chkCommandDCINCmdSD.PartModule = Nothing
        Me.chkCommandDCINCmdSD.Register = CType(0UL, Long)
        Me.chkCommandDCINCmdSD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandDCINCmdSD.SettingType = SettingType.Configuration
        Me.chkCommandDCINCmdSD.Size = New System.Drawing.Size(101, 17)
        Me.chkCommandDCINCmdSD.StartingBit = 0
        Me.chkCommandDCINCmdSD.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandDCINCmdSD.TabIndex = 10
        Me.chkCommandDCINCmdSD.Text = "DCINCmdSD"
        Me.chkCommandDCINCmdSD.UseVisualStyleBackColor = True
        '
        'pnlCommand3
        '
        Me.pnlCommand3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCommand3.Controls.Add(Me.chkIDLE_Command)
        Me.pnlCommand3.Controls.Add(Me.chkSINGLE_DECREMENT_Command)
        Me.pnlCommand3.Controls.Add(Me.chkSINGLE_INCREMENT_Command)
        Me.pnlCommand3.Controls.Add(Me.cmd1343)
        Me.pnlCommand3.Controls.Add(Me.chkTRIGGER_AICL_Command)
        Me.pnlCommand3.Controls.Add(Me.chkFORCE_12V_Command)
        Me.pnlCommand3.Controls.Add(Me.chkFORCE_9V_Command)
        Me.pnlCommand3.Controls.Add(Me.chkFORCE_5V_Command)
        Me.pnlCommand3.Location = New System.Drawing.Point(410, 15)
        Me.pnlCommand3.Name = "pnlCommand3"
        Me.pnlCommand3.Size = New System.Drawing.Size(363, 167)
        Me.pnlCommand3.TabIndex = 22
        '
        'chkIDLE_Command
        '
        Me.chkIDLE_Command.AutoSize = True
        Me.chkIDLE_Command.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIDLE_Command.HiddenInGUI = False
        Me.chkIDLE_Command.SettingIndex = 0
        Me.chkIDLE_Command.InversePolarity = False
        Me.chkIDLE_Command.Location = New System.Drawing.Point(18, 108)
        Me.chkIDLE_Command.Name = "chkIDLE_Command"
        Me.chkIDLE_Command.NumOfBits = 0
        Me.chkIDLE_Command.PartFamilyList = Nothing
        Me.chkIDLE_Command.PartModule = Nothing
        Me.chkIDLE_Command.Register = CType(0UL, Long)
        Me.chkIDLE_Command.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkIDLE_Command.SettingType = SettingType.Configuration
        Me.chkIDLE_Command.Size = New System.Drawing.Size(53, 17)
        Me.chkIDLE_Command.StartingBit = 0
        Me.chkIDLE_Command.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkIDLE_Command.TabIndex = 29
        Me.chkIDLE_Command.Text = "IDLE"
        Me.chkIDLE_Command.UseVisualStyleBackColor = True
        '
        'chkSINGLE_DECREMENT_Command
        '
        Me.chkSINGLE_DECREMENT_Command.AutoSize = True
        Me.chkSINGLE_DECREMENT_Command.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSINGLE_DECREMENT_Command.HiddenInGUI = False
        Me.chkSINGLE_DECREMENT_Command.SettingIndex = 0
        Me.chkSINGLE_DECREMENT_Command.InversePolarity = False
        Me.chkSINGLE_DECREMENT_Command.Location = New System.Drawing.Point(18, 73)
        Me.chkSINGLE_DECREMENT_Command.Name = "chkSINGLE_DECREMENT_Command"
        Me.chkSINGLE_DECREMENT_Command.NumOfBits = 0
        Me.chkSINGLE_DECREMENT_Command.PartFamilyList = Nothing
        Me.chkSINGLE_DECREMENT_Command.PartModule = Nothing
        Me.chkSINGLE_DECREMENT_Command.Register = CType(0UL, Long)
        Me.chkSINGLE_DECREMENT_Command.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkSINGLE_DECREMENT_Command.SettingType = SettingType.Configuration
        Me.chkSINGLE_DECREMENT_Command.Size = New System.Drawing.Size(128, 17)
        Me.chkSINGLE_DECREMENT_Command.StartingBit = 0
        Me.chkSINGLE_DECREMENT_Command.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkSINGLE_DECREMENT_Command.TabIndex = 29
        Me.chkSINGLE_DECREMENT_Command.Text = "Single Decrement"
        Me.chkSINGLE_DECREMENT_Command.UseVisualStyleBackColor = True
        '
        'chkSINGLE_INCREMENT_Command
        '
        Me.chkSINGLE_INCREMENT_Command.AutoSize = True
        Me.chkSINGLE_INCREMENT_Command.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSINGLE_INCREMENT_Command.HiddenInGUI = False
        Me.chkSINGLE_INCREMENT_Command.SettingIndex = 0
        Me.chkSINGLE_INCREMENT_Command.InversePolarity = False
        Me.chkSINGLE_INCREMENT_Command.Location = New System.Drawing.Point(18, 90)
        Me.chkSINGLE_INCREMENT_Command.Name = "chkSINGLE_INCREMENT_Command"
        Me.chkSINGLE_INCREMENT_Command.NumOfBits = 0
        Me.chkSINGLE_INCREMENT_Command.PartFamilyList = Nothing
        Me.chkSINGLE_INCREMENT_Command.PartModule = Nothing
        Me.chkSINGLE_INCREMENT_Command.Register = CType(0UL, Long)
        Me.chkSINGLE_INCREMENT_Command.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkSINGLE_INCREMENT_Command.SettingType = SettingType.Configuration
        Me.chkSINGLE_INCREMENT_Command.Size = New System.Drawing.Size(124, 17)
        Me.chkSINGLE_INCREMENT_Command.StartingBit = 0
        Me.chkSINGLE_INCREMENT_Command.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkSINGLE_INCREMENT_Command.TabIndex = 36
        Me.chkSINGLE_INCREMENT_Command.Text = "Single Increment"
        Me.chkSINGLE_INCREMENT_Command.UseVisualStyleBackColor = True
        '
        'cmd1343
        '
        Me.cmd1343.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1343.Location = New System.Drawing.Point(41, 131)
        Me.cmd1343.Name = "cmd1343"
        Me.cmd1343.Size = New System.Drawing.Size(119, 23)
        Me.cmd1343.TabIndex = 34
        Me.cmd1343.Text = "Send Command"
        Me.cmd1343.UseVisualStyleBackColor = True
        '
        'chkTRIGGER_AICL_Command
        '
        Me.chkTRIGGER_AICL_Command.AutoSize = True
        Me.chkTRIGGER_AICL_Command.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTRIGGER_AICL_Command.HiddenInGUI = False
        Me.chkTRIGGER_AICL_Command.SettingIndex = 0
        Me.chkTRIGGER_AICL_Command.InversePolarity = False
        Me.chkTRIGGER_AICL_Command.Location = New System.Drawing.Point(18, 5)
        Me.chkTRIGGER_AICL_Command.Name = "chkTRIGGER_AICL_Command"
        Me.chkTRIGGER_AICL_Command.NumOfBits = 0
        Me.chkTRIGGER_AICL_Command.PartFamilyList = Nothing
        Me.chkTRIGGER_AICL_Command.PartModule = Nothing
        Me.chkTRIGGER_AICL_Command.Register = CType(0UL, Long)
        Me.chkTRIGGER_AICL_Command.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkTRIGGER_AICL_Command.SettingType = SettingType.Configuration
        Me.chkTRIGGER_AICL_Command.Size = New System.Drawing.Size(98, 17)
        Me.chkTRIGGER_AICL_Command.StartingBit = 0
        Me.chkTRIGGER_AICL_Command.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkTRIGGER_AICL_Command.TabIndex = 25
        Me.chkTRIGGER_AICL_Command.Text = "Trigger AICL"
        Me.chkTRIGGER_AICL_Command.UseVisualStyleBackColor = True
        '
        'chkFORCE_12V_Command
        '
        Me.chkFORCE_12V_Command.AutoSize = True
        Me.chkFORCE_12V_Command.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFORCE_12V_Command.HiddenInGUI = False
        Me.chkFORCE_12V_Command.SettingIndex = 0
        Me.chkFORCE_12V_Command.InversePolarity = False
        Me.chkFORCE_12V_Command.Location = New System.Drawing.Point(18, 22)
        Me.chkFORCE_12V_Command.Name = "chkFORCE_12V_Command"
        Me.chkFORCE_12V_Command.NumOfBits = 0
        Me.chkFORCE_12V_Command.PartFamilyList = Nothing
        Me.chkFORCE_12V_Command.PartModule = Nothing
        Me.chkFORCE_12V_Command.Register = CType(0UL, Long)
        Me.chkFORCE_12V_Command.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFORCE_12V_Command.SettingType = SettingType.Configuration
        Me.chkFORCE_12V_Command.Size = New System.Drawing.Size(83, 17)
        Me.chkFORCE_12V_Command.StartingBit = 0
        Me.chkFORCE_12V_Command.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkFORCE_12V_Command.TabIndex = 26
        Me.chkFORCE_12V_Command.Text = "Force 12V"
        Me.chkFORCE_12V_Command.UseVisualStyleBackColor = True
        '
        'chkFORCE_9V_Command
        '
        Me.chkFORCE_9V_Command.AutoSize = True
        Me.chkFORCE_9V_Command.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFORCE_9V_Command.HiddenInGUI = False
        Me.chkFORCE_9V_Command.SettingIndex = 0
        Me.chkFORCE_9V_Command.InversePolarity = False
        Me.chkFORCE_9V_Command.Location = New System.Drawing.Point(18, 39)
        Me.chkFORCE_9V_Command.Name = "chkFORCE_9V_Command"
        Me.chkFORCE_9V_Command.NumOfBits = 0
        Me.chkFORCE_9V_Command.PartFamilyList = Nothing
        Me.chkFORCE_9V_Command.PartModule = Nothing
        Me.chkFORCE_9V_Command.Register = CType(0UL, Long)
        Me.chkFORCE_9V_Command.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFORCE_9V_Command.SettingType = SettingType.Configuration
        Me.chkFORCE_9V_Command.Size = New System.Drawing.Size(76, 17)
        Me.chkFORCE_9V_Command.StartingBit = 0
        Me.chkFORCE_9V_Command.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkFORCE_9V_Command.TabIndex = 27
        Me.chkFORCE_9V_Command.Text = "Force 9V"
        Me.chkFORCE_9V_Command.UseVisualStyleBackColor = True
        '
        'chkFORCE_5V_Command
        '
        Me.chkFORCE_5V_Command.AutoSize = True
        Me.chkFORCE_5V_Command.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFORCE_5V_Command.HiddenInGUI = False
        Me.chkFORCE_5V_Command.SettingIndex = 0
        Me.chkFORCE_5V_Command.InversePolarity = False
        Me.chkFORCE_5V_Command.Location = New System.Drawing.Point(18, 56)
        Me.chkFORCE_5V_Command.Name = "chkFORCE_5V_Command"
        Me.chkFORCE_5V_Command.NumOfBits = 0
        Me.chkFORCE_5V_Command.PartFamilyList = Nothing
        Me.chkFORCE_5V_Command.PartModule = Nothing
        Me.chkFORCE_5V_Command.Register = CType(0UL, Long)
        Me.chkFORCE_5V_Command.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkFORCE_5V_Command.SettingType = SettingType.Configuration
        Me.chkFORCE_5V_Command.Size = New System.Drawing.Size(76, 17)
        Me.chkFORCE_5V_Command.StartingBit = 0
        Me.chkFORCE_5V_Command.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkFORCE_5V_Command.TabIndex = 28
        Me.chkFORCE_5V_Command.Text = "Force 5V"
        Me.chkFORCE_5V_Command.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.pnlCommand2)
        Me.Panel21.Controls.Add(Me.pnlCommandICL)
        Me.Panel21.Location = New System.Drawing.Point(12, 352)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(384, 152)
        Me.Panel21.TabIndex = 19
        '
        'pnlCommand2
        '
        Me.pnlCommand2.Controls.Add(Me.cmd1340)
        Me.pnlCommand2.Controls.Add(Me.chkCommandUSBINCmdSD)
        Me.pnlCommand2.Controls.Add(Me.chkCommandTurnOffBattFET)
        Me.pnlCommand2.Location = New System.Drawing.Point(8, 4)
        Me.pnlCommand2.Name = "pnlCommand2"
        Me.pnlCommand2.Size = New System.Drawing.Size(163, 139)
        Me.pnlCommand2.TabIndex = 15
        '
        'cmd1340
        '
        Me.cmd1340.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1340.Location = New System.Drawing.Point(21, 101)
        Me.cmd1340.Name = "cmd1340"
        Me.cmd1340.Size = New System.Drawing.Size(120, 25)
        Me.cmd1340.TabIndex = 13
        Me.cmd1340.Text = "Send Command"
        Me.cmd1340.UseVisualStyleBackColor = True
        '
        'chkCommandUSBINCmdSD
        '
        Me.chkCommandUSBINCmdSD.AutoSize = True
        Me.chkCommandUSBINCmdSD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandUSBINCmdSD.HiddenInGUI = False
        Me.chkCommandUSBINCmdSD.SettingIndex = 0
        Me.chkCommandUSBINCmdSD.InversePolarity = False
        Me.chkCommandUSBINCmdSD.Location = New System.Drawing.Point(16, 10)
        Me.chkCommandUSBINCmdSD.Name = "chkCommandUSBINCmdSD"
        Me.chkCommandUSBINCmdSD.NumOfBits = 0
        Me.chkCommandUSBINCmdSD.PartFamilyList = Nothing
        Me.chkCommandUSBINCmdSD.PartModule = Nothing
        Me.chkCommandUSBINCmdSD.Register = CType(0UL, Long)
        Me.chkCommandUSBINCmdSD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandUSBINCmdSD.SettingType = SettingType.Configuration
        Me.chkCommandUSBINCmdSD.Size = New System.Drawing.Size(107, 17)
        Me.chkCommandUSBINCmdSD.StartingBit = 0
        Me.chkCommandUSBINCmdSD.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandUSBINCmdSD.TabIndex = 9
        Me.chkCommandUSBINCmdSD.Text = "USBINCmdSD"
        Me.chkCommandUSBINCmdSD.UseVisualStyleBackColor = True
        '
        'chkCommandTurnOffBattFET
        '
        Me.chkCommandTurnOffBattFET.AutoSize = True
        Me.chkCommandTurnOffBattFET.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandTurnOffBattFET.HiddenInGUI = False
        Me.chkCommandTurnOffBattFET.SettingIndex = 0
        Me.chkCommandTurnOffBattFET.InversePolarity = False
        Me.chkCommandTurnOffBattFET.Location = New System.Drawing.Point(16, 32)
        Me.chkCommandTurnOffBattFET.Name = "chkCommandTurnOffBattFET"
        Me.chkCommandTurnOffBattFET.NumOfBits = 0
        Me.chkCommandTurnOffBattFET.PartFamilyList = Nothing
        Me.chkCommandTurnOffBattFET.PartModule = Nothing
        Me.chkCommandTurnOffBattFET.Register = CType(0UL, Long)
        Me.chkCommandTurnOffBattFET.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandTurnOffBattFET.SettingType = SettingType.Configuration
        Me.chkCommandTurnOffBattFET.Size = New System.Drawing.Size(124, 17)
        Me.chkCommandTurnOffBattFET.StartingBit = 0
        Me.chkCommandTurnOffBattFET.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandTurnOffBattFET.TabIndex = 8
        Me.chkCommandTurnOffBattFET.Text = "Turn Off BAtt FET"
        Me.chkCommandTurnOffBattFET.UseVisualStyleBackColor = True
        '
        'pnlCommandICL
        '
        Me.pnlCommandICL.Controls.Add(Me.cmd1341)
        Me.pnlCommandICL.Controls.Add(Me.Label4)
        Me.pnlCommandICL.Controls.Add(Me.chkCommandAPSDRerun)
        Me.pnlCommandICL.Controls.Add(Me.optCommandUseCommandReg4ICM)
        Me.pnlCommandICL.Controls.Add(Me.optCommandUseAPSD4ICM)
        Me.pnlCommandICL.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlCommandICL.HiddenInGUI = False
        Me.pnlCommandICL.Location = New System.Drawing.Point(185, 4)
        Me.pnlCommandICL.Name = "pnlCommandICL"
        Me.pnlCommandICL.NumOfBits = 0
        Me.pnlCommandICL.PartFamilyList = Nothing
        Me.pnlCommandICL.PartModule = Nothing
        Me.pnlCommandICL.Register = CType(0UL, Long)
        Me.pnlCommandICL.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.pnlCommandICL.SettingIndex = 0
        Me.pnlCommandICL.SettingType = SettingType.Configuration
        Me.pnlCommandICL.Size = New System.Drawing.Size(187, 139)
        Me.pnlCommandICL.StartingBit = 0
        Me.pnlCommandICL.SummitRegisterType = SummitRegisterType.Configuration
        Me.pnlCommandICL.TabIndex = 11
        '
        'cmd1341
        '
        Me.cmd1341.Location = New System.Drawing.Point(35, 102)
        Me.cmd1341.Name = "cmd1341"
        Me.cmd1341.Size = New System.Drawing.Size(119, 23)
        Me.cmd1341.TabIndex = 30
        Me.cmd1341.Text = "Send Command"
        Me.cmd1341.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightCyan
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(187, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Input Current Mode"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkCommandAPSDRerun
        '
        Me.chkCommandAPSDRerun.AutoSize = True
        Me.chkCommandAPSDRerun.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandAPSDRerun.HiddenInGUI = False
        Me.chkCommandAPSDRerun.SettingIndex = 0
        Me.chkCommandAPSDRerun.InversePolarity = False
        Me.chkCommandAPSDRerun.Location = New System.Drawing.Point(16, 75)
        Me.chkCommandAPSDRerun.Name = "chkCommandAPSDRerun"
        Me.chkCommandAPSDRerun.NumOfBits = 0
        Me.chkCommandAPSDRerun.PartFamilyList = Nothing
        Me.chkCommandAPSDRerun.PartModule = Nothing
        Me.chkCommandAPSDRerun.Register = CType(0UL, Long)
        Me.chkCommandAPSDRerun.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandAPSDRerun.SettingType = SettingType.Configuration
        Me.chkCommandAPSDRerun.Size = New System.Drawing.Size(160, 17)
        Me.chkCommandAPSDRerun.StartingBit = 0
        Me.chkCommandAPSDRerun.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandAPSDRerun.TabIndex = 24
        Me.chkCommandAPSDRerun.Text = "Re-run APSD Algorithm"
        Me.chkCommandAPSDRerun.UseVisualStyleBackColor = True
        '
        'optCommandUseCommandReg4ICM
        '
        Me.optCommandUseCommandReg4ICM.AutoSize = True
        Me.optCommandUseCommandReg4ICM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCommandUseCommandReg4ICM.HiddenInGUI = False
        Me.optCommandUseCommandReg4ICM.SettingIndex = 0
        Me.optCommandUseCommandReg4ICM.Location = New System.Drawing.Point(16, 48)
        Me.optCommandUseCommandReg4ICM.Name = "optCommandUseCommandReg4ICM"
        Me.optCommandUseCommandReg4ICM.NumOfBits = 0
        Me.optCommandUseCommandReg4ICM.PartFamilyList = Nothing
        Me.optCommandUseCommandReg4ICM.PartModule = Nothing
        Me.optCommandUseCommandReg4ICM.Register = CType(0UL, Long)
        Me.optCommandUseCommandReg4ICM.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCommandUseCommandReg4ICM.SettingType = SettingType.Configuration
        Me.optCommandUseCommandReg4ICM.Size = New System.Drawing.Size(109, 17)
        Me.optCommandUseCommandReg4ICM.StartingBit = 0
        Me.optCommandUseCommandReg4ICM.SummitRegisterType = SummitRegisterType.Configuration
        Me.optCommandUseCommandReg4ICM.TabIndex = 1
        Me.optCommandUseCommandReg4ICM.TabStop = True
        Me.optCommandUseCommandReg4ICM.Text = "Use Command"
        Me.optCommandUseCommandReg4ICM.UseVisualStyleBackColor = True
        '
        'optCommandUseAPSD4ICM
        '
        Me.optCommandUseAPSD4ICM.AutoSize = True
        Me.optCommandUseAPSD4ICM.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCommandUseAPSD4ICM.HiddenInGUI = False
        Me.optCommandUseAPSD4ICM.SettingIndex = 0
        Me.optCommandUseAPSD4ICM.Location = New System.Drawing.Point(16, 30)
        Me.optCommandUseAPSD4ICM.Name = "optCommandUseAPSD4ICM"
        Me.optCommandUseAPSD4ICM.NumOfBits = 0
        Me.optCommandUseAPSD4ICM.PartFamilyList = Nothing
        Me.optCommandUseAPSD4ICM.PartModule = Nothing
        Me.optCommandUseAPSD4ICM.Register = CType(0UL, Long)
        Me.optCommandUseAPSD4ICM.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.optCommandUseAPSD4ICM.SettingType = SettingType.Configuration
        Me.optCommandUseAPSD4ICM.Size = New System.Drawing.Size(82, 17)
        Me.optCommandUseAPSD4ICM.StartingBit = 0
        Me.optCommandUseAPSD4ICM.SummitRegisterType = SummitRegisterType.Configuration
        Me.optCommandUseAPSD4ICM.TabIndex = 0
        Me.optCommandUseAPSD4ICM.TabStop = True
        Me.optCommandUseAPSD4ICM.Text = "Use APSD"
        Me.optCommandUseAPSD4ICM.UseVisualStyleBackColor = True
        '
        'pnlCommand1
        '
        Me.pnlCommand1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCommand1.Controls.Add(Me.chkCommandRBIAS2Enable)
        Me.pnlCommand1.Controls.Add(Me.cmd1646)
        Me.pnlCommand1.Controls.Add(Me.cmd1645)
        Me.pnlCommand1.Controls.Add(Me.chkCommandDualPhase)
        Me.pnlCommand1.Controls.Add(Me.chkCommandRBIAS1Enable)
        Me.pnlCommand1.Controls.Add(Me.cmd1644)
        Me.pnlCommand1.Controls.Add(Me.cmd1642)
        Me.pnlCommand1.Controls.Add(Me.cmd1643)
        Me.pnlCommand1.Controls.Add(Me.chkCommandPHYON)
        Me.pnlCommand1.Controls.Add(Me.chkCommandBarkBiteWD)
        Me.pnlCommand1.Controls.Add(Me.cmd1140)
        Me.pnlCommand1.Controls.Add(Me.cmd1042)
        Me.pnlCommand1.Controls.Add(Me.cmd1641)
        Me.pnlCommand1.Controls.Add(Me.cmd1043)
        Me.pnlCommand1.Controls.Add(Me.chkCommandFastCharge)
        Me.pnlCommand1.Controls.Add(Me.chkCHARGING_ENABLE_CMD)
        Me.pnlCommand1.Controls.Add(Me.chkCommandGSM_PA_ON_ADJ_EN)
        Me.pnlCommand1.Controls.Add(Me.cmd1240)
        Me.pnlCommand1.Controls.Add(Me.chkCommandAFP_Mode)
        Me.pnlCommand1.Controls.Add(Me.chkCommandOTGEnable)
        Me.pnlCommand1.Controls.Add(Me.chkCommandShipModeEnable)
        Me.pnlCommand1.Location = New System.Drawing.Point(12, 15)
        Me.pnlCommand1.Name = "pnlCommand1"
        Me.pnlCommand1.Size = New System.Drawing.Size(384, 327)
        Me.pnlCommand1.TabIndex = 18
        '
        'chkCommandRBIAS2Enable
        '
        Me.chkCommandRBIAS2Enable.AutoSize = True
        Me.chkCommandRBIAS2Enable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandRBIAS2Enable.HiddenInGUI = False
        Me.chkCommandRBIAS2Enable.SettingIndex = 0
        Me.chkCommandRBIAS2Enable.InversePolarity = False
        Me.chkCommandRBIAS2Enable.Location = New System.Drawing.Point(8, 272)
        Me.chkCommandRBIAS2Enable.Name = "chkCommandRBIAS2Enable"
        Me.chkCommandRBIAS2Enable.NumOfBits = 0
        Me.chkCommandRBIAS2Enable.PartFamilyList = Nothing
        Me.chkCommandRBIAS2Enable.PartModule = Nothing
        Me.chkCommandRBIAS2Enable.Register = CType(0UL, Long)
        Me.chkCommandRBIAS2Enable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandRBIAS2Enable.SettingType = SettingType.Configuration
        Me.chkCommandRBIAS2Enable.Size = New System.Drawing.Size(187, 17)
        Me.chkCommandRBIAS2Enable.StartingBit = 0
        Me.chkCommandRBIAS2Enable.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandRBIAS2Enable.TabIndex = 28
        Me.chkCommandRBIAS2Enable.Text = "chkCommandRBIAS2Enable"
        Me.chkCommandRBIAS2Enable.UseVisualStyleBackColor = True
        '
        'cmd1646
        '
        Me.cmd1646.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1646.Location = New System.Drawing.Point(245, 297)
        Me.cmd1646.Name = "cmd1646"
        Me.cmd1646.Size = New System.Drawing.Size(119, 23)
        Me.cmd1646.TabIndex = 27
        Me.cmd1646.Text = "Send Command"
        Me.cmd1646.UseVisualStyleBackColor = True
        '
        'cmd1645
        '
        Me.cmd1645.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1645.Location = New System.Drawing.Point(245, 250)
        Me.cmd1645.Name = "cmd1645"
        Me.cmd1645.Size = New System.Drawing.Size(119, 23)
        Me.cmd1645.TabIndex = 26
        Me.cmd1645.Text = "Send Command"
        Me.cmd1645.UseVisualStyleBackColor = True
        '
        'chkCommandDualPhase
        '
        Me.chkCommandDualPhase.AutoSize = True
        Me.chkCommandDualPhase.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandDualPhase.HiddenInGUI = False
        Me.chkCommandDualPhase.SettingIndex = 0
        Me.chkCommandDualPhase.InversePolarity = False
        Me.chkCommandDualPhase.Location = New System.Drawing.Point(8, 301)
        Me.chkCommandDualPhase.Name = "chkCommandDualPhase"
        Me.chkCommandDualPhase.NumOfBits = 0
        Me.chkCommandDualPhase.PartFamilyList = Nothing
        Me.chkCommandDualPhase.PartModule = Nothing
        Me.chkCommandDualPhase.Register = CType(0UL, Long)
        Me.chkCommandDualPhase.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandDualPhase.SettingType = SettingType.Configuration
        Me.chkCommandDualPhase.Size = New System.Drawing.Size(165, 17)
        Me.chkCommandDualPhase.StartingBit = 0
        Me.chkCommandDualPhase.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandDualPhase.TabIndex = 25
        Me.chkCommandDualPhase.Text = "chkCommandDualPhase"
        Me.chkCommandDualPhase.UseVisualStyleBackColor = True
        '
        'chkCommandRBIAS1Enable
        '
        Me.chkCommandRBIAS1Enable.AutoSize = True
        Me.chkCommandRBIAS1Enable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandRBIAS1Enable.HiddenInGUI = False
        Me.chkCommandRBIAS1Enable.SettingIndex = 0
        Me.chkCommandRBIAS1Enable.InversePolarity = False
        Me.chkCommandRBIAS1Enable.Location = New System.Drawing.Point(8, 254)
        Me.chkCommandRBIAS1Enable.Name = "chkCommandRBIAS1Enable"
        Me.chkCommandRBIAS1Enable.NumOfBits = 0
        Me.chkCommandRBIAS1Enable.PartFamilyList = Nothing
        Me.chkCommandRBIAS1Enable.PartModule = Nothing
        Me.chkCommandRBIAS1Enable.Register = CType(0UL, Long)
        Me.chkCommandRBIAS1Enable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandRBIAS1Enable.SettingType = SettingType.Configuration
        Me.chkCommandRBIAS1Enable.Size = New System.Drawing.Size(187, 17)
        Me.chkCommandRBIAS1Enable.StartingBit = 0
        Me.chkCommandRBIAS1Enable.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandRBIAS1Enable.TabIndex = 24
        Me.chkCommandRBIAS1Enable.Text = "chkCommandRBIAS1Enable"
        Me.chkCommandRBIAS1Enable.UseVisualStyleBackColor = True
        '
        'cmd1644
        '
        Me.cmd1644.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1644.Location = New System.Drawing.Point(245, 217)
        Me.cmd1644.Name = "cmd1644"
        Me.cmd1644.Size = New System.Drawing.Size(119, 23)
        Me.cmd1644.TabIndex = 20
        Me.cmd1644.Text = "Send Command"
        Me.cmd1644.UseVisualStyleBackColor = True
        '
        'cmd1642
        '
        Me.cmd1642.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1642.Location = New System.Drawing.Point(245, 139)
        Me.cmd1642.Name = "cmd1642"
        Me.cmd1642.Size = New System.Drawing.Size(119, 23)
        Me.cmd1642.TabIndex = 22
        Me.cmd1642.Text = "Send Command"
        Me.cmd1642.UseVisualStyleBackColor = True
        '
        'cmd1643
        '
        Me.cmd1643.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1643.Location = New System.Drawing.Point(245, 191)
        Me.cmd1643.Name = "cmd1643"
        Me.cmd1643.Size = New System.Drawing.Size(119, 23)
        Me.cmd1643.TabIndex = 19
        Me.cmd1643.Text = "Send Command"
        Me.cmd1643.UseVisualStyleBackColor = True
        '
        'chkCommandPHYON
        '
        Me.chkCommandPHYON.AutoSize = True
        Me.chkCommandPHYON.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandPHYON.HiddenInGUI = False
        Me.chkCommandPHYON.SettingIndex = 0
        Me.chkCommandPHYON.InversePolarity = False
        Me.chkCommandPHYON.Location = New System.Drawing.Point(8, 221)
        Me.chkCommandPHYON.Name = "chkCommandPHYON"
        Me.chkCommandPHYON.NumOfBits = 0
        Me.chkCommandPHYON.PartFamilyList = Nothing
        Me.chkCommandPHYON.PartModule = Nothing
        Me.chkCommandPHYON.Register = CType(0UL, Long)
        Me.chkCommandPHYON.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandPHYON.SettingType = SettingType.Configuration
        Me.chkCommandPHYON.Size = New System.Drawing.Size(140, 17)
        Me.chkCommandPHYON.StartingBit = 0
        Me.chkCommandPHYON.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandPHYON.TabIndex = 13
        Me.chkCommandPHYON.Text = "chkCommandPhyon"
        Me.chkCommandPHYON.UseVisualStyleBackColor = True
        '
        'chkCommandBarkBiteWD
        '
        Me.chkCommandBarkBiteWD.AutoSize = True
        Me.chkCommandBarkBiteWD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandBarkBiteWD.HiddenInGUI = False
        Me.chkCommandBarkBiteWD.SettingIndex = 0
        Me.chkCommandBarkBiteWD.InversePolarity = False
        Me.chkCommandBarkBiteWD.Location = New System.Drawing.Point(8, 195)
        Me.chkCommandBarkBiteWD.Name = "chkCommandBarkBiteWD"
        Me.chkCommandBarkBiteWD.NumOfBits = 0
        Me.chkCommandBarkBiteWD.PartFamilyList = Nothing
        Me.chkCommandBarkBiteWD.PartModule = Nothing
        Me.chkCommandBarkBiteWD.Register = CType(0UL, Long)
        Me.chkCommandBarkBiteWD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandBarkBiteWD.SettingType = SettingType.Configuration
        Me.chkCommandBarkBiteWD.Size = New System.Drawing.Size(174, 17)
        Me.chkCommandBarkBiteWD.StartingBit = 0
        Me.chkCommandBarkBiteWD.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandBarkBiteWD.TabIndex = 1
        Me.chkCommandBarkBiteWD.Text = "chkCommandBarkBiteWD"
        Me.chkCommandBarkBiteWD.UseVisualStyleBackColor = True
        '
        'cmd1140
        '
        Me.cmd1140.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1140.Location = New System.Drawing.Point(245, 61)
        Me.cmd1140.Name = "cmd1140"
        Me.cmd1140.Size = New System.Drawing.Size(121, 25)
        Me.cmd1140.TabIndex = 15
        Me.cmd1140.Text = "Send Command"
        Me.cmd1140.UseVisualStyleBackColor = True
        '
        'cmd1042
        '
        Me.cmd1042.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1042.Location = New System.Drawing.Point(245, 35)
        Me.cmd1042.Name = "cmd1042"
        Me.cmd1042.Size = New System.Drawing.Size(121, 25)
        Me.cmd1042.TabIndex = 14
        Me.cmd1042.Text = "Send Command"
        Me.cmd1042.UseVisualStyleBackColor = True
        '
        'cmd1641
        '
        Me.cmd1641.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1641.Location = New System.Drawing.Point(245, 113)
        Me.cmd1641.Name = "cmd1641"
        Me.cmd1641.Size = New System.Drawing.Size(119, 23)
        Me.cmd1641.TabIndex = 21
        Me.cmd1641.Text = "Send Command"
        Me.cmd1641.UseVisualStyleBackColor = True
        '
        'cmd1043
        '
        Me.cmd1043.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1043.Location = New System.Drawing.Point(245, 9)
        Me.cmd1043.Name = "cmd1043"
        Me.cmd1043.Size = New System.Drawing.Size(121, 25)
        Me.cmd1043.TabIndex = 13
        Me.cmd1043.Text = "Send Command"
        Me.cmd1043.UseVisualStyleBackColor = True
        '
        'chkCommandFastCharge
        '
        Me.chkCommandFastCharge.AutoSize = True
        Me.chkCommandFastCharge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandFastCharge.HiddenInGUI = False
        Me.chkCommandFastCharge.SettingIndex = 0
        Me.chkCommandFastCharge.InversePolarity = False
        Me.chkCommandFastCharge.Location = New System.Drawing.Point(8, 14)
        Me.chkCommandFastCharge.Name = "chkCommandFastCharge"
        Me.chkCommandFastCharge.NumOfBits = 0
        Me.chkCommandFastCharge.PartFamilyList = Nothing
        Me.chkCommandFastCharge.PartModule = Nothing
        Me.chkCommandFastCharge.Register = CType(0UL, Long)
        Me.chkCommandFastCharge.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandFastCharge.SettingType = SettingType.Configuration
        Me.chkCommandFastCharge.Size = New System.Drawing.Size(94, 17)
        Me.chkCommandFastCharge.StartingBit = 0
        Me.chkCommandFastCharge.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandFastCharge.TabIndex = 5
        Me.chkCommandFastCharge.Text = "Fast Charge"
        Me.chkCommandFastCharge.UseVisualStyleBackColor = True
        '
        'chkCHARGING_ENABLE_CMD
        '
        Me.chkCHARGING_ENABLE_CMD.AutoSize = True
        Me.chkCHARGING_ENABLE_CMD.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCHARGING_ENABLE_CMD.HiddenInGUI = False
        Me.chkCHARGING_ENABLE_CMD.SettingIndex = 0
        Me.chkCHARGING_ENABLE_CMD.InversePolarity = False
        Me.chkCHARGING_ENABLE_CMD.Location = New System.Drawing.Point(8, 40)
        Me.chkCHARGING_ENABLE_CMD.Name = "chkCHARGING_ENABLE_CMD"
        Me.chkCHARGING_ENABLE_CMD.NumOfBits = 0
        Me.chkCHARGING_ENABLE_CMD.PartFamilyList = Nothing
        Me.chkCHARGING_ENABLE_CMD.PartModule = Nothing
        Me.chkCHARGING_ENABLE_CMD.Register = CType(0UL, Long)
        Me.chkCHARGING_ENABLE_CMD.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCHARGING_ENABLE_CMD.SettingType = SettingType.Configuration
        Me.chkCHARGING_ENABLE_CMD.Size = New System.Drawing.Size(120, 17)
        Me.chkCHARGING_ENABLE_CMD.StartingBit = 0
        Me.chkCHARGING_ENABLE_CMD.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCHARGING_ENABLE_CMD.TabIndex = 6
        Me.chkCHARGING_ENABLE_CMD.Text = "Enable Charging"
        Me.chkCHARGING_ENABLE_CMD.UseVisualStyleBackColor = True
        '
        'chkCommandGSM_PA_ON_ADJ_EN
        '
        Me.chkCommandGSM_PA_ON_ADJ_EN.AutoSize = True
        Me.chkCommandGSM_PA_ON_ADJ_EN.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandGSM_PA_ON_ADJ_EN.HiddenInGUI = False
        Me.chkCommandGSM_PA_ON_ADJ_EN.SettingIndex = 0
        Me.chkCommandGSM_PA_ON_ADJ_EN.InversePolarity = False
        Me.chkCommandGSM_PA_ON_ADJ_EN.Location = New System.Drawing.Point(8, 143)
        Me.chkCommandGSM_PA_ON_ADJ_EN.Name = "chkCommandGSM_PA_ON_ADJ_EN"
        Me.chkCommandGSM_PA_ON_ADJ_EN.NumOfBits = 0
        Me.chkCommandGSM_PA_ON_ADJ_EN.PartFamilyList = Nothing
        Me.chkCommandGSM_PA_ON_ADJ_EN.PartModule = Nothing
        Me.chkCommandGSM_PA_ON_ADJ_EN.Register = CType(0UL, Long)
        Me.chkCommandGSM_PA_ON_ADJ_EN.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandGSM_PA_ON_ADJ_EN.SettingType = SettingType.Configuration
        Me.chkCommandGSM_PA_ON_ADJ_EN.Size = New System.Drawing.Size(228, 17)
        Me.chkCommandGSM_PA_ON_ADJ_EN.StartingBit = 0
        Me.chkCommandGSM_PA_ON_ADJ_EN.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandGSM_PA_ON_ADJ_EN.TabIndex = 15
        Me.chkCommandGSM_PA_ON_ADJ_EN.Text = "chkCommandGSM_PA_ON_ADJ_EN"
        Me.chkCommandGSM_PA_ON_ADJ_EN.UseVisualStyleBackColor = True
        '
        'cmd1240
        '
        Me.cmd1240.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1240.Location = New System.Drawing.Point(245, 88)
        Me.cmd1240.Name = "cmd1240"
        Me.cmd1240.Size = New System.Drawing.Size(119, 23)
        Me.cmd1240.TabIndex = 18
        Me.cmd1240.Text = "Send Command"
        Me.cmd1240.UseVisualStyleBackColor = True
        '
        'chkCommandAFP_Mode
        '
        Me.chkCommandAFP_Mode.AutoSize = True
        Me.chkCommandAFP_Mode.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandAFP_Mode.HiddenInGUI = False
        Me.chkCommandAFP_Mode.SettingIndex = 0
        Me.chkCommandAFP_Mode.InversePolarity = False
        Me.chkCommandAFP_Mode.Location = New System.Drawing.Point(8, 117)
        Me.chkCommandAFP_Mode.Name = "chkCommandAFP_Mode"
        Me.chkCommandAFP_Mode.NumOfBits = 0
        Me.chkCommandAFP_Mode.PartFamilyList = Nothing
        Me.chkCommandAFP_Mode.PartModule = Nothing
        Me.chkCommandAFP_Mode.Register = CType(0UL, Long)
        Me.chkCommandAFP_Mode.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandAFP_Mode.SettingType = SettingType.Configuration
        Me.chkCommandAFP_Mode.Size = New System.Drawing.Size(163, 17)
        Me.chkCommandAFP_Mode.StartingBit = 0
        Me.chkCommandAFP_Mode.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandAFP_Mode.TabIndex = 14
        Me.chkCommandAFP_Mode.Text = "chkCommandAFP_Mode"
        Me.chkCommandAFP_Mode.UseVisualStyleBackColor = True
        '
        'chkCommandOTGEnable
        '
        Me.chkCommandOTGEnable.AutoSize = True
        Me.chkCommandOTGEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandOTGEnable.HiddenInGUI = False
        Me.chkCommandOTGEnable.SettingIndex = 0
        Me.chkCommandOTGEnable.InversePolarity = False
        Me.chkCommandOTGEnable.Location = New System.Drawing.Point(8, 66)
        Me.chkCommandOTGEnable.Name = "chkCommandOTGEnable"
        Me.chkCommandOTGEnable.NumOfBits = 0
        Me.chkCommandOTGEnable.PartFamilyList = Nothing
        Me.chkCommandOTGEnable.PartModule = Nothing
        Me.chkCommandOTGEnable.Register = CType(0UL, Long)
        Me.chkCommandOTGEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandOTGEnable.SettingType = SettingType.Configuration
        Me.chkCommandOTGEnable.Size = New System.Drawing.Size(93, 17)
        Me.chkCommandOTGEnable.StartingBit = 0
        Me.chkCommandOTGEnable.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandOTGEnable.TabIndex = 7
        Me.chkCommandOTGEnable.Text = "OTG Enable"
        Me.chkCommandOTGEnable.UseVisualStyleBackColor = True
        '
        'chkCommandShipModeEnable
        '
        Me.chkCommandShipModeEnable.AutoSize = True
        Me.chkCommandShipModeEnable.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCommandShipModeEnable.HiddenInGUI = False
        Me.chkCommandShipModeEnable.SettingIndex = 0
        Me.chkCommandShipModeEnable.InversePolarity = False
        Me.chkCommandShipModeEnable.Location = New System.Drawing.Point(8, 92)
        Me.chkCommandShipModeEnable.Name = "chkCommandShipModeEnable"
        Me.chkCommandShipModeEnable.NumOfBits = 0
        Me.chkCommandShipModeEnable.PartFamilyList = Nothing
        Me.chkCommandShipModeEnable.PartModule = Nothing
        Me.chkCommandShipModeEnable.Register = CType(0UL, Long)
        Me.chkCommandShipModeEnable.RegisterType = BadgerRegisterType.BadgerRegisterTypes.STATUS
        Me.chkCommandShipModeEnable.SettingType = SettingType.Configuration
        Me.chkCommandShipModeEnable.Size = New System.Drawing.Size(127, 17)
        Me.chkCommandShipModeEnable.StartingBit = 0
        Me.chkCommandShipModeEnable.SummitRegisterType = SummitRegisterType.Configuration
        Me.chkCommandShipModeEnable.TabIndex = 0
        Me.chkCommandShipModeEnable.Text = "Enable Ship Mode"
        Me.chkCommandShipModeEnable.UseVisualStyleBackColor = True
        '
        'tabI2C
        '
        Me.tabI2C.Controls.Add(Me.Panel14)
        Me.tabI2C.Location = New System.Drawing.Point(4, 44)
        Me.tabI2C.Name = "tabI2C"
        Me.tabI2C.Padding = New System.Windows.Forms.Padding(3)
        Me.tabI2C.Size = New System.Drawing.Size(788, 518)
        Me.tabI2C.TabIndex = 29
        Me.tabI2C.Text = "I2C"
        Me.tabI2C.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.lblSlaveAddressPart)
        Me.Panel14.Controls.Add(Me.lblI2CReservedAddressWarning)
        Me.Panel14.Controls.Add(Me.lblSlaveAddressPart8Bit)
        Me.Panel14.Controls.Add(Me.cboSlaveAddressPart)
        Me.Panel14.Controls.Add(Me.Label12)
        Me.Panel14.Location = New System.Drawing.Point(10, 18)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Padding = New System.Windows.Forms.Padding(3)
        Me.Panel14.Size = New System.Drawing.Size(464, 139)
        Me.Panel14.TabIndex = 237
        '
        'lblSlaveAddressPart
        '
        Me.lblSlaveAddressPart.AutoSize = True
        Me.lblSlaveAddressPart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlaveAddressPart.ForeColor = System.Drawing.Color.Blue
        Me.lblSlaveAddressPart.Location = New System.Drawing.Point(14, 51)
        Me.lblSlaveAddressPart.Name = "lblSlaveAddressPart"
        Me.lblSlaveAddressPart.Size = New System.Drawing.Size(170, 13)
        Me.lblSlaveAddressPart.TabIndex = 214
        Me.lblSlaveAddressPart.Text = "I2C Slave Address (5 MSBs)"
        '
        'lblI2CReservedAddressWarning
        '
        Me.lblI2CReservedAddressWarning.ForeColor = System.Drawing.Color.Red
        Me.lblI2CReservedAddressWarning.Location = New System.Drawing.Point(14, 100)
        Me.lblI2CReservedAddressWarning.Name = "lblI2CReservedAddressWarning"
        Me.lblI2CReservedAddressWarning.Size = New System.Drawing.Size(364, 34)
        Me.lblI2CReservedAddressWarning.TabIndex = 213
        Me.lblI2CReservedAddressWarning.Text = "This is a reserved I2C address.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "To prevent I2C conflicts, " & _
            "please choose a different address."
        Me.lblI2CReservedAddressWarning.Visible = False
        '
        'lblSlaveAddressPart8Bit
        '
        Me.lblSlaveAddressPart8Bit.AutoSize = True
        Me.lblSlaveAddressPart8Bit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlaveAddressPart8Bit.ForeColor = System.Drawing.Color.Red
        Me.lblSlaveAddressPart8Bit.Location = New System.Drawing.Point(14, 77)
        Me.lblSlaveAddressPart8Bit.Name = "lblSlaveAddressPart8Bit"
        Me.lblSlaveAddressPart8Bit.Size = New System.Drawing.Size(154, 13)
        Me.lblSlaveAddressPart8Bit.TabIndex = 212
        Me.lblSlaveAddressPart8Bit.Text = "I2C Slave Address (8-bit)"
        '
        'cboSlaveAddressPart
        '
        Me.cboSlaveAddressPart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSlaveAddressPart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSlaveAddressPart.ForeColor = System.Drawing.Color.Blue
        Me.cboSlaveAddressPart.FormattingEnabled = True
        Me.cboSlaveAddressPart.HiddenInGUI = False
        Me.cboSlaveAddressPart.SettingIndex = 0
    End Sub
End Class
